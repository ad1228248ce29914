Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each header field is a child element of type AttributeType, named after its property.
        ''' None of these members has XmlAttribute or Order, so all serialize as elements, and a
        ''' property left Nothing is simply omitted. Adding Order to one of them would require
        ''' adding it to all. Property names are case-sensitive XML names, so casings such as
        ''' placedby beside orderedBy must stay exactly as they are.
        ''' </summary>
        Private poCodeField As AttributeType
        
        ''' <summary>
        ''' This is written as a child element named description. Left Nothing, no description
        ''' element is written, and a response without one leaves it Nothing.
        ''' </summary>
        Private descriptionField As AttributeType
        
        Private shipTypeField As AttributeType
        
        ''' <summary>
        ''' msdsFlag is carried as an AttributeType like the rest. No conversion to Boolean happens
        ''' in this class, so callers interpret its content themselves.
        ''' </summary>
        Private msdsFlagField As AttributeType
        
        ''' <summary>
        ''' requestType is stored as received. No set of valid request types is known or checked
        ''' here.
        ''' </summary>
        Private requestTypeField As AttributeType
        
        ''' <summary>
        ''' The date fields (poDate, rqDate, exDate, onDate, clDate, reviewDate, editDate) are
        ''' AttributeType like every other field, not DateTime. Any parsing or comparison of dates
        ''' is left to the caller.
        ''' </summary>
        Private poDateField As AttributeType
        
        ''' <summary>
        ''' rqDate, exDate, onDate and clDate are separate elements like poDate. Nothing here orders
        ''' them or checks that one date falls before another.
        ''' </summary>
        Private rqDateField As AttributeType
        
        Private exDateField As AttributeType
        
        Private onDateField As AttributeType
        
        ''' <summary>
        ''' clDate, the last of the five consecutive dates, is independent of reviewDate and
        ''' editDate, which are declared later.
        ''' </summary>
        Private clDateField As AttributeType
        
        ''' <summary>
        ''' placedby and orderedBy are independent fields. Neither is filled in from the other, and
        ''' either can be present without the other.
        ''' </summary>
        Private placedbyField As AttributeType
        
        Private orderedByField As AttributeType
        
        ''' <summary>
        ''' statusCode is kept as received. No list of allowed codes is checked here, so any value
        ''' is stored and would be written out unchanged on serialization.
        ''' </summary>
        Private statusCodeField As AttributeType
        
        ''' <summary>
        ''' Amounts and rates such as recTotal, markUp, currEncRate, shippingPerc, discountAmt and
        ''' shipAmt are also AttributeType, not Decimal. Arithmetic on them is up to the caller, and
        ''' no total is derived here from the other fields.
        ''' </summary>
        Private recTotalField As AttributeType
        
        ''' <summary>
        ''' terms and contractTermCode are separate elements, and assigning one leaves the other as
        ''' it was.
        ''' </summary>
        Private termsField As AttributeType
        
        Private contractorField As AttributeType
        
        Private addressCodeField As AttributeType
        
        ''' <summary>
        ''' warehouse and addressCode are stored as given, and this class performs no lookup or
        ''' check on either value.
        ''' </summary>
        Private warehouseField As AttributeType
        
        ''' <summary>
        ''' This begins the shipping address set. shipCounty and shipCountry are declared much
        ''' further down, beside the billing county and country.
        ''' </summary>
        Private shipPersonField As AttributeType
        
        ''' <summary>
        ''' Shipping and billing addresses are parallel sets of separate fields (person, two address
        ''' lines, city, state, zip, county, country). Nothing here keeps the two sets consistent or
        ''' requires either to be complete.
        ''' </summary>
        Private shipAddr1Field As AttributeType
        
        Private shipAddr2Field As AttributeType
        
        Private shipCityField As AttributeType
        
        Private shipStateField As AttributeType
        
        Private shipZipField As AttributeType
        
        ''' <summary>
        ''' This begins the billing set, which mirrors shipPerson through shipZip. billCounty and
        ''' billCountry come later, each next to its shipping counterpart.
        ''' </summary>
        Private billPersonField As AttributeType
        
        Private billAddr1Field As AttributeType
        
        Private billAddr2Field As AttributeType
        
        Private billCityField As AttributeType
        
        Private billStateField As AttributeType
        
        Private billZipField As AttributeType
        
        Private contractTermCodeField As AttributeType
        
        Private poTypeField As AttributeType
        
        ''' <summary>
        ''' expediteYn, like msdsFlag, stays an AttributeType, and nothing here turns it into a
        ''' Boolean.
        ''' </summary>
        Private expediteYnField As AttributeType
        
        Private reviewDateField As AttributeType
        
        Private markUpField As AttributeType
        
        ''' <summary>
        ''' bpoCode is held apart from poCode and purchaseOrder. No relation between the three is
        ''' kept or checked in this class.
        ''' </summary>
        Private bpoCodeField As AttributeType
        
        Private currCodeField As AttributeType
        
        ''' <summary>
        ''' currEncRate relates to currCode only by name. No amount in this class is converted by
        ''' the rate.
        ''' </summary>
        Private currEncRateField As AttributeType
        
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk are plain settable fields. This class does not stamp them when
        ''' another property changes.
        ''' </summary>
        Private editClerkField As AttributeType
        
        Private shippingPercField As AttributeType
        
        ''' <summary>
        ''' discountAmt, shipAmt and shippingPerc sit next to each other but are stored separately,
        ''' and none is computed from another.
        ''' </summary>
        Private discountAmtField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private longDescField As AttributeType
        
        Private purchaseOrderField As AttributeType
        
        ''' <summary>
        ''' linkTranxNum and tranxNo are separate elements, and no link between them is kept here.
        ''' </summary>
        Private linkTranxNumField As AttributeType
        
        Private shipCountyField As AttributeType
        
        Private billCountyField As AttributeType
        
        ''' <summary>
        ''' The country fields are AttributeType too, so no code list or format is enforced on
        ''' shipCountry or billCountry.
        ''' </summary>
        Private shipCountryField As AttributeType
        
        Private billCountryField As AttributeType
        
        Private tranxNoField As AttributeType
        
        ''' <summary>
        ''' This is the last header field. Every field shares the AttributeType mapping, so a change
        ''' to how AttributeType serializes affects each header element at once.
        ''' </summary>
        Private capitalProjectField As AttributeType
        
        '''<remarks/>
        Public Property poCode() As AttributeType
            Get
                ' The getter returns the stored value without raising anything. Only setters
                ' notify.
                Return Me.poCodeField
            End Get
            Set
                Me.poCodeField = value
                ' For example, assigning poCode raises PropertyChanged once with PropertyName
                ' "poCode", and by then poCodeField already holds the new value.
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                ' The literal passed here has to equal the property's own name. Renaming
                ' description without renaming this string would leave bindings on the new name
                ' without notifications.
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipType() As AttributeType
            Get
                Return Me.shipTypeField
            End Get
            Set
                Me.shipTypeField = value
                ' Assigning Nothing clears the field and still raises shipType, so a listener
                ' hears about a change that removes the element from the next serialization.
                Me.RaisePropertyChanged("shipType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property msdsFlag() As AttributeType
            Get
                Return Me.msdsFlagField
            End Get
            Set
                Me.msdsFlagField = value
                ' Assigning msdsFlag raises exactly one notification named "msdsFlag", whatever
                ' the flag's content.
                Me.RaisePropertyChanged("msdsFlag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property requestType() As AttributeType
            Get
                Return Me.requestTypeField
            End Get
            Set
                Me.requestTypeField = value
                ' The setter does not compare old and new values, so assigning the same
                ' requestType object twice raises two notifications.
                Me.RaisePropertyChanged("requestType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property poDate() As AttributeType
            Get
                Return Me.poDateField
            End Get
            Set
                Me.poDateField = value
                ' As in every setter here, there is no guard or lock. Two threads setting poDate
                ' together each raise a notification, and whichever write lands last stays.
                Me.RaisePropertyChanged("poDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property rqDate() As AttributeType
            Get
                Return Me.rqDateField
            End Get
            Set
                Me.rqDateField = value
                ' Setting rqDate does not touch poDate or any other date, and each date setter
                ' raises only its own name.
                Me.RaisePropertyChanged("rqDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property exDate() As AttributeType
            Get
                Return Me.exDateField
            End Get
            Set
                Me.exDateField = value
                Me.RaisePropertyChanged("exDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property onDate() As AttributeType
            Get
                Return Me.onDateField
            End Get
            Set
                Me.onDateField = value
                ' onDate notifications carry only the name "onDate". PropertyChangedEventArgs
                ' holds no old or new value, so a listener reads the property again to get it.
                Me.RaisePropertyChanged("onDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property clDate() As AttributeType
            Get
                Return Me.clDateField
            End Get
            Set
                Me.clDateField = value
                Me.RaisePropertyChanged("clDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property placedby() As AttributeType
            Get
                Return Me.placedbyField
            End Get
            Set
                Me.placedbyField = value
                ' This is raised with the lower-case b of the property name, so a listener
                ' filtering on "placedBy" would never match it.
                Me.RaisePropertyChanged("placedby")
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderedBy() As AttributeType
            Get
                Return Me.orderedByField
            End Get
            Set
                Me.orderedByField = value
                ' orderedBy raises with a capital B, unlike placedby. Each string matches its own
                ' property name.
                Me.RaisePropertyChanged("orderedBy")
            End Set
        End Property
        
        '''<remarks/>
        Public Property statusCode() As AttributeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                ' No validation precedes the assignment. Any AttributeType or Nothing is accepted,
                ' and statusCode is raised either way.
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property recTotal() As AttributeType
            Get
                Return Me.recTotalField
            End Get
            Set
                Me.recTotalField = value
                ' Setting recTotal raises only "recTotal". Listeners showing figures derived from
                ' discountAmt, shipAmt or markUp get no notice here when those change.
                Me.RaisePropertyChanged("recTotal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property terms() As AttributeType
            Get
                Return Me.termsField
            End Get
            Set
                Me.termsField = value
                Me.RaisePropertyChanged("terms")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contractor() As AttributeType
            Get
                Return Me.contractorField
            End Get
            Set
                Me.contractorField = value
                ' contractor notifications fire on each assignment, including when the same object
                ' is assigned again.
                Me.RaisePropertyChanged("contractor")
            End Set
        End Property
        
        '''<remarks/>
        Public Property addressCode() As AttributeType
            Get
                Return Me.addressCodeField
            End Get
            Set
                Me.addressCodeField = value
                ' addressCode and the shipping and billing address fields are set independently,
                ' so assigning a new addressCode does not refill them.
                Me.RaisePropertyChanged("addressCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property warehouse() As AttributeType
            Get
                Return Me.warehouseField
            End Get
            Set
                Me.warehouseField = value
                Me.RaisePropertyChanged("warehouse")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipPerson() As AttributeType
            Get
                Return Me.shipPersonField
            End Get
            Set
                Me.shipPersonField = value
                Me.RaisePropertyChanged("shipPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipAddr1() As AttributeType
            Get
                Return Me.shipAddr1Field
            End Get
            Set
                Me.shipAddr1Field = value
                ' Setting shipAddr1 raises only shipAddr1. The other shipping fields and the
                ' billing set are left as they were.
                Me.RaisePropertyChanged("shipAddr1")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipAddr2() As AttributeType
            Get
                Return Me.shipAddr2Field
            End Get
            Set
                Me.shipAddr2Field = value
                Me.RaisePropertyChanged("shipAddr2")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipCity() As AttributeType
            Get
                Return Me.shipCityField
            End Get
            Set
                Me.shipCityField = value
                ' Setting shipCity raises only "shipCity". City, state and zip are not checked
                ' against each other.
                Me.RaisePropertyChanged("shipCity")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipState() As AttributeType
            Get
                Return Me.shipStateField
            End Get
            Set
                Me.shipStateField = value
                Me.RaisePropertyChanged("shipState")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipZip() As AttributeType
            Get
                Return Me.shipZipField
            End Get
            Set
                Me.shipZipField = value
                Me.RaisePropertyChanged("shipZip")
            End Set
        End Property
        
        '''<remarks/>
        Public Property billPerson() As AttributeType
            Get
                Return Me.billPersonField
            End Get
            Set
                Me.billPersonField = value
                ' For example, copying the eight shipping fields (shipPerson through shipZip, plus
                ' shipCounty and shipCountry) to their billing counterparts takes eight
                ' assignments and raises eight notifications.
                Me.RaisePropertyChanged("billPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property billAddr1() As AttributeType
            Get
                Return Me.billAddr1Field
            End Get
            Set
                Me.billAddr1Field = value
                Me.RaisePropertyChanged("billAddr1")
            End Set
        End Property
        
        '''<remarks/>
        Public Property billAddr2() As AttributeType
            Get
                Return Me.billAddr2Field
            End Get
            Set
                Me.billAddr2Field = value
                Me.RaisePropertyChanged("billAddr2")
            End Set
        End Property
        
        '''<remarks/>
        Public Property billCity() As AttributeType
            Get
                Return Me.billCityField
            End Get
            Set
                Me.billCityField = value
                ' billCity is stored without reference to shipCity, and the two address sets are
                ' never synchronised here.
                Me.RaisePropertyChanged("billCity")
            End Set
        End Property
        
        '''<remarks/>
        Public Property billState() As AttributeType
            Get
                Return Me.billStateField
            End Get
            Set
                Me.billStateField = value
                Me.RaisePropertyChanged("billState")
            End Set
        End Property
        
        '''<remarks/>
        Public Property billZip() As AttributeType
            Get
                Return Me.billZipField
            End Get
            Set
                Me.billZipField = value
                ' billZip, like shipZip, is an AttributeType, so no format or length check on the
                ' postal code happens here.
                Me.RaisePropertyChanged("billZip")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contractTermCode() As AttributeType
            Get
                Return Me.contractTermCodeField
            End Get
            Set
                Me.contractTermCodeField = value
                Me.RaisePropertyChanged("contractTermCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property poType() As AttributeType
            Get
                Return Me.poTypeField
            End Get
            Set
                Me.poTypeField = value
                ' poType and requestType are independent elements. Setting one neither reads nor
                ' changes the other.
                Me.RaisePropertyChanged("poType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expediteYn() As AttributeType
            Get
                Return Me.expediteYnField
            End Get
            Set
                Me.expediteYnField = value
                ' expediteYn notifications carry only the property name, so handlers read the
                ' value back through the getter.
                Me.RaisePropertyChanged("expediteYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property reviewDate() As AttributeType
            Get
                Return Me.reviewDateField
            End Get
            Set
                Me.reviewDateField = value
                Me.RaisePropertyChanged("reviewDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property markUp() As AttributeType
            Get
                Return Me.markUpField
            End Get
            Set
                Me.markUpField = value
                ' markUp and shippingPerc are not applied to anything in this class. Assigning
                ' them changes only their own fields.
                Me.RaisePropertyChanged("markUp")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bpoCode() As AttributeType
            Get
                Return Me.bpoCodeField
            End Get
            Set
                Me.bpoCodeField = value
                Me.RaisePropertyChanged("bpoCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property currCode() As AttributeType
            Get
                Return Me.currCodeField
            End Get
            Set
                Me.currCodeField = value
                ' Changing currCode leaves currEncRate as it was. A caller switching currency sets
                ' both, which raises two notifications.
                Me.RaisePropertyChanged("currCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property currEncRate() As AttributeType
            Get
                Return Me.currEncRateField
            End Get
            Set
                Me.currEncRateField = value
                ' Because the event is raised after the store, a handler for currEncRate sees the
                ' rate just assigned, not the earlier one.
                Me.RaisePropertyChanged("currEncRate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' Setting editDate raises "editDate" after the field changes, so a handler that
                ' reads editDate sees the new value.
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shippingPerc() As AttributeType
            Get
                Return Me.shippingPercField
            End Get
            Set
                Me.shippingPercField = value
                ' shippingPerc is not applied to shipAmt, and setting it changes nothing but its
                ' own field.
                Me.RaisePropertyChanged("shippingPerc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property discountAmt() As AttributeType
            Get
                Return Me.discountAmtField
            End Get
            Set
                Me.discountAmtField = value
                ' discountAmt is not subtracted from anything here. The assignment changes only
                ' discountAmtField.
                Me.RaisePropertyChanged("discountAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipAmt() As AttributeType
            Get
                Return Me.shipAmtField
            End Get
            Set
                Me.shipAmtField = value
                Me.RaisePropertyChanged("shipAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                ' longDesc and description are separate elements, and neither is derived from or
                ' truncated to the other.
                Me.RaisePropertyChanged("longDesc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property purchaseOrder() As AttributeType
            Get
                Return Me.purchaseOrderField
            End Get
            Set
                Me.purchaseOrderField = value
                ' purchaseOrder is held apart from poCode, so assigning one does not fill the
                ' other.
                Me.RaisePropertyChanged("purchaseOrder")
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                ' Assigning linkTranxNum raises one notification and leaves tranxNo unaffected.
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipCounty() As AttributeType
            Get
                Return Me.shipCountyField
            End Get
            Set
                Me.shipCountyField = value
                ' shipCounty is declared after the other shipping fields but belongs to the same
                ' address. It is set and raised on its own.
                Me.RaisePropertyChanged("shipCounty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property billCounty() As AttributeType
            Get
                Return Me.billCountyField
            End Get
            Set
                Me.billCountyField = value
                Me.RaisePropertyChanged("billCounty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipCountry() As AttributeType
            Get
                Return Me.shipCountryField
            End Get
            Set
                Me.shipCountryField = value
                ' shipCountry follows shipCounty and raises only its own name.
                Me.RaisePropertyChanged("shipCountry")
            End Set
        End Property
        
        '''<remarks/>
        Public Property billCountry() As AttributeType
            Get
                Return Me.billCountryField
            End Get
            Set
                Me.billCountryField = value
                ' billCountry, like its shipping twin, raises only its own name when set.
                Me.RaisePropertyChanged("billCountry")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                Me.tranxNoField = value
                ' tranxNo is a plain AttributeType here, and no numeric conversion or sequence is
                ' applied on assignment.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = value
                ' capitalProject follows the same pattern as every property above: assign first,
                ' then raise with the property's name.
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is not written to XML, because the serializer handles public properties and
        ''' fields and the event's hidden backing field is private.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Fires once per property assignment. Reading a response with all 51 header fields present
        ''' raises 51 notifications on this object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handler attached, as on an instance the serializer has just created,
            ' RaiseEvent does nothing. If a handler throws, the exception leaves the setter after
            ' the field already holds the new value, and the assignment is not rolled back.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
