' Client proxies and message types for calling four operations of a remote SOAP service through
' WCF, plus the payload and request types for a fifth operation that has no client here. For each
' client, the caller fills a payload object and passes it to the public convenience method. That
' method wraps the payload in a request message and calls itself through its service contract
' interface, which routes to the explicit implementation and on to ClientBase's Channel. The
' synchronous form then returns one member of the response. Each payload class carries a facade
' XML attribute, with a constructor default that differs per class, and a facadeSpecified flag
' that XmlSerializer checks before writing that attribute.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Threading.Tasks

Namespace QUADALIN
    
    ''' <summary>
    ''' Proxy for the templateAeCPrjConE operation. Everything it does goes through the Channel that
    ''' ClientBase builds from whichever constructor was used, so the binding and address are fixed
    ''' once the instance exists. ClientBase instances hold a communication object, so callers
    ''' should close or abort them when done rather than only dropping the reference.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAeCPrjConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeCPrjConEPortType)
        Implements OnlineForms.QUADALIN.templateAeCPrjConEPortType
        
        ''' <summary>
        ''' Takes the endpoint for the contract from the application's configuration, so a matching
        ''' client endpoint must be configured or the base constructor fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration when more than one endpoint is
        ''' configured for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding and behaviours of the named configuration entry but sends to the given
        ''' address string, which must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller supplies a ready EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all: the binding and address passed here fully define the
        ''' endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation, hidden from IntelliSense by the Advanced browsable
        ''' state. The convenience methods reach it only by casting Me to the contract, and it
        ''' forwards the whole request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeCPrjConEPortType_templateAeCPrjConE(ByVal request As OnlineForms.QUADALIN.templateAeCPrjConERequest) As OnlineForms.QUADALIN.templateAeCPrjConEResponse Implements OnlineForms.QUADALIN.templateAeCPrjConEPortType.templateAeCPrjConE
            Return MyBase.Channel.templateAeCPrjConE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the caller's payload in a fresh request, sends it synchronously and returns only
        ''' the aeCPrjConE member of the response. If the channel yields Nothing, reading that
        ''' member throws a NullReferenceException, and any fault from the service surfaces here as
        ''' a WCF exception.
        ''' </summary>
        Public Function templateAeCPrjConE(ByVal templateAeCPrjConE1 As OnlineForms.QUADALIN.templateAeCPrjConE) As OnlineForms.QUADALIN.AeCPrjConEType
            Dim inValue As OnlineForms.QUADALIN.templateAeCPrjConERequest = New OnlineForms.QUADALIN.templateAeCPrjConERequest()
            inValue.templateAeCPrjConE = templateAeCPrjConE1
            Dim retVal As OnlineForms.QUADALIN.templateAeCPrjConEResponse = CType(Me,OnlineForms.QUADALIN.templateAeCPrjConEPortType).templateAeCPrjConE(inValue)
            Return retVal.aeCPrjConE
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the explicit implementation, returning the channel's Task
        ''' directly so that awaiting callers observe faults when the task completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeCPrjConEPortType_templateAeCPrjConEAsync(ByVal request As OnlineForms.QUADALIN.templateAeCPrjConERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCPrjConEResponse) Implements OnlineForms.QUADALIN.templateAeCPrjConEPortType.templateAeCPrjConEAsync
            Return MyBase.Channel.templateAeCPrjConEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response message, so awaiting
        ''' callers must read aeCPrjConE from the result themselves.
        ''' </summary>
        Public Function templateAeCPrjConEAsync(ByVal templateAeCPrjConE As OnlineForms.QUADALIN.templateAeCPrjConE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCPrjConEResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAeCPrjConERequest = New OnlineForms.QUADALIN.templateAeCPrjConERequest()
            inValue.templateAeCPrjConE = templateAeCPrjConE
            Return CType(Me,OnlineForms.QUADALIN.templateAeCPrjConEPortType).templateAeCPrjConEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the insertAeCConE operation, serialized as an anonymous XML type in the service
    ''' namespace. It holds one AeCConEType element and a facade attribute that defaults to
    ''' CONTRACT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class insertAeCConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the only XML element of this payload, written at element Order 0. It
        ''' starts as Nothing, and XmlSerializer omits a null element when writing.
        ''' </summary>
        Private aeCConEField As AeCConEType
        
        Private facadeField As FacadeType
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The facade default of CONTRACT is set here, but facadeFieldSpecified stays False. So the
        ''' attribute is not written unless the caller also sets facadeSpecified to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCConE() As AeCConEType
            Get
                Return Me.aeCConEField
            End Get
            Set
                Me.aeCConEField = value
                Me.RaisePropertyChanged("aeCConE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML attribute, not an element. Assigning it does not touch
        ''' facadeSpecified, so a value set here alone never reaches the wire.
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
        ''' XmlSerializer reads this companion flag by its name pattern to decide whether to emit
        ''' facade, and sets it to True when the attribute is present on deserialization. It is
        ''' excluded from the XML itself by XmlIgnore.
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
        ''' Defaults to False, which keeps the facade attribute out of outgoing XML even though
        ''' facadeField already holds a value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Raises the event for every assignment, even when the new value equals the old one.
        ''' RaiseEvent does nothing when no handler is attached, so a payload with no listeners pays
        ''' only the argument allocation.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract: the single body member becomes the SOAP body element directly,
    ''' with no extra operation wrapper element around it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class insertAeCConERequest
        
        ''' <summary>
        ''' Public field rather than property, so WCF serializes it by the MessageBodyMember
        ''' attribute. Order 0 places it first in the body. Leaving it Nothing sends an empty body
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCConE As OnlineForms.QUADALIN.insertAeCConE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller build the request in one step. The convenience methods instead use the
        ''' parameterless constructor and assign the field afterwards.
        ''' </summary>
        Public Sub New(ByVal insertAeCConE As OnlineForms.QUADALIN.insertAeCConE)
            MyBase.New
            Me.insertAeCConE = insertAeCConE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the insertAeCConE operation, with the same constructor set and call path as the
    ''' other clients. Its response message type is updateAePPhsPredResponse, whose success member
    ''' is what the synchronous call returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeCConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeCConEPortType)
        Implements OnlineForms.QUADALIN.insertAeCConEPortType
        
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
        ''' Forwards the request untouched to the channel and returns the full
        ''' updateAePPhsPredResponse message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeCConEPortType_insertAeCConE(ByVal request As OnlineForms.QUADALIN.insertAeCConERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeCConEPortType.insertAeCConE
            Return MyBase.Channel.insertAeCConE(request)
        End Function
        
        ''' <summary>
        ''' Builds an insertAeCConERequest around the payload, calls through the contract cast, and
        ''' returns only retVal.success. A null response would throw on that member access.
        ''' </summary>
        Public Function insertAeCConE(ByVal insertAeCConE1 As OnlineForms.QUADALIN.insertAeCConE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeCConERequest = New OnlineForms.QUADALIN.insertAeCConERequest()
            inValue.insertAeCConE = insertAeCConE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeCConEPortType).insertAeCConE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Returns the channel's Task without awaiting it, so no result unwrapping or error
        ''' handling happens at this level.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeCConEPortType_insertAeCConEAsync(ByVal request As OnlineForms.QUADALIN.insertAeCConERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeCConEPortType.insertAeCConEAsync
            Return MyBase.Channel.insertAeCConEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole updateAePPhsPredResponse rather than the success value that the
        ''' synchronous overload extracts.
        ''' </summary>
        Public Function insertAeCConEAsync(ByVal insertAeCConE As OnlineForms.QUADALIN.insertAeCConE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeCConERequest = New OnlineForms.QUADALIN.insertAeCConERequest()
            inValue.insertAeCConE = insertAeCConE
            Return CType(Me,OnlineForms.QUADALIN.insertAeCConEPortType).insertAeCConEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the updateAeSFndApi operation. Its layout matches insertAeCConE apart from the
    ''' element type, and its facade default is FINANCE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class updateAeSFndApi
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSFndApiField As AeSFndApiType
        
        Private facadeField As FacadeType
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' FINANCE becomes the in-memory facade value, but as with the other payloads it is
        ''' serialized only after facadeSpecified is set to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFndApi() As AeSFndApiType
            Get
                Return Me.aeSFndApiField
            End Get
            Set
                Me.aeSFndApiField = value
                Me.RaisePropertyChanged("aeSFndApi")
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
        ''' Must be set to True alongside facade, or XmlSerializer drops the facade attribute from
        ''' the request.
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
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Invoked from every setter with the property's own name, so listeners can tell which
        ''' member changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request message for updateAeSFndApi, carrying exactly one body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class updateAeSFndApiRequest
        
        ''' <summary>
        ''' Assigned by updateAeSFndApi and updateAeSFndApiAsync in the client below just before the
        ''' call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSFndApi As OnlineForms.QUADALIN.updateAeSFndApi
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeSFndApi As OnlineForms.QUADALIN.updateAeSFndApi)
            MyBase.New
            Me.updateAeSFndApi = updateAeSFndApi
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the updateAeSFndApi operation. Like the insert client, it receives an
    ''' updateAePPhsPredResponse and exposes its success member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeSFndApiPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeSFndApiPortType)
        Implements OnlineForms.QUADALIN.updateAeSFndApiPortType
        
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
        ''' Called only through the contract cast in the convenience methods, and passes the request
        ''' straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeSFndApiPortType_updateAeSFndApi(ByVal request As OnlineForms.QUADALIN.updateAeSFndApiRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeSFndApiPortType.updateAeSFndApi
            Return MyBase.Channel.updateAeSFndApi(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named updateAeSFndApi1 so it does not collide with the method name. The
        ''' method wraps it, sends it synchronously and returns retVal.success.
        ''' </summary>
        Public Function updateAeSFndApi(ByVal updateAeSFndApi1 As OnlineForms.QUADALIN.updateAeSFndApi) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeSFndApiRequest = New OnlineForms.QUADALIN.updateAeSFndApiRequest()
            inValue.updateAeSFndApi = updateAeSFndApi1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeSFndApiPortType).updateAeSFndApi(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous explicit implementation that returns the channel's Task as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeSFndApiPortType_updateAeSFndApiAsync(ByVal request As OnlineForms.QUADALIN.updateAeSFndApiRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeSFndApiPortType.updateAeSFndApiAsync
            Return MyBase.Channel.updateAeSFndApiAsync(request)
        End Function
        
        ''' <summary>
        ''' Here the parameter shares the method's name, which VB allows, and it is copied into the
        ''' request's field of the same name.
        ''' </summary>
        Public Function updateAeSFndApiAsync(ByVal updateAeSFndApi As OnlineForms.QUADALIN.updateAeSFndApi) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeSFndApiRequest = New OnlineForms.QUADALIN.updateAeSFndApiRequest()
            inValue.updateAeSFndApi = updateAeSFndApi
            Return CType(Me,OnlineForms.QUADALIN.updateAeSFndApiPortType).updateAeSFndApiAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the templateAeIRecE operation. It has no data element at all, only the facade
    ''' attribute, which defaults to PURCHASING, so an empty element is sent unless facadeSpecified
    ''' is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class templateAeIRecE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Only facadeField is initialized here. With facadeFieldSpecified False, the serialized
        ''' element has no attributes or children.
        ''' </summary>
        Public Sub New()
            MyBase.New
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
        ''' The only way to add content to this payload on the wire: set it True so that the facade
        ''' attribute is written.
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
        
        Private facadeFieldSpecified As Boolean
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request for templateAeIRecE, whose body is the single payload element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeIRecERequest
        
        ''' <summary>
        ''' Nothing stored here is ever null-checked by the client, so a missing payload is sent as
        ''' is.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeIRecE As OnlineForms.QUADALIN.templateAeIRecE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeIRecE As OnlineForms.QUADALIN.templateAeIRecE)
            MyBase.New
            Me.templateAeIRecE = templateAeIRecE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the templateAeIRecE operation. Its response message type is
    ''' findAeIRecEByKeyResponse, and the synchronous call returns that message's aeIRecE member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAeIRecEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeIRecEPortType)
        Implements OnlineForms.QUADALIN.templateAeIRecEPortType
        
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
        ''' Passes the request to the channel and returns the full findAeIRecEByKeyResponse message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeIRecEPortType_templateAeIRecE(ByVal request As OnlineForms.QUADALIN.templateAeIRecERequest) As OnlineForms.QUADALIN.findAeIRecEByKeyResponse Implements OnlineForms.QUADALIN.templateAeIRecEPortType.templateAeIRecE
            Return MyBase.Channel.templateAeIRecE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, calls through the contract cast, and unwraps aeIRecE from the
        ''' findAeIRecEByKeyResponse. It throws if the response comes back as Nothing.
        ''' </summary>
        Public Function templateAeIRecE(ByVal templateAeIRecE1 As OnlineForms.QUADALIN.templateAeIRecE) As OnlineForms.QUADALIN.AeIRecEType
            Dim inValue As OnlineForms.QUADALIN.templateAeIRecERequest = New OnlineForms.QUADALIN.templateAeIRecERequest()
            inValue.templateAeIRecE = templateAeIRecE1
            Dim retVal As OnlineForms.QUADALIN.findAeIRecEByKeyResponse = CType(Me,OnlineForms.QUADALIN.templateAeIRecEPortType).templateAeIRecE(inValue)
            Return retVal.aeIRecE
        End Function
        
        ''' <summary>
        ''' Asynchronous explicit implementation that hands back the channel's Task directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeIRecEPortType_templateAeIRecEAsync(ByVal request As OnlineForms.QUADALIN.templateAeIRecERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIRecEByKeyResponse) Implements OnlineForms.QUADALIN.templateAeIRecEPortType.templateAeIRecEAsync
            Return MyBase.Channel.templateAeIRecEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole findAeIRecEByKeyResponse, so callers read aeIRecE after awaiting.
        ''' </summary>
        Public Function templateAeIRecEAsync(ByVal templateAeIRecE As OnlineForms.QUADALIN.templateAeIRecE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIRecEByKeyResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAeIRecERequest = New OnlineForms.QUADALIN.templateAeIRecERequest()
            inValue.templateAeIRecE = templateAeIRecE
            Return CType(Me,OnlineForms.QUADALIN.templateAeIRecEPortType).templateAeIRecEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for an update operation that carries an AeSBldCUdfType element, with a facade
    ''' attribute that defaults to UDF. The same facadeSpecified rule governs whether that attribute
    ''' is written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class updateAeSBldCUdf
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSBldCUdfField As AeSBldCUdfType
        
        Private facadeField As FacadeType
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Sets the facade to UDF while leaving facadeSpecified False, so this default alone does
        ''' not reach the XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.UDF
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSBldCUdf() As AeSBldCUdfType
            Get
                Return Me.aeSBldCUdfField
            End Get
            Set
                Me.aeSBldCUdfField = value
                Me.RaisePropertyChanged("aeSBldCUdf")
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
        ''' XmlSerializer's companion flag for facade. Set it to True to emit the attribute, or
        ''' leave it False to omit it.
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
        
        Private facadeFieldSpecified As Boolean
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract wrapping one updateAeSBldCUdf payload. No client for this
    ''' operation appears here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class updateAeSBldCUdfRequest
        
        ''' <summary>
        ''' The body member is in the service namespace at Order 0, matching the other request
        ''' messages.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSBldCUdf As OnlineForms.QUADALIN.updateAeSBldCUdf
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload reference directly, without copying it, so later changes to
        ''' that payload object still show through this request.
        ''' </summary>
        Public Sub New(ByVal updateAeSBldCUdf As OnlineForms.QUADALIN.updateAeSBldCUdf)
            MyBase.New
            Me.updateAeSBldCUdf = updateAeSBldCUdf
        End Sub
    End Class
    
End Namespace
