' Defines XML-serialized payload types and a WCF client for the insertAeCpPayApp operation, plus a
' find-request payload. Each data class keeps its values in private fields behind properties whose
' setters store the value and then raise PropertyChanged, so bound views see every edit. The two
' outer Type classes pair an attributes object with a details object. A call runs from the
' client's insertAeCpPayApp method, which wraps the payload in insertAeCpPayAppRequest and sends
' it through the ClientBase channel, then returns the success member of the reply. Option Strict
' Off permits implicit narrowing conversions and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Outer envelope with two child elements. Because Order is set on one element member,
    ''' XmlSerializer requires Order on every element member of this type, so a property added
    ''' without it makes serializer construction throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned; a Nothing reference member is left out of the serialized
        ''' XML rather than written as an empty element.
        ''' </summary>
        Private attributesField As AeCpPayAppDAcctTypeAttributes
        
        Private detailsField As AeCpPayAppDAcctTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPayAppDAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read the
                ' property back get the new value. The event fires on every assignment, including
                ' one that repeats the current value.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places details after attributes in the XML; swapping the Order values changes
        ''' the element sequence the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPayAppDAcctTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers this event has no handler list, and RaiseEvent then does nothing, so
        ''' setters work the same with or without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass can raise the same event for properties it adds. The argument
        ''' must match the property name exactly, or bindings keyed on that name will not refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType:=true means the schema declares this type inline inside its parent element, so
    ''' the serializer never writes its type name. None of the members carries XmlAttribute, so
    ''' despite the class name every property is written as a child element. With no Order given,
    ''' element order follows the member order that reflection reports; moving a declaration can
    ''' change the order on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All ten backing fields share the same AttributeType wrapper. Each one is Nothing until
        ''' set and is left out of the output while Nothing.
        ''' </summary>
        Private payAppNoField As AttributeType
        
        Private lineItemField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Every property below repeats this pattern: the getter returns the field, and the setter
        ''' assigns it and then raises PropertyChanged under the property's own name.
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
        
        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
                Me.RaisePropertyChanged("lineItem")
            End Set
        End Property
        
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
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
        
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as AttributeType rather than a numeric type, so any conversion to or from a number
        ''' happens in that type or in the caller, not here.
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
        
        ''' <summary>
        ''' Same store-then-notify pattern as the other properties; the value is not checked or
        ''' formatted here.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no data members, only the change-notification plumbing. When the parent's details is set
    ''' it serializes as an empty element, and when the parent's details is Nothing it is left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same envelope shape as AeCpPayAppDAcctType, with the same rule that every element member
    ''' needs an Order, but it carries the fund-specific attributes and details classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeCpPayAppDFundTypeAttributes
        
        Private detailsField As AeCpPayAppDFundTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPayAppDFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPayAppDFundTypeDetails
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
    ''' Differs from AeCpPayAppDAcctTypeAttributes in one way: a single fundingSource member takes
    ''' the place of fundingCode and subCode, leaving nine members instead of ten.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in the account variant, each field is Nothing until set and is omitted from the XML
        ''' while Nothing.
        ''' </summary>
        Private payAppNoField As AttributeType
        
        Private lineItemField As AttributeType
        
        Private fundingSourceField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property payAppNo() As AttributeType
            Get
                Return Me.payAppNoField
            End Get
            Set
                Me.payAppNoField = value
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
        
        ''' <summary>
        ''' The only member not shared with the account attributes class; the rest follow the
        ''' identical get/set/notify pattern.
        ''' </summary>
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property
        
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty like the account details class; only the notification event and its raiser are
    ''' present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped:=false puts the single body member directly in the message body with no extra
    ''' wrapper element named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeCpPayAppRequest
        
        ''' <summary>
        ''' A public field, not a property, so assigning it raises no change notification. Its
        ''' Namespace and Order control how the body element is written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCpPayApp As OnlineForms.FServicesPROD.insertAeCpPayApp
        
        ''' <summary>
        ''' Lets the client method below create an empty request and fill in the field afterward.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Shortcut that sets the body member in one step; passing Nothing gives a request with no
        ''' body content.
        ''' </summary>
        Public Sub New(ByVal insertAeCpPayApp As OnlineForms.FServicesPROD.insertAeCpPayApp)
            MyBase.New
            Me.insertAeCpPayApp = insertAeCpPayApp
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase supplies the channel, its open/close lifecycle and the endpoint settings, and
    ''' this class only adapts the contract's methods to it. Each instance holds one channel, which
    ''' the caller should Close, or Abort after a fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeCpPayAppPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeCpPayAppPortType)
        Implements OnlineForms.FServicesPROD.insertAeCpPayAppPortType
        
        ''' <summary>
        ''' Uses the endpoint configured for this contract in the application configuration.
        ''' ClientBase throws if none, or more than one, matches.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named configuration element but overrides the address
        ''' with the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract member, hidden from IntelliSense by
        ''' EditorBrowsable Advanced. It hands the wrapped request to the channel, which ClientBase
        ''' creates on first access.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCpPayAppPortType_insertAeCpPayApp(ByVal request As OnlineForms.FServicesPROD.insertAeCpPayAppRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeCpPayAppPortType.insertAeCpPayApp
            Return MyBase.Channel.insertAeCpPayApp(request)
        End Function
        
        ''' <summary>
        ''' Convenience entry point that takes the bare payload and hides the request and response
        ''' message types from the caller.
        ''' </summary>
        Public Function insertAeCpPayApp(ByVal insertAeCpPayApp1 As OnlineForms.FServicesPROD.insertAeCpPayApp) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeCpPayAppRequest = New OnlineForms.FServicesPROD.insertAeCpPayAppRequest()
            inValue.insertAeCpPayApp = insertAeCpPayApp1
            ' The contract member is implemented under a prefixed name, so casting Me to the
            ' interface is the way to reach it and send the request.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeCpPayAppPortType).insertAeCpPayApp(inValue)
            ' Only the success member is handed back. If the reply object were Nothing, reading
            ' success here would throw NullReferenceException.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart that passes the request to the channel's task-based method and
        ''' returns that task without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCpPayAppPortType_insertAeCpPayAppAsync(ByVal request As OnlineForms.FServicesPROD.insertAeCpPayAppRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeCpPayAppPortType.insertAeCpPayAppAsync
            Return MyBase.Channel.insertAeCpPayAppAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this one returns the whole response task. The caller must
        ''' await it and read success itself.
        ''' </summary>
        Public Function insertAeCpPayAppAsync(ByVal insertAeCpPayApp As OnlineForms.FServicesPROD.insertAeCpPayApp) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeCpPayAppRequest = New OnlineForms.FServicesPROD.insertAeCpPayAppRequest()
            inValue.insertAeCpPayApp = insertAeCpPayApp
            Return CType(Me,OnlineForms.FServicesPROD.insertAeCpPayAppPortType).insertAeCpPayAppAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query payload made of a sample AeCApiConDType, an optional sort list and a facade XML
    ''' attribute. Like the other anonymous types, it is defined inline in its parent schema
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCApiConDByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCApiConDField As AeCApiConDType
        
        ''' <summary>
        ''' Serialized as a list wrapper element holding one sortOrder child per entry.
        ''' IsNullable:=false means Nothing entries are skipped rather than written as nil elements,
        ''' and a Nothing array leaves out the wrapper too.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Tracks whether facade should appear in the XML. It is separate from the value itself
        ''' because an enum field can never be Nothing.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sets the in-memory default to PURCHASING, but facadeFieldSpecified stays False, so the
        ''' attribute is not written unless the caller also sets facadeSpecified. The constructor
        ''' also runs before deserialization, so an incoming message without the attribute still
        ''' reads back as PURCHASING, with facadeSpecified False.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiConD() As AeCApiConDType
            Get
                Return Me.aeCApiConDField
            End Get
            Set
                Me.aeCApiConDField = value
                Me.RaisePropertyChanged("aeCApiConD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute writes facade as an attribute of the enclosing element, not as a child
        ''' element.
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
        ''' XmlSerializer pairs a member named facade with this facadeSpecified property by naming
        ''' convention. While it is False, facade is left out on output, and the serializer sets it
        ''' to True when it reads the attribute. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Setting facade does not change this flag, so a caller who wants the attribute
                ' sent must set both properties.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
