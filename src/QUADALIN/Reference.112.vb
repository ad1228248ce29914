' Defines the SOAP message types and WCF clients for four remote operations: findAeCApiPrjEByKey,
' updateAePWkaE, findAePPhsPredByDocument and insertAeXSubE. Each operation takes the same path. A
' caller fills a payload class, the client wraps it in a request message contract and passes it to
' the ClientBase channel, then unwraps one member of the reply. Payload classes raise
' PropertyChanged on every set, so bound views see edits. Their facade attribute is written to the
' XML only when the matching facadeSpecified flag is True. Each client inherits the usual open,
' close and fault lifecycle of a WCF ClientBase.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Key payload that carries a single XML attribute, tranxNo. Because its XmlType is not
    ''' anonymous, it serializes as a named schema type in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiPrjEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing, and XmlSerializer writes no tranxNo attribute while it stays Nothing.
        ''' </summary>
        Private tranxNoField As String
        
        ''' <summary>
        ''' The value is declared as XML schema integer but held as String. xs:integer has no fixed
        ''' range, so text such as "42" or a very long number passes through without an Int32 or
        ''' Int64 overflow.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property tranxNo() As String
            Get
                Return Me.tranxNoField
            End Get
            Set
                Me.tranxNoField = value
                ' The event fires after the field is stored, so a handler that reads tranxNo sees
                ' the new value. There is no equality check, so assigning the same value still
                ' raises the event.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers this event is Nothing, and VB's RaiseEvent then does nothing, so
        ''' setters work without any listener attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Property names arrive as literal strings. Renaming a property without updating its
        ''' string makes listeners receive the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for findAeCApiPrjEByKey. IsWrapped False makes the single body member the
    ''' message body itself, with no extra operation wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCApiPrjEByKeyRequest
        
        ''' <summary>
        ''' The only body part, serialized at position 0 in the service namespace. A Nothing value
        ''' sends an empty body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCApiPrjEByKey As findAeCApiPrjEByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller build the envelope in one step. The public client methods below use the
        ''' parameterless form and assign the field instead.
        ''' </summary>
        Public Sub New(ByVal findAeCApiPrjEByKey As findAeCApiPrjEByKey)
            MyBase.New
            Me.findAeCApiPrjEByKey = findAeCApiPrjEByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for findAeCApiPrjEByKey. It exposes both the raw message-contract calls,
    ''' through the interface, and simpler calls that take and return payload objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCApiPrjEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration. If the
        ''' configuration has no endpoint for the contract, or has more than one, ClientBase cannot
        ''' choose and fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from the configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration but replaces its address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client fully in code, without reading endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation hidden from IntelliSense. The convenience methods
        ''' reach it through a cast to the port type, because its own name differs from the
        ''' interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeCApiPrjEByKeyPortType_findAeCApiPrjEByKey(ByVal request As OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest) As OnlineForms.QUADALIN.templateAeCApiPrjEResponse Implements OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType.findAeCApiPrjEByKey
            ' Channel is the proxy that ClientBase creates for the contract. The call blocks until
            ' the reply arrives or the binding's send timeout expires, and a service fault
            ' surfaces as an exception here.
            Return MyBase.Channel.findAeCApiPrjEByKey(request)
        End Function
        
        ''' <summary>
        ''' Hides the message contracts from the caller: wraps the payload, sends it synchronously
        ''' and hands back only the aeCApiPrjE member of the reply.
        ''' </summary>
        Public Function findAeCApiPrjEByKey(ByVal findAeCApiPrjEByKey1 As OnlineForms.QUADALIN.findAeCApiPrjEByKey) As OnlineForms.QUADALIN.AeCApiPrjEType
            Dim inValue As OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest = New OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest()
            inValue.findAeCApiPrjEByKey = findAeCApiPrjEByKey1
            ' The cast to the interface routes the call into the explicit implementation above,
            ' which then calls the channel.
            Dim retVal As OnlineForms.QUADALIN.templateAeCApiPrjEResponse = CType(Me,OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType).findAeCApiPrjEByKey(inValue)
            ' A Nothing reply would raise NullReferenceException here before any value reaches the
            ' caller.
            Return retVal.aeCApiPrjE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeCApiPrjEByKeyPortType_findAeCApiPrjEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCApiPrjEResponse) Implements OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType.findAeCApiPrjEByKeyAsync
            Return MyBase.Channel.findAeCApiPrjEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole reply task. Callers must read
        ''' aeCApiPrjE from the awaited result themselves.
        ''' </summary>
        Public Function findAeCApiPrjEByKeyAsync(ByVal findAeCApiPrjEByKey As OnlineForms.QUADALIN.findAeCApiPrjEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCApiPrjEResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest = New OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest()
            inValue.findAeCApiPrjEByKey = findAeCApiPrjEByKey
            Return CType(Me,OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType).findAeCApiPrjEByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for updateAePWkaE. AnonymousType True makes it an element with an inline type. It
    ''' carries one child element and an optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAePWkaE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Child element sent at position 0. It stays Nothing until the caller assigns it.
        ''' </summary>
        Private aePWkaEField As AePWkaEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' False by default, which keeps the facade attribute out of the XML even though the
        ''' constructor sets facade.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePWkaE() As AePWkaEType
            Get
                Return Me.aePWkaEField
            End Get
            Set
                Me.aePWkaEField = value
                Me.RaisePropertyChanged("aePWkaE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the payload element, but only when facadeSpecified is True.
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
        ''' Never serialized itself. XmlSerializer reads this flag to decide whether the facade
        ''' attribute is emitted. Setting facade does not set this flag, so callers must set both.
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
        
        ''' <summary>
        ''' Example: New updateAePWkaE() holds facade = WORKMGT, yet the XML carries no facade
        ''' attribute until facadeSpecified is set to True. The service then receives no facade
        ''' value at all.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for updateAePWkaE, unwrapped so that the payload element forms the message
    ''' body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAePWkaERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePWkaE As updateAePWkaE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAePWkaE As updateAePWkaE)
            MyBase.New
            Me.updateAePWkaE = updateAePWkaE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for updateAePWkaE. Its constructors follow the same configuration and binding
    ''' choices as the other clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePWkaEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAePWkaEPortType)
        Implements OnlineForms.QUADALIN.updateAePWkaEPortType
        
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
        ''' The reply is an updateAePPhsPredResponse, the same reply type that insertAeXSubE uses,
        ''' so both operations report through its success member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAePWkaEPortType_updateAePWkaE(ByVal request As OnlineForms.QUADALIN.updateAePWkaERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAePWkaEPortType.updateAePWkaE
            Return MyBase.Channel.updateAePWkaE(request)
        End Function
        
        ''' <summary>
        ''' Returns only the success member. Other content in the reply is dropped unless the caller
        ''' uses the async form or the interface method.
        ''' </summary>
        Public Function updateAePWkaE(ByVal updateAePWkaE1 As OnlineForms.QUADALIN.updateAePWkaE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAePWkaERequest = New OnlineForms.QUADALIN.updateAePWkaERequest()
            inValue.updateAePWkaE = updateAePWkaE1
            ' Sends synchronously through the explicit implementation. Faults and timeouts surface
            ' as exceptions from this call.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAePWkaEPortType).updateAePWkaE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAePWkaEPortType_updateAePWkaEAsync(ByVal request As OnlineForms.QUADALIN.updateAePWkaERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAePWkaEPortType.updateAePWkaEAsync
            Return MyBase.Channel.updateAePWkaEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full reply task, so awaiting it gives the response object rather than
        ''' success.
        ''' </summary>
        Public Function updateAePWkaEAsync(ByVal updateAePWkaE As OnlineForms.QUADALIN.updateAePWkaE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAePWkaERequest = New OnlineForms.QUADALIN.updateAePWkaERequest()
            inValue.updateAePWkaE = updateAePWkaE
            Return CType(Me,OnlineForms.QUADALIN.updateAePWkaEPortType).updateAePWkaEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for findAePPhsPredByDocument. It pairs a sample aePPhsPred element with an optional
    ''' list of sort orders and the optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAePPhsPredByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aePPhsPredField As AePPhsPredType
        
        ''' <summary>
        ''' Nothing by default. XmlSerializer then omits the list element entirely, instead of
        ''' sending an empty one.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 places aePPhsPred before list in the XML, and the order attributes fix that
        ''' sequence for the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePPhsPred() As AePPhsPredType
            Get
                Return Me.aePPhsPredField
            End Get
            Set
                Me.aePPhsPredField = value
                Me.RaisePropertyChanged("aePPhsPred")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list element holding one sortOrder child per array entry. Because
        ''' IsNullable is False, Nothing entries are skipped and not sent as nil elements.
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
        
        ''' <summary>
        ''' The constructor defaults facade to WORKMGT. As with updateAePWkaE, this value is sent
        ''' only once facadeSpecified is True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for findAePPhsPredByDocument, unwrapped so that the payload is the body
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePPhsPredByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePPhsPredByDocument As findAePPhsPredByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAePPhsPredByDocument As findAePPhsPredByDocument)
            MyBase.New
            Me.findAePPhsPredByDocument = findAePPhsPredByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply envelope. Its single body member is an array whose XML items are each named
    ''' aePPhsPred.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePPhsPredByDocumentResponse
        
        ''' <summary>
        ''' XmlSerializer leaves this Nothing when the reply has no aePPhsPredList element, and
        ''' makes it a zero-length array when the element is present but empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePPhsPred", IsNullable:=false)>  _
        Public aePPhsPredList() As AePPhsPredType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the reply in one step, for example when building a response by hand.
        ''' </summary>
        Public Sub New(ByVal aePPhsPredList() As AePPhsPredType)
            MyBase.New
            Me.aePPhsPredList = aePPhsPredList
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for findAePPhsPredByDocument, the one operation here whose reply carries a list
    ''' of results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAePPhsPredByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType
        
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
        ''' Passes the request envelope straight to the channel and returns the reply envelope
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAePPhsPredByDocumentPortType_findAePPhsPredByDocument(ByVal request As OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest) As OnlineForms.QUADALIN.findAePPhsPredByDocumentResponse Implements OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType.findAePPhsPredByDocument
            Return MyBase.Channel.findAePPhsPredByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the query, sends it synchronously and returns the array from the reply. Callers
        ''' should handle both Nothing and a zero-length array as "no results".
        ''' </summary>
        Public Function findAePPhsPredByDocument(ByVal findAePPhsPredByDocument1 As OnlineForms.QUADALIN.findAePPhsPredByDocument) As OnlineForms.QUADALIN.AePPhsPredType()
            Dim inValue As OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest = New OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest()
            inValue.findAePPhsPredByDocument = findAePPhsPredByDocument1
            Dim retVal As OnlineForms.QUADALIN.findAePPhsPredByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType).findAePPhsPredByDocument(inValue)
            ' Returns the array reference held in the reply object. A Nothing reply raises
            ' NullReferenceException here.
            Return retVal.aePPhsPredList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAePPhsPredByDocumentPortType_findAePPhsPredByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPhsPredByDocumentResponse) Implements OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType.findAePPhsPredByDocumentAsync
            Return MyBase.Channel.findAePPhsPredByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the reply task, so callers read aePPhsPredList from the awaited response
        ''' themselves.
        ''' </summary>
        Public Function findAePPhsPredByDocumentAsync(ByVal findAePPhsPredByDocument As OnlineForms.QUADALIN.findAePPhsPredByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPhsPredByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest = New OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest()
            inValue.findAePPhsPredByDocument = findAePPhsPredByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType).findAePPhsPredByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for insertAeXSubE. It has the same shape as the update payload: one child element
    ''' plus the optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeXSubE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Child element sent at position 0, and Nothing until assigned.
        ''' </summary>
        Private aeXSubEField As AeXSubEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Defaults to False, so the SYSADMIN default below is not sent unless this flag is set to
        ''' True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeXSubE() As AeXSubEType
            Get
                Return Me.aeXSubEField
            End Get
            Set
                Me.aeXSubEField = value
                Me.RaisePropertyChanged("aeXSubE")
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
        ''' XmlIgnore keeps the flag out of the XML. The serializer uses it only to gate the facade
        ''' attribute.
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
        
        ''' <summary>
        ''' Differs from the other two payloads by defaulting facade to SYSADMIN rather than
        ''' WORKMGT.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.SYSADMIN
        End Sub
    End Class
    
    ''' <summary>
    ''' Request envelope for insertAeXSubE, unwrapped so that the payload is the message body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeXSubERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeXSubE As insertAeXSubE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeXSubE As insertAeXSubE)
            MyBase.New
            Me.insertAeXSubE = insertAeXSubE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for insertAeXSubE. Its constructors pass configuration names, addresses or
    ''' bindings straight to ClientBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeXSubEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeXSubEPortType)
        Implements OnlineForms.QUADALIN.insertAeXSubEPortType
        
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
        ''' Shares the updateAePPhsPredResponse reply type with updateAePWkaE, so a change to that
        ''' type affects both operations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeXSubEPortType_insertAeXSubE(ByVal request As OnlineForms.QUADALIN.insertAeXSubERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeXSubEPortType.insertAeXSubE
            Return MyBase.Channel.insertAeXSubE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, sends it synchronously through the interface cast and returns only
        ''' the success member of the reply.
        ''' </summary>
        Public Function insertAeXSubE(ByVal insertAeXSubE1 As OnlineForms.QUADALIN.insertAeXSubE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeXSubERequest = New OnlineForms.QUADALIN.insertAeXSubERequest()
            inValue.insertAeXSubE = insertAeXSubE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeXSubEPortType).insertAeXSubE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeXSubEPortType_insertAeXSubEAsync(ByVal request As OnlineForms.QUADALIN.insertAeXSubERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeXSubEPortType.insertAeXSubEAsync
            Return MyBase.Channel.insertAeXSubEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole reply task. Awaiting it yields the response object, from which the
        ''' caller reads success.
        ''' </summary>
        Public Function insertAeXSubEAsync(ByVal insertAeXSubE As OnlineForms.QUADALIN.insertAeXSubE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeXSubERequest = New OnlineForms.QUADALIN.insertAeXSubERequest()
            inValue.insertAeXSubE = insertAeXSubE
            Return CType(Me,OnlineForms.QUADALIN.insertAeXSubEPortType).insertAeXSubEAsync(inValue)
        End Function
    End Class
End Namespace
