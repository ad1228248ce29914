' Client proxies and XML message types for calling a SOAP service through WCF. Each client class
' derives from ClientBase over a service contract interface. Its public convenience method wraps
' the caller's payload in an unwrapped message-contract request and sends it through the explicit
' interface implementation to the channel; the synchronous form then returns one body member of
' the response. Payload classes are XmlSerializer types that raise PropertyChanged from every
' setter. They also carry a facade attribute whose constructor default is written only when the
' paired Specified flag is True. Clients own a channel, so callers are responsible for closing or
' aborting them.
Option Strict On
Option Explicit On


Namespace FServicesPROD

    ''' <summary>
    ''' Proxy for findAeIPoeENotesByDocument. The constructors only choose how ClientBase finds
    ''' binding and address; every call funnels into MyBase.Channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeIPoeENotesByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentPortType
        
        ''' <summary>
        ''' Reads the endpoint for this contract from application configuration, so the config must
        ''' hold a matching client endpoint or ClientBase throws.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named client endpoint from configuration, for when the config lists more than
        ''' one endpoint for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named configured endpoint but replaces its address
        ''' with this string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry identity and headers
        ''' with the address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code: no configuration is read, so binding and address
        ''' must both be complete.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation, hidden from IntelliSense. It passes the whole message
        ''' contract to the channel, and exceptions from the service or a faulted channel surface
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIPoeENotesByDocumentPortType_findAeIPoeENotesByDocument(ByVal request As OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentRequest) As OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentResponse Implements OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentPortType.findAeIPoeENotesByDocument
            Return MyBase.Channel.findAeIPoeENotesByDocument(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: it builds the request, sends it, and returns only the aeIPoeENotesList
        ''' member of the response.
        ''' </summary>
        Public Function findAeIPoeENotesByDocument(ByVal findAeIPoeENotesByDocument1 As OnlineForms.FServicesPROD.findAeIPoeENotesByDocument) As OnlineForms.FServicesPROD.AeIPoeENotesType()
            Dim inValue As OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentRequest = New OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentRequest()
            inValue.findAeIPoeENotesByDocument = findAeIPoeENotesByDocument1
            ' The cast is needed because the contract method is implemented under a different
            ' public name, so it is reachable only through the interface.
            Dim retVal As OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentPortType).findAeIPoeENotesByDocument(inValue)
            Return retVal.aeIPoeENotesList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIPoeENotesByDocumentPortType_findAeIPoeENotesByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentPortType.findAeIPoeENotesByDocumentAsync
            Return MyBase.Channel.findAeIPoeENotesByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response task; callers read
        ''' aeIPoeENotesList after awaiting, and service errors surface at the await.
        ''' </summary>
        Public Function findAeIPoeENotesByDocumentAsync(ByVal findAeIPoeENotesByDocument As OnlineForms.FServicesPROD.findAeIPoeENotesByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentRequest = New OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentRequest()
            inValue.findAeIPoeENotesByDocument = findAeIPoeENotesByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeIPoeENotesByDocumentPortType).findAeIPoeENotesByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for updateAeSOciE. It is an anonymous schema type, so it is written only as the
    ''' content of its enclosing element, with one AeSOciEType child and an optional facade
    ''' attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class updateAeSOciE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSOciEField As AeSOciEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified. It is False on construction, which keeps the facade attribute out
        ''' of outgoing XML.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sets facade to SPACE but leaves facadeSpecified False. A fresh instance therefore
        ''' serializes with no facade attribute even though the facade property reads SPACE.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.SPACE
        End Sub
        
        ''' <summary>
        ''' Order fixes this element's position; once any element member uses Order, XmlSerializer
        ''' requires it on all of them.
        ''' </summary>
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
        ''' Serialized as an XML attribute rather than a child element. It is written only when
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
        ''' XmlIgnore keeps the flag out of the XML itself. XmlSerializer pairs it with facade by
        ''' name: it emits facade only when the flag is True, and it sets the flag to True when
        ''' facade is present on input.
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
        ''' RaiseEvent with no subscribers does nothing. Setters call this even when the new value
        ''' equals the old one, so listeners may see repeated notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for updateAeSOciE. IsWrapped False puts the body member directly into the
    ''' SOAP body, with no operation wrapper element around it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class updateAeSOciERequest
        
        ''' <summary>
        ''' Public field serialized as the sole body element, named updateAeSOciE in the service
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSOciE As OnlineForms.FServicesPROD.updateAeSOciE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets callers build the request in one step. The convenience methods instead use the
        ''' parameterless form and assign the field.
        ''' </summary>
        Public Sub New(ByVal updateAeSOciE As OnlineForms.FServicesPROD.updateAeSOciE)
            MyBase.New
            Me.updateAeSOciE = updateAeSOciE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for updateAeSOciE. It has the same constructor and call pattern as the notes client
    ''' above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeSOciEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeSOciEPortType)
        Implements OnlineForms.FServicesPROD.updateAeSOciEPortType
        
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
        ''' The contract declares updateAePPhsPredResponse as this operation's response message, and
        ''' the result passes through unchanged from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSOciEPortType_updateAeSOciE(ByVal request As OnlineForms.FServicesPROD.updateAeSOciERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeSOciEPortType.updateAeSOciE
            Return MyBase.Channel.updateAeSOciE(request)
        End Function
        
        ''' <summary>
        ''' Returns only the success member of the response, so any other response content is
        ''' dropped on the synchronous path.
        ''' </summary>
        Public Function updateAeSOciE(ByVal updateAeSOciE1 As OnlineForms.FServicesPROD.updateAeSOciE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeSOciERequest = New OnlineForms.FServicesPROD.updateAeSOciERequest()
            inValue.updateAeSOciE = updateAeSOciE1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeSOciEPortType).updateAeSOciE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSOciEPortType_updateAeSOciEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeSOciERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeSOciEPortType.updateAeSOciEAsync
            Return MyBase.Channel.updateAeSOciEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task, so callers read success themselves after awaiting.
        ''' </summary>
        Public Function updateAeSOciEAsync(ByVal updateAeSOciE As OnlineForms.FServicesPROD.updateAeSOciE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeSOciERequest = New OnlineForms.FServicesPROD.updateAeSOciERequest()
            inValue.updateAeSOciE = updateAeSOciE
            Return CType(Me,OnlineForms.FServicesPROD.updateAeSOciEPortType).updateAeSOciEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query payload for findAeSFndApiByDocument. It carries an AeSFndApiType element, an optional
    ''' sort list and an optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class findAeSFndApiByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSFndApiField As AeSFndApiType
        
        ''' <summary>
        ''' Backs list. It is Nothing until set, and a Nothing array is omitted from the XML
        ''' entirely.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults facade to FINANCE. As with the other payloads, nothing is written unless
        ''' facadeSpecified is set to True first.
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
        
        ''' <summary>
        ''' Written as a list wrapper element, with one sortOrder child per entry. Because
        ''' IsNullable is False on the items, Nothing entries are skipped rather than written as nil
        ''' elements.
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
        
        ''' <summary>
        ''' Controls whether facade is emitted. For example, setting facade to FINANCE with this
        ''' left False sends no facade attribute, so the service sees no facade at all.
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
    ''' Request message for findAeSFndApiByDocument. It is unwrapped, so the payload element sits
    ''' directly in the SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSFndApiByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSFndApiByDocument As OnlineForms.FServicesPROD.findAeSFndApiByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSFndApiByDocument As OnlineForms.FServicesPROD.findAeSFndApiByDocument)
            MyBase.New
            Me.findAeSFndApiByDocument = findAeSFndApiByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message. Its single body member is the result array, read by the synchronous client
    ''' method.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSFndApiByDocumentResponse
        
        ''' <summary>
        ''' The array becomes one body element whose children are named aeSFndApi. Nothing items are
        ''' not written, and the field stays Nothing until a response is deserialized or a caller
        ''' sets it.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSFndApi", IsNullable:=false),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSFndApiList() As AeSFndApiType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference directly; the constructor does not copy it.
        ''' </summary>
        Public Sub New(ByVal aeSFndApiList() As AeSFndApiType)
            MyBase.New
            Me.aeSFndApiList = aeSFndApiList
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for findAeSFndApiByDocument. It follows the same construction and dispatch pattern as
    ''' the other clients here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeSFndApiByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSFndApiByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeSFndApiByDocumentPortType
        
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
        ''' Explicit contract implementation that forwards the request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSFndApiByDocumentPortType_findAeSFndApiByDocument(ByVal request As OnlineForms.FServicesPROD.findAeSFndApiByDocumentRequest) As OnlineForms.FServicesPROD.findAeSFndApiByDocumentResponse Implements OnlineForms.FServicesPROD.findAeSFndApiByDocumentPortType.findAeSFndApiByDocument
            Return MyBase.Channel.findAeSFndApiByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns only aeSFndApiList from the response. Callers must handle Nothing as well as an
        ''' empty array when the service sends no aeSFndApi items.
        ''' </summary>
        Public Function findAeSFndApiByDocument(ByVal findAeSFndApiByDocument1 As OnlineForms.FServicesPROD.findAeSFndApiByDocument) As OnlineForms.FServicesPROD.AeSFndApiType()
            Dim inValue As OnlineForms.FServicesPROD.findAeSFndApiByDocumentRequest = New OnlineForms.FServicesPROD.findAeSFndApiByDocumentRequest()
            inValue.findAeSFndApiByDocument = findAeSFndApiByDocument1
            Dim retVal As OnlineForms.FServicesPROD.findAeSFndApiByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeSFndApiByDocumentPortType).findAeSFndApiByDocument(inValue)
            Return retVal.aeSFndApiList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSFndApiByDocumentPortType_findAeSFndApiByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeSFndApiByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSFndApiByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeSFndApiByDocumentPortType.findAeSFndApiByDocumentAsync
            Return MyBase.Channel.findAeSFndApiByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task instead of the array; await it and read aeSFndApiList.
        ''' </summary>
        Public Function findAeSFndApiByDocumentAsync(ByVal findAeSFndApiByDocument As OnlineForms.FServicesPROD.findAeSFndApiByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSFndApiByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeSFndApiByDocumentRequest = New OnlineForms.FServicesPROD.findAeSFndApiByDocumentRequest()
            inValue.findAeSFndApiByDocument = findAeSFndApiByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeSFndApiByDocumentPortType).findAeSFndApiByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query payload for findAeJPrjGByDocument. It has the same shape as the finance query, but
    ''' takes an AeJPrjGType example and defaults facade to WORKMGT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class findAeJPrjGByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeJPrjGField As AeJPrjGType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' WORKMGT is only the local default; it reaches the wire only after facadeSpecified is set
        ''' to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeJPrjG() As AeJPrjGType
            Get
                Return Me.aeJPrjGField
            End Get
            Set
                Me.aeJPrjGField = value
                Me.RaisePropertyChanged("aeJPrjG")
            End Set
        End Property
        
        ''' <summary>
        ''' Sort entries are written as sortOrder children of a list element. Leaving the property
        ''' Nothing omits sorting from the request.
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
        
        ''' <summary>
        ''' XmlSerializer reads this flag by name to decide whether the facade attribute is emitted,
        ''' and sets it when facade is present on input.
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
    ''' Named schema type, unlike the anonymous payloads. It has no explicit constructor, so
    ''' attributes and details both start as Nothing and are left out of the XML until assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeJPrjGType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeJPrjGTypeAttributes
        
        Private detailsField As AeJPrjGTypeDetails
        
        ''' <summary>
        ''' attributes is always written before details because of the Order values 0 and 1;
        ''' deserialization expects that same sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeJPrjGTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeJPrjGTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in this class raises this event, including assignments that do not change
        ''' the stored value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
