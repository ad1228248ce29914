' Defines three serializable data classes that XmlSerializer maps to and from XML in a single
' service namespace. AeCApiDTypeAttributes holds a flat set of values, each typed AttributeType.
' AeCApiDTypeDetails holds two optional arrays of child records. AeCApiDUdfType, one of those
' children, pairs an attributes part with a details part, so data nests from the details class
' down to each child record. Every setter stores its value in a private backing field and then
' raises PropertyChanged with the property's own name. No member validates, converts or computes
' anything; the serializer and callers read and write state only through the public properties.
Option Strict On
Option Explicit On

Imports System

Namespace QUADALIN
    
    ''' <summary>
    ''' These attributes let XmlSerializer map the class onto a schema type in the service
    ''' namespace. AnonymousType:=true means that schema type has no name of its own, so the element
    ''' name comes from whichever member or root holds an instance. DebuggerStepThrough makes the
    ''' debugger step over every accessor below, so a breakpoint is needed to stop inside one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field is read and written only through its matching property, which is the
        ''' one place that raises PropertyChanged. Assigning a field directly from inside the class
        ''' would change state without notifying listeners.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        Private lineSeqField As AttributeType
        
        Private itemField As AttributeType
        
        Private itemQtyField As AttributeType
        
        Private itemUnitCostField As AttributeType
        
        Private itemInvAmtField As AttributeType
        
        Private itemTaxAmtField As AttributeType
        
        Private invoiceLineField As AttributeType
        
        Private receivedQtyField As AttributeType
        
        Private invoiceQtyPriorField As AttributeType
        
        Private invoiceQtyAcceptField As AttributeType
        
        Private acceptRejectField As AttributeType
        
        Private poLineField As AttributeType
        
        Private invoiceUnitPriceField As AttributeType
        
        Private subledgerTypeField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private editDateField As AttributeType
        
        Private longDescField As AttributeType
        
        Private tax1AmtField As AttributeType
        
        Private tax2AmtField As AttributeType
        
        Private taxRebateAmtField As AttributeType
        
        Private discountAmtField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private markupAmtField As AttributeType
        
        Private invoiceMarkupAmtField As AttributeType
        
        Private invoiceTax1AmtField As AttributeType
        
        Private invoiceTax2AmtField As AttributeType
        
        Private invoiceTaxRebateAmtField As AttributeType
        
        Private invoiceShipAmtField As AttributeType
        
        Private invoiceDiscountAmtField As AttributeType
        
        Private overrideTermsYnField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private miscelChargeField As AttributeType
        
        Private voidYnField As AttributeType
        
        Private origLineSeqField As AttributeType
        
        Private adjTranxNoField As AttributeType
        
        Private extRefcodeField As AttributeType
        
        ''' <summary>
        ''' No XmlElement attribute renames this or any other property in the class, so the
        ''' serializer uses the property name, with its exact casing, as the element name. Renaming
        ''' a property therefore changes the XML it reads and writes.
        ''' </summary>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads tranxNo
                ' inside its PropertyChanged callback sees the new value. Swapping these two lines
                ' would hand listeners the old value.
                Me.tranxNoField = value
                ' No equality check guards this call, so assigning the value the field already
                ' holds still raises PropertyChanged. The setter also runs, and raises the event,
                ' when the deserializer fills the object from XML.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        ''' <summary>
        ''' The compiler does not tie the string literal to the property. When a property here is
        ''' renamed, its literal must change too, or listeners waiting for the new name never hear
        ''' of updates.
        ''' </summary>
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                Me.lineSeqField = value
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        Public Property item() As AttributeType
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
                Me.RaisePropertyChanged("item")
            End Set
        End Property
        
        Public Property itemQty() As AttributeType
            Get
                Return Me.itemQtyField
            End Get
            Set
                Me.itemQtyField = value
                Me.RaisePropertyChanged("itemQty")
            End Set
        End Property
        
        Public Property itemUnitCost() As AttributeType
            Get
                Return Me.itemUnitCostField
            End Get
            Set
                Me.itemUnitCostField = value
                Me.RaisePropertyChanged("itemUnitCost")
            End Set
        End Property
        
        Public Property itemInvAmt() As AttributeType
            Get
                Return Me.itemInvAmtField
            End Get
            Set
                Me.itemInvAmtField = value
                Me.RaisePropertyChanged("itemInvAmt")
            End Set
        End Property
        
        Public Property itemTaxAmt() As AttributeType
            Get
                Return Me.itemTaxAmtField
            End Get
            Set
                Me.itemTaxAmtField = value
                Me.RaisePropertyChanged("itemTaxAmt")
            End Set
        End Property
        
        Public Property invoiceLine() As AttributeType
            Get
                Return Me.invoiceLineField
            End Get
            Set
                Me.invoiceLineField = value
                Me.RaisePropertyChanged("invoiceLine")
            End Set
        End Property
        
        Public Property receivedQty() As AttributeType
            Get
                Return Me.receivedQtyField
            End Get
            Set
                Me.receivedQtyField = value
                Me.RaisePropertyChanged("receivedQty")
            End Set
        End Property
        
        Public Property invoiceQtyPrior() As AttributeType
            Get
                Return Me.invoiceQtyPriorField
            End Get
            Set
                Me.invoiceQtyPriorField = value
                Me.RaisePropertyChanged("invoiceQtyPrior")
            End Set
        End Property
        
        Public Property invoiceQtyAccept() As AttributeType
            Get
                Return Me.invoiceQtyAcceptField
            End Get
            Set
                Me.invoiceQtyAcceptField = value
                Me.RaisePropertyChanged("invoiceQtyAccept")
            End Set
        End Property
        
        Public Property acceptReject() As AttributeType
            Get
                Return Me.acceptRejectField
            End Get
            Set
                Me.acceptRejectField = value
                Me.RaisePropertyChanged("acceptReject")
            End Set
        End Property
        
        Public Property poLine() As AttributeType
            Get
                Return Me.poLineField
            End Get
            Set
                Me.poLineField = value
                Me.RaisePropertyChanged("poLine")
            End Set
        End Property
        
        Public Property invoiceUnitPrice() As AttributeType
            Get
                Return Me.invoiceUnitPriceField
            End Get
            Set
                Me.invoiceUnitPriceField = value
                Me.RaisePropertyChanged("invoiceUnitPrice")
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
        ''' editDate has the same AttributeType as every other property in this class, so no date
        ''' parsing or formatting happens here; the value is stored exactly as assigned.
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
        
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
            End Set
        End Property
        
        ''' <summary>
        ''' Amounts such as this one are held as AttributeType rather than as a numeric type. The
        ''' class does no arithmetic, rounding or range checking, so any total built from these
        ''' fields must be computed by callers.
        ''' </summary>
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
        
        Public Property invoiceMarkupAmt() As AttributeType
            Get
                Return Me.invoiceMarkupAmtField
            End Get
            Set
                Me.invoiceMarkupAmtField = value
                Me.RaisePropertyChanged("invoiceMarkupAmt")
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
        
        Public Property invoiceShipAmt() As AttributeType
            Get
                Return Me.invoiceShipAmtField
            End Get
            Set
                Me.invoiceShipAmtField = value
                Me.RaisePropertyChanged("invoiceShipAmt")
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
        
        ''' <summary>
        ''' Flags such as this one and voidYn are AttributeType values, not Boolean. The class
        ''' places no restriction on what they carry.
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
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Property miscelCharge() As AttributeType
            Get
                Return Me.miscelChargeField
            End Get
            Set
                Me.miscelChargeField = value
                Me.RaisePropertyChanged("miscelCharge")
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
        
        Public Property origLineSeq() As AttributeType
            Get
                Return Me.origLineSeqField
            End Get
            Set
                Me.origLineSeqField = value
                Me.RaisePropertyChanged("origLineSeq")
            End Set
        End Property
        
        Public Property adjTranxNo() As AttributeType
            Get
                Return Me.adjTranxNoField
            End Get
            Set
                Me.adjTranxNoField = value
                Me.RaisePropertyChanged("adjTranxNo")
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
        ''' Declaring the event with Implements satisfies INotifyPropertyChanged, which is how
        ''' data-binding code finds change notifications on this object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The raiser is Protected so that a subclass can send notifications for its own properties
        ''' through the same event. It builds a fresh PropertyChangedEventArgs on every call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters behave the same on
            ' an object nobody listens to. Handlers run synchronously on the caller's thread. An
            ' exception thrown by a handler therefore propagates out of the property setter after
            ' the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class carries the same attribute set as the class above: an anonymous schema type whose
    ''' element name is supplied by the member that contains it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The two arrays are independent, and either may be Nothing. Setting one stores the
        ''' caller's array reference, so later changes the caller makes to its elements are visible
        ''' here without any notification.
        ''' </summary>
        Private aeCApiDUdfListField() As AeCApiDUdfType
        
        Private aeCApoESubDetListField() As AeCApoESubDetType
        
        ''' <summary>
        ''' XmlArrayItem writes the array inside an aeCApiDUdfList wrapper element, with each entry
        ''' as an aeCApiDUdf child. IsNullable:=false means a Nothing entry is left out rather than
        ''' written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiDUdf", IsNullable:=false)>  _
        Public Property aeCApiDUdfList() As AeCApiDUdfType()
            Get
                Return Me.aeCApiDUdfListField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged. Assigning to an index of
                ' the existing array, as in aeCApiDUdfList(0) = x, fires nothing.
                Me.aeCApiDUdfListField = value
                Me.RaisePropertyChanged("aeCApiDUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' This array uses the same wrapper scheme, with items written as aeCApoESubDet children of
        ''' an aeCApoESubDetList element. For example, an array of three entries, one of them
        ''' Nothing, serializes as two aeCApoESubDet children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDet", IsNullable:=false)>  _
        Public Property aeCApoESubDetList() As AeCApoESubDetType()
            Get
                Return Me.aeCApoESubDetListField
            End Get
            Set
                Me.aeCApoESubDetListField = value
                Me.RaisePropertyChanged("aeCApoESubDetList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the two classes above, this type is not anonymous, so it is a named schema type in
    ''' the service namespace. That lets other types refer to it, as AeCApiDTypeDetails does through
    ''' its aeCApiDUdf items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiDUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An instance is made of two parts, attributes and details, held in separate fields.
        ''' Either part may be left Nothing.
        ''' </summary>
        Private attributesField As AeCApiDUdfTypeAttributes
        
        Private detailsField As AeCApiDUdfTypeDetails
        
        ''' <summary>
        ''' Order:=0 and Order:=1 make the serializer write attributes before details. XmlSerializer
        ''' requires every serialized member of a class to carry Order once any member uses it, so a
        ''' new property here needs its own value, such as 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApiDUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' details is written second. If members are renumbered, its Order must stay above the
        ''' Order of attributes to keep that sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApiDUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the three classes declares its own event and raiser rather than sharing a base
        ''' class. A change to how notifications are raised has to be made in all three.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender passed is Me, so a single handler subscribed to several instances can
            ' tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
