' Client-side WCF proxy types for four SOAP operations in one XML namespace: three update calls
' and one employee lookup by document. Each operation follows the same chain. A caller fills a
' serializable payload object, and a public client method wraps it in an unwrapped
' message-contract request. That method casts the client to the service contract interface, whose
' member forwards to the ClientBase channel. The synchronous methods unwrap the reply and return
' only its single body member, while the Async variants return the whole response message in a
' Task. Payload classes raise PropertyChanged on every setter and preset their facade attribute in
' the constructor, but that attribute is written only when its facadeSpecified companion is True.
Namespace FServicesPROD
    
    ''' <summary>
    ''' Request message for the updateAeMoE operation. Because IsWrapped is false, the single body
    ''' member is written directly as the SOAP body content, with no extra wrapper element named
    ''' after the operation; its XML namespace and position come from the MessageBodyMember
    ''' attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeMoERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeMoE As updateAeMoE
        
        ''' <summary>
        ''' Leaves the body member as Nothing, so the payload must be assigned before the message is
        ''' sent; the client methods below assign it right after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the body member in one step, for callers that build the request themselves and call
        ''' the contract interface directly.
        ''' </summary>
        Public Sub New(ByVal updateAeMoE As updateAeMoE)
            MyBase.New
            Me.updateAeMoE = updateAeMoE
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeMoEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeMoEPortType)
        Implements OnlineForms.FServicesPROD.updateAeMoEPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the client endpoint configured for the
        ''' updateAeMoEPortType contract. The other overloads pick a named endpoint, override its
        ''' address, or supply binding and address in code.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named client endpoint from configuration, which matters when several endpoints
        ''' are configured for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviors but replaces its configured address
        ''' with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress, which can also carry identity
        ''' and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code without reading an endpoint section, so settings
        ''' such as timeouts and security must already be set on the binding passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeMoEPortType_updateAeMoE(ByVal request As OnlineForms.FServicesPROD.updateAeMoERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeMoEPortType.updateAeMoE
            ' Sends the request over the ClientBase channel, which is created on first access. WCF
            ' communication and fault exceptions propagate unchanged to the caller. The reply is
            ' typed as updateAePPhsPredResponse, the response message that the other two update
            ' clients in this namespace also use.
            Return MyBase.Channel.updateAeMoE(request)
        End Function
        
        ''' <summary>
        ''' Synchronous entry point. It wraps updateAeMoE1 in a fresh request, dispatches through
        ''' the interface so the call reaches the implementation above, and blocks until the reply
        ''' arrives or the binding's timeout elapses.
        ''' </summary>
        Public Function updateAeMoE(ByVal updateAeMoE1 As OnlineForms.FServicesPROD.updateAeMoE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeMoERequest = New OnlineForms.FServicesPROD.updateAeMoERequest()
            inValue.updateAeMoE = updateAeMoE1
            ' Casting Me to the contract interface is how the interface implementation is reached.
            ' This keeps one path to the channel for this wrapper and for callers that use the
            ' interface directly.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeMoEPortType).updateAeMoE(inValue)
            ' Only success is returned and the response message object itself is dropped; callers
            ' that need the message should use the Async form.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeMoEPortType_updateAeMoEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeMoERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeMoEPortType.updateAeMoEAsync
            ' Returns the channel's Task without awaiting it, so errors from the exchange surface
            ' when the Task is awaited or observed.
            Return MyBase.Channel.updateAeMoEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, the Task result is the full updateAePPhsPredResponse, so
        ''' the caller reads success from it after awaiting.
        ''' </summary>
        Public Function updateAeMoEAsync(ByVal updateAeMoE As OnlineForms.FServicesPROD.updateAeMoE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeMoERequest = New OnlineForms.FServicesPROD.updateAeMoERequest()
            inValue.updateAeMoE = updateAeMoE
            Return CType(Me,OnlineForms.FServicesPROD.updateAeMoEPortType).updateAeMoEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeIRecE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for updateAeIRecE, serialized by XmlSerializer as an anonymous type in the
        ''' service namespace. This field backs the single child element; if it is Nothing, no
        ''' aeIRecE element is written.
        ''' </summary>
        Private aeIRecEField As AeIRecEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Companion flag that XmlSerializer reads through facadeSpecified to decide whether to
        ''' emit the facade attribute; it starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets facade to PURCHASING, but facadeSpecified stays False. XmlSerializer
            ' therefore omits the attribute until a caller sets facadeSpecified to True; assigning
            ' facade alone does not change that flag.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIRecE() As AeIRecEType
            Get
                Return Me.aeIRecEField
            End Get
            Set
                Me.aeIRecEField = value
                ' Raised on every assignment, even when the new value equals the old one, so bound
                ' listeners may refresh without a real change.
                Me.RaisePropertyChanged("aeIRecE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                ' Only this property's notification fires; facadeSpecified keeps its value, so a
                ' changed facade is still not sent unless the flag is True.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Because of XmlIgnore, this flag never appears on the wire itself; it only
                ' switches the facade attribute on or off during serialization.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. When handlers are attached,
            ' they run synchronously on the thread that called the setter, before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeIRecERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIRecE As updateAeIRecE
        
        ''' <summary>
        ''' Same unwrapped request shape as updateAeMoERequest. The payload stays Nothing until
        ''' assigned, which updateAeIRecE and updateAeIRecEAsync do immediately.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller prepare the request for a direct call through updateAeIRecEPortType.
        ''' </summary>
        Public Sub New(ByVal updateAeIRecE As updateAeIRecE)
            MyBase.New
            Me.updateAeIRecE = updateAeIRecE
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeIRecEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeIRecEPortType)
        Implements OnlineForms.FServicesPROD.updateAeIRecEPortType
        
        ''' <summary>
        ''' Resolves the configured endpoint for the updateAeIRecEPortType contract. The overloads
        ''' that follow choose an endpoint or address exactly as in the updateAeMoE client.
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
        
        ''' <summary>
        ''' Binding and address from code, with no configuration lookup for this client.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeIRecEPortType_updateAeIRecE(ByVal request As OnlineForms.FServicesPROD.updateAeIRecERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeIRecEPortType.updateAeIRecE
            ' Sends over this client's own channel and returns the same response message type used
            ' by the updateAeMoE operation.
            Return MyBase.Channel.updateAeIRecE(request)
        End Function
        
        ''' <summary>
        ''' Wraps updateAeIRecE1, sends it through the interface member above, and returns only
        ''' success from the reply.
        ''' </summary>
        Public Function updateAeIRecE(ByVal updateAeIRecE1 As OnlineForms.FServicesPROD.updateAeIRecE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeIRecERequest = New OnlineForms.FServicesPROD.updateAeIRecERequest()
            inValue.updateAeIRecE = updateAeIRecE1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeIRecEPortType).updateAeIRecE(inValue)
            ' The response message is discarded after success is read.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeIRecEPortType_updateAeIRecEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeIRecERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeIRecEPortType.updateAeIRecEAsync
            ' The returned Task completes with the full response message rather than its success
            ' member.
            Return MyBase.Channel.updateAeIRecEAsync(request)
        End Function
        
        ''' <summary>
        ''' The parameter shares the method's name, so inside this body updateAeIRecE refers to the
        ''' argument, not to the method.
        ''' </summary>
        Public Function updateAeIRecEAsync(ByVal updateAeIRecE As OnlineForms.FServicesPROD.updateAeIRecE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeIRecERequest = New OnlineForms.FServicesPROD.updateAeIRecERequest()
            inValue.updateAeIRecE = updateAeIRecE
            Return CType(Me,OnlineForms.FServicesPROD.updateAeIRecEPortType).updateAeIRecEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeSCtrE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for updateAeSCtrE, with the same element, facade attribute and facadeSpecified
        ''' pattern as the updateAeIRecE payload.
        ''' </summary>
        Private aeSCtrEField As AeSCtrEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Preset to CONTRACT here; as with the other payloads, it reaches the wire only when
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSCtrE() As AeSCtrEType
            Get
                Return Me.aeSCtrEField
            End Get
            Set
                Me.aeSCtrEField = value
                ' Notifies on each assignment, including reassigning the same object.
                Me.RaisePropertyChanged("aeSCtrE")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Setting this to True makes the CONTRACT default, or any later facade value,
                ' appear as an attribute on the serialized element.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers receive the property name string passed by each setter, such as "aeSCtrE"
            ' or "facadeSpecified".
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeSCtrERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSCtrE As updateAeSCtrE
        
        ''' <summary>
        ''' The body member starts as Nothing; the client methods fill it before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload as the body member for a direct interface call.
        ''' </summary>
        Public Sub New(ByVal updateAeSCtrE As updateAeSCtrE)
            MyBase.New
            Me.updateAeSCtrE = updateAeSCtrE
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeSCtrEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeSCtrEPortType)
        Implements OnlineForms.FServicesPROD.updateAeSCtrEPortType
        
        ''' <summary>
        ''' Looks up the configured endpoint for the updateAeSCtrEPortType contract; each client
        ''' class keeps its own channel.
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
        
        ''' <summary>
        ''' Endpoint configuration by name, with an EndpointAddress that overrides the configured
        ''' address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeSCtrEPortType_updateAeSCtrE(ByVal request As OnlineForms.FServicesPROD.updateAeSCtrERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeSCtrEPortType.updateAeSCtrE
            ' Forwards to the channel; the reply again uses the updateAePPhsPredResponse message
            ' type.
            Return MyBase.Channel.updateAeSCtrE(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, dispatch and unwrap sequence as the other update clients, returning success.
        ''' </summary>
        Public Function updateAeSCtrE(ByVal updateAeSCtrE1 As OnlineForms.FServicesPROD.updateAeSCtrE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeSCtrERequest = New OnlineForms.FServicesPROD.updateAeSCtrERequest()
            inValue.updateAeSCtrE = updateAeSCtrE1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeSCtrEPortType).updateAeSCtrE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeSCtrEPortType_updateAeSCtrEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeSCtrERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeSCtrEPortType.updateAeSCtrEAsync
            ' Hands back the channel Task directly; nothing here catches or wraps its exceptions.
            Return MyBase.Channel.updateAeSCtrEAsync(request)
        End Function
        
        ''' <summary>
        ''' The request is built synchronously before the asynchronous send begins.
        ''' </summary>
        Public Function updateAeSCtrEAsync(ByVal updateAeSCtrE As OnlineForms.FServicesPROD.updateAeSCtrE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeSCtrERequest = New OnlineForms.FServicesPROD.updateAeSCtrERequest()
            inValue.updateAeSCtrE = updateAeSCtrE
            Return CType(Me,OnlineForms.FServicesPROD.updateAeSCtrEPortType).updateAeSCtrEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeHEmpEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Query payload for findAeHEmpEByDocument. aeHEmpE is written first as the search
        ''' document, then the optional sort list.
        ''' </summary>
        Private aeHEmpEField As AeHEmpEType
        
        ''' <summary>
        ''' Optional array of sort criteria, serialized after aeHEmpE (Order 1) as a list element
        ''' whose entries are each named sortOrder. Because IsNullable is false, entries that are
        ''' Nothing are not written as nil elements.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Preset to HR; the attribute is still omitted unless facadeSpecified is set to True.
            Me.facadeField = FacadeType.HR
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeHEmpE() As AeHEmpEType
            Get
                Return Me.aeHEmpEField
            End Get
            Set
                Me.aeHEmpEField = value
                ' Raised even when the same search object is assigned again.
                Me.RaisePropertyChanged("aeHEmpE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' The array reference is stored as given, so editing its elements later raises no
                ' PropertyChanged; only replacing the whole array does.
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                ' Changing facade here does not touch facadeSpecified.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Controls whether the facade attribute is emitted for this query; it defaults to
                ' False.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeHEmpEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeHEmpEByDocument As findAeHEmpEByDocument
        
        ''' <summary>
        ''' The query body starts as Nothing until the client methods assign it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the query payload for a direct interface call.
        ''' </summary>
        Public Sub New(ByVal findAeHEmpEByDocument As findAeHEmpEByDocument)
            MyBase.New
            Me.findAeHEmpEByDocument = findAeHEmpEByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeHEmpEByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpE", IsNullable:=false)>  _
        Public aeHEmpEList() As AeHEmpEType
        
        ''' <summary>
        ''' Reply message for the lookup. XmlArrayItem maps each repeated aeHEmpE element in the
        ''' body list to one array entry, in document order.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the result array in one step.
        ''' </summary>
        Public Sub New(ByVal aeHEmpEList() As AeHEmpEType)
            MyBase.New
            Me.aeHEmpEList = aeHEmpEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeHEmpEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeHEmpEByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeHEmpEByDocumentPortType
        
        ''' <summary>
        ''' Resolves the configured endpoint for the findAeHEmpEByDocumentPortType contract; the
        ''' overloads choose endpoints as in the update clients.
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
        
        ''' <summary>
        ''' Binding and address supplied in code for the lookup client.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeHEmpEByDocumentPortType_findAeHEmpEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeHEmpEByDocumentRequest) As OnlineForms.FServicesPROD.findAeHEmpEByDocumentResponse Implements OnlineForms.FServicesPROD.findAeHEmpEByDocumentPortType.findAeHEmpEByDocument
            ' Sends the query over the channel and returns the complete response message.
            Return MyBase.Channel.findAeHEmpEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns the matching records as an array. If the reply has no list element,
        ''' XmlSerializer leaves aeHEmpEList as Nothing, so callers should check for Nothing as well
        ''' as for a zero-length array.
        ''' </summary>
        Public Function findAeHEmpEByDocument(ByVal findAeHEmpEByDocument1 As OnlineForms.FServicesPROD.findAeHEmpEByDocument) As OnlineForms.FServicesPROD.AeHEmpEType()
            Dim inValue As OnlineForms.FServicesPROD.findAeHEmpEByDocumentRequest = New OnlineForms.FServicesPROD.findAeHEmpEByDocumentRequest()
            inValue.findAeHEmpEByDocument = findAeHEmpEByDocument1
            ' Dispatches through the interface member above, which uses the shared channel.
            Dim retVal As OnlineForms.FServicesPROD.findAeHEmpEByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeHEmpEByDocumentPortType).findAeHEmpEByDocument(inValue)
            ' Only the array is passed on; the response wrapper is dropped.
            Return retVal.aeHEmpEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeHEmpEByDocumentPortType_findAeHEmpEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeHEmpEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeHEmpEByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeHEmpEByDocumentPortType.findAeHEmpEByDocumentAsync
            ' The channel's Task is returned unawaited; faults appear when it is awaited.
            Return MyBase.Channel.findAeHEmpEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' The Task yields the whole findAeHEmpEByDocumentResponse, so callers read aeHEmpEList
        ''' from it after awaiting and apply the same Nothing check.
        ''' </summary>
        Public Function findAeHEmpEByDocumentAsync(ByVal findAeHEmpEByDocument As OnlineForms.FServicesPROD.findAeHEmpEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeHEmpEByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeHEmpEByDocumentRequest = New OnlineForms.FServicesPROD.findAeHEmpEByDocumentRequest()
            inValue.findAeHEmpEByDocument = findAeHEmpEByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeHEmpEByDocumentPortType).findAeHEmpEByDocumentAsync(inValue)
        End Function
    End Class
End Namespace
