' Defines XML-serializable data holders for a sub-detail record and for its disbursement and
' account children. Each holder exposes AttributeType values or nested objects through properties
' that notify listeners on every assignment. A Details object carries three arrays (disbursement,
' account and fund), and each disbursement or account item pairs an attributes object with a
' details object, which gives a tree of attributes-then-details nodes. XmlSerializer walks this
' tree when it reads or writes messages in the declared XML namespace. No class here validates,
' computes or cross-links values: every setter stores the new reference and then raises
' PropertyChanged with the property's own name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=true tells XmlSerializer to treat this class as an inline type nested in its
    ''' parent's schema element rather than a named, reusable schema type. The Namespace value must
    ''' match the service's XML namespace exactly, or deserialized elements will not bind to these
    ''' properties. DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every field holds an AttributeType reference that starts as Nothing. XmlSerializer omits
        ''' a member whose value is Nothing, so an unset field produces no element on output, and an
        ''' element missing from input leaves the field Nothing.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        Private lineSeqField As AttributeType
        
        Private seqField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private whseField As AttributeType
        
        Private dispQtyField As AttributeType
        
        Private invoiceQtyField As AttributeType
        
        Private poSubDetailField As AttributeType
        
        Private extTotalField As AttributeType
        
        Private discountAmtField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private priorInvoiceQtyField As AttributeType
        
        Private editDateField As AttributeType
        
        Private tax1AmtField As AttributeType
        
        Private tax2AmtField As AttributeType
        
        Private taxRebateAmtField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private markupAmtField As AttributeType
        
        Private invoiceMarkupAmtField As AttributeType
        
        Private invoiceTax1AmtField As AttributeType
        
        Private invoiceTax2AmtField As AttributeType
        
        Private invoiceTaxRebateAmtField As AttributeType
        
        Private invoiceShipAmtField As AttributeType
        
        Private invoiceDiscountAmtField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private binLocationField As AttributeType
        
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private componentField As AttributeType
        
        Private reversedQtyField As AttributeType
        
        ''' <summary>
        ''' Each property has no XML attribute, so XmlSerializer writes it as a child element named
        ''' exactly after the property. Renaming a property therefore changes the wire format and
        ''' breaks round-trips with the other side.
        ''' </summary>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' tranxNo back inside PropertyChanged already sees the new value. Reversing the
                ' two steps would hand listeners the old value.
                Me.tranxNoField = value
                ' No comparison with the previous value is made, so assigning the same reference
                ' again still raises the event. Deserialization also calls this setter for each
                ' element it reads, which raises one notification per populated property.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                Me.lineSeqField = value
                ' The string passed here must match the property name character for character,
                ' because binding code and listeners compare PropertyChangedEventArgs.PropertyName
                ' against it. A typo compiles but silently stops updates for that property.
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Property whse() As AttributeType
            Get
                Return Me.whseField
            End Get
            Set
                Me.whseField = value
                Me.RaisePropertyChanged("whse")
            End Set
        End Property
        
        ''' <summary>
        ''' dispQty, invoiceQty, priorInvoiceQty and reversedQty are stored independently. Setting
        ''' one never adjusts the others, so any relation between these quantities must be
        ''' maintained by the caller.
        ''' </summary>
        Public Property dispQty() As AttributeType
            Get
                Return Me.dispQtyField
            End Get
            Set
                Me.dispQtyField = value
                Me.RaisePropertyChanged("dispQty")
            End Set
        End Property
        
        Public Property invoiceQty() As AttributeType
            Get
                Return Me.invoiceQtyField
            End Get
            Set
                Me.invoiceQtyField = value
                Me.RaisePropertyChanged("invoiceQty")
            End Set
        End Property
        
        Public Property poSubDetail() As AttributeType
            Get
                Return Me.poSubDetailField
            End Get
            Set
                Me.poSubDetailField = value
                Me.RaisePropertyChanged("poSubDetail")
            End Set
        End Property
        
        ''' <summary>
        ''' extTotal is a plain stored value, not derived from discountAmt, tax1Amt, tax2Amt,
        ''' shipAmt or markupAmt. Changing any of those amounts leaves extTotal untouched, and only
        ''' this setter's own notification fires.
        ''' </summary>
        Public Property extTotal() As AttributeType
            Get
                Return Me.extTotalField
            End Get
            Set
                Me.extTotalField = value
                Me.RaisePropertyChanged("extTotal")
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
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Property priorInvoiceQty() As AttributeType
            Get
                Return Me.priorInvoiceQtyField
            End Get
            Set
                Me.priorInvoiceQtyField = value
                Me.RaisePropertyChanged("priorInvoiceQty")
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
        ''' The invoice-prefixed amounts sit beside the unprefixed ones as separate fields. Writing
        ''' invoiceMarkupAmt does not touch markupAmt and raises only its own change notification.
        ''' </summary>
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
        ''' description is typed as AttributeType like every other member, so text values travel in
        ''' the same wrapper as numeric ones. Any conversion to a string is left to whatever code
        ''' reads the AttributeType.
        ''' </summary>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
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
        
        ''' <summary>
        ''' reversedQty is the last member here. Because no XmlElement Order is set in this class,
        ''' XmlSerializer emits the elements in declaration order, so moving a property in the
        ''' source changes the element sequence in the output.
        ''' </summary>
        Public Property reversedQty() As AttributeType
            Get
                Return Me.reversedQtyField
            End Get
            Set
                Me.reversedQtyField = value
                Me.RaisePropertyChanged("reversedQty")
            End Set
        End Property
        
        ''' <summary>
        ''' PropertyChanged satisfies INotifyPropertyChanged, so data binding and other observers
        ''' can subscribe to a single event per instance and distinguish properties by name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can raise notifications for members it adds. A new
        ''' PropertyChangedEventArgs is allocated on each call, and RaiseEvent does nothing when no
        ''' handler is attached, so setters work whether or not anyone listens.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class is also anonymous in the schema and groups the three child collections of a
    ''' sub-detail. It keeps the same notification contract as the attributes class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each list is a plain array, so its size is fixed once assigned; growing a list means
        ''' building a new array and assigning it through the property. A Nothing array is omitted
        ''' from the XML, while an empty array is written as an empty wrapper element, and the two
        ''' read back differently.
        ''' </summary>
        Private aeCApoESubDetDisbListField() As AeCApoESubDetDisbType
        
        Private aeCApoESubDetAcctListField() As AeCApoESubDetAcctType
        
        Private aeCApoESubDetFundListField() As AeCApoESubDetFundType
        
        ''' <summary>
        ''' XmlArrayItem names each item element inside the wrapper. IsNullable:=false means a
        ''' Nothing entry in the array is skipped rather than written with an xsi:nil marker, so one
        ''' Nothing entry shortens the list on a round-trip.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDetDisb", IsNullable:=false)>  _
        Public Property aeCApoESubDetDisbList() As AeCApoESubDetDisbType()
            Get
                Return Me.aeCApoESubDetDisbListField
            End Get
            Set
                ' Only replacing the whole array raises a notification. Changing an element in
                ' place, for example assigning list(0), goes unnoticed by listeners, although
                ' property changes on that item still raise the item's own event.
                Me.aeCApoESubDetDisbListField = value
                Me.RaisePropertyChanged("aeCApoESubDetDisbList")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDetAcct", IsNullable:=false)>  _
        Public Property aeCApoESubDetAcctList() As AeCApoESubDetAcctType()
            Get
                Return Me.aeCApoESubDetAcctListField
            End Get
            Set
                Me.aeCApoESubDetAcctListField = value
                Me.RaisePropertyChanged("aeCApoESubDetAcctList")
            End Set
        End Property
        
        ''' <summary>
        ''' The fund list follows the same wrapper and item pattern as the disbursement and account
        ''' lists, with items named aeCApoESubDetFund.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDetFund", IsNullable:=false)>  _
        Public Property aeCApoESubDetFundList() As AeCApoESubDetFundType()
            Get
                Return Me.aeCApoESubDetFundListField
            End Get
            Set
                Me.aeCApoESubDetFundListField = value
                Me.RaisePropertyChanged("aeCApoESubDetFundList")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribing here reports only replacement of the three arrays; changes inside the items
        ''' must be observed on each item separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the attributes and details holders, this type is named in the schema rather than
    ''' anonymous, so it can describe array items elsewhere. Its two members carry an explicit
    ''' Order, which fixes the attributes element ahead of the details element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetDisbType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeCApoESubDetDisbTypeAttributes
        
        Private detailsField As AeCApoESubDetDisbTypeDetails
        
        ''' <summary>
        ''' Order:=0 places attributes first. Once any member of a class uses Order, XmlSerializer
        ''' requires every serialized member of that class to specify it, so a new property added
        ''' here needs its own Order value or serialization setup will fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApoESubDetDisbTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places details after attributes. On input the elements are expected in this
        ''' sequence, and the two values are otherwise independent, so either may be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApoESubDetDisbTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Replacing the details object raises a change for details only; edits made later
                ' through the new object raise events on that object, not on this one.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This holds the flat values of one disbursement line. Its members mirror some of the
    ''' sub-detail attributes, such as tranxNo, lineSeq, seq, invoiceQty, editClerk and editDate,
    ''' but they are separate storage, and nothing copies or synchronizes values between the two
    ''' classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetDisbTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tranxNoField As AttributeType
        
        Private lineSeqField As AttributeType
        
        Private seqField As AttributeType
        
        Private docNoField As AttributeType
        
        Private itemNoField As AttributeType
        
        Private invoiceQtyField As AttributeType
        
        Private extUnitCostField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' A disbursement's tranxNo, lineSeq and seq are not checked against the enclosing
        ''' sub-detail's values; callers assigning them are responsible for keeping them consistent.
        ''' </summary>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                Me.tranxNoField = value
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                Me.lineSeqField = value
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        ''' <summary>
        ''' docNo and itemNo appear only in the disbursement attributes. They serialize as elements
        ''' of the same names and are Nothing unless set.
        ''' </summary>
        Public Property docNo() As AttributeType
            Get
                Return Me.docNoField
            End Get
            Set
                Me.docNoField = value
                Me.RaisePropertyChanged("docNo")
            End Set
        End Property
        
        Public Property itemNo() As AttributeType
            Get
                Return Me.itemNoField
            End Get
            Set
                Me.itemNoField = value
                Me.RaisePropertyChanged("itemNo")
            End Set
        End Property
        
        Public Property invoiceQty() As AttributeType
            Get
                Return Me.invoiceQtyField
            End Get
            Set
                Me.invoiceQtyField = value
                Me.RaisePropertyChanged("invoiceQty")
            End Set
        End Property
        
        ''' <summary>
        ''' extUnitCost is stored as given and is not computed from invoiceQty, so changing the
        ''' quantity does not update it.
        ''' </summary>
        Public Property extUnitCost() As AttributeType
            Get
                Return Me.extUnitCostField
            End Get
            Set
                Me.extUnitCostField = value
                Me.RaisePropertyChanged("extUnitCost")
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
        ''' As with the other properties, assigning editDate only stores the AttributeType
        ''' reference; no timestamp is taken automatically.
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
        
        ''' <summary>
        ''' Listeners on a disbursement's attributes object see only changes to these nine
        ''' properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class declares no data members, so an instance serializes as an empty element and
    ''' deserialization ignores any child content under it. Setting the parent's details to Nothing
    ''' instead omits the element entirely.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetDisbTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Account items use the same named, two-part shape as disbursement items: an attributes object
    ''' followed by a details object, each nested as its own element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeCApoESubDetAcctTypeAttributes
        
        Private detailsField As AeCApoESubDetAcctTypeDetails
        
        ''' <summary>
        ''' Order:=0 keeps attributes first for account items too, and the Order rule applies here
        ''' as well, so any member added must also carry an Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApoESubDetAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places details second. The attributes and details types used here are separate
        ''' from the disbursement ones, so changes to one pair do not affect the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApoESubDetAcctTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing either part of an account item raises this event with the name attributes or
        ''' details.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class declares its own copy of this helper instead of sharing a base class, so
        ''' changing the notification behavior means editing every class separately.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
