' Holds the data of one record for exchange with an XML web service: a flat class of attribute
' values, plus a container with two child lists whose entries each pair an attributes object with
' a details object. XmlSerializer walks the same path: the container's two arrays, then each
' entry's attributes and details, turning every public property into an element named exactly like
' the property. Each class keeps its values in private backing fields. Each setter stores the
' value first and then raises PropertyChanged, so bound views see the new value. Nothing here
' validates, converts or computes values, and Option Strict Off permits implicit narrowing and
' late binding across the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Partial Public Class AeCpConsultInvDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for transactionNo; the serializer ignores private fields and reaches this
        ''' value only through the public property, so the property name, not this field name, fixes
        ''' the XML element name.
        ''' </summary>
        Private transactionNoField As AttributeType
        
        ''' <summary>
        ''' Holds lineItem; like every backing field in this class it starts as Nothing, and a
        ''' property whose value is still Nothing is left out when the object is written to XML.
        ''' </summary>
        Private lineItemField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private voidYnField As AttributeType
        
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private componentField As AttributeType
        
        Private contractNoField As AttributeType
        
        Private contractLineItemField As AttributeType
        
        ''' <summary>
        ''' The amount fields from here on are independent stored values: no setter in this class
        ''' derives one from another, so assigning invoiceAmount leaves acceptedAmount, baseAmount
        ''' and the tax fields untouched.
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
        
        Private overrideTermsYnField As AttributeType
        
        Private invoiceDiscountAmtField As AttributeType
        
        Private invoiceTax1AmtField As AttributeType
        
        Private invoiceTax2AmtField As AttributeType
        
        Private invoiceTaxRebateAmtField As AttributeType
        
        Private invoiceMarkupAmtField As AttributeType
        
        Private baseAmountField As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk are plain AttributeType values like the rest; this class never
        ''' stamps them itself, so a caller that wants them current must set them.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property transactionNo() As AttributeType
            Get
                ' Returns the stored reference as is, which is Nothing until a caller or the
                ' deserializer assigns it.
                Return Me.transactionNoField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' sender.transactionNo inside PropertyChanged already sees the new value;
                ' reversing these two lines would hand handlers the old value.
                Me.transactionNoField = value
                ' Raised on every assignment, even when the same value is assigned again, because
                ' the setter does not compare old and new; deserialization therefore raises one
                ' event per element it reads.
                Me.RaisePropertyChanged("transactionNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
                ' The string passed must match the property name exactly; binding code that
                ' compares PropertyName against "lineItem" would miss a renamed or misspelled
                ' literal, and nothing checks the two stay in sync.
                Me.RaisePropertyChanged("lineItem")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                ' Renaming the description property changes both the serialized element name and
                ' this event string, so the service contract and every binding must follow any
                ' rename.
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property voidYn() As AttributeType
            Get
                Return Me.voidYnField
            End Get
            Set
                Me.voidYnField = value
                Me.RaisePropertyChanged("voidYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = value
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        '''<remarks/>
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property component() As AttributeType
            Get
                Return Me.componentField
            End Get
            Set
                Me.componentField = value
                Me.RaisePropertyChanged("component")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contractLineItem() As AttributeType
            Get
                Return Me.contractLineItemField
            End Get
            Set
                Me.contractLineItemField = value
                Me.RaisePropertyChanged("contractLineItem")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceAmount() As AttributeType
            Get
                Return Me.invoiceAmountField
            End Get
            Set
                Me.invoiceAmountField = value
                ' Assigning a new AttributeType object raises the event, but changing members
                ' inside the object already stored here does not, because the setter only sees the
                ' reference swap.
                Me.RaisePropertyChanged("invoiceAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property acceptedAmount() As AttributeType
            Get
                Return Me.acceptedAmountField
            End Get
            Set
                Me.acceptedAmountField = value
                Me.RaisePropertyChanged("acceptedAmount")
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
        Public Property tax1Amt() As AttributeType
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = value
                ' Each property in this class follows the same store-then-notify pattern; the
                ' serializer writes the properties in the order reflection returns them, which
                ' here is declaration order, so moving a declaration can move its element in the
                ' output.
                Me.RaisePropertyChanged("tax1Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax2Amt() As AttributeType
            Get
                Return Me.tax2AmtField
            End Get
            Set
                Me.tax2AmtField = value
                Me.RaisePropertyChanged("tax2Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRebateAmt() As AttributeType
            Get
                Return Me.taxRebateAmtField
            End Get
            Set
                Me.taxRebateAmtField = value
                Me.RaisePropertyChanged("taxRebateAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property discountAmt() As AttributeType
            Get
                Return Me.discountAmtField
            End Get
            Set
                Me.discountAmtField = value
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
        Public Property markupAmt() As AttributeType
            Get
                Return Me.markupAmtField
            End Get
            Set
                Me.markupAmtField = value
                Me.RaisePropertyChanged("markupAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property overrideTermsYn() As AttributeType
            Get
                Return Me.overrideTermsYnField
            End Get
            Set
                Me.overrideTermsYnField = value
                Me.RaisePropertyChanged("overrideTermsYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceDiscountAmt() As AttributeType
            Get
                Return Me.invoiceDiscountAmtField
            End Get
            Set
                Me.invoiceDiscountAmtField = value
                ' If a PropertyChanged handler throws, the exception leaves this setter after the
                ' field has already been updated, so the new value stays even though the caller
                ' sees a failure.
                Me.RaisePropertyChanged("invoiceDiscountAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceTax1Amt() As AttributeType
            Get
                Return Me.invoiceTax1AmtField
            End Get
            Set
                Me.invoiceTax1AmtField = value
                Me.RaisePropertyChanged("invoiceTax1Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceTax2Amt() As AttributeType
            Get
                Return Me.invoiceTax2AmtField
            End Get
            Set
                Me.invoiceTax2AmtField = value
                Me.RaisePropertyChanged("invoiceTax2Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceTaxRebateAmt() As AttributeType
            Get
                Return Me.invoiceTaxRebateAmtField
            End Get
            Set
                Me.invoiceTaxRebateAmtField = value
                Me.RaisePropertyChanged("invoiceTaxRebateAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceMarkupAmt() As AttributeType
            Get
                Return Me.invoiceMarkupAmtField
            End Get
            Set
                Me.invoiceMarkupAmtField = value
                Me.RaisePropertyChanged("invoiceMarkupAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property baseAmount() As AttributeType
            Get
                Return Me.baseAmountField
            End Get
            Set
                Me.baseAmountField = value
                ' baseAmount is set like any other member; with invoiceAmount = 100 and
                ' discountAmt = 10 assigned, baseAmount still holds whatever was last assigned to
                ' it, since nothing here subtracts or adds.
                Me.RaisePropertyChanged("baseAmount")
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
                ' The last member of the class; editClerk is written after editDate in the output
                ' because of its declaration position.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Part of INotifyPropertyChanged; handlers attach here and are called synchronously on the
        ''' thread that runs the setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The only place the event is raised in this class; every setter routes through it with
        ''' its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' subscribers; the sender passed is this object, and a new event-args instance is
            ' created per call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Partial Public Class AeCpConsultInvDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array of account entries; XmlArrayItem on the property names each child element
        ''' aeCpConsultInvDAcct, wrapped in an element named after the property.
        ''' </summary>
        Private aeCpConsultInvDAcctListField() As AeCpConsultInvDAcctType
        
        ''' <summary>
        ''' Array of fund entries, serialized the same way as the account array but with
        ''' aeCpConsultInvDFund child elements.
        ''' </summary>
        Private aeCpConsultInvDFundListField() As AeCpConsultInvDFundType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvDAcct", IsNullable:=false)>  _
        Public Property aeCpConsultInvDAcctList() As AeCpConsultInvDAcctType()
            Get
                ' Returns the same array reference that was stored, so a caller that edits its
                ' elements changes this object's contents without raising PropertyChanged.
                Return Me.aeCpConsultInvDAcctListField
            End Get
            Set
                ' Assignment copies only the array reference; a Nothing array is omitted from the
                ' XML, while a zero-length array is written as an empty wrapper element.
                Me.aeCpConsultInvDAcctListField = value
                ' Fires only when the whole array is replaced; resizing or refilling the old array
                ' in place goes unnoticed by listeners.
                Me.RaisePropertyChanged("aeCpConsultInvDAcctList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvDFund", IsNullable:=false)>  _
        Public Property aeCpConsultInvDFundList() As AeCpConsultInvDFundType()
            Get
                Return Me.aeCpConsultInvDFundListField
            End Get
            Set
                ' With IsNullable set to False on the item attribute, Nothing entries inside the
                ' array are skipped on output rather than written as nil elements, so the element
                ' count can be smaller than the array length.
                Me.aeCpConsultInvDFundListField = value
                Me.RaisePropertyChanged("aeCpConsultInvDFundList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpConsultInvDAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The entry's attributes part; Order 0 on its property makes the serializer emit it before
        ''' details.
        ''' </summary>
        Private attributesField As AeCpConsultInvDAcctTypeAttributes
        
        ''' <summary>
        ''' The entry's details part, emitted second. Because one member here sets Order, the
        ''' serializer requires an Order on every serialized member of this class, so any property
        ''' added later also needs one or serialization fails.
        ''' </summary>
        Private detailsField As AeCpConsultInvDAcctTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpConsultInvDAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Store-then-notify as elsewhere; replacing the attributes object does not copy
                ' it, so two entries may share one attributes instance if a caller assigns the
                ' same object to both.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpConsultInvDAcctTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' The details object can be left Nothing, in which case its element is omitted
                ' from the entry's XML.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Partial Public Class AeCpConsultInvDAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The account attributes reuse several names from the first class, such as transactionNo
        ''' and lineItem, but they are separate fields with no link between them; setting one does
        ''' not update the other.
        ''' </summary>
        Private transactionNoField As AttributeType
        
        Private lineItemField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private refSequenceField As AttributeType
        
        ''' <summary>
        ''' expenseAmt is stored exactly as given; this class does not total account entries or
        ''' compare them with any amount in the first class.
        ''' </summary>
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property transactionNo() As AttributeType
            Get
                Return Me.transactionNoField
            End Get
            Set
                ' Same ordering rule as the other setters: field first, event second, so handlers
                ' read the updated transactionNo.
                Me.transactionNoField = value
                Me.RaisePropertyChanged("transactionNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
                Me.RaisePropertyChanged("lineItem")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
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
        
        ''' <summary>
        ''' Each class declares its own event, so a listener on an entry does not hear changes made
        ''' on that entry's attributes object; it must subscribe to each object separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same raising logic as in the other classes, with this attributes object as the
            ' sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Partial Public Class AeCpConsultInvDAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This details class has no data members, so it serializes as an empty element and
        ''' deserializing any content into it keeps nothing; its event can never fire from within
        ''' the class, as no setter calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpConsultInvDFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The fund entry mirrors the account entry: an attributes object and a details object
        ''' under the same element order rules.
        ''' </summary>
        Private attributesField As AeCpConsultInvDFundTypeAttributes
        
        ''' <summary>
        ''' Details for a fund entry; like the account entry, it is optional and omitted from output
        ''' when Nothing.
        ''' </summary>
        Private detailsField As AeCpConsultInvDFundTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpConsultInvDFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Stores the new attributes reference and then notifies under the name
                ' "attributes", the same string the account entry uses, so a handler shared
                ' between both entry types must check the sender's type to tell them apart.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpConsultInvDFundTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Replacing details raises the event even if the same object is assigned again.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners to a fund entry's changes subscribe here, separately from the account entries
        ''' and the container that holds the array.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised with this fund entry as the sender; a handler can read the changed property
            ' back through the sender once this call runs, since the field was already set.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
