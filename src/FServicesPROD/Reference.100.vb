' These classes form an XML-serializable request tree for updating utility meter invoice records.
' updateAeUtlCommMeterInv wraps one AeUtlCommMeterInvType, which holds an attributes element and a
' details element. The details element carries an array of AeUtlCommMeterInvUdfType entries that
' repeat the same attributes-then-details shape. XmlSerializer walks the tree through the public
' properties, and the Xml attributes fix element order and decide what becomes an XML attribute, a
' child element or nothing. Every class implements INotifyPropertyChanged, and every setter stores
' the value and then raises PropertyChanged with that property's own name; nothing is validated,
' so nulls are stored as given.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class updateAeUtlCommMeterInv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the single payload element. It stays Nothing until assigned, and
        ''' XmlSerializer then leaves the element out of the output entirely.
        ''' </summary>
        Private aeUtlCommMeterInvField As AeUtlCommMeterInvType
        
        ''' <summary>
        ''' Holds the facade value sent as an XML attribute. The constructor gives it PURCHASING
        ''' rather than the enum's zero member.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows XmlSerializer's xxxSpecified convention: while this is False, the facade
        ''' attribute is not written even though facadeField already holds PURCHASING. On
        ''' deserialization the serializer sets it True only when the attribute is present in the
        ''' incoming XML.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigns the field directly, bypassing the property setter, so no PropertyChanged
            ' fires during construction. No handler could be attached yet anyway.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' Order 0 is the only ordered element here. Any element added to this class later needs
        ''' its own Order value, or XmlSerializer rejects the type for mixing ordered and unordered
        ''' members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeUtlCommMeterInv() As AeUtlCommMeterInvType
            Get
                Return Me.aeUtlCommMeterInvField
            End Get
            Set
                Me.aeUtlCommMeterInvField = value
                ' Raised after the store, so a handler that reads the property sees the new value.
                ' It also fires when the same value is assigned again, because no equality check
                ' is made.
                Me.RaisePropertyChanged("aeUtlCommMeterInv")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the request element rather than as a child element. That
        ''' happens only when facadeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether facade is
        ''' emitted. Callers that set facade must also set this to True for the value to travel.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in the class. Protected so members in other parts of this partial
        ''' class, or derived classes, can raise the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null
            ' check is needed. A new PropertyChangedEventArgs is allocated on each call.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeUtlCommMeterInvType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both fields start as Nothing; a missing attributes or details object produces no element
        ''' when serialized.
        ''' </summary>
        Private attributesField As AeUtlCommMeterInvTypeAttributes
        
        Private detailsField As AeUtlCommMeterInvTypeDetails
        
        ''' <summary>
        ''' Order 0 and 1 force attributes to be written before details, and they force the same
        ''' sequence when reading. Swapping the numbers would change the XML contract in both
        ''' directions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeUtlCommMeterInvTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Points to the wrapper that holds the UDF list. Leaving it Nothing drops the whole
        ''' details block from the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeUtlCommMeterInvTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification pattern as the wrapper class: one event per assignment, carrying
            ' the property name as a string literal.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeUtlCommMeterInvTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Twenty-two fields follow, one per invoice column, and every one is typed AttributeType.
        ''' None of them is Date or Decimal, so this class performs no parsing, formatting or range
        ''' checks; values pass through exactly as AttributeType holds them.
        ''' </summary>
        Private transNoField As AttributeType
        
        Private invoiceNoField As AttributeType
        
        Private invoiceDateField As AttributeType
        
        Private utilityTypeField As AttributeType
        
        Private meterNoField As AttributeType
        
        Private uomField As AttributeType
        
        Private amountField As AttributeType
        
        Private billedDateField As AttributeType
        
        Private billingStartDateField As AttributeType
        
        Private billingEndDateField As AttributeType
        
        Private usageAmountField As AttributeType
        
        Private meterReadingField As AttributeType
        
        Private billDemandField As AttributeType
        
        Private actDemandField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private longDescField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private billedYnField As AttributeType
        
        Private markupField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private billingPeriodField As AttributeType
        
        ''' <summary>
        ''' None of the properties in this class carries an XmlElement Order. Adding Order to just
        ''' one of them would make XmlSerializer refuse the type unless all of them receive it.
        ''' </summary>
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                ' The string passed to RaisePropertyChanged must match the property name exactly.
                ' Renaming a property without updating this literal would leave bound listeners
                ' watching a name that never fires.
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property
        
        Public Property invoiceNo() As AttributeType
            Get
                Return Me.invoiceNoField
            End Get
            Set
                Me.invoiceNoField = value
                Me.RaisePropertyChanged("invoiceNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other date-like members (billedDate, billingStartDate, billingEndDate,
        ''' editDate), this is not a Date. Whatever format the service expects has to be produced by
        ''' whoever fills the AttributeType.
        ''' </summary>
        Public Property invoiceDate() As AttributeType
            Get
                Return Me.invoiceDateField
            End Get
            Set
                Me.invoiceDateField = value
                Me.RaisePropertyChanged("invoiceDate")
            End Set
        End Property
        
        Public Property utilityType() As AttributeType
            Get
                Return Me.utilityTypeField
            End Get
            Set
                Me.utilityTypeField = value
                Me.RaisePropertyChanged("utilityType")
            End Set
        End Property
        
        Public Property meterNo() As AttributeType
            Get
                Return Me.meterNoField
            End Get
            Set
                Me.meterNoField = value
                Me.RaisePropertyChanged("meterNo")
            End Set
        End Property
        
        Public Property uom() As AttributeType
            Get
                Return Me.uomField
            End Get
            Set
                Me.uomField = value
                Me.RaisePropertyChanged("uom")
            End Set
        End Property
        
        Public Property amount() As AttributeType
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                Me.RaisePropertyChanged("amount")
            End Set
        End Property
        
        Public Property billedDate() As AttributeType
            Get
                Return Me.billedDateField
            End Get
            Set
                Me.billedDateField = value
                Me.RaisePropertyChanged("billedDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here ties the start and end dates together. An end earlier than the start is
        ''' stored and serialized without complaint.
        ''' </summary>
        Public Property billingStartDate() As AttributeType
            Get
                Return Me.billingStartDateField
            End Get
            Set
                Me.billingStartDateField = value
                Me.RaisePropertyChanged("billingStartDate")
            End Set
        End Property
        
        Public Property billingEndDate() As AttributeType
            Get
                Return Me.billingEndDateField
            End Get
            Set
                Me.billingEndDateField = value
                Me.RaisePropertyChanged("billingEndDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Usage, meter reading and both demand values are also plain AttributeType. Any arithmetic
        ''' between them has to happen outside this class.
        ''' </summary>
        Public Property usageAmount() As AttributeType
            Get
                Return Me.usageAmountField
            End Get
            Set
                Me.usageAmountField = value
                Me.RaisePropertyChanged("usageAmount")
            End Set
        End Property
        
        Public Property meterReading() As AttributeType
            Get
                Return Me.meterReadingField
            End Get
            Set
                Me.meterReadingField = value
                Me.RaisePropertyChanged("meterReading")
            End Set
        End Property
        
        Public Property billDemand() As AttributeType
            Get
                Return Me.billDemandField
            End Get
            Set
                Me.billDemandField = value
                Me.RaisePropertyChanged("billDemand")
            End Set
        End Property
        
        Public Property actDemand() As AttributeType
            Get
                Return Me.actDemandField
            End Get
            Set
                Me.actDemandField = value
                Me.RaisePropertyChanged("actDemand")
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
        
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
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
        ''' A yes/no value kept in the same AttributeType wrapper, so no Boolean conversion happens
        ''' here.
        ''' </summary>
        Public Property billedYn() As AttributeType
            Get
                Return Me.billedYnField
            End Get
            Set
                Me.billedYnField = value
                Me.RaisePropertyChanged("billedYn")
            End Set
        End Property
        
        Public Property markup() As AttributeType
            Get
                Return Me.markupField
            End Get
            Set
                Me.markupField = value
                Me.RaisePropertyChanged("markup")
            End Set
        End Property
        
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        Public Property billingPeriod() As AttributeType
            Get
                Return Me.billingPeriodField
            End Get
            Set
                Me.billingPeriodField = value
                Me.RaisePropertyChanged("billingPeriod")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each setter in this class calls this once, so setting all twenty-two members raises
            ' twenty-two separate events.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeUtlCommMeterInvTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the caller's array reference itself, not a copy. Edits the caller later makes to
        ''' that array's elements show up here without any PropertyChanged being raised.
        ''' </summary>
        Private aeUtlCommMeterInvUdfListField() As AeUtlCommMeterInvUdfType
        
        ''' <summary>
        ''' Serialized as a wrapper element named after the property, containing one
        ''' aeUtlCommMeterInvUdf child per entry. IsNullable False means null entries are left out
        ''' rather than written as nil elements, and a Nothing array omits the wrapper element
        ''' entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeUtlCommMeterInvUdf", IsNullable:=false)>  _
        Public Property aeUtlCommMeterInvUdfList() As AeUtlCommMeterInvUdfType()
            Get
                Return Me.aeUtlCommMeterInvUdfListField
            End Get
            Set
                Me.aeUtlCommMeterInvUdfListField = value
                ' Fires only when the whole array is replaced. Swapping or changing individual
                ' entries inside the existing array raises nothing.
                Me.RaisePropertyChanged("aeUtlCommMeterInvUdfList")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeUtlCommMeterInvUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Mirrors the shape of AeUtlCommMeterInvType, with its own UDF-specific attribute and
        ''' detail types. Both fields start as Nothing.
        ''' </summary>
        Private attributesField As AeUtlCommMeterInvUdfTypeAttributes
        
        Private detailsField As AeUtlCommMeterInvUdfTypeDetails
        
        ''' <summary>
        ''' The same Order 0 then Order 1 rule applies: attributes must precede details in the XML
        ''' for each UDF entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeUtlCommMeterInvUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Leaving this Nothing on an entry simply drops that entry's details element. The other
        ''' entries in the list are not affected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeUtlCommMeterInvUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is the individual UDF entry, so a listener attached to several entries
            ' can tell them apart by sender.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
