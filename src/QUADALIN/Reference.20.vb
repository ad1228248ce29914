' Defines data classes that XmlSerializer reads and writes in the XML namespace named on each
' class. AeIPoeDTypeAttributes holds a flat set of AttributeType values and AeIPoeDTypeDetails
' holds three arrays of child records. AeIPoeActionType pairs an AeIPoeActionTypeAttributes object
' with an AeIPoeActionTypeDetails object, in a fixed element order. Every property setter stores
' the new value first and then raises PropertyChanged with the property's own name, so listeners
' learn of each assignment. The classes share no state and need no call order; each instance keeps
' only its own fields.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each private field backs the public property of the same name minus the Field suffix.
        ''' XmlSerializer ignores private fields and works through the public properties, so the
        ''' property names, not these field names, become the XML element names. Each field holds
        ''' its type's default value until its setter runs, either from caller code or from the
        ''' serializer while reading XML.
        ''' </summary>
        Private poCodeField As AttributeType
        
        ''' <summary>
        ''' poItemField and poCodeField are separate from the fields of the same names in
        ''' AeIPoeActionTypeAttributes. Setting the value in one class never changes the other, so
        ''' code that needs them to match must copy the value across itself.
        ''' </summary>
        Private poItemField As AttributeType
        
        Private poDateField As AttributeType
        
        Private inventoryFlagField As AttributeType
        
        Private msdsFlagField As AttributeType
        
        Private partField As AttributeType
        
        Private serialNoField As AttributeType
        
        Private itmDscField As AttributeType
        
        Private itmUomField As AttributeType
        
        Private itmQtyField As AttributeType
        
        Private recQtyField As AttributeType
        
        Private rejQtyField As AttributeType
        
        Private relQtyField As AttributeType
        
        Private vendPartField As AttributeType
        
        Private vendDscField As AttributeType
        
        Private vendUomField As AttributeType
        
        Private vendCostField As AttributeType
        
        Private vendQtyField As AttributeType
        
        Private binLocationField As AttributeType
        
        Private shipPersonField As AttributeType
        
        Private shipAddr1Field As AttributeType
        
        Private shipAddr2Field As AttributeType
        
        Private shipCityField As AttributeType
        
        Private shipStateField As AttributeType
        
        Private shipZipField As AttributeType
        
        Private billPersonField As AttributeType
        
        Private billAddr1Field As AttributeType
        
        Private billAddr2Field As AttributeType
        
        Private billCityField As AttributeType
        
        Private billStateField As AttributeType
        
        Private billZipField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private subledgerTypeField As AttributeType
        
        Private deliveryDaysField As AttributeType
        
        Private poLineStatusField As AttributeType
        
        Private invoicedQtyField As AttributeType
        
        Private totDistQtyField As AttributeType
        
        Private extRefcodeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private discountAmtField As AttributeType
        
        Private issFacField As AttributeType
        
        Private longDescField As AttributeType
        
        Private tax1AmtField As AttributeType
        
        Private tax2AmtField As AttributeType
        
        Private taxRebateAmtField As AttributeType
        
        Private markupAmtField As AttributeType
        
        Private overrideTermsYnField As AttributeType
        
        ''' <summary>
        ''' Nothing in this class relates the fields to one another, so no setter checks, adjusts or
        ''' clears another property when it runs.
        ''' </summary>
        Private greenYnField As AttributeType
        
        ''' <summary>
        ''' No property carries an XmlElementAttribute, so each property name is used as the XML
        ''' element name exactly as written, including its lower-case first letter. Renaming poCode
        ''' would rename the element, and XML that still uses the old name would no longer be read
        ''' into this property.
        ''' </summary>
        Public Property poCode() As AttributeType
            Get
                ' The getter returns the stored value directly, without checks, and reading never
                ' raises PropertyChanged.
                Return Me.poCodeField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads poCode
                ' inside its PropertyChanged callback already sees the new value.
                Me.poCodeField = value
                ' This literal must equal the property name exactly, because listeners compare
                ' e.PropertyName against it. For example, a handler filtering on "poCode" would
                ' silently stop reacting if the property were renamed and this string were not.
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property
        
        Public Property poItem() As AttributeType
            Get
                Return Me.poItemField
            End Get
            Set
                ' The old value is not compared with the new one, so assigning the same value
                ' twice raises PropertyChanged with "poItem" twice.
                Me.poItemField = value
                Me.RaisePropertyChanged("poItem")
            End Set
        End Property
        
        Public Property poDate() As AttributeType
            Get
                Return Me.poDateField
            End Get
            Set
                ' When XmlSerializer reads a poDate element it calls this setter, so the event is
                ' raised during deserialization too. The serializer creates the instance itself,
                ' though, so a handler only hears it if one was attached before that call.
                Me.poDateField = value
                Me.RaisePropertyChanged("poDate")
            End Set
        End Property
        
        Public Property inventoryFlag() As AttributeType
            Get
                Return Me.inventoryFlagField
            End Get
            Set
                Me.inventoryFlagField = value
                Me.RaisePropertyChanged("inventoryFlag")
            End Set
        End Property
        
        Public Property msdsFlag() As AttributeType
            Get
                Return Me.msdsFlagField
            End Get
            Set
                Me.msdsFlagField = value
                Me.RaisePropertyChanged("msdsFlag")
            End Set
        End Property
        
        Public Property part() As AttributeType
            Get
                Return Me.partField
            End Get
            Set
                Me.partField = value
                Me.RaisePropertyChanged("part")
            End Set
        End Property
        
        Public Property serialNo() As AttributeType
            Get
                Return Me.serialNoField
            End Get
            Set
                Me.serialNoField = value
                Me.RaisePropertyChanged("serialNo")
            End Set
        End Property
        
        Public Property itmDsc() As AttributeType
            Get
                Return Me.itmDscField
            End Get
            Set
                Me.itmDscField = value
                Me.RaisePropertyChanged("itmDsc")
            End Set
        End Property
        
        Public Property itmUom() As AttributeType
            Get
                Return Me.itmUomField
            End Get
            Set
                Me.itmUomField = value
                Me.RaisePropertyChanged("itmUom")
            End Set
        End Property
        
        ''' <summary>
        ''' The property is typed AttributeType like every other member here, not as a number, so no
        ''' arithmetic or range check happens; any value, including Nothing, is stored as given.
        ''' </summary>
        Public Property itmQty() As AttributeType
            Get
                Return Me.itmQtyField
            End Get
            Set
                Me.itmQtyField = value
                Me.RaisePropertyChanged("itmQty")
            End Set
        End Property
        
        Public Property recQty() As AttributeType
            Get
                Return Me.recQtyField
            End Get
            Set
                Me.recQtyField = value
                Me.RaisePropertyChanged("recQty")
            End Set
        End Property
        
        Public Property rejQty() As AttributeType
            Get
                Return Me.rejQtyField
            End Get
            Set
                Me.rejQtyField = value
                Me.RaisePropertyChanged("rejQty")
            End Set
        End Property
        
        Public Property relQty() As AttributeType
            Get
                Return Me.relQtyField
            End Get
            Set
                Me.relQtyField = value
                Me.RaisePropertyChanged("relQty")
            End Set
        End Property
        
        Public Property vendPart() As AttributeType
            Get
                Return Me.vendPartField
            End Get
            Set
                Me.vendPartField = value
                Me.RaisePropertyChanged("vendPart")
            End Set
        End Property
        
        Public Property vendDsc() As AttributeType
            Get
                Return Me.vendDscField
            End Get
            Set
                Me.vendDscField = value
                Me.RaisePropertyChanged("vendDsc")
            End Set
        End Property
        
        Public Property vendUom() As AttributeType
            Get
                Return Me.vendUomField
            End Get
            Set
                Me.vendUomField = value
                Me.RaisePropertyChanged("vendUom")
            End Set
        End Property
        
        Public Property vendCost() As AttributeType
            Get
                Return Me.vendCostField
            End Get
            Set
                ' A PropertyChanged handler receives only the name "vendCost", not the old or new
                ' value. It must read vendCost again to get the new value, which works because the
                ' store-before-raise order is kept.
                Me.vendCostField = value
                Me.RaisePropertyChanged("vendCost")
            End Set
        End Property
        
        Public Property vendQty() As AttributeType
            Get
                Return Me.vendQtyField
            End Get
            Set
                Me.vendQtyField = value
                Me.RaisePropertyChanged("vendQty")
            End Set
        End Property
        
        Public Property binLocation() As AttributeType
            Get
                Return Me.binLocationField
            End Get
            Set
                Me.binLocationField = value
                Me.RaisePropertyChanged("binLocation")
            End Set
        End Property
        
        Public Property shipPerson() As AttributeType
            Get
                Return Me.shipPersonField
            End Get
            Set
                ' Each ship-prefixed property has its own setter, so a caller that updates all
                ' six, from shipPerson through shipZip, raises six separate PropertyChanged events
                ' with no batching.
                Me.shipPersonField = value
                Me.RaisePropertyChanged("shipPerson")
            End Set
        End Property
        
        Public Property shipAddr1() As AttributeType
            Get
                Return Me.shipAddr1Field
            End Get
            Set
                Me.shipAddr1Field = value
                Me.RaisePropertyChanged("shipAddr1")
            End Set
        End Property
        
        Public Property shipAddr2() As AttributeType
            Get
                Return Me.shipAddr2Field
            End Get
            Set
                Me.shipAddr2Field = value
                Me.RaisePropertyChanged("shipAddr2")
            End Set
        End Property
        
        Public Property shipCity() As AttributeType
            Get
                Return Me.shipCityField
            End Get
            Set
                Me.shipCityField = value
                Me.RaisePropertyChanged("shipCity")
            End Set
        End Property
        
        Public Property shipState() As AttributeType
            Get
                Return Me.shipStateField
            End Get
            Set
                Me.shipStateField = value
                Me.RaisePropertyChanged("shipState")
            End Set
        End Property
        
        Public Property shipZip() As AttributeType
            Get
                Return Me.shipZipField
            End Get
            Set
                Me.shipZipField = value
                Me.RaisePropertyChanged("shipZip")
            End Set
        End Property
        
        Public Property billPerson() As AttributeType
            Get
                Return Me.billPersonField
            End Get
            Set
                Me.billPersonField = value
                Me.RaisePropertyChanged("billPerson")
            End Set
        End Property
        
        Public Property billAddr1() As AttributeType
            Get
                Return Me.billAddr1Field
            End Get
            Set
                Me.billAddr1Field = value
                Me.RaisePropertyChanged("billAddr1")
            End Set
        End Property
        
        Public Property billAddr2() As AttributeType
            Get
                Return Me.billAddr2Field
            End Get
            Set
                Me.billAddr2Field = value
                Me.RaisePropertyChanged("billAddr2")
            End Set
        End Property
        
        Public Property billCity() As AttributeType
            Get
                Return Me.billCityField
            End Get
            Set
                Me.billCityField = value
                Me.RaisePropertyChanged("billCity")
            End Set
        End Property
        
        Public Property billState() As AttributeType
            Get
                Return Me.billStateField
            End Get
            Set
                Me.billStateField = value
                Me.RaisePropertyChanged("billState")
            End Set
        End Property
        
        Public Property billZip() As AttributeType
            Get
                Return Me.billZipField
            End Get
            Set
                Me.billZipField = value
                Me.RaisePropertyChanged("billZip")
            End Set
        End Property
        
        Public Property shipAmt() As AttributeType
            Get
                Return Me.shipAmtField
            End Get
            Set
                Me.shipAmtField = value
                Me.RaisePropertyChanged("shipAmt")
            End Set
        End Property
        
        Public Property subledgerType() As AttributeType
            Get
                Return Me.subledgerTypeField
            End Get
            Set
                Me.subledgerTypeField = value
                Me.RaisePropertyChanged("subledgerType")
            End Set
        End Property
        
        Public Property deliveryDays() As AttributeType
            Get
                Return Me.deliveryDaysField
            End Get
            Set
                Me.deliveryDaysField = value
                Me.RaisePropertyChanged("deliveryDays")
            End Set
        End Property
        
        Public Property poLineStatus() As AttributeType
            Get
                Return Me.poLineStatusField
            End Get
            Set
                Me.poLineStatusField = value
                Me.RaisePropertyChanged("poLineStatus")
            End Set
        End Property
        
        ''' <summary>
        ''' invoicedQty and totDistQty are stored independently of itmQty, recQty, rejQty and
        ''' relQty. No setter recomputes or validates one of them from the others, so any
        ''' consistency among them must be kept by the code that assigns them.
        ''' </summary>
        Public Property invoicedQty() As AttributeType
            Get
                Return Me.invoicedQtyField
            End Get
            Set
                Me.invoicedQtyField = value
                Me.RaisePropertyChanged("invoicedQty")
            End Set
        End Property
        
        Public Property totDistQty() As AttributeType
            Get
                Return Me.totDistQtyField
            End Get
            Set
                Me.totDistQtyField = value
                Me.RaisePropertyChanged("totDistQty")
            End Set
        End Property
        
        Public Property extRefcode() As AttributeType
            Get
                Return Me.extRefcodeField
            End Get
            Set
                Me.extRefcodeField = value
                Me.RaisePropertyChanged("extRefcode")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate and editClerk are not stamped automatically when other properties change; they
        ''' only change when a caller or the serializer assigns them.
        ''' </summary>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Property discountAmt() As AttributeType
            Get
                Return Me.discountAmtField
            End Get
            Set
                Me.discountAmtField = value
                Me.RaisePropertyChanged("discountAmt")
            End Set
        End Property
        
        Public Property issFac() As AttributeType
            Get
                Return Me.issFacField
            End Get
            Set
                Me.issFacField = value
                Me.RaisePropertyChanged("issFac")
            End Set
        End Property
        
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
            End Set
        End Property
        
        Public Property tax1Amt() As AttributeType
            Get
                Return Me.tax1AmtField
            End Get
            Set
                ' tax1Amt, tax2Amt, taxRebateAmt, markupAmt, discountAmt and shipAmt are each
                ' stored unchanged, and no setter here derives a total from them.
                Me.tax1AmtField = value
                Me.RaisePropertyChanged("tax1Amt")
            End Set
        End Property
        
        Public Property tax2Amt() As AttributeType
            Get
                Return Me.tax2AmtField
            End Get
            Set
                Me.tax2AmtField = value
                Me.RaisePropertyChanged("tax2Amt")
            End Set
        End Property
        
        Public Property taxRebateAmt() As AttributeType
            Get
                Return Me.taxRebateAmtField
            End Get
            Set
                Me.taxRebateAmtField = value
                Me.RaisePropertyChanged("taxRebateAmt")
            End Set
        End Property
        
        Public Property markupAmt() As AttributeType
            Get
                Return Me.markupAmtField
            End Get
            Set
                Me.markupAmtField = value
                Me.RaisePropertyChanged("markupAmt")
            End Set
        End Property
        
        Public Property overrideTermsYn() As AttributeType
            Get
                Return Me.overrideTermsYnField
            End Get
            Set
                Me.overrideTermsYnField = value
                Me.RaisePropertyChanged("overrideTermsYn")
            End Set
        End Property
        
        ''' <summary>
        ''' A new member follows the same pattern: a private field, a public property whose name is
        ''' the XML element name, and a setter that stores the value and then raises PropertyChanged
        ''' with that exact name.
        ''' </summary>
        Public Property greenYn() As AttributeType
            Get
                Return Me.greenYnField
            End Get
            Set
                Me.greenYnField = value
                Me.RaisePropertyChanged("greenYn")
            End Set
        End Property
        
        ''' <summary>
        ''' The Implements clause binds this event to INotifyPropertyChanged.PropertyChanged, which
        ''' data-binding code subscribes to through the interface. Each class in this file declares
        ''' its own event, so a handler on one object hears nothing from the objects it holds in its
        ''' properties or arrays.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected, so only this class and classes derived from it can raise the
        ''' event. It passes Me as the sender, so one handler shared by many instances can tell
        ''' which object changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Otherwise the handlers run
            ' synchronously on the calling thread, and an exception thrown by one propagates out
            ' of the setter after the field has already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The three arrays are independent; nothing checks their lengths or links an entry in one
        ''' list to an entry in another. Each starts as Nothing until it is assigned.
        ''' </summary>
        Private aeIPoeActionListField() As AeIPoeActionType
        
        Private aeIPoeDUdfListField() As AeIPoeDUdfType
        
        Private aeIPoePListField() As AeIPoePType
        
        ''' <summary>
        ''' With XmlArrayItemAttribute, the array is written as a wrapper element named
        ''' aeIPoeActionList holding one aeIPoeAction element per item; a two-item array, for
        ''' example, gives the wrapper with two aeIPoeAction children. IsNullable:=false means an
        ''' item that is Nothing is left out rather than written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeAction", IsNullable:=false)>  _
        Public Property aeIPoeActionList() As AeIPoeActionType()
            Get
                ' The getter returns the array itself, not a copy, so a caller that replaces an
                ' item through it changes this object's data without raising PropertyChanged.
                Return Me.aeIPoeActionListField
            End Get
            Set
                ' Only assigning a whole array raises the event. Setting aeIPoeActionList(0) goes
                ' unnoticed by listeners, while assigning a new array raises "aeIPoeActionList".
                Me.aeIPoeActionListField = value
                Me.RaisePropertyChanged("aeIPoeActionList")
            End Set
        End Property
        
        ''' <summary>
        ''' This uses the same wrapper-and-item layout, with an aeIPoeDUdfList wrapper holding
        ''' aeIPoeDUdf items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeDUdf", IsNullable:=false)>  _
        Public Property aeIPoeDUdfList() As AeIPoeDUdfType()
            Get
                Return Me.aeIPoeDUdfListField
            End Get
            Set
                Me.aeIPoeDUdfListField = value
                Me.RaisePropertyChanged("aeIPoeDUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' The item name given in the attribute, aeIPoeP, decides the element name of each entry,
        ''' not the AeIPoePType class name, so renaming the class leaves the XML unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeP", IsNullable:=false)>  _
        Public Property aeIPoePList() As AeIPoePType()
            Get
                Return Me.aeIPoePListField
            End Get
            Set
                Me.aeIPoePListField = value
                Me.RaisePropertyChanged("aeIPoePList")
            End Set
        End Property
        
        ''' <summary>
        ''' This event reports only replacements of whole arrays, never changes made inside the
        ''' array elements.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeActionType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the other classes here, this type is not marked anonymous, so it is a named type
        ''' in the XML schema that the aeIPoeActionList array items refer to. Both fields stay
        ''' Nothing until they are set.
        ''' </summary>
        Private attributesField As AeIPoeActionTypeAttributes
        
        Private detailsField As AeIPoeActionTypeDetails
        
        ''' <summary>
        ''' Order:=0 and Order:=1 make XmlSerializer write attributes before details and expect them
        ''' in that order when reading. Once any member carries Order, XmlSerializer requires it on
        ''' every serialized member, so a new property here needs its own Order value or building
        ''' the serializer fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeActionTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The object is stored by reference, so later changes made directly on that
                ' AeIPoeActionTypeAttributes instance raise its own PropertyChanged, not this
                ' object's "attributes" notification.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeActionTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Setting details to Nothing is allowed and still raises "details"; the element is
                ' then left out when the object is written.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' sender is this AeIPoeActionType, even when the change being reported is the
            ' replacement of a nested object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeActionTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private seqField As AttributeType
        
        Private poItemField As AttributeType
        
        Private expActionCodeField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private contactNameField As AttributeType
        
        Private loginField As AttributeType
        
        Private entryDateField As AttributeType
        
        Private expDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private poCodeField As AttributeType
        
        ''' <summary>
        ''' seq is stored like every other AttributeType value. Nothing keeps it in step with the
        ''' item's position in aeIPoeActionList, so the two can disagree.
        ''' </summary>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property poItem() As AttributeType
            Get
                Return Me.poItemField
            End Get
            Set
                Me.poItemField = value
                Me.RaisePropertyChanged("poItem")
            End Set
        End Property
        
        Public Property expActionCode() As AttributeType
            Get
                Return Me.expActionCodeField
            End Get
            Set
                Me.expActionCodeField = value
                Me.RaisePropertyChanged("expActionCode")
            End Set
        End Property
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Property contactName() As AttributeType
            Get
                Return Me.contactNameField
            End Get
            Set
                Me.contactNameField = value
                Me.RaisePropertyChanged("contactName")
            End Set
        End Property
        
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                Me.RaisePropertyChanged("login")
            End Set
        End Property
        
        ''' <summary>
        ''' entryDate, expDate and editDate are set independently, and no setter checks one date
        ''' against another.
        ''' </summary>
        Public Property entryDate() As AttributeType
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
                Me.RaisePropertyChanged("entryDate")
            End Set
        End Property
        
        Public Property expDate() As AttributeType
            Get
                Return Me.expDateField
            End Get
            Set
                Me.expDateField = value
                Me.RaisePropertyChanged("expDate")
            End Set
        End Property
        
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' This poCode is separate from AeIPoeDTypeAttributes.poCode, and assigning it raises only
        ''' this object's event.
        ''' </summary>
        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                Me.poCodeField = value
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners on this class hear each assignment made to its eleven properties, one event
        ''' per setter call.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' As in the other classes, handlers run synchronously before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeActionTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeIPoeActionTypeDetails declares no properties, so XmlSerializer writes a non-null
        ''' instance as an empty details element. When reading, it does not store any child elements
        ''' it finds.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' A class derived from this one can call this method to notify listeners about members it
        ''' adds; inside this class, no setter calls it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
