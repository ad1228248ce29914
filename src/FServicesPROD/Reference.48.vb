' Holds XML-serializable data for two record shapes. In each shape an outer type owns one
' "attributes" object with scalar fields and one "details" object with nested content.
' XmlSerializer writes the attributes element first and the details element second. For
' AeCpPayAppDType, the details part holds two arrays: one of AeCpPayAppDAcctType entries and one
' of AeCpPayAppDFundType entries. Every setter stores the new value and then raises
' PropertyChanged with the property's own name, so a listener reading the property sees the new
' value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD

    ''' <summary>
    ''' The XmlType namespace applies to this type's elements on both write and read, so any XML fed
    ''' back in must use the same namespace URI or its elements will not bind. DebuggerStepThrough
    ''' makes the debugger step over these accessors, so a breakpoint is needed to stop inside them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts as Nothing. XmlSerializer omits a Nothing element entirely rather than writing an
        ''' empty one, so an unassigned attributes part simply does not appear in the output.
        ''' </summary>
        Private attributesField As AeCpPayAppFundTypeAttributes

        ''' <summary>
        ''' Also Nothing until assigned, with the same omit-on-Nothing behaviour as attributesField.
        ''' </summary>
        Private detailsField As AeCpPayAppFundTypeDetails

        ''' <summary>
        ''' Order:=0 here and Order:=1 on details fix the element sequence as attributes then
        ''' details. Once one serialized member of a class has an Order, XmlSerializer rejects the
        ''' class unless every serialized member has one, so a new property here needs its own
        ''' value, for example Order:=2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPayAppFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The event is raised after the field is stored. It is raised even when the same
                ' object is assigned again, because no comparison with the old value is made.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPayAppFundTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Any handler sees sender as this instance and PropertyName "details". Setting
                ' attributes and then details gives two events, in that order.
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Satisfies INotifyPropertyChanged. Each class here declares its own copy of this event,
        ''' and they share no base class beyond Object, so a change to notification must be repeated
        ''' in every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so only this class or a derived one can raise the event. RaiseEvent does
        ''' nothing when no handler is attached, so setters work without subscribers. The name is
        ''' passed as a literal string, so renaming a property means editing its string by hand.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' AnonymousType:=true keeps this type from appearing as a named schema type; its content is
    ''' described inline under the parent's attributes element. No property has an ElementName, so
    ''' each property name, including its lowercase first letter, is the XML element name. Renaming
    ''' a property therefore changes the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' All seven fields hold AttributeType values and start as Nothing. Any field left
        ''' unassigned is left out of the serialized XML.
        ''' </summary>
        Private payAppNoField As AttributeType

        Private fundingSourceField As AttributeType

        Private refSequenceField As AttributeType

        Private seqNoField As AttributeType

        Private expenseAmtField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' Properties in this class carry no Order attribute, so their element sequence is not
        ''' pinned the way attributes and details are. If Order is added to one property here, every
        ''' property in this class needs one.
        ''' </summary>
        Public Property payAppNo() As AttributeType
            Get
                Return Me.payAppNoField
            End Get
            Set
                Me.payAppNoField = value
                Me.RaisePropertyChanged("payAppNo")
            End Set
        End Property

        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property

        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property

        ''' <summary>
        ''' seqNo and refSequence are stored independently. Nothing in this class relates one to the
        ''' other or checks them.
        ''' </summary>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property

        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
            End Set
        End Property

        ''' <summary>
        ''' editDate and editClerk also exist on AeCpPayAppDTypeAttributes. The two classes hold
        ''' them separately, and no shown code copies one into the other.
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

        ''' <summary>
        ''' Same event contract as the outer class. Handlers get PropertyName values such as
        ''' "payAppNo" or "editClerk", exactly as spelled in the setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Declares no fields or properties. An assigned instance serializes as an empty details
    ''' element. On read, any child content has nothing to bind to and is skipped, surfacing only
    ''' through XmlSerializer's unknown-node events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' With no properties here, no setter in this class calls RaisePropertyChanged. The event
        ''' fires only if a derived class calls the protected raiser.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has the same two-part shape as AeCpPayAppFundType but pairs with the line-level attribute
    ''' and detail classes. This outer type has no AnonymousType, so it stays a named type in the
    ''' schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until assigned. A Nothing value is omitted from the XML rather than written as
        ''' an empty element.
        ''' </summary>
        Private attributesField As AeCpPayAppDTypeAttributes

        Private detailsField As AeCpPayAppDTypeDetails

        ''' <summary>
        ''' Order:=0 and Order:=1 put attributes before details in the XML. The
        ''' Order-on-every-member rule applies to any property added here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPayAppDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPayAppDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds 31 AttributeType fields for one line record, each exposed by a property that follows
    ''' the store-then-notify pattern. Like the other attribute class, it is anonymous in the
    ''' schema, and each element is named after its property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' payAppNo also appears on AeCpPayAppFundTypeAttributes. Nothing here keeps the two values
        ''' equal; callers that need them to match must set both.
        ''' </summary>
        Private payAppNoField As AttributeType

        Private lineItemField As AttributeType

        Private descriptionField As AttributeType

        Private voidYnField As AttributeType

        Private capitalProjectField As AttributeType

        Private componentIdField As AttributeType

        Private componentField As AttributeType

        Private contractNoField As AttributeType

        Private contractLineItemField As AttributeType

        ''' <summary>
        ''' The invoice and accepted amounts are kept as separate fields. For example, setting
        ''' invoiceSubtotal leaves acceptedSubtotal untouched, and no amount here is derived from
        ''' another.
        ''' </summary>
        Private invoiceSubtotalField As AttributeType

        Private invoiceRetainageField As AttributeType

        Private acceptedSubtotalField As AttributeType

        Private acceptedRetainageField As AttributeType

        Private longDescField As AttributeType

        Private invoiceRetainedField As AttributeType

        Private acceptedRetainedField As AttributeType

        ''' <summary>
        ''' The tax, discount, ship and markup fields each have invoice-prefixed counterparts
        ''' further down. Each pair is stored and notified separately, with no rule linking them.
        ''' </summary>
        Private tax1AmtField As AttributeType

        Private tax2AmtField As AttributeType

        Private taxRebateAmtField As AttributeType

        Private discountAmtField As AttributeType

        Private shipAmtField As AttributeType

        Private markupAmtField As AttributeType

        Private overrideTermsYnField As AttributeType

        Private invoiceDiscountAmtField As AttributeType

        Private invoiceTax1AmtField As AttributeType

        Private invoiceTax2AmtField As AttributeType

        Private invoiceTaxRebateAmtField As AttributeType

        Private invoiceMarkupAmtField As AttributeType

        Private baseAmountField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Public Property payAppNo() As AttributeType
            Get
                Return Me.payAppNoField
            End Get
            Set
                Me.payAppNoField = value
                ' For example, assigning lineItem raises exactly one event named "lineItem".
                ' Assigning all 31 properties in turn raises 31 events.
                Me.RaisePropertyChanged("payAppNo")
            End Set
        End Property

        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
                Me.RaisePropertyChanged("lineItem")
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

        Public Property voidYn() As AttributeType
            Get
                Return Me.voidYnField
            End Get
            Set
                Me.voidYnField = value
                Me.RaisePropertyChanged("voidYn")
            End Set
        End Property

        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = value
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property

        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property

        Public Property component() As AttributeType
            Get
                Return Me.componentField
            End Get
            Set
                Me.componentField = value
                Me.RaisePropertyChanged("component")
            End Set
        End Property

        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property

        Public Property contractLineItem() As AttributeType
            Get
                Return Me.contractLineItemField
            End Get
            Set
                Me.contractLineItemField = value
                Me.RaisePropertyChanged("contractLineItem")
            End Set
        End Property

        Public Property invoiceSubtotal() As AttributeType
            Get
                Return Me.invoiceSubtotalField
            End Get
            Set
                Me.invoiceSubtotalField = value
                Me.RaisePropertyChanged("invoiceSubtotal")
            End Set
        End Property

        Public Property invoiceRetainage() As AttributeType
            Get
                Return Me.invoiceRetainageField
            End Get
            Set
                Me.invoiceRetainageField = value
                Me.RaisePropertyChanged("invoiceRetainage")
            End Set
        End Property

        Public Property acceptedSubtotal() As AttributeType
            Get
                Return Me.acceptedSubtotalField
            End Get
            Set
                Me.acceptedSubtotalField = value
                Me.RaisePropertyChanged("acceptedSubtotal")
            End Set
        End Property

        Public Property acceptedRetainage() As AttributeType
            Get
                Return Me.acceptedRetainageField
            End Get
            Set
                Me.acceptedRetainageField = value
                Me.RaisePropertyChanged("acceptedRetainage")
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

        Public Property invoiceRetained() As AttributeType
            Get
                Return Me.invoiceRetainedField
            End Get
            Set
                Me.invoiceRetainedField = value
                Me.RaisePropertyChanged("invoiceRetained")
            End Set
        End Property

        Public Property acceptedRetained() As AttributeType
            Get
                Return Me.acceptedRetainedField
            End Get
            Set
                Me.acceptedRetainedField = value
                Me.RaisePropertyChanged("acceptedRetained")
            End Set
        End Property

        Public Property tax1Amt() As AttributeType
            Get
                Return Me.tax1AmtField
            End Get
            Set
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

        Public Property discountAmt() As AttributeType
            Get
                Return Me.discountAmtField
            End Get
            Set
                Me.discountAmtField = value
                Me.RaisePropertyChanged("discountAmt")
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

        Public Property markupAmt() As AttributeType
            Get
                Return Me.markupAmtField
            End Get
            Set
                Me.markupAmtField = value
                Me.RaisePropertyChanged("markupAmt")
            End Set
        End Property

        ''' <summary>
        ''' overrideTermsYn and voidYn are AttributeType like every other field. No flag logic or
        ''' validation runs when they are set.
        ''' </summary>
        Public Property overrideTermsYn() As AttributeType
            Get
                Return Me.overrideTermsYnField
            End Get
            Set
                Me.overrideTermsYnField = value
                Me.RaisePropertyChanged("overrideTermsYn")
            End Set
        End Property

        Public Property invoiceDiscountAmt() As AttributeType
            Get
                Return Me.invoiceDiscountAmtField
            End Get
            Set
                Me.invoiceDiscountAmtField = value
                Me.RaisePropertyChanged("invoiceDiscountAmt")
            End Set
        End Property

        Public Property invoiceTax1Amt() As AttributeType
            Get
                Return Me.invoiceTax1AmtField
            End Get
            Set
                Me.invoiceTax1AmtField = value
                Me.RaisePropertyChanged("invoiceTax1Amt")
            End Set
        End Property

        Public Property invoiceTax2Amt() As AttributeType
            Get
                Return Me.invoiceTax2AmtField
            End Get
            Set
                Me.invoiceTax2AmtField = value
                Me.RaisePropertyChanged("invoiceTax2Amt")
            End Set
        End Property

        Public Property invoiceTaxRebateAmt() As AttributeType
            Get
                Return Me.invoiceTaxRebateAmtField
            End Get
            Set
                Me.invoiceTaxRebateAmtField = value
                Me.RaisePropertyChanged("invoiceTaxRebateAmt")
            End Set
        End Property

        Public Property invoiceMarkupAmt() As AttributeType
            Get
                Return Me.invoiceMarkupAmtField
            End Get
            Set
                Me.invoiceMarkupAmtField = value
                Me.RaisePropertyChanged("invoiceMarkupAmt")
            End Set
        End Property

        ''' <summary>
        ''' baseAmount is stored as given. No total is computed from the amount fields in this
        ''' class.
        ''' </summary>
        Public Property baseAmount() As AttributeType
            Get
                Return Me.baseAmountField
            End Get
            Set
                Me.baseAmountField = value
                Me.RaisePropertyChanged("baseAmount")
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
        ''' Handlers attached here see changes only on this attributes object. The owning
        ''' AeCpPayAppDType raises its own event only when the whole attributes object is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds the nested lists of one line record. Each list serializes as a wrapper element named
    ''' after its property, with one child element per array entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing by default. A Nothing array writes no aeCpPayAppDAcctList element at all, while
        ''' a zero-length array writes an empty wrapper element.
        ''' </summary>
        Private aeCpPayAppDAcctListField() As AeCpPayAppDAcctType

        ''' <summary>
        ''' Follows the same Nothing versus empty-array behaviour as the account list.
        ''' </summary>
        Private aeCpPayAppDFundListField() As AeCpPayAppDFundType

        ''' <summary>
        ''' Names each entry aeCpPayAppDAcct inside the aeCpPayAppDAcctList wrapper. For example, an
        ''' array of two entries gives a wrapper with two aeCpPayAppDAcct children.
        ''' IsNullable:=false means no entry is written with an xsi:nil marker.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPayAppDAcct", IsNullable:=false)>  _
        Public Property aeCpPayAppDAcctList() As AeCpPayAppDAcctType()
            Get
                Return Me.aeCpPayAppDAcctListField
            End Get
            Set
                ' Only replacing the whole array raises the event. Changing an element inside the
                ' existing array does not call this setter, so listeners are not told.
                Me.aeCpPayAppDAcctListField = value
                Me.RaisePropertyChanged("aeCpPayAppDAcctList")
            End Set
        End Property

        ''' <summary>
        ''' Names each entry aeCpPayAppDFund inside the aeCpPayAppDFundList wrapper, with the same
        ''' no-xsi:nil rule as the account list.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPayAppDFund", IsNullable:=false)>  _
        Public Property aeCpPayAppDFundList() As AeCpPayAppDFundType()
            Get
                Return Me.aeCpPayAppDFundListField
            End Get
            Set
                ' As with the account list, the event fires on array replacement only, not on
                ' edits to its entries.
                Me.aeCpPayAppDFundListField = value
                Me.RaisePropertyChanged("aeCpPayAppDFundList")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises the event for this details object only. Changes inside AeCpPayAppDAcctType or
        ''' AeCpPayAppDFundType entries reach listeners only through whatever those types raise
        ''' themselves.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
