Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every value here travels as an AttributeType element named after its property. A
        ''' property left Nothing is omitted from the XML, not sent empty. No Order is set in this
        ''' class, so moving a property within the class may move its element within the request.
        ''' </summary>
        Private proposalField As AttributeType
        
        ''' <summary>
        ''' Like every field below, titleField is changed only through its property setter in this
        ''' class, so that setter is the one place that raises its PropertyChanged notification.
        ''' Assigning the field directly from new code in this class would change what is serialized
        ''' without telling any listener.
        ''' </summary>
        Private titleField As AttributeType
        
        ''' <summary>
        ''' Fields with matching to-prefixed names come further down (toRegionCode, toFacId,
        ''' toBldg). The class keeps all of them as separate elements, and nothing here copies,
        ''' compares or validates one against another.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        ''' <summary>
        ''' The tot-prefixed fields (totEqp, totMat, totLab, totExt, totHrs and, further down,
        ''' totOth) are AttributeType like the rest, not numeric types. No arithmetic, summing or
        ''' cross-check between them happens in this class.
        ''' </summary>
        Private totEqpField As AttributeType
        
        Private totMatField As AttributeType
        
        Private totLabField As AttributeType
        
        Private totExtField As AttributeType
        
        Private totHrsField As AttributeType
        
        ''' <summary>
        ''' The date-named fields (entDate, reqDate, desiredDate, authorizationDate, editDate and
        ''' promotedDate) are AttributeType rather than DateTime, so this class does no date parsing
        ''' or formatting.
        ''' </summary>
        Private entDateField As AttributeType
        
        Private refField As AttributeType
        
        ''' <summary>
        ''' programFyField and estimateFyField are independent elements. Setting one leaves the
        ''' other as it was.
        ''' </summary>
        Private programFyField As AttributeType
        
        Private categoryField As AttributeType
        
        Private requestorField As AttributeType
        
        Private contactField As AttributeType
        
        Private contactPhField As AttributeType
        
        Private budgetField As AttributeType
        
        Private reqDateField As AttributeType
        
        Private desiredDateField As AttributeType
        
        Private aprCodeField As AttributeType
        
        ''' <summary>
        ''' Flag-like names such as printFlag and processedYn are still AttributeType, not Boolean,
        ''' so no true/false conversion happens here.
        ''' </summary>
        Private printFlagField As AttributeType
        
        Private contactMcField As AttributeType
        
        Private requestorPhField As AttributeType
        
        Private requestorMcField As AttributeType
        
        Private orderTypeField As AttributeType
        
        Private docNoField As AttributeType
        
        Private referenceNoField As AttributeType
        
        ''' <summary>
        ''' entClerkField and editClerkField, like entDateField and editDateField, are not filled
        ''' automatically when another property changes. The caller decides which of them to set on
        ''' each request.
        ''' </summary>
        Private entClerkField As AttributeType
        
        Private shopField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private authorizationNoField As AttributeType
        
        Private authorizationDateField As AttributeType
        
        Private requestorNameField As AttributeType
        
        Private totOthField As AttributeType
        
        Private templateIdField As AttributeType
        
        Private processedYnField As AttributeType
        
        ''' <summary>
        ''' versionField is an ordinary element like the others. This class does not compare it or
        ''' increment it between requests.
        ''' </summary>
        Private versionField As AttributeType
        
        Private toRegionCodeField As AttributeType
        
        Private toFacIdField As AttributeType
        
        Private toBldgField As AttributeType
        
        Private toLocationField As AttributeType
        
        Private toLocIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' cashFlow1Field through cashFlow5Field are five separately named elements, not one
        ''' repeated element, so exactly these five slots exist. A sixth would need its own field,
        ''' property and setter string, and leaving one of the five as Nothing drops just that
        ''' element.
        ''' </summary>
        Private cashFlow1Field As AttributeType
        
        Private cashFlow2Field As AttributeType
        
        Private cashFlow3Field As AttributeType
        
        Private cashFlow4Field As AttributeType
        
        Private cashFlow5Field As AttributeType
        
        Private fcaExtentField As AttributeType
        
        Private fcaPriorityField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private problemCodeField As AttributeType
        
        ''' <summary>
        ''' companyIdField, deptIdField and ocCodeField are independent. Nothing here checks that a
        ''' deptId fits the companyId sent alongside it.
        ''' </summary>
        Private companyIdField As AttributeType
        
        Private deptIdField As AttributeType
        
        Private ocCodeField As AttributeType
        
        Private promotedDateField As AttributeType
        
        Private statusCodeField As AttributeType
        
        ''' <summary>
        ''' longDescField and descriptionField are separate elements. No length limit or truncation
        ''' is applied to either in this class.
        ''' </summary>
        Private longDescField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private promoteStatusField As AttributeType
        
        Private estimateFyField As AttributeType
        
        Private woPriCodeField As AttributeType
        
        ''' <summary>
        ''' A new element goes after this field, with a matching property whose setter passes its
        ''' own name to RaisePropertyChanged. Adding it at the end keeps every element already sent
        ''' in its present relative order.
        ''' </summary>
        Private deficiencyIdField As AttributeType
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                ' The field has no initializer, so this returns Nothing until something assigns
                ' proposal. Callers must assign an AttributeType before reading anything from it.
                Return Me.proposalField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads proposal
                ' inside its callback already sees the new value. Swapping these two lines would
                ' hand listeners the old one.
                Me.proposalField = value
                ' The string must match the property name exactly, including case, because
                ' listeners such as data bindings compare it with property names. Renaming the
                ' property without changing this literal would leave those listeners waiting for a
                ' name that no longer exists.
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property title() As AttributeType
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                ' There is no equality check, so assigning the same AttributeType again, or
                ' Nothing over Nothing, still raises PropertyChanged. Listeners that must react
                ' only to real changes have to compare values themselves.
                Me.RaisePropertyChanged("title")
            End Set
        End Property
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                ' Assigning Nothing here is how a caller removes regionCode from later requests.
                ' Listeners are notified of that exactly as of any other value.
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                ' Handlers run synchronously inside this setter. If one throws, the exception
                ' leaves the setter after facIdField has already changed, so the new value stays
                ' even though the caller sees a failure.
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                ' When XmlSerializer reads XML into a new instance, it calls this setter for each
                ' bldg element it finds, so the notification path runs during deserialization as
                ' well. A missing element means the setter is never called and the field stays
                ' Nothing.
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totEqp() As AttributeType
            Get
                Return Me.totEqpField
            End Get
            Set
                Me.totEqpField = value
                ' No locking surrounds the store and the raise, so code that sets properties from
                ' several threads must synchronize on its own. Otherwise the last write wins and
                ' notifications can arrive in either order.
                Me.RaisePropertyChanged("totEqp")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totMat() As AttributeType
            Get
                Return Me.totMatField
            End Get
            Set
                Me.totMatField = value
                Me.RaisePropertyChanged("totMat")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totLab() As AttributeType
            Get
                Return Me.totLabField
            End Get
            Set
                Me.totLabField = value
                Me.RaisePropertyChanged("totLab")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totExt() As AttributeType
            Get
                Return Me.totExtField
            End Get
            Set
                Me.totExtField = value
                Me.RaisePropertyChanged("totExt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totHrs() As AttributeType
            Get
                Return Me.totHrsField
            End Get
            Set
                Me.totHrsField = value
                Me.RaisePropertyChanged("totHrs")
            End Set
        End Property
        
        '''<remarks/>
        Public Property entDate() As AttributeType
            Get
                Return Me.entDateField
            End Get
            Set
                Me.entDateField = value
                ' Listeners receive "entDate", the property name, never the field name
                ' entDateField, so code that looks up a property by this string finds the public
                ' accessor.
                Me.RaisePropertyChanged("entDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ref() As AttributeType
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
                ' ref is an ordinary identifier in VB, so unlike the bracketed [Namespace] in the
                ' class attribute, this property and its element name need no escaping.
                Me.RaisePropertyChanged("ref")
            End Set
        End Property
        
        '''<remarks/>
        Public Property programFy() As AttributeType
            Get
                Return Me.programFyField
            End Get
            Set
                Me.programFyField = value
                Me.RaisePropertyChanged("programFy")
            End Set
        End Property
        
        '''<remarks/>
        Public Property category() As AttributeType
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
                Me.RaisePropertyChanged("category")
            End Set
        End Property
        
        '''<remarks/>
        Public Property requestor() As AttributeType
            Get
                Return Me.requestorField
            End Get
            Set
                Me.requestorField = value
                ' requestor, requestorName, requestorPh and requestorMc are four independent
                ' elements. Setting one does not fill or clear the others.
                Me.RaisePropertyChanged("requestor")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contact() As AttributeType
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
                Me.RaisePropertyChanged("contact")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactPh() As AttributeType
            Get
                Return Me.contactPhField
            End Get
            Set
                Me.contactPhField = value
                Me.RaisePropertyChanged("contactPh")
            End Set
        End Property
        
        '''<remarks/>
        Public Property budget() As AttributeType
            Get
                Return Me.budgetField
            End Get
            Set
                Me.budgetField = value
                Me.RaisePropertyChanged("budget")
            End Set
        End Property
        
        '''<remarks/>
        Public Property reqDate() As AttributeType
            Get
                Return Me.reqDateField
            End Get
            Set
                Me.reqDateField = value
                Me.RaisePropertyChanged("reqDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property desiredDate() As AttributeType
            Get
                Return Me.desiredDateField
            End Get
            Set
                Me.desiredDateField = value
                Me.RaisePropertyChanged("desiredDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property aprCode() As AttributeType
            Get
                Return Me.aprCodeField
            End Get
            Set
                Me.aprCodeField = value
                Me.RaisePropertyChanged("aprCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property printFlag() As AttributeType
            Get
                Return Me.printFlagField
            End Get
            Set
                Me.printFlagField = value
                Me.RaisePropertyChanged("printFlag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactMc() As AttributeType
            Get
                Return Me.contactMcField
            End Get
            Set
                Me.contactMcField = value
                Me.RaisePropertyChanged("contactMc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property requestorPh() As AttributeType
            Get
                Return Me.requestorPhField
            End Get
            Set
                Me.requestorPhField = value
                Me.RaisePropertyChanged("requestorPh")
            End Set
        End Property
        
        '''<remarks/>
        Public Property requestorMc() As AttributeType
            Get
                Return Me.requestorMcField
            End Get
            Set
                Me.requestorMcField = value
                Me.RaisePropertyChanged("requestorMc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderType() As AttributeType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                Me.RaisePropertyChanged("orderType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property docNo() As AttributeType
            Get
                Return Me.docNoField
            End Get
            Set
                Me.docNoField = value
                Me.RaisePropertyChanged("docNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property referenceNo() As AttributeType
            Get
                Return Me.referenceNoField
            End Get
            Set
                Me.referenceNoField = value
                Me.RaisePropertyChanged("referenceNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property entClerk() As AttributeType
            Get
                Return Me.entClerkField
            End Get
            Set
                Me.entClerkField = value
                Me.RaisePropertyChanged("entClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property authorizationNo() As AttributeType
            Get
                Return Me.authorizationNoField
            End Get
            Set
                Me.authorizationNoField = value
                Me.RaisePropertyChanged("authorizationNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property authorizationDate() As AttributeType
            Get
                Return Me.authorizationDateField
            End Get
            Set
                Me.authorizationDateField = value
                Me.RaisePropertyChanged("authorizationDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property requestorName() As AttributeType
            Get
                Return Me.requestorNameField
            End Get
            Set
                Me.requestorNameField = value
                Me.RaisePropertyChanged("requestorName")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totOth() As AttributeType
            Get
                Return Me.totOthField
            End Get
            Set
                Me.totOthField = value
                Me.RaisePropertyChanged("totOth")
            End Set
        End Property
        
        '''<remarks/>
        Public Property templateId() As AttributeType
            Get
                ' Getters do no validation or defaulting. They return whatever the last setter
                ' call, or the deserializer through that setter, stored in templateIdField.
                Return Me.templateIdField
            End Get
            Set
                Me.templateIdField = value
                Me.RaisePropertyChanged("templateId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property processedYn() As AttributeType
            Get
                Return Me.processedYnField
            End Get
            Set
                Me.processedYnField = value
                Me.RaisePropertyChanged("processedYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property version() As AttributeType
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
                Me.RaisePropertyChanged("version")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toRegionCode() As AttributeType
            Get
                Return Me.toRegionCodeField
            End Get
            Set
                Me.toRegionCodeField = value
                Me.RaisePropertyChanged("toRegionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toFacId() As AttributeType
            Get
                Return Me.toFacIdField
            End Get
            Set
                Me.toFacIdField = value
                Me.RaisePropertyChanged("toFacId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toBldg() As AttributeType
            Get
                Return Me.toBldgField
            End Get
            Set
                Me.toBldgField = value
                Me.RaisePropertyChanged("toBldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toLocation() As AttributeType
            Get
                Return Me.toLocationField
            End Get
            Set
                Me.toLocationField = value
                Me.RaisePropertyChanged("toLocation")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toLocId() As AttributeType
            Get
                Return Me.toLocIdField
            End Get
            Set
                Me.toLocIdField = value
                Me.RaisePropertyChanged("toLocId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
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
        Public Property cashFlow1() As AttributeType
            Get
                Return Me.cashFlow1Field
            End Get
            Set
                Me.cashFlow1Field = value
                ' Each numbered cash-flow setter announces its own name, cashFlow1 through
                ' cashFlow5, so a listener that follows all five must check five names rather than
                ' one.
                Me.RaisePropertyChanged("cashFlow1")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cashFlow2() As AttributeType
            Get
                Return Me.cashFlow2Field
            End Get
            Set
                Me.cashFlow2Field = value
                Me.RaisePropertyChanged("cashFlow2")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cashFlow3() As AttributeType
            Get
                Return Me.cashFlow3Field
            End Get
            Set
                Me.cashFlow3Field = value
                Me.RaisePropertyChanged("cashFlow3")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cashFlow4() As AttributeType
            Get
                Return Me.cashFlow4Field
            End Get
            Set
                Me.cashFlow4Field = value
                Me.RaisePropertyChanged("cashFlow4")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cashFlow5() As AttributeType
            Get
                Return Me.cashFlow5Field
            End Get
            Set
                Me.cashFlow5Field = value
                Me.RaisePropertyChanged("cashFlow5")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fcaExtent() As AttributeType
            Get
                Return Me.fcaExtentField
            End Get
            Set
                Me.fcaExtentField = value
                Me.RaisePropertyChanged("fcaExtent")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fcaPriority() As AttributeType
            Get
                Return Me.fcaPriorityField
            End Get
            Set
                Me.fcaPriorityField = value
                Me.RaisePropertyChanged("fcaPriority")
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property problemCode() As AttributeType
            Get
                Return Me.problemCodeField
            End Get
            Set
                Me.problemCodeField = value
                Me.RaisePropertyChanged("problemCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property companyId() As AttributeType
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
                Me.RaisePropertyChanged("companyId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property deptId() As AttributeType
            Get
                Return Me.deptIdField
            End Get
            Set
                Me.deptIdField = value
                Me.RaisePropertyChanged("deptId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ocCode() As AttributeType
            Get
                Return Me.ocCodeField
            End Get
            Set
                Me.ocCodeField = value
                Me.RaisePropertyChanged("ocCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property promotedDate() As AttributeType
            Get
                Return Me.promotedDateField
            End Get
            Set
                Me.promotedDateField = value
                Me.RaisePropertyChanged("promotedDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property statusCode() As AttributeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                ' This setter changes only statusCode and announces only that name, while
                ' promoteStatus is a separate element. Keeping related values consistent is left
                ' to the caller.
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property promoteStatus() As AttributeType
            Get
                Return Me.promoteStatusField
            End Get
            Set
                Me.promoteStatusField = value
                Me.RaisePropertyChanged("promoteStatus")
            End Set
        End Property
        
        '''<remarks/>
        Public Property estimateFy() As AttributeType
            Get
                Return Me.estimateFyField
            End Get
            Set
                Me.estimateFyField = value
                Me.RaisePropertyChanged("estimateFy")
            End Set
        End Property
        
        '''<remarks/>
        Public Property woPriCode() As AttributeType
            Get
                Return Me.woPriCodeField
            End Get
            Set
                Me.woPriCodeField = value
                Me.RaisePropertyChanged("woPriCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property deficiencyId() As AttributeType
            Get
                Return Me.deficiencyIdField
            End Get
            Set
                Me.deficiencyIdField = value
                ' As with every setter above, the event carries only the name. A listener calls
                ' the getter to read deficiencyId, which already returns the value stored on the
                ' previous line.
                Me.RaisePropertyChanged("deficiencyId")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden backing field named PropertyChangedEvent for this event, and
        ''' RaisePropertyChanged reads that field directly. XmlSerializer writes only public fields
        ''' and properties, so the event and its subscribers never appear in the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can announce changes the same way. Each setter here passes
        ''' its own property name, and any string given is forwarded without a check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the check and the call cannot leave the call with Nothing. The local keeps
            ' the handler list as it was when read.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Is binds tighter than Not in VB, so this reads as Not (propertyChanged Is Nothing).
            ' With no subscribers the delegate is Nothing and the method does nothing at all.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invoking the multicast delegate calls each handler in subscription order, with
                ' Me as sender and one fresh PropertyChangedEventArgs per raise. For example,
                ' setting title with two handlers attached makes two calls, both seeing
                ' PropertyName "title".
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
