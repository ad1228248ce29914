' Client-side SOAP plumbing for four remote operations, each built from the same three pieces: a
' payload object that XmlSerializer writes as the body element, a message-contract request that
' carries that payload unwrapped, and a ClientBase proxy that sends it. A caller fills in a
' payload and passes it to the proxy's plain method. That method wraps it in a new request, routes
' it through the port-type interface to the WCF channel, and unpacks the reply. Every payload
' follows one pattern: a single child element plus a facade attribute, whose default is set per
' class in the constructor and whose output is governed by a separate Specified flag. All four
' operations reply with the same updateAePPhsPredResponse type; the synchronous helpers reduce it
' to its success member, while the asynchronous helpers return the whole reply.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Payload for the insert operation: one ordered child element plus a facade attribute, with
    ''' change notification so bound views see edits. Because the XML type is anonymous, it has no
    ''' named schema type of its own and appears only as the element that the request class places
    ''' in the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeCpPrjActivity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record sent as the single child element. It stays Nothing until a caller sets
        ''' it, and while Nothing XmlSerializer writes no element for it.
        ''' </summary>
        Private aeCpPrjActivityField As AeCpPrjActivityType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified and starts False. By XmlSerializer's Specified convention, the
        ''' facade attribute is left out of the XML until a caller sets facadeSpecified to True,
        ''' even though facade already holds CP.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Only the value is seeded here, not the Specified flag, so the CP default reaches the
            ' wire only if the caller also sets facadeSpecified to True.
            Me.facadeField = FacadeType.CP
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpPrjActivity() As AeCpPrjActivityType
            Get
                Return Me.aeCpPrjActivityField
            End Get
            Set
                Me.aeCpPrjActivityField = value
                ' Notification comes after the store, so a handler that reads the property sees
                ' the new value. There is no equality check, so assigning the same object again
                ' still fires the event.
                Me.RaisePropertyChanged("aeCpPrjActivity")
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
                ' Setting facade does not touch facadeSpecified. For example, facade =
                ' FacadeType.SPACE with the flag still False leaves the attribute out of the XML
                ' entirely.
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
                ' XmlIgnore keeps this flag from being written as a node of its own. XmlSerializer
                ' reads it when writing to decide whether to emit facade, and sets it to True when
                ' it reads a facade attribute back from XML.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every property setter with that property's name. The Implements clause makes
        ''' it the INotifyPropertyChanged event that binding frameworks subscribe to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent in Visual Basic does nothing when no handler is attached, so the setters
            ' need no subscriber check before calling this.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeCpPrjActivityRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCpPrjActivity As OnlineForms.FServicesPROD.insertAeCpPrjActivity
        
        ''' <summary>
        ''' Used by the proxy helpers, which assign the payload field immediately after
        ''' construction; until then the field is Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeCpPrjActivity As OnlineForms.FServicesPROD.insertAeCpPrjActivity)
            MyBase.New
            ' Stores the caller's payload by reference, so edits made to that object before the
            ' request is sent still appear in the message.
            Me.insertAeCpPrjActivity = insertAeCpPrjActivity
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeCpPrjActivityPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeCpPrjActivityPortType)
        Implements OnlineForms.FServicesPROD.insertAeCpPrjActivityPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint for this contract in the application
        ''' configuration. It fails if the configuration declares none, or more than one without a
        ''' name to choose between them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint from configuration, for when several are declared for this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding and behaviors, but sends to the given address string
        ''' instead of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the previous overload, except the address arrives as an EndpointAddress,
            ' which can also carry identity and headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no configuration at all, because both the binding and the address are supplied
            ' in code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCpPrjActivityPortType_insertAeCpPrjActivity(ByVal request As OnlineForms.FServicesPROD.insertAeCpPrjActivityRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeCpPrjActivityPortType.insertAeCpPrjActivity
            ' Explicit contract implementation. It passes the request straight to the channel,
            ' which serializes it, sends it and returns the deserialized reply, or throws when the
            ' service faults or the connection fails.
            Return MyBase.Channel.insertAeCpPrjActivity(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: it wraps the bare payload in a fresh request, sends it, and returns
        ''' only the reply's success member.
        ''' </summary>
        Public Function insertAeCpPrjActivity(ByVal insertAeCpPrjActivity1 As OnlineForms.FServicesPROD.insertAeCpPrjActivity) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeCpPrjActivityRequest = New OnlineForms.FServicesPROD.insertAeCpPrjActivityRequest()
            inValue.insertAeCpPrjActivity = insertAeCpPrjActivity1
            ' The cast is needed because the contract method is implemented under a different
            ' public name. Calling through the interface reaches the method above, and through it
            ' the channel.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me, OnlineForms.FServicesPROD.insertAeCpPrjActivityPortType).insertAeCpPrjActivity(inValue)
            ' The reply is used without a Nothing test, so if no reply object comes back this line
            ' raises a NullReferenceException rather than returning Nothing.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCpPrjActivityPortType_insertAeCpPrjActivityAsync(ByVal request As OnlineForms.FServicesPROD.insertAeCpPrjActivityRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeCpPrjActivityPortType.insertAeCpPrjActivityAsync
            ' Returns the channel's task without awaiting it, so service faults surface when the
            ' caller awaits the task, not at this call.
            Return MyBase.Channel.insertAeCpPrjActivityAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous helper, this returns the whole reply, so callers read success
        ''' themselves after awaiting.
        ''' </summary>
        Public Function insertAeCpPrjActivityAsync(ByVal insertAeCpPrjActivity As OnlineForms.FServicesPROD.insertAeCpPrjActivity) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeCpPrjActivityRequest = New OnlineForms.FServicesPROD.insertAeCpPrjActivityRequest()
            inValue.insertAeCpPrjActivity = insertAeCpPrjActivity
            ' Goes through the interface cast for the same reason as the synchronous form, which
            ' ends at the Async contract method above.
            Return CType(Me, OnlineForms.FServicesPROD.insertAeCpPrjActivityPortType).insertAeCpPrjActivityAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeXSubE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Child element for this update. The class otherwise matches insertAeCpPrjActivity member
        ''' for member, differing only in the element it carries and its facade default.
        ''' </summary>
        Private aeXSubEField As AeXSubEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' SYSADMIN is the default here. As with the other payloads, it is written only once
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.SYSADMIN
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeXSubE() As AeXSubEType
            Get
                Return Me.aeXSubEField
            End Get
            Set
                Me.aeXSubEField = value
                ' Fires on each assignment, including when the same instance is assigned again.
                Me.RaisePropertyChanged("aeXSubE")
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
                ' A change of facade alone raises only this notification. Listeners watching
                ' facadeSpecified hear nothing, because that flag is unchanged.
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
                ' Changing this flag also notifies listeners, so a bound view can show whether
                ' facade will be sent.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Protected, so a derived payload can raise notifications for properties it adds.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeXSubERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeXSubE As OnlineForms.FServicesPROD.updateAeXSubE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Makes the payload the sole, unwrapped body part and keeps the caller's object reference
        ''' rather than a copy.
        ''' </summary>
        Public Sub New(ByVal updateAeXSubE As OnlineForms.FServicesPROD.updateAeXSubE)
            MyBase.New
            Me.updateAeXSubE = updateAeXSubE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeXSubEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeXSubEPortType)
        Implements OnlineForms.FServicesPROD.updateAeXSubEPortType
        
        ''' <summary>
        ''' The five constructors below resolve the endpoint in the same ways as the insert proxy's
        ''' constructors.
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeXSubEPortType_updateAeXSubE(ByVal request As OnlineForms.FServicesPROD.updateAeXSubERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeXSubEPortType.updateAeXSubE
            ' Hands the request to the channel unchanged. Its reply type,
            ' updateAePPhsPredResponse, is the same one the other three operations here return.
            Return MyBase.Channel.updateAeXSubE(request)
        End Function
        
        Public Function updateAeXSubE(ByVal updateAeXSubE1 As OnlineForms.FServicesPROD.updateAeXSubE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeXSubERequest = New OnlineForms.FServicesPROD.updateAeXSubERequest()
            inValue.updateAeXSubE = updateAeXSubE1
            ' The cast routes the call to the explicit implementation above, since this public
            ' method has the same name as the contract member.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me, OnlineForms.FServicesPROD.updateAeXSubEPortType).updateAeXSubE(inValue)
            ' Returns success straight from the reply. Nothing here inspects its value, so acting
            ' on it is left to the caller.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeXSubEPortType_updateAeXSubEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeXSubERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeXSubEPortType.updateAeXSubEAsync
            ' Any exception from the send is carried inside the returned task.
            Return MyBase.Channel.updateAeXSubEAsync(request)
        End Function
        
        Public Function updateAeXSubEAsync(ByVal updateAeXSubE As OnlineForms.FServicesPROD.updateAeXSubE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeXSubERequest = New OnlineForms.FServicesPROD.updateAeXSubERequest()
            inValue.updateAeXSubE = updateAeXSubE
            ' Builds a fresh request on each call, so concurrent async calls never share a request
            ' object.
            Return CType(Me, OnlineForms.FServicesPROD.updateAeXSubEPortType).updateAeXSubEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeSFndC
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Child element for the finance-facade update; nothing in the class checks its contents
        ''' before it is serialized.
        ''' </summary>
        Private aeSFndCField As AeSFndCType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Trace: New updateAeSFndC() leaves facade = FINANCE and facadeSpecified = False, so
            ' the serialized element has no facade attribute. Setting facadeSpecified = True
            ' without touching facade makes the element carry facade with the FINANCE value.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFndC() As AeSFndCType
            Get
                Return Me.aeSFndCField
            End Get
            Set
                Me.aeSFndCField = value
                ' The event is raised synchronously on the setter's thread, so handlers run before
                ' the assignment statement returns.
                Me.RaisePropertyChanged("aeSFndC")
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
                Me.facadeFieldSpecified = value
                ' Because XmlSerializer sets this flag while reading, a payload deserialized from
                ' XML that had a facade attribute comes back with the flag already True.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here keep the payload reachable for as long as the subscriber holds
        ''' them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeSFndCRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSFndC As OnlineForms.FServicesPROD.updateAeSFndC
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeSFndC As OnlineForms.FServicesPROD.updateAeSFndC)
            MyBase.New
            ' Keeps the caller's payload reference as the message's only body member.
            Me.updateAeSFndC = updateAeSFndC
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeSFndCPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeSFndCPortType)
        Implements OnlineForms.FServicesPROD.updateAeSFndCPortType
        
        ''' <summary>
        ''' Configuration-based construction. It requires a matching client endpoint entry for the
        ''' updateAeSFndC port type.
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSFndCPortType_updateAeSFndC(ByVal request As OnlineForms.FServicesPROD.updateAeSFndCRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeSFndCPortType.updateAeSFndC
            ' The channel performs the serialization of the payload and facade attribute; this
            ' method adds nothing around the call.
            Return MyBase.Channel.updateAeSFndC(request)
        End Function
        
        Public Function updateAeSFndC(ByVal updateAeSFndC1 As OnlineForms.FServicesPROD.updateAeSFndC) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeSFndCRequest = New OnlineForms.FServicesPROD.updateAeSFndCRequest()
            inValue.updateAeSFndC = updateAeSFndC1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me, OnlineForms.FServicesPROD.updateAeSFndCPortType).updateAeSFndC(inValue)
            ' Returns success from the shared reply type, without a Nothing check on the reply.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSFndCPortType_updateAeSFndCAsync(ByVal request As OnlineForms.FServicesPROD.updateAeSFndCRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeSFndCPortType.updateAeSFndCAsync
            ' Returns the task unawaited; the caller's await observes completion or failure.
            Return MyBase.Channel.updateAeSFndCAsync(request)
        End Function
        
        ''' <summary>
        ''' The payload is wrapped here and sent through the contract interface, and the full reply
        ''' is returned inside the task.
        ''' </summary>
        Public Function updateAeSFndCAsync(ByVal updateAeSFndC As OnlineForms.FServicesPROD.updateAeSFndC) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeSFndCRequest = New OnlineForms.FServicesPROD.updateAeSFndCRequest()
            inValue.updateAeSFndC = updateAeSFndC
            Return CType(Me, OnlineForms.FServicesPROD.updateAeSFndCPortType).updateAeSFndCAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeSUsrD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Child element for the update that carries the SPACE facade by default.
        ''' </summary>
        Private aeSUsrDField As AeSUsrDType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' SPACE is seeded as the value, but like the other payload defaults it stays off the
            ' wire until facadeSpecified is True.
            Me.facadeField = FacadeType.SPACE
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSUsrD() As AeSUsrDType
            Get
                Return Me.aeSUsrDField
            End Get
            Set
                Me.aeSUsrDField = value
                ' The notification passes the literal property name, which must stay in step with
                ' the property's name for bindings to match it.
                Me.RaisePropertyChanged("aeSUsrD")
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
                Me.facadeFieldSpecified = value
                ' Raising a notification for the flag lets a bound editor toggle whether facade is
                ' sent.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call allocates a new PropertyChangedEventArgs, even when no handler is
            ' attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeSUsrDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSUsrD As OnlineForms.FServicesPROD.updateAeSUsrD
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the given payload to the sole body member, which is sent as the unwrapped body
        ''' element.
        ''' </summary>
        Public Sub New(ByVal updateAeSUsrD As OnlineForms.FServicesPROD.updateAeSUsrD)
            MyBase.New
            Me.updateAeSUsrD = updateAeSUsrD
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeSUsrDPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeSUsrDPortType)
        Implements OnlineForms.FServicesPROD.updateAeSUsrDPortType
        
        ''' <summary>
        ''' Resolves the single configured endpoint for the updateAeSUsrD port type.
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSUsrDPortType_updateAeSUsrD(ByVal request As OnlineForms.FServicesPROD.updateAeSUsrDRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeSUsrDPortType.updateAeSUsrD
            ' Delegates the exchange to the WCF channel. Faults and transport errors propagate
            ' from here as exceptions.
            Return MyBase.Channel.updateAeSUsrD(request)
        End Function
        
        Public Function updateAeSUsrD(ByVal updateAeSUsrD1 As OnlineForms.FServicesPROD.updateAeSUsrD) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeSUsrDRequest = New OnlineForms.FServicesPROD.updateAeSUsrDRequest()
            inValue.updateAeSUsrD = updateAeSUsrD1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me, OnlineForms.FServicesPROD.updateAeSUsrDPortType).updateAeSUsrD(inValue)
            ' Unwraps only the success member. Any other content of the reply is discarded by this
            ' helper.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSUsrDPortType_updateAeSUsrDAsync(ByVal request As OnlineForms.FServicesPROD.updateAeSUsrDRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeSUsrDPortType.updateAeSUsrDAsync
            ' Passes the request to the channel's task-based method without awaiting.
            Return MyBase.Channel.updateAeSUsrDAsync(request)
        End Function
        
        Public Function updateAeSUsrDAsync(ByVal updateAeSUsrD As OnlineForms.FServicesPROD.updateAeSUsrD) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeSUsrDRequest = New OnlineForms.FServicesPROD.updateAeSUsrDRequest()
            inValue.updateAeSUsrD = updateAeSUsrD
            ' Routes through the contract interface so the call reaches the explicit Async
            ' implementation above and, from there, the channel.
            Return CType(Me, OnlineForms.FServicesPROD.updateAeSUsrDPortType).updateAeSUsrDAsync(inValue)
        End Function
    End Class
    
End Namespace
