' Typed SOAP clients and message types for calling remote lookup, insert and update operations
' over WCF. Each operation has three parts: a payload class serialized by XmlSerializer with an
' optional facade attribute, a request message class that puts that payload directly in the SOAP
' body, and a ClientBase-derived client. A public client method wraps the caller's payload in a
' new request, sends it through the contract interface to the channel, and unwraps one member of
' the reply. The Async forms return the whole reply instead. All three insert and update clients
' here use updateAePPhsPredResponse as their reply type.
Namespace QUADALIN

    ''' <summary>
    ''' Client for the lookup operation, which sends a key payload and gets back a record typed as
    ''' AeHEmpEType. Like any ClientBase, it opens its channel on first use if it was not opened
    ''' explicitly. A faulted instance cannot be reused, so after a communication failure the caller
    ''' needs a new client.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeHEmpEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeHEmpEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeHEmpEByKeyPortType

        ''' <summary>
        ''' Takes binding and address from the application configuration for this contract.
        ''' Construction fails if configuration holds no endpoint for the contract, or more than
        ''' one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Picks a named endpoint element from configuration, which settles the choice when several
        ''' endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Keeps the named configuration's binding but replaces its address with the given URI
        ''' string, for example to point the same settings at another server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same address override as the string form, but an EndpointAddress can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Skips configuration entirely, so both binding and address come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit contract implementation that sends the request message over the channel and
        ''' returns the raw reply message. EditorBrowsable Advanced hides it from ordinary
        ''' IntelliSense, so callers use the unwrapped overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeHEmpEByKeyPortType_findAeHEmpEByKey(ByVal request As OnlineForms.QUADALIN.findAeHEmpEByKeyRequest) As OnlineForms.QUADALIN.findAeHEmpEByKeyResponse Implements OnlineForms.QUADALIN.findAeHEmpEByKeyPortType.findAeHEmpEByKey
            Return MyBase.Channel.findAeHEmpEByKey(request)
        End Function

        ''' <summary>
        ''' Lets the caller pass just the key payload and get back the record, without building or
        ''' reading message wrappers.
        ''' </summary>
        Public Function findAeHEmpEByKey(ByVal findAeHEmpEByKey1 As OnlineForms.QUADALIN.findAeHEmpEByKey) As OnlineForms.QUADALIN.AeHEmpEType
            Dim inValue As OnlineForms.QUADALIN.findAeHEmpEByKeyRequest = New OnlineForms.QUADALIN.findAeHEmpEByKeyRequest()
            inValue.findAeHEmpEByKey = findAeHEmpEByKey1
            ' The cast to the contract interface dispatches through the interface mapping to
            ' QUADALIN_findAeHEmpEByKeyPortType_findAeHEmpEByKey. The plain name on Me would
            ' resolve to this class's own overloads, which take the payload rather than the
            ' request message.
            Dim retVal As OnlineForms.QUADALIN.findAeHEmpEByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeHEmpEByKeyPortType).findAeHEmpEByKey(inValue)
            ' Only the aeHEmpE member of the reply reaches the caller; the rest of the response
            ' message is dropped here.
            Return retVal.aeHEmpE
        End Function

        ''' <summary>
        ''' Task-based counterpart of the explicit method: the channel starts the call, and the task
        ''' completes with the raw reply message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeHEmpEByKeyPortType_findAeHEmpEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeHEmpEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeHEmpEByKeyResponse) Implements OnlineForms.QUADALIN.findAeHEmpEByKeyPortType.findAeHEmpEByKeyAsync
            Return MyBase.Channel.findAeHEmpEByKeyAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole response message, so callers
        ''' must read aeHEmpE from the awaited result themselves.
        ''' </summary>
        Public Function findAeHEmpEByKeyAsync(ByVal findAeHEmpEByKey As OnlineForms.QUADALIN.findAeHEmpEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeHEmpEByKeyResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeHEmpEByKeyRequest = New OnlineForms.QUADALIN.findAeHEmpEByKeyRequest()
            inValue.findAeHEmpEByKey = findAeHEmpEByKey
            Return CType(Me,OnlineForms.QUADALIN.findAeHEmpEByKeyPortType).findAeHEmpEByKeyAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for the insertAeSFndC operation, written by XmlSerializer as the body element's
    ''' content. Every setter raises PropertyChanged, so bound listeners see changes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Serializable()>  _
    Public Class insertAeSFndC
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for aeSFndC; it stays Nothing until assigned.
        ''' </summary>
        Private aeSFndCField As AeSFndCType

        Private facadeField As FacadeType

        ''' <summary>
        ''' Backing flag for facadeSpecified. It starts False, so although the constructor gives
        ''' facade a default, XmlSerializer leaves the facade attribute out of the message until
        ''' this is set True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' The default facade for this operation is FINANCE. It reaches the wire only when
            ' facadeSpecified is True, and setting facade alone does not change that flag.
            Me.facadeField = FacadeType.FINANCE
        End Sub

        ''' <summary>
        ''' Serialized as the first child element of the payload (Order 0).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFndC() As AeSFndCType
            Get
                Return Me.aeSFndCField
            End Get
            Set
                Me.aeSFndCField = value
                ' Raised on every assignment, including one that stores the same value again,
                ' because there is no equality check.
                Me.RaisePropertyChanged("aeSFndC")
            End Set
        End Property

        ''' <summary>
        ''' Written as an XML attribute on the payload element, not as a child element.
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
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer uses the memberSpecified naming
        ''' pattern to decide whether to emit facade, and it sets this flag True when incoming XML
        ''' carries the attribute.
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
        ''' Shared by all setters. RaiseEvent in VB does nothing when no handler is attached, so no
        ''' null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the insert call. IsWrapped False means the SOAP body holds the
    ''' insertAeSFndC element directly, with no operation wrapper element around it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeSFndCRequest

        ''' <summary>
        ''' The single body part, serialized in the service's XML namespace as the first body
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSFndC As OnlineForms.QUADALIN.insertAeSFndC

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores a reference to the given payload. The parameterless form leaves the field
        ''' Nothing, and the client fills it right after construction.
        ''' </summary>
        Public Sub New(ByVal insertAeSFndC As OnlineForms.QUADALIN.insertAeSFndC)
            MyBase.New
            Me.insertAeSFndC = insertAeSFndC
        End Sub
    End Class

    ''' <summary>
    ''' Client for the insert operation, with the same shape as the lookup client. Its reply type is
    ''' the shared updateAePPhsPredResponse, and the unwrapped result is that reply's success
    ''' member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeSFndCPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeSFndCPortType)
        Implements OnlineForms.QUADALIN.insertAeSFndCPortType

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
        ''' Contract-level call: the request goes out unchanged, and the reply comes back as the
        ''' shared response message type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeSFndCPortType_insertAeSFndC(ByVal request As OnlineForms.QUADALIN.insertAeSFndCRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeSFndCPortType.insertAeSFndC
            Return MyBase.Channel.insertAeSFndC(request)
        End Function

        ''' <summary>
        ''' Wraps the payload, sends it and returns only the success part of the reply; any other
        ''' content of the shared reply is discarded.
        ''' </summary>
        Public Function insertAeSFndC(ByVal insertAeSFndC1 As OnlineForms.QUADALIN.insertAeSFndC) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeSFndCRequest = New OnlineForms.QUADALIN.insertAeSFndCRequest()
            inValue.insertAeSFndC = insertAeSFndC1
            ' The interface cast routes this call to the explicit method above, which performs the
            ' channel call.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeSFndCPortType).insertAeSFndC(inValue)
            Return retVal.success
        End Function

        ''' <summary>
        ''' Asynchronous contract call that returns a task of the raw reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeSFndCPortType_insertAeSFndCAsync(ByVal request As OnlineForms.QUADALIN.insertAeSFndCRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeSFndCPortType.insertAeSFndCAsync
            Return MyBase.Channel.insertAeSFndCAsync(request)
        End Function

        ''' <summary>
        ''' Returns a task of the full reply, not of success, so await it and read success from the
        ''' result.
        ''' </summary>
        Public Function insertAeSFndCAsync(ByVal insertAeSFndC As OnlineForms.QUADALIN.insertAeSFndC) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeSFndCRequest = New OnlineForms.QUADALIN.insertAeSFndCRequest()
            inValue.insertAeSFndC = insertAeSFndC
            Return CType(Me,OnlineForms.QUADALIN.insertAeSFndCPortType).insertAeSFndCAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for insertAeCApiConE, laid out like insertAeSFndC but carrying an AeCApiConEType
    ''' record and a different default facade.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Serializable()>  _
    Public Class insertAeCApiConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private aeCApiConEField As AeCApiConEType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' This operation defaults facade to PURCHASING. As with the other payloads, it is sent
            ' only if facadeSpecified is set True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiConE() As AeCApiConEType
            Get
                Return Me.aeCApiConEField
            End Get
            Set
                Me.aeCApiConEField = value
                Me.RaisePropertyChanged("aeCApiConE")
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
        ''' Must be True for the PURCHASING default, or any other facade value, to appear as an
        ''' attribute in the outgoing XML.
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
    ''' Unwrapped message contract, so the insertAeCApiConE element is the body's direct child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeCApiConERequest

        ''' <summary>
        ''' A public field rather than a property; the client assigns it right after calling the
        ''' parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCApiConE As OnlineForms.QUADALIN.insertAeCApiConE

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal insertAeCApiConE As OnlineForms.QUADALIN.insertAeCApiConE)
            MyBase.New
            Me.insertAeCApiConE = insertAeCApiConE
        End Sub
    End Class

    ''' <summary>
    ''' Client for insertAeCApiConE, built like the other clients here; choose the constructor by
    ''' whether settings come from configuration or from code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeCApiConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeCApiConEPortType)
        Implements OnlineForms.QUADALIN.insertAeCApiConEPortType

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
        ''' Sends the request message over the channel and returns the shared reply type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeCApiConEPortType_insertAeCApiConE(ByVal request As OnlineForms.QUADALIN.insertAeCApiConERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeCApiConEPortType.insertAeCApiConE
            Return MyBase.Channel.insertAeCApiConE(request)
        End Function

        ''' <summary>
        ''' Typical use: create the payload, set aeCApiConE (and facadeSpecified if the facade must
        ''' be sent), call this method, then inspect the returned success value.
        ''' </summary>
        Public Function insertAeCApiConE(ByVal insertAeCApiConE1 As OnlineForms.QUADALIN.insertAeCApiConE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeCApiConERequest = New OnlineForms.QUADALIN.insertAeCApiConERequest()
            inValue.insertAeCApiConE = insertAeCApiConE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeCApiConEPortType).insertAeCApiConE(inValue)
            ' Unwraps success from the shared reply.
            Return retVal.success
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeCApiConEPortType_insertAeCApiConEAsync(ByVal request As OnlineForms.QUADALIN.insertAeCApiConERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeCApiConEPortType.insertAeCApiConEAsync
            Return MyBase.Channel.insertAeCApiConEAsync(request)
        End Function

        ''' <summary>
        ''' The async form returns the whole reply message, not just success.
        ''' </summary>
        Public Function insertAeCApiConEAsync(ByVal insertAeCApiConE As OnlineForms.QUADALIN.insertAeCApiConE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeCApiConERequest = New OnlineForms.QUADALIN.insertAeCApiConERequest()
            inValue.insertAeCApiConE = insertAeCApiConE
            Return CType(Me,OnlineForms.QUADALIN.insertAeCApiConEPortType).insertAeCApiConEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for the updateAeUtlCommMeterInv operation on AeUtlCommMeterInvType records; its
    ''' facade also defaults to PURCHASING.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Serializable()>  _
    Public Class updateAeUtlCommMeterInv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private aeUtlCommMeterInvField As AeUtlCommMeterInvType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' Like every default facade here, this value stays off the wire until facadeSpecified
            ' is set True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeUtlCommMeterInv() As AeUtlCommMeterInvType
            Get
                Return Me.aeUtlCommMeterInvField
            End Get
            Set
                Me.aeUtlCommMeterInvField = value
                Me.RaisePropertyChanged("aeUtlCommMeterInv")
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
        ''' As in the other payloads, this flag alone decides whether facade is written.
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
    ''' Unwrapped message contract for the update call: the payload element sits directly in the
    ''' SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeUtlCommMeterInvRequest

        ''' <summary>
        ''' The only body member, placed first in order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeUtlCommMeterInv As OnlineForms.QUADALIN.updateAeUtlCommMeterInv

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal updateAeUtlCommMeterInv As OnlineForms.QUADALIN.updateAeUtlCommMeterInv)
            MyBase.New
            Me.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv
        End Sub
    End Class

    ''' <summary>
    ''' Client for the update operation. It returns success like the insert clients because it
    ''' shares their reply type.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeUtlCommMeterInvPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType)
        Implements OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType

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
        ''' Explicit contract method that forwards the request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeUtlCommMeterInvPortType_updateAeUtlCommMeterInv(ByVal request As OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType.updateAeUtlCommMeterInv
            Return MyBase.Channel.updateAeUtlCommMeterInv(request)
        End Function

        ''' <summary>
        ''' Synchronous call. A communication error or SOAP fault surfaces as an exception from the
        ''' channel, not as a success value.
        ''' </summary>
        Public Function updateAeUtlCommMeterInv(ByVal updateAeUtlCommMeterInv1 As OnlineForms.QUADALIN.updateAeUtlCommMeterInv) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest = New OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest()
            inValue.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType).updateAeUtlCommMeterInv(inValue)
            ' Reads success from the shared reply message.
            Return retVal.success
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeUtlCommMeterInvPortType_updateAeUtlCommMeterInvAsync(ByVal request As OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType.updateAeUtlCommMeterInvAsync
            Return MyBase.Channel.updateAeUtlCommMeterInvAsync(request)
        End Function

        ''' <summary>
        ''' Returns the pending full reply; any fault surfaces when the task is awaited.
        ''' </summary>
        Public Function updateAeUtlCommMeterInvAsync(ByVal updateAeUtlCommMeterInv As OnlineForms.QUADALIN.updateAeUtlCommMeterInv) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest = New OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest()
            inValue.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv
            Return CType(Me,OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType).updateAeUtlCommMeterInvAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for the templateAePReqENotesAePReqE operation, holding an AePReqEType record with a
    ''' facade that defaults to NOTES.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Serializable()>  _
    Public Class templateAePReqENotesAePReqE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private aePReqEField As AePReqEType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' The NOTES default is not sent until facadeSpecified becomes True.
            Me.facadeField = FacadeType.NOTES
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqE() As AePReqEType
            Get
                Return Me.aePReqEField
            End Get
            Set
                Me.aePReqEField = value
                Me.RaisePropertyChanged("aePReqE")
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
        ''' Same Specified-pattern flag as the other payloads: while it is False, the facade
        ''' attribute is omitted from the serialized element.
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
        ''' Each setter passes its own property name here, and that name must match the property
        ''' name for bound listeners to refresh the right value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped request message that carries the templateAePReqENotesAePReqE payload as the body's
    ''' direct child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAePReqENotesAePReqERequest

        ''' <summary>
        ''' The single body part, serialized first in the service's XML namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAePReqENotesAePReqE As OnlineForms.QUADALIN.templateAePReqENotesAePReqE

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Sets the payload at construction, as an alternative to assigning the public field after
        ''' the parameterless constructor.
        ''' </summary>
        Public Sub New(ByVal templateAePReqENotesAePReqE As OnlineForms.QUADALIN.templateAePReqENotesAePReqE)
            MyBase.New
            Me.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE
        End Sub
    End Class
End Namespace
