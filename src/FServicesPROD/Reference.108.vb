' Defines SOAP client proxies and the message and payload classes they exchange, with one client
' class per service operation. A caller fills a payload object and passes it to a client's plain
' method. That method wraps the payload in a request message contract, sends it through the WCF
' channel by way of the explicit interface implementation, and returns one member of the response.
' Payload classes preset a facade value in their constructors and raise PropertyChanged on every
' set, but facade reaches the wire only after its Specified flag is set to True. Async variants
' skip unwrapping and hand back the whole response message.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Proxy for one operation: the plain methods take and return payload types, and the interface
    ''' members take and return message contracts. DebuggerStepThrough makes the debugger step over
    ''' its members rather than into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAeCPrjConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeCPrjConEPortType)
        Implements OnlineForms.FServicesPROD.templateAeCPrjConEPortType
        
        ''' <summary>
        ''' ClientBase reads the endpoint for this contract from configuration; it fails with an
        ''' InvalidOperationException if the configuration holds no endpoint for the contract, or
        ''' more than one without a name to pick between them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, which is the way to choose when
        ''' several endpoints serve this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configuration but overrides the address with
        ''' this string, for example to point the same settings at another server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload but takes a ready EndpointAddress, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely; binding and address must both be supplied in code, and
        ''' they must match what the service expects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface member that the channel contract requires; it is hidden from
        ''' IntelliSense so callers use the payload-level method below instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeCPrjConEPortType_templateAeCPrjConE(ByVal request As OnlineForms.FServicesPROD.templateAeCPrjConERequest) As OnlineForms.FServicesPROD.templateAeCPrjConEResponse Implements OnlineForms.FServicesPROD.templateAeCPrjConEPortType.templateAeCPrjConE
            ' ClientBase creates and opens the channel on first access, so the first call through
            ' any of these methods also opens the client; faults and communication failures
            ' propagate as exceptions.
            Return MyBase.Channel.templateAeCPrjConE(request)
        End Function
        
        ''' <summary>
        ''' Sync entry point: wraps the payload into a fresh request contract, sends it, and unwraps
        ''' the response, so callers never handle message contracts directly.
        ''' </summary>
        Public Function templateAeCPrjConE(ByVal templateAeCPrjConE1 As OnlineForms.FServicesPROD.templateAeCPrjConE) As OnlineForms.FServicesPROD.AeCPrjConEType
            Dim inValue As OnlineForms.FServicesPROD.templateAeCPrjConERequest = New OnlineForms.FServicesPROD.templateAeCPrjConERequest()
            inValue.templateAeCPrjConE = templateAeCPrjConE1
            ' Calls through the interface, which lands in the explicit implementation above and
            ' from there reaches the channel; Option Strict requires the explicit CType for this
            ' conversion.
            Dim retVal As OnlineForms.FServicesPROD.templateAeCPrjConEResponse = CType(Me,OnlineForms.FServicesPROD.templateAeCPrjConEPortType).templateAeCPrjConE(inValue)
            ' If the response body carried no such element, this returns Nothing rather than
            ' throwing, so callers should check for it.
            Return retVal.aeCPrjConE
        End Function
        
        ''' <summary>
        ''' Task-returning twin of the explicit member above; it simply forwards to the channel's
        ''' async operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeCPrjConEPortType_templateAeCPrjConEAsync(ByVal request As OnlineForms.FServicesPROD.templateAeCPrjConERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeCPrjConEResponse) Implements OnlineForms.FServicesPROD.templateAeCPrjConEPortType.templateAeCPrjConEAsync
            Return MyBase.Channel.templateAeCPrjConEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the sync wrapper, this returns the whole response contract, so after awaiting the
        ''' caller must read its aeCPrjConE member itself.
        ''' </summary>
        Public Function templateAeCPrjConEAsync(ByVal templateAeCPrjConE As OnlineForms.FServicesPROD.templateAeCPrjConE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeCPrjConEResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeCPrjConERequest = New OnlineForms.FServicesPROD.templateAeCPrjConERequest()
            inValue.templateAeCPrjConE = templateAeCPrjConE
            Return CType(Me,OnlineForms.FServicesPROD.templateAeCPrjConEPortType).templateAeCPrjConEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the update operation. Its XmlType is anonymous, so it has no named schema type
    ''' and is serialized only as the body element of updateAeSFndApiRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class updateAeSFndApi
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record sent to the service; written as the single child element of the payload.
        ''' </summary>
        Private aeSFndApiField As AeSFndApiType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, which keeps the facade attribute out of the serialized XML until a caller
        ''' sets facadeSpecified.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets facade to FINANCE, but because facadeFieldSpecified is still False the
            ' attribute is not emitted; set facadeSpecified to True to send it.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        ''' <summary>
        ''' Order 0 fixes this element's position in the payload, which matters because the schema
        ''' sequence is positional.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFndApi() As AeSFndApiType
            Get
                Return Me.aeSFndApiField
            End Get
            Set
                Me.aeSFndApiField = value
                ' PropertyChanged is raised on every set, even when the new value equals the old
                ' one; with no subscribers RaiseEvent does nothing.
                Me.RaisePropertyChanged("aeSFndApi")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML attribute of the payload element rather than as a child element.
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
        ''' XmlSerializer pairs this flag with facade by name: on write, facade is emitted only when
        ''' it is True; on read, it is set True when the attribute was present. XmlIgnore keeps the
        ''' flag itself out of the XML.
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
        ''' Lets bound UI or other observers track edits to the payload before it is sent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter; each passes its own property name, so subscribers can tell which
        ''' value changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message contract. With IsWrapped False there is no operation wrapper element, so the
    ''' body member below becomes the SOAP body's top element directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeSFndApiRequest
        
        ''' <summary>
        ''' Order 0 and the namespace decide how the body element is placed and qualified; both must
        ''' match what the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSFndApi As OnlineForms.FServicesPROD.updateAeSFndApi
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor for building the request in one expression, as an alternative to
        ''' the field assignment the client wrappers use.
        ''' </summary>
        Public Sub New(ByVal updateAeSFndApi As OnlineForms.FServicesPROD.updateAeSFndApi)
            MyBase.New
            Me.updateAeSFndApi = updateAeSFndApi
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the update operation, built the same way as the other clients in this namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeSFndApiPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeSFndApiPortType)
        Implements OnlineForms.FServicesPROD.updateAeSFndApiPortType
        
        ''' <summary>
        ''' Resolves the single configured endpoint for updateAeSFndApiPortType; see the first
        ''' client for how each overload chooses its endpoint.
        ''' </summary>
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
        ''' Explicit interface member; its response type is the one the port type contract declares
        ''' for this operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSFndApiPortType_updateAeSFndApi(ByVal request As OnlineForms.FServicesPROD.updateAeSFndApiRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeSFndApiPortType.updateAeSFndApi
            ' First use opens the channel; exceptions from the service or transport propagate
            ' unchanged.
            Return MyBase.Channel.updateAeSFndApi(request)
        End Function
        
        ''' <summary>
        ''' Returns only the success member of the response; Nothing if the service sent no such
        ''' element.
        ''' </summary>
        Public Function updateAeSFndApi(ByVal updateAeSFndApi1 As OnlineForms.FServicesPROD.updateAeSFndApi) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeSFndApiRequest = New OnlineForms.FServicesPROD.updateAeSFndApiRequest()
            inValue.updateAeSFndApi = updateAeSFndApi1
            ' Goes through the interface so that the explicit member above handles the send.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeSFndApiPortType).updateAeSFndApi(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSFndApiPortType_updateAeSFndApiAsync(ByVal request As OnlineForms.FServicesPROD.updateAeSFndApiRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeSFndApiPortType.updateAeSFndApiAsync
            Return MyBase.Channel.updateAeSFndApiAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task, so after awaiting the caller reads success itself.
        ''' </summary>
        Public Function updateAeSFndApiAsync(ByVal updateAeSFndApi As OnlineForms.FServicesPROD.updateAeSFndApi) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeSFndApiRequest = New OnlineForms.FServicesPROD.updateAeSFndApiRequest()
            inValue.updateAeSFndApi = updateAeSFndApi
            Return CType(Me,OnlineForms.FServicesPROD.updateAeSFndApiPortType).updateAeSFndApiAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for this template operation. It has no child elements, so with facadeSpecified False
    ''' it serializes as an empty element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class templateAeIRecE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the only data this payload can carry.
        ''' </summary>
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Default is PURCHASING, which still needs facadeSpecified set to True before it is
            ' sent.
            Me.facadeField = FacadeType.PURCHASING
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
        ''' Same Specified pattern as the other payloads: the flag itself is never serialized and
        ''' only controls whether facade is emitted.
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
        ''' Raises PropertyChanged with the given name for each setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request contract: templateAeIRecE becomes the SOAP body element directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeIRecERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeIRecE As OnlineForms.FServicesPROD.templateAeIRecE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload as the message body; passing Nothing leaves the body empty.
        ''' </summary>
        Public Sub New(ByVal templateAeIRecE As OnlineForms.FServicesPROD.templateAeIRecE)
            MyBase.New
            Me.templateAeIRecE = templateAeIRecE
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response contract: the aeIRecE element is read straight from the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeIRecEResponse
        
        ''' <summary>
        ''' Stays Nothing after deserialization if the body has no matching element in this
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeIRecE As OnlineForms.FServicesPROD.AeIRecEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a response be built directly, for instance in tests that stand in for the service.
        ''' </summary>
        Public Sub New(ByVal aeIRecE As OnlineForms.FServicesPROD.AeIRecEType)
            MyBase.New
            Me.aeIRecE = aeIRecE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for this template operation; its constructors choose an endpoint the same way as the
    ''' first client's.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAeIRecEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeIRecEPortType)
        Implements OnlineForms.FServicesPROD.templateAeIRecEPortType
        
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
        ''' Explicit interface member forwarding the request contract to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeIRecEPortType_templateAeIRecE(ByVal request As OnlineForms.FServicesPROD.templateAeIRecERequest) As OnlineForms.FServicesPROD.templateAeIRecEResponse Implements OnlineForms.FServicesPROD.templateAeIRecEPortType.templateAeIRecE
            Return MyBase.Channel.templateAeIRecE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, sends it through the interface, and returns the aeIRecE member of the
        ''' response.
        ''' </summary>
        Public Function templateAeIRecE(ByVal templateAeIRecE1 As OnlineForms.FServicesPROD.templateAeIRecE) As OnlineForms.FServicesPROD.AeIRecEType
            Dim inValue As OnlineForms.FServicesPROD.templateAeIRecERequest = New OnlineForms.FServicesPROD.templateAeIRecERequest()
            inValue.templateAeIRecE = templateAeIRecE1
            Dim retVal As OnlineForms.FServicesPROD.templateAeIRecEResponse = CType(Me,OnlineForms.FServicesPROD.templateAeIRecEPortType).templateAeIRecE(inValue)
            ' Returns Nothing when the response element was absent, so callers should check before
            ' use.
            Return retVal.aeIRecE
        End Function
        
        ''' <summary>
        ''' Async counterpart of the explicit member; it returns the channel's task directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeIRecEPortType_templateAeIRecEAsync(ByVal request As OnlineForms.FServicesPROD.templateAeIRecERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeIRecEResponse) Implements OnlineForms.FServicesPROD.templateAeIRecEPortType.templateAeIRecEAsync
            Return MyBase.Channel.templateAeIRecEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task; after awaiting, read aeIRecE from the result.
        ''' </summary>
        Public Function templateAeIRecEAsync(ByVal templateAeIRecE As OnlineForms.FServicesPROD.templateAeIRecE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeIRecEResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeIRecERequest = New OnlineForms.FServicesPROD.templateAeIRecERequest()
            inValue.templateAeIRecE = templateAeIRecE
            Return CType(Me,OnlineForms.FServicesPROD.templateAeIRecEPortType).templateAeIRecEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Lookup payload: carries a key record as its child element and the facade attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class findAeSCtrEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The lookup key; if it is left Nothing, no key element is written and the request carries
        ''' no key.
        ''' </summary>
        Private aeSCtrEKeyField As AeSCtrEKeyType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Default facade is CONTRACT, sent only after facadeSpecified is set to True.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        ''' <summary>
        ''' Order 0 places the key as the first and only child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSCtrEKey() As AeSCtrEKeyType
            Get
                Return Me.aeSCtrEKeyField
            End Get
            Set
                Me.aeSCtrEKeyField = value
                Me.RaisePropertyChanged("aeSCtrEKey")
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
        ''' Controls whether facade is written; it is left False by the constructor.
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
    ''' Key type with a named schema type (not anonymous), so it can be reused wherever the schema
    ''' refers to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for contractNo, the only value the key carries.
        ''' </summary>
        Private contractNoField As String
        
        ''' <summary>
        ''' Written as an attribute; when it is Nothing, XmlSerializer leaves the attribute out
        ''' altogether.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property contractNo() As String
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged for contractNo whenever it is set.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request contract whose body element is the lookup payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSCtrEByKeyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSCtrEByKey As OnlineForms.FServicesPROD.findAeSCtrEByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSCtrEByKey As OnlineForms.FServicesPROD.findAeSCtrEByKey)
            MyBase.New
            Me.findAeSCtrEByKey = findAeSCtrEByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response contract that carries the found record as its body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSCtrEByKeyResponse
        
        ''' <summary>
        ''' Nothing after deserialization if the service returned no element of this name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSCtrE As OnlineForms.FServicesPROD.AeSCtrEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSCtrE As OnlineForms.FServicesPROD.AeSCtrEType)
            MyBase.New
            Me.aeSCtrE = aeSCtrE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the lookup operation; its constructors resolve an endpoint as in the first client.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeSCtrEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSCtrEByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAeSCtrEByKeyPortType
        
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
        ''' Explicit interface member, hidden from IntelliSense, that sends the request contract
        ''' through the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSCtrEByKeyPortType_findAeSCtrEByKey(ByVal request As OnlineForms.FServicesPROD.findAeSCtrEByKeyRequest) As OnlineForms.FServicesPROD.findAeSCtrEByKeyResponse Implements OnlineForms.FServicesPROD.findAeSCtrEByKeyPortType.findAeSCtrEByKey
            Return MyBase.Channel.findAeSCtrEByKey(request)
        End Function
        
        ''' <summary>
        ''' Wraps the lookup payload, sends it, and returns the aeSCtrE record from the response.
        ''' </summary>
        Public Function findAeSCtrEByKey(ByVal findAeSCtrEByKey1 As OnlineForms.FServicesPROD.findAeSCtrEByKey) As OnlineForms.FServicesPROD.AeSCtrEType
            Dim inValue As OnlineForms.FServicesPROD.findAeSCtrEByKeyRequest = New OnlineForms.FServicesPROD.findAeSCtrEByKeyRequest()
            inValue.findAeSCtrEByKey = findAeSCtrEByKey1
            Dim retVal As OnlineForms.FServicesPROD.findAeSCtrEByKeyResponse = CType(Me,OnlineForms.FServicesPROD.findAeSCtrEByKeyPortType).findAeSCtrEByKey(inValue)
            ' Returns Nothing rather than throwing when the response carries no record, so callers
            ' should test for it.
            Return retVal.aeSCtrE
        End Function
        
        ''' <summary>
        ''' Forwards to the channel's task-returning lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSCtrEByKeyPortType_findAeSCtrEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeSCtrEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSCtrEByKeyResponse) Implements OnlineForms.FServicesPROD.findAeSCtrEByKeyPortType.findAeSCtrEByKeyAsync
            Return MyBase.Channel.findAeSCtrEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task; after awaiting, read aeSCtrE from the result, which may
        ''' be Nothing.
        ''' </summary>
        Public Function findAeSCtrEByKeyAsync(ByVal findAeSCtrEByKey As OnlineForms.FServicesPROD.findAeSCtrEByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSCtrEByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeSCtrEByKeyRequest = New OnlineForms.FServicesPROD.findAeSCtrEByKeyRequest()
            inValue.findAeSCtrEByKey = findAeSCtrEByKey
            Return CType(Me,OnlineForms.FServicesPROD.findAeSCtrEByKeyPortType).findAeSCtrEByKeyAsync(inValue)
        End Function
    End Class
    
End Namespace
