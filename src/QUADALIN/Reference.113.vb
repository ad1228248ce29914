' Defines client-side SOAP proxies for four service operations: insertAeMoE, templateAePReqE,
' insertAeLShpE and updateAeSOciE. Each operation has three parts: a serializable payload class
' holding an entity value and a facade attribute, an unwrapped message-contract request class with
' that payload as its only body member, and a ClientBase-derived client. A call goes from the
' client's public method, which wraps the payload in a request, through the interface
' implementation to the WCF channel. The synchronous method returns one member of the response,
' while the async method returns the whole response task. Every payload setter raises
' PropertyChanged, and the facade attribute is written to the XML only when facadeSpecified is
' true.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Payload for the insertAeMoE operation. AnonymousType means the schema gives it no named type
    ''' of its own, so it is serialized only as the body element that insertAeMoERequest declares.
    ''' The aeMoE value becomes a child element, and facade becomes an XML attribute on that
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeMoE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Entity sent to the service. It starts as Nothing, and nothing in this class requires it
        ''' to be set before a call.
        ''' </summary>
        Private aeMoEField As AeMoEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backing flag for facadeSpecified. It defaults to False, so the facade attribute is left
        ''' out of the request even though the constructor gives facade a value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The constructor writes the backing field directly, so setting the default raises no
        ''' PropertyChanged event.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' SPACEMGT is only the in-memory default. It reaches the wire only after
            ' facadeSpecified is set to True.
            Me.facadeField = FacadeType.SPACEMGT
        End Sub
        
        ''' <summary>
        ''' Order 0 makes this the first and only child element of the payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeMoE() As AeMoEType
            Get
                Return Me.aeMoEField
            End Get
            Set
                Me.aeMoEField = value
                ' The event fires on every assignment, including when the new value equals the old
                ' one.
                Me.RaisePropertyChanged("aeMoE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute, not an element. XmlSerializer writes it only when
        ''' facadeSpecified is True.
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
        ''' XmlSerializer's Specified convention: XmlIgnore keeps this flag out of the XML, and it
        ''' controls whether facade is emitted. Callers must set it to True whenever they want a
        ''' facade value, including the constructor default, to be sent.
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
        
        ''' <summary>
        ''' Only the property setters raise this event. With no subscribers, RaiseEvent does
        ''' nothing, so payloads can be built and sent without any handler attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters. The argument must match the property name exactly so that bound
        ''' listeners refresh the right member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for insertAeMoE. With IsWrapped false, no extra wrapper element is added, so
    ''' the insertAeMoE payload element is the SOAP body itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeMoERequest
        
        ''' <summary>
        ''' Only body member. The namespace and Order 0 set the qualified name and position of the
        ''' body element the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeMoE As insertAeMoE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor. It stores the payload reference as given and does not check it,
        ''' so a Nothing payload produces a request with an empty body member.
        ''' </summary>
        Public Sub New(ByVal insertAeMoE As insertAeMoE)
            MyBase.New
            Me.insertAeMoE = insertAeMoE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for insertAeMoE. ClientBase manages the channel and its lifetime, and this class adds
    ''' a typed synchronous method and a task-based async method. Instances hold a channel, so
    ''' callers should close or abort them after use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeMoEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeMoEPortType)
        Implements OnlineForms.QUADALIN.insertAeMoEPortType
        
        ''' <summary>
        ''' Uses the client endpoint configuration for this contract from the application config. It
        ''' fails if no single matching endpoint can be resolved.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from the config file, which holds its binding and address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named endpoint but sends to the given address string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address is given as an EndpointAddress object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sets up the client entirely in code, without reading any endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member and passes the request straight to the channel. The
        ''' first use of Channel opens the client if it is not already open. EditorBrowsable
        ''' Advanced hides this lower-level form from normal IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeMoEPortType_insertAeMoE(ByVal request As OnlineForms.QUADALIN.insertAeMoERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeMoEPortType.insertAeMoE
            Return MyBase.Channel.insertAeMoE(request)
        End Function
        
        ''' <summary>
        ''' Synchronous entry point. It wraps the payload in a new request, sends it, and returns
        ''' only the success member of the reply.
        ''' </summary>
        Public Function insertAeMoE(ByVal insertAeMoE1 As OnlineForms.QUADALIN.insertAeMoE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeMoERequest = New OnlineForms.QUADALIN.insertAeMoERequest()
            inValue.insertAeMoE = insertAeMoE1
            ' The cast to the port-type interface sends the call through the interface
            ' implementation above, so the channel receives a full request message. The response
            ' type is updateAePPhsPredResponse, as the interface declares.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeMoEPortType).insertAeMoE(inValue)
            ' If the channel returns Nothing, reading success here raises NullReferenceException.
            ' Service faults surface as exceptions from the call on the line above.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async form of the interface member. It returns the channel's task directly, with no
        ''' await and no unwrapping.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeMoEPortType_insertAeMoEAsync(ByVal request As OnlineForms.QUADALIN.insertAeMoERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeMoEPortType.insertAeMoEAsync
            Return MyBase.Channel.insertAeMoEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this one returns the whole response task. Callers must
        ''' read success from the completed result themselves.
        ''' </summary>
        Public Function insertAeMoEAsync(ByVal insertAeMoE As OnlineForms.QUADALIN.insertAeMoE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeMoERequest = New OnlineForms.QUADALIN.insertAeMoERequest()
            inValue.insertAeMoE = insertAeMoE
            ' The request is built before the task starts, so changes made to the payload after
            ' this call returns may or may not appear in the sent message.
            Return CType(Me,OnlineForms.QUADALIN.insertAeMoEPortType).insertAeMoEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for templateAePReqE. Unlike the other payloads, it carries no entity element, only
    ''' the facade attribute, so a request made from it is just an empty element whose attribute is
    ''' written only when facadeSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAePReqE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Defaults to False, so the WORKMGT default set below is not sent unless this flag is
        ''' turned on.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Direct field write. No PropertyChanged event is raised for the default.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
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
        ''' The same Specified pairing as in insertAeMoE: this ignored flag decides whether facade
        ''' appears as an attribute.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request for templateAePReqE. The templateAePReqE element is the body root, in the
    ''' same namespace as the other requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAePReqERequest
        
        ''' <summary>
        ''' The single body member at Order 0. Leaving it Nothing sends a message with no payload
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAePReqE As templateAePReqE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAePReqE As templateAePReqE)
            MyBase.New
            Me.templateAePReqE = templateAePReqE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for templateAePReqE. Its constructors and call path match the other clients, but the
    ''' synchronous method returns an entity instead of a success value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePReqEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAePReqEPortType)
        Implements OnlineForms.QUADALIN.templateAePReqEPortType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Passes the request to the channel. The reply is read as findAePReqEByKeyResponse, as the
        ''' interface declares.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAePReqEPortType_templateAePReqE(ByVal request As OnlineForms.QUADALIN.templateAePReqERequest) As OnlineForms.QUADALIN.findAePReqEByKeyResponse Implements OnlineForms.QUADALIN.templateAePReqEPortType.templateAePReqE
            Return MyBase.Channel.templateAePReqE(request)
        End Function
        
        ''' <summary>
        ''' Returns only the aePReqE member of the reply. For example, sending a payload with
        ''' facadeSpecified True writes facade="WORKMGT" on the body element, and whatever aePReqE
        ''' the service returns is handed back.
        ''' </summary>
        Public Function templateAePReqE(ByVal templateAePReqE1 As OnlineForms.QUADALIN.templateAePReqE) As OnlineForms.QUADALIN.AePReqEType
            Dim inValue As OnlineForms.QUADALIN.templateAePReqERequest = New OnlineForms.QUADALIN.templateAePReqERequest()
            inValue.templateAePReqE = templateAePReqE1
            Dim retVal As OnlineForms.QUADALIN.findAePReqEByKeyResponse = CType(Me,OnlineForms.QUADALIN.templateAePReqEPortType).templateAePReqE(inValue)
            ' A Nothing reply raises NullReferenceException here, and a missing aePReqE element
            ' comes back as Nothing.
            Return retVal.aePReqE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAePReqEPortType_templateAePReqEAsync(ByVal request As OnlineForms.QUADALIN.templateAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByKeyResponse) Implements OnlineForms.QUADALIN.templateAePReqEPortType.templateAePReqEAsync
            Return MyBase.Channel.templateAePReqEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full findAePReqEByKeyResponse task. Callers read aePReqE from its result
        ''' after awaiting.
        ''' </summary>
        Public Function templateAePReqEAsync(ByVal templateAePReqE As OnlineForms.QUADALIN.templateAePReqE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByKeyResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAePReqERequest = New OnlineForms.QUADALIN.templateAePReqERequest()
            inValue.templateAePReqE = templateAePReqE
            Return CType(Me,OnlineForms.QUADALIN.templateAePReqEPortType).templateAePReqEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for insertAeLShpE, with the same layout as insertAeMoE: one ordered entity element
    ''' plus an optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeLShpE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Entity serialized as the first child element. It is Nothing until assigned.
        ''' </summary>
        Private aeLShpEField As AeLShpEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' SHOP is the default, and like the others it is sent only after facadeSpecified
            ' becomes True.
            Me.facadeField = FacadeType.SHOP
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeLShpE() As AeLShpEType
            Get
                Return Me.aeLShpEField
            End Get
            Set
                Me.aeLShpEField = value
                Me.RaisePropertyChanged("aeLShpE")
            End Set
        End Property
        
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
        ''' Setting this to True is what puts the facade attribute, default or assigned, into the
        ''' XML.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request. The insertAeLShpE payload element is the SOAP body with no extra wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeLShpERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeLShpE As insertAeLShpE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeLShpE As insertAeLShpE)
            MyBase.New
            Me.insertAeLShpE = insertAeLShpE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for insertAeLShpE. The synchronous call returns success, and the async call returns
    ''' the whole updateAePPhsPredResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeLShpEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeLShpEPortType)
        Implements OnlineForms.QUADALIN.insertAeLShpEPortType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Passes the request to the channel. The channel is opened on first use if the client was
        ''' not opened explicitly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeLShpEPortType_insertAeLShpE(ByVal request As OnlineForms.QUADALIN.insertAeLShpERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeLShpEPortType.insertAeLShpE
            Return MyBase.Channel.insertAeLShpE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, sends it through the interface cast, and unwraps success.
        ''' </summary>
        Public Function insertAeLShpE(ByVal insertAeLShpE1 As OnlineForms.QUADALIN.insertAeLShpE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeLShpERequest = New OnlineForms.QUADALIN.insertAeLShpERequest()
            inValue.insertAeLShpE = insertAeLShpE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeLShpEPortType).insertAeLShpE(inValue)
            ' A Nothing reply makes this line throw NullReferenceException.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeLShpEPortType_insertAeLShpEAsync(ByVal request As OnlineForms.QUADALIN.insertAeLShpERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeLShpEPortType.insertAeLShpEAsync
            Return MyBase.Channel.insertAeLShpEAsync(request)
        End Function
        
        ''' <summary>
        ''' The caller receives the full response task and must extract success itself.
        ''' </summary>
        Public Function insertAeLShpEAsync(ByVal insertAeLShpE As OnlineForms.QUADALIN.insertAeLShpE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeLShpERequest = New OnlineForms.QUADALIN.insertAeLShpERequest()
            inValue.insertAeLShpE = insertAeLShpE
            Return CType(Me,OnlineForms.QUADALIN.insertAeLShpEPortType).insertAeLShpEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for updateAeSOciE. It carries the entity to update as an ordered element and the
    ''' same optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeSOciE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Entity written as the only child element at Order 0. It is Nothing unless the caller
        ''' assigns it.
        ''' </summary>
        Private aeSOciEField As AeSOciEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' SPACE is the default facade for this payload. It is held back from the XML while
            ' facadeSpecified is False.
            Me.facadeField = FacadeType.SPACE
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSOciE() As AeSOciEType
            Get
                Return Me.aeSOciEField
            End Get
            Set
                Me.aeSOciEField = value
                Me.RaisePropertyChanged("aeSOciE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the payload element, and only when facadeSpecified is True.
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
        ''' Ignored by XmlSerializer as data but used to decide whether facade is emitted. Assigning
        ''' facade does not set this flag.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged with the name of the property that changed. It does nothing when
        ''' no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request for updateAeSOciE. Its single member becomes the body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeSOciERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSOciE As updateAeSOciE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeSOciE As updateAeSOciE)
            MyBase.New
            Me.updateAeSOciE = updateAeSOciE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for updateAeSOciE. It follows the same wrap, send and unwrap sequence as
    ''' insertAeMoEPortTypeClient.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeSOciEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeSOciEPortType)
        Implements OnlineForms.QUADALIN.updateAeSOciEPortType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation that passes the request message to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeSOciEPortType_updateAeSOciE(ByVal request As OnlineForms.QUADALIN.updateAeSOciERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeSOciEPortType.updateAeSOciE
            Return MyBase.Channel.updateAeSOciE(request)
        End Function
        
        ''' <summary>
        ''' Builds a request around the payload, calls the service synchronously, and returns
        ''' success from the updateAePPhsPredResponse reply.
        ''' </summary>
        Public Function updateAeSOciE(ByVal updateAeSOciE1 As OnlineForms.QUADALIN.updateAeSOciE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeSOciERequest = New OnlineForms.QUADALIN.updateAeSOciERequest()
            inValue.updateAeSOciE = updateAeSOciE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeSOciEPortType).updateAeSOciE(inValue)
            ' If the reply is Nothing, this line throws NullReferenceException instead of
            ' returning.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeSOciEPortType_updateAeSOciEAsync(ByVal request As OnlineForms.QUADALIN.updateAeSOciERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeSOciEPortType.updateAeSOciEAsync
            Return MyBase.Channel.updateAeSOciEAsync(request)
        End Function
        
        ''' <summary>
        ''' The async form returns the unmodified response task. Faults appear when the task is
        ''' awaited, not when this method returns.
        ''' </summary>
        Public Function updateAeSOciEAsync(ByVal updateAeSOciE As OnlineForms.QUADALIN.updateAeSOciE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeSOciERequest = New OnlineForms.QUADALIN.updateAeSOciERequest()
            inValue.updateAeSOciE = updateAeSOciE
            Return CType(Me,OnlineForms.QUADALIN.updateAeSOciEPortType).updateAeSOciEAsync(inValue)
        End Function
    End Class
    
End Namespace
