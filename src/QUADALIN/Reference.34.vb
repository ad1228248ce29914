' Defines data classes that mirror XML elements in a web-service namespace so that XmlSerializer
' can read and write them. Each record type pairs an attributes object with a details object, and
' the serializer writes them in that order. An attributes class holds named values of type
' AttributeType, and a details class either is empty or holds child lists. Every class implements
' INotifyPropertyChanged, and every setter stores the new value and then raises PropertyChanged
' with the property name, so a bound UI or other listener sees each assignment as it happens. None
' of the classes checks, converts or computes anything.
Namespace QUADALIN

    ''' <summary>
    ''' Has no fields or properties, so XmlSerializer writes it as an empty element and ignores any
    ''' content inside that element when reading. AnonymousType:=true makes its schema type an
    ''' inline type inside its parent element rather than a named type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Raised only through RaisePropertyChanged. When nothing has subscribed, RaiseEvent does
        ''' nothing, so a fresh object can be filled in without any listener attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can raise the event for its own members. The name is passed
        ''' on unchecked, so a misspelled name reaches listeners as given and matches no binding.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the inline attributes and details types, this one is a named schema type, so other
    ''' types can refer to it by name. It holds one attributes object and one details object and
    ''' does nothing with either beyond storing them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing here creates the object, so it stays null until it is set, and a null value
        ''' leaves the element out of the XML.
        ''' </summary>
        Private attributesField As AeCpConsultInvFundTypeAttributes

        Private detailsField As AeCpConsultInvFundTypeDetails

        ''' <summary>
        ''' The Order values make XmlSerializer write attributes before details. When any public
        ''' member of a class has an Order, all of them must, or the serializer throws an
        ''' InvalidOperationException when it is built, so a new property added here needs an Order
        ''' too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpConsultInvFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' attributes sees the new object. There is no equality check, so setting the same
                ' reference again still raises the event.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places details after attributes. The reader expects that sequence, so swapping
        ''' the numbers changes the element order on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpConsultInvFundTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The listener is told only that the reference changed. Changes inside the new
                ' details object fire that object's own PropertyChanged, not this one.
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is always Me, so one handler attached to several instances can tell them
            ' apart by sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds seven values of type AttributeType. No Order is set, so none may be added here without
    ''' giving every member one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each backing field starts as Nothing and stays so until its setter runs. A Nothing value
        ''' is left out of the serialized element.
        ''' </summary>
        Private transactionNoField As AttributeType

        Private fundingSourceField As AttributeType

        Private seqNoField As AttributeType

        Private refSequenceField As AttributeType

        Private expenseAmtField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Public Property transactionNo() As AttributeType
            Get
                Return Me.transactionNoField
            End Get
            Set
                ' This is the setter pattern of the whole namespace: store the value, then notify.
                ' No validation happens, so any AttributeType value, including Nothing, is
                ' accepted.
                Me.transactionNoField = value
                Me.RaisePropertyChanged("transactionNo")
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

        ''' <summary>
        ''' seqNo and refSequence are separate values, and this class does not relate one to the
        ''' other.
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
        ''' The amount is stored as an AttributeType rather than as a number, so this class does no
        ''' parsing, rounding or sum checking. Any such work happens wherever the value is read.
        ''' </summary>
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
            End Set
        End Property

        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' editDate is stored exactly as given. No date parsing or comparison happens here,
                ' so an ill-formed value passes through unchanged.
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
                ' This setter raises the event even when the value is unchanged, so a listener
                ' that treats every notification as an edit counts repeated assignments.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property

        ''' <summary>
        ''' Works like the event on the other classes, but each class declares its own, so a handler
        ''' has to be attached to each instance it should watch.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no members of its own, like the other empty details class. The parent's details property
    ''' can hold an instance or Nothing, and the two give different XML: an empty element or none at
    ''' all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has the same shape as AeCpConsultInvFundType, one attributes part and one details part, but
    ''' its details part carries two child lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private attributesField As AeCpConsultInvDTypeAttributes

        Private detailsField As AeCpConsultInvDTypeDetails

        ''' <summary>
        ''' Order 0 puts attributes first, as in the other record type. The Order rule means both
        ''' properties here must keep an explicit Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpConsultInvDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Raised after the assignment, so a handler sees the new attributes object.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 makes details follow attributes. A reader that expects the two in this order
        ''' depends on these numbers staying as they are.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpConsultInvDTypeDetails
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
    ''' Holds line-level values, several of them paired, such as tax1Amt with invoiceTax1Amt and
    ''' discountAmt with invoiceDiscountAmt. The class keeps every pair independent: setting one
    ''' value never updates or checks its partner.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private transactionNoField As AttributeType

        Private lineItemField As AttributeType

        Private descriptionField As AttributeType

        ''' <summary>
        ''' voidYn stays an AttributeType. Nothing here turns it into a Boolean, so any value set is
        ''' kept as given.
        ''' </summary>
        Private voidYnField As AttributeType

        Private capitalProjectField As AttributeType

        Private componentIdField As AttributeType

        Private componentField As AttributeType

        Private contractNoField As AttributeType

        Private contractLineItemField As AttributeType

        ''' <summary>
        ''' invoiceAmount and acceptedAmount are stored side by side with no rule tying them
        ''' together, so acceptedAmount can exceed invoiceAmount as far as this class is concerned.
        ''' </summary>
        Private invoiceAmountField As AttributeType

        Private acceptedAmountField As AttributeType

        Private longDescField As AttributeType

        Private tax1AmtField As AttributeType

        Private tax2AmtField As AttributeType

        Private taxRebateAmtField As AttributeType

        Private discountAmtField As AttributeType

        Private shipAmtField As AttributeType

        Private markupAmtField As AttributeType

        ''' <summary>
        ''' Like voidYn, overrideTermsYn is stored unconverted. Switching between terms-based and
        ''' invoice-level amounts is not done anywhere in this class.
        ''' </summary>
        Private overrideTermsYnField As AttributeType

        Private invoiceDiscountAmtField As AttributeType

        Private invoiceTax1AmtField As AttributeType

        Private invoiceTax2AmtField As AttributeType

        Private invoiceTaxRebateAmtField As AttributeType

        Private invoiceMarkupAmtField As AttributeType

        ''' <summary>
        ''' baseAmount is not computed from the other amounts. It holds only what the caller or the
        ''' deserializer sets.
        ''' </summary>
        Private baseAmountField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Public Property transactionNo() As AttributeType
            Get
                Return Me.transactionNoField
            End Get
            Set
                Me.transactionNoField = value
                Me.RaisePropertyChanged("transactionNo")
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

        ''' <summary>
        ''' component and componentId are separate fields, so they can disagree, and no lookup
        ''' between them happens here.
        ''' </summary>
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

        Public Property invoiceAmount() As AttributeType
            Get
                Return Me.invoiceAmountField
            End Get
            Set
                ' The setter stores the reference as given. Changes made later inside that
                ' AttributeType object raise no event from this class.
                Me.invoiceAmountField = value
                Me.RaisePropertyChanged("invoiceAmount")
            End Set
        End Property

        Public Property acceptedAmount() As AttributeType
            Get
                Return Me.acceptedAmountField
            End Get
            Set
                Me.acceptedAmountField = value
                Me.RaisePropertyChanged("acceptedAmount")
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

        Public Property baseAmount() As AttributeType
            Get
                Return Me.baseAmountField
            End Get
            Set
                ' Every property of this class follows the same store-then-notify setter, so a
                ' listener receives one PropertyChanged per assignment, in the order the caller
                ' makes them.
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by all of this class's setters. A listener can filter on PropertyName to react,
        ''' for example, only to the amount fields.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Carries two child lists for the line: one of AeCpConsultInvDAcctType entries and one of
    ''' AeCpConsultInvDFundType entries. Each list is written as a wrapper element named after its
    ''' property, with one child element per entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The array stays Nothing until it is assigned or deserialized. Code that reads it must
        ''' check for Nothing before indexing or looping.
        ''' </summary>
        Private aeCpConsultInvDAcctListField() As AeCpConsultInvDAcctType

        Private aeCpConsultInvDFundListField() As AeCpConsultInvDFundType

        ''' <summary>
        ''' Each entry is written as an aeCpConsultInvDAcct element. With IsNullable:=false, an
        ''' entry that is Nothing is not written as an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvDAcct", IsNullable:=false)>  _
        Public Property aeCpConsultInvDAcctList() As AeCpConsultInvDAcctType()
            Get
                Return Me.aeCpConsultInvDAcctListField
            End Get
            Set
                ' The array reference is stored as given. Replacing or changing an element inside
                ' that array later raises no event; only assigning a new array here does.
                Me.aeCpConsultInvDAcctListField = value
                Me.RaisePropertyChanged("aeCpConsultInvDAcctList")
            End Set
        End Property

        ''' <summary>
        ''' Entries are written as aeCpConsultInvDFund elements inside the wrapper, and Nothing
        ''' entries get no xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvDFund", IsNullable:=false)>  _
        Public Property aeCpConsultInvDFundList() As AeCpConsultInvDFundType()
            Get
                Return Me.aeCpConsultInvDFundListField
            End Get
            Set
                Me.aeCpConsultInvDFundListField = value
                ' This notification covers only a change of reference. A listener that needs
                ' per-entry changes has to subscribe to each entry's own PropertyChanged.
                Me.RaisePropertyChanged("aeCpConsultInvDFundList")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built for each call, so listeners always receive
            ' the exact name string the setter passed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
