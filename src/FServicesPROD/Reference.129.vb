' Client proxies and XML message types for three SOAP operations, updateAeCApiPrjE,
' findAeIPoePFundByDocument and templateAeCpPayApp, built on WCF's ClientBase, plus two payload
' types used by a time-card lookup. A caller fills a payload object, such as
' findAeIPoePFundByDocument, and passes it to a client's convenience method. That method wraps the
' payload in an unwrapped request message contract, calls itself through its port-type interface
' so the explicit implementation forwards it to the channel, then unwraps the single body member
' of the response. Payload setters raise PropertyChanged, and each facade attribute is written
' only when its facadeSpecified flag is True.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Proxy for the updateAeCApiPrjE operation; ClientBase owns the channel and opens it on first
    ''' use, and each public method here funnels into the explicit interface implementation that
    ''' talks to that channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCApiPrjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeCApiPrjEPortType)
        Implements OnlineForms.FServicesPROD.updateAeCApiPrjEPortType
        
        ''' <summary>
        ''' Uses the application configuration's endpoint for the updateAeCApiPrjEPortType contract,
        ''' so calls fail unless exactly one matching client endpoint is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named client endpoint from configuration, which lets one application keep
        ''' several endpoints for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configuration entry but replaces its address
        ''' with this string, which ClientBase parses into an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the caller supplies a ready EndpointAddress, which can
        ''' also carry identity or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client with no configuration at all, so the caller owns every binding
        ''' setting, such as timeouts and message size limits.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation: hands the complete request message
        ''' contract to the channel, which serializes it, sends it and deserializes the reply. It is
        ''' hidden from IntelliSense because callers normally use the simpler overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCApiPrjEPortType_updateAeCApiPrjE(ByVal request As OnlineForms.FServicesPROD.updateAeCApiPrjERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeCApiPrjEPortType.updateAeCApiPrjE
            Return MyBase.Channel.updateAeCApiPrjE(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: wraps the payload in a request, sends it, and returns only the success
        ''' member of the reply, so the caller never sees the message-contract types.
        ''' </summary>
        Public Function updateAeCApiPrjE(ByVal updateAeCApiPrjE1 As OnlineForms.FServicesPROD.updateAeCApiPrjE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeCApiPrjERequest = New OnlineForms.FServicesPROD.updateAeCApiPrjERequest()
            inValue.updateAeCApiPrjE = updateAeCApiPrjE1
            ' The cast is needed because the interface members are implemented under longer names,
            ' so calling through the interface is what reaches the explicit implementation above.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeCApiPrjEPortType).updateAeCApiPrjE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the explicit implementation, passing the request message
        ''' contract straight to the channel's task-returning operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCApiPrjEPortType_updateAeCApiPrjEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeCApiPrjEPortType.updateAeCApiPrjEAsync
            Return MyBase.Channel.updateAeCApiPrjEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole response wrapper, so after
        ''' awaiting, the caller must read success from the result itself.
        ''' </summary>
        Public Function updateAeCApiPrjEAsync(ByVal updateAeCApiPrjE As OnlineForms.FServicesPROD.updateAeCApiPrjE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeCApiPrjERequest = New OnlineForms.FServicesPROD.updateAeCApiPrjERequest()
            inValue.updateAeCApiPrjE = updateAeCApiPrjE
            Return CType(Me,OnlineForms.FServicesPROD.updateAeCApiPrjEPortType).updateAeCApiPrjEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Request payload for the findAeIPoePFundByDocument operation, serialized as an anonymous
    ''' element in the service namespace; its elements are written in Order sequence, and facade
    ''' goes on the root as an attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeIPoePFundByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Criteria record sent as the first child element; Nothing means XmlSerializer writes no
        ''' element for it.
        ''' </summary>
        Private aeIPoePFundField As AeIPoePFundType
        
        ''' <summary>
        ''' Optional sort specification; when Nothing, no list element is written.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Selects the service facade; a new instance already holds PURCHASING here, although that
        ''' value is only sent when facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer's Specified pattern: while this stays False, which is its default, the
        ''' facade attribute is left out of the XML whatever facade holds. For example, a new
        ''' instance with facade = PURCHASING and facadeSpecified = False serializes with no facade
        ''' attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Default facade for this query. Setting facadeSpecified does not change this value,
            ' and setting facade does not set facadeSpecified, so a caller who wants the attribute
            ' sent must set both.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' First element in the sequence; the setter notifies listeners even when the same
        ''' reference is assigned again.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIPoePFund() As AeIPoePFundType
            Get
                Return Me.aeIPoePFundField
            End Get
            Set
                Me.aeIPoePFundField = value
                Me.RaisePropertyChanged("aeIPoePFund")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a list wrapper element with one sortOrder child per array item. Because
        ''' IsNullable is False, Nothing entries inside the array are skipped instead of being
        ''' written as nil elements.
        ''' </summary>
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
        ''' Serialized as an attribute on the request element itself, not as a child element.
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
        ''' Never serialized itself; XmlSerializer reads it only to decide whether to emit facade,
        ''' and sets it to True when an incoming document carries the attribute.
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
        ''' Raised by every property setter in this class, so bound UI or observers learn of each
        ''' assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event with no equality check. VB's RaiseEvent does nothing when no handler is
        ''' attached, so no null test is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for findAeIPoePFundByDocument. With IsWrapped False, the SOAP body holds the
    ''' payload element directly, with no operation-named wrapper around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIPoePFundByDocumentRequest
        
        ''' <summary>
        ''' The single body part; its namespace must match the service's schema, or the server will
        ''' not recognize the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIPoePFundByDocument As OnlineForms.FServicesPROD.findAeIPoePFundByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload reference; it does not copy it, so later changes to the payload
        ''' before sending are still sent.
        ''' </summary>
        Public Sub New(ByVal findAeIPoePFundByDocument As OnlineForms.FServicesPROD.findAeIPoePFundByDocument)
            MyBase.New
            Me.findAeIPoePFundByDocument = findAeIPoePFundByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for findAeIPoePFundByDocument, unwrapped in the same way as the request, so
    ''' the result array is the body's direct content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIPoePFundByDocumentResponse
        
        ''' <summary>
        ''' Each returned record is read from an aeIPoePFund item element; the array becomes
        ''' whatever the server returned, and it stays Nothing if the body part is missing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePFund", IsNullable:=false)>  _
        Public aeIPoePFundList() As AeIPoePFundType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference as given, not a copy.
        ''' </summary>
        Public Sub New(ByVal aeIPoePFundList() As AeIPoePFundType)
            MyBase.New
            Me.aeIPoePFundList = aeIPoePFundList
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for findAeIPoePFundByDocument, following the same pattern as the update client: the
    ''' convenience methods wrap the payload, while the explicit implementations talk to the
    ''' channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIPoePFundByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeIPoePFundByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeIPoePFundByDocumentPortType
        
        ''' <summary>
        ''' Depends on exactly one configured client endpoint for findAeIPoePFundByDocumentPortType.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chooses a named endpoint from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Configuration supplies binding and behaviors, and this string overrides the address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' As above, but with a prebuilt EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Configuration-free construction; the caller supplies the binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends the full request message contract over the channel and returns the full response
        ''' contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIPoePFundByDocumentPortType_findAeIPoePFundByDocument(ByVal request As OnlineForms.FServicesPROD.findAeIPoePFundByDocumentRequest) As OnlineForms.FServicesPROD.findAeIPoePFundByDocumentResponse Implements OnlineForms.FServicesPROD.findAeIPoePFundByDocumentPortType.findAeIPoePFundByDocument
            Return MyBase.Channel.findAeIPoePFundByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns the raw result array from the reply, so the caller gets exactly what the server
        ''' sent, which may be an empty array or Nothing.
        ''' </summary>
        Public Function findAeIPoePFundByDocument(ByVal findAeIPoePFundByDocument1 As OnlineForms.FServicesPROD.findAeIPoePFundByDocument) As OnlineForms.FServicesPROD.AeIPoePFundType()
            Dim inValue As OnlineForms.FServicesPROD.findAeIPoePFundByDocumentRequest = New OnlineForms.FServicesPROD.findAeIPoePFundByDocumentRequest()
            inValue.findAeIPoePFundByDocument = findAeIPoePFundByDocument1
            ' Goes through the interface cast to reach the explicit implementation, which is the
            ' only member that uses the channel.
            Dim retVal As OnlineForms.FServicesPROD.findAeIPoePFundByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeIPoePFundByDocumentPortType).findAeIPoePFundByDocument(inValue)
            Return retVal.aeIPoePFundList
        End Function
        
        ''' <summary>
        ''' Task-based form of the explicit implementation; the channel runs the call
        ''' asynchronously.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIPoePFundByDocumentPortType_findAeIPoePFundByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeIPoePFundByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIPoePFundByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeIPoePFundByDocumentPortType.findAeIPoePFundByDocumentAsync
            Return MyBase.Channel.findAeIPoePFundByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response wrapper rather than the array, so after awaiting, the caller reads
        ''' aeIPoePFundList from it.
        ''' </summary>
        Public Function findAeIPoePFundByDocumentAsync(ByVal findAeIPoePFundByDocument As OnlineForms.FServicesPROD.findAeIPoePFundByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIPoePFundByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeIPoePFundByDocumentRequest = New OnlineForms.FServicesPROD.findAeIPoePFundByDocumentRequest()
            inValue.findAeIPoePFundByDocument = findAeIPoePFundByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeIPoePFundByDocumentPortType).findAeIPoePFundByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for templateAeCpPayApp that carries no data elements, only the optional facade
    ''' attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeCpPayApp
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Set to PURCHASING by the constructor, but written to the XML only when facadeSpecified
        ''' is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Stays False unless the caller sets it, so by default the request element goes out with
        ''' no attributes.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' Emitted as an attribute of the templateAeCpPayApp element when the Specified flag allows
        ''' it.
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
        ''' Control flag for XmlSerializer only, never written to the XML itself.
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
        ''' Raised by both setters in this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Notifies on every assignment, including ones that leave the value unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for templateAeCpPayApp, with the payload element placed directly in the SOAP
    ''' body because IsWrapped is False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeCpPayAppRequest
        
        ''' <summary>
        ''' The one body part, qualified with the service namespace so the server can match it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCpPayApp As OnlineForms.FServicesPROD.templateAeCpPayApp
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeCpPayApp As OnlineForms.FServicesPROD.templateAeCpPayApp)
            MyBase.New
            Me.templateAeCpPayApp = templateAeCpPayApp
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for templateAeCpPayApp, carrying a single aeCpPayApp record in the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeCpPayAppResponse
        
        ''' <summary>
        ''' Deserialized from the aeCpPayApp element; it stays Nothing when the reply body lacks
        ''' that element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCpPayApp As AeCpPayAppType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeCpPayApp As AeCpPayAppType)
            MyBase.New
            Me.aeCpPayApp = aeCpPayApp
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for templateAeCpPayApp, using the same wrapping and forwarding pattern as the other
    ''' two clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeCpPayAppPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeCpPayAppPortType)
        Implements OnlineForms.FServicesPROD.templateAeCpPayAppPortType
        
        ''' <summary>
        ''' Needs exactly one configured endpoint for templateAeCpPayAppPortType.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chooses a named configuration endpoint.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding while replacing the address with this string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding while replacing the address with a prebuilt
        ''' EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Caller-supplied binding and address; no configuration is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Passes the request contract to the channel and returns the response contract unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeCpPayAppPortType_templateAeCpPayApp(ByVal request As OnlineForms.FServicesPROD.templateAeCpPayAppRequest) As OnlineForms.FServicesPROD.templateAeCpPayAppResponse Implements OnlineForms.FServicesPROD.templateAeCpPayAppPortType.templateAeCpPayApp
            Return MyBase.Channel.templateAeCpPayApp(request)
        End Function
        
        ''' <summary>
        ''' Returns only the AeCpPayAppType record from the reply, hiding the message contracts from
        ''' the caller.
        ''' </summary>
        Public Function templateAeCpPayApp(ByVal templateAeCpPayApp1 As OnlineForms.FServicesPROD.templateAeCpPayApp) As OnlineForms.FServicesPROD.AeCpPayAppType
            Dim inValue As OnlineForms.FServicesPROD.templateAeCpPayAppRequest = New OnlineForms.FServicesPROD.templateAeCpPayAppRequest()
            inValue.templateAeCpPayApp = templateAeCpPayApp1
            ' The interface cast routes this call to the explicit implementation above.
            Dim retVal As OnlineForms.FServicesPROD.templateAeCpPayAppResponse = CType(Me,OnlineForms.FServicesPROD.templateAeCpPayAppPortType).templateAeCpPayApp(inValue)
            Return retVal.aeCpPayApp
        End Function
        
        ''' <summary>
        ''' Asynchronous channel call for the template operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeCpPayAppPortType_templateAeCpPayAppAsync(ByVal request As OnlineForms.FServicesPROD.templateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeCpPayAppResponse) Implements OnlineForms.FServicesPROD.templateAeCpPayAppPortType.templateAeCpPayAppAsync
            Return MyBase.Channel.templateAeCpPayAppAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response wrapper, so after awaiting, the caller reads aeCpPayApp from it,
        ''' unlike the synchronous overload.
        ''' </summary>
        Public Function templateAeCpPayAppAsync(ByVal templateAeCpPayApp As OnlineForms.FServicesPROD.templateAeCpPayApp) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeCpPayAppResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeCpPayAppRequest = New OnlineForms.FServicesPROD.templateAeCpPayAppRequest()
            inValue.templateAeCpPayApp = templateAeCpPayApp
            Return CType(Me,OnlineForms.FServicesPROD.templateAeCpPayAppPortType).templateAeCpPayAppAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Time-card lookup payload shaped like findAeIPoePFundByDocument: a criteria element, an
    ''' optional sort list and a gated facade attribute. Its default facade differs from the other
    ''' payloads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findTimeCardDocumentDTOByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Criteria record written as the first child element, and omitted when Nothing.
        ''' </summary>
        Private timeCardDocumentDTOField As TimeCardDocumentDTOType
        
        ''' <summary>
        ''' Sort entries written as sortOrder items inside a list wrapper, with Nothing entries
        ''' skipped.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Starts as WORKMGT through the constructor, not PURCHASING.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Must be True for the facade attribute to appear in the serialized request.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' This query's default facade is WORKMGT, while the fund and template payloads default
            ' to PURCHASING; copying code between them needs this value adjusted.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        ''' <summary>
        ''' Order 0 places this element before list, matching the schema's sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property timeCardDocumentDTO() As TimeCardDocumentDTOType
            Get
                Return Me.timeCardDocumentDTOField
            End Get
            Set
                Me.timeCardDocumentDTOField = value
                Me.RaisePropertyChanged("timeCardDocumentDTO")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places the list wrapper after the criteria element.
        ''' </summary>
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
        ''' Written as an attribute of the root element, subject to facadeSpecified.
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
        ''' Read by XmlSerializer to decide whether facade is emitted; it is not serialized itself.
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
        ''' Raised from each setter of this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event for every assignment; with no subscribers, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named XML type, not anonymous like the payloads, so the schema can refer to it by name. It
    ''' holds a single components element and has no explicit constructor, so components starts as
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class TimeCardDocumentDTOType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' When Nothing, XmlSerializer omits the components element from the output.
        ''' </summary>
        Private componentsField As TimeCardDocumentDTOTypeComponents
        
        ''' <summary>
        ''' Only element of this type; the setter raises PropertyChanged with the name components.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property components() As TimeCardDocumentDTOTypeComponents
            Get
                Return Me.componentsField
            End Get
            Set
                Me.componentsField = value
                Me.RaisePropertyChanged("components")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised when components is assigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Notifies subscribers without comparing the old and new values.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
