' Defines SOAP service clients and the XML message types they exchange. Each of the three client
' classes wraps a service contract through ClientBase. Its public method puts the caller's payload
' object into a fresh request message and sends it over the channel. The synchronous form then
' unwraps one member of the response, while the asynchronous form hands back the whole response
' task. The payload classes are XML-serialized data holders whose setters raise PropertyChanged;
' each sets its own default facade, which is written only when facadeSpecified is True.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Client for the updateAeCApiConE operation. It also implements the contract interface itself,
    ''' so calls made through the interface land in the explicit implementations below, which
    ''' forward to the channel that ClientBase manages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCApiConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeCApiConEPortType)
        Implements OnlineForms.QUADALIN.updateAeCApiConEPortType
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration; construction
        ''' throws unless the configuration supplies exactly one matching endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the named endpoint element from configuration, which is needed when several
        ''' endpoints exist for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration, but the string address replaces the address configured
        ''' there; the binding and behaviors still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but an EndpointAddress can carry identity and headers as well
        ''' as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code with no configuration lookup, so the caller supplies
        ''' both the binding and the destination.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation, hidden from normal editor lists. It sends the full
        ''' request message and returns the full response message; communication errors and SOAP
        ''' faults surface here as exceptions because nothing catches them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeCApiConEPortType_updateAeCApiConE(ByVal request As OnlineForms.QUADALIN.updateAeCApiConERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeCApiConEPortType.updateAeCApiConE
            ' Channel is the proxy ClientBase creates for the contract; this call blocks until the
            ' reply arrives or the binding's send timeout elapses.
            Return MyBase.Channel.updateAeCApiConE(request)
        End Function
        
        ''' <summary>
        ''' Convenience entry point: the caller passes the bare payload and gets back only the
        ''' success member of the response.
        ''' </summary>
        Public Function updateAeCApiConE(ByVal updateAeCApiConE1 As OnlineForms.QUADALIN.updateAeCApiConE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeCApiConERequest = New OnlineForms.QUADALIN.updateAeCApiConERequest()
            inValue.updateAeCApiConE = updateAeCApiConE1
            ' The cast to the contract interface is required because the implementing method has a
            ' different name, so the call reaches the explicit implementation above. The response
            ' type is updateAePPhsPredResponse, the same type insertAeSUsrD uses, so both
            ' operations unwrap the same success member.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeCApiConEPortType).updateAeCApiConE(inValue)
            ' Every other member of the response message is dropped, and a Nothing response would
            ' throw here.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Task-returning counterpart of the explicit implementation; it starts the exchange on the
        ''' channel and completes with the response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeCApiConEPortType_updateAeCApiConEAsync(ByVal request As OnlineForms.QUADALIN.updateAeCApiConERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeCApiConEPortType.updateAeCApiConEAsync
            ' The channel's task is returned without being awaited, so failures during the
            ' exchange appear when the caller awaits it.
            Return MyBase.Channel.updateAeCApiConEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response task, so awaiting
        ''' callers must read success from the result themselves.
        ''' </summary>
        Public Function updateAeCApiConEAsync(ByVal updateAeCApiConE As OnlineForms.QUADALIN.updateAeCApiConE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeCApiConERequest = New OnlineForms.QUADALIN.updateAeCApiConERequest()
            ' The parameter has the same name as the payload type; inside this method the name
            ' refers to the parameter.
            inValue.updateAeCApiConE = updateAeCApiConE
            Return CType(Me,OnlineForms.QUADALIN.updateAeCApiConEPortType).updateAeCApiConEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for findAeBRegEByDocument: an AeBRegEType value plus an optional list of
    ''' SortObjectType entries, serialized as an anonymous XML type in the service namespace, with a
    ''' facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeBRegEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned; XmlSerializer then omits the element instead of writing an
        ''' empty one.
        ''' </summary>
        Private aeBRegEField As AeBRegEType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Paired flag for facade. Because it starts as False, the facade attribute is not written
        ''' even though the constructor gives it a value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' PROPERTY is this payload's default facade; it reaches the wire only if
            ' facadeSpecified is also set to True.
            Me.facadeField = FacadeType.PROPERTY
        End Sub
        
        ''' <summary>
        ''' Order 0 places this element before the list element in the serialized payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeBRegE() As AeBRegEType
            Get
                Return Me.aeBRegEField
            End Get
            Set
                Me.aeBRegEField = value
                ' The event is raised after the field is updated, so handlers that read the
                ' property see the new value. It fires on every assignment, even when the value is
                ' unchanged.
                Me.RaisePropertyChanged("aeBRegE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list wrapper holding one sortOrder element per entry, written second
        ''' because of Order 1. A Nothing array leaves the wrapper out entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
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
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer reads it through its Specified
        ''' naming convention to decide whether facade is emitted, so setting facade alone has no
        ''' effect on the output.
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
        ''' RaiseEvent does nothing when no handler is attached, so assigning properties before
        ''' anyone subscribes is harmless.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for findAeBRegEByDocument. IsWrapped False means the payload element goes
    ''' directly into the SOAP body, with no operation wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeBRegEByDocumentRequest
        
        ''' <summary>
        ''' The only body member; its namespace is the same one the payload type declares in its
        ''' XmlType attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeBRegEByDocument As OnlineForms.QUADALIN.findAeBRegEByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the message in one step; the parameterless constructor leaves the body member as
        ''' Nothing.
        ''' </summary>
        Public Sub New(ByVal findAeBRegEByDocument As OnlineForms.QUADALIN.findAeBRegEByDocument)
            MyBase.New
            Me.findAeBRegEByDocument = findAeBRegEByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for findAeBRegEByDocument, following the same constructor and wrapper pattern as the
    ''' update client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeBRegEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeBRegEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeBRegEByDocumentPortType
        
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
        ''' The wire response type here is findRegionDocumentByDocumentResponse, whose name differs
        ''' from the operation's; the channel deserializes into it and returns it unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeBRegEByDocumentPortType_findAeBRegEByDocument(ByVal request As OnlineForms.QUADALIN.findAeBRegEByDocumentRequest) As OnlineForms.QUADALIN.findRegionDocumentByDocumentResponse Implements OnlineForms.QUADALIN.findAeBRegEByDocumentPortType.findAeBRegEByDocument
            Return MyBase.Channel.findAeBRegEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns only the aeBRegEList array from that response; a Nothing response throws at the
        ''' member access.
        ''' </summary>
        Public Function findAeBRegEByDocument(ByVal findAeBRegEByDocument1 As OnlineForms.QUADALIN.findAeBRegEByDocument) As OnlineForms.QUADALIN.AeBRegEType()
            Dim inValue As OnlineForms.QUADALIN.findAeBRegEByDocumentRequest = New OnlineForms.QUADALIN.findAeBRegEByDocumentRequest()
            inValue.findAeBRegEByDocument = findAeBRegEByDocument1
            Dim retVal As OnlineForms.QUADALIN.findRegionDocumentByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeBRegEByDocumentPortType).findAeBRegEByDocument(inValue)
            Return retVal.aeBRegEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeBRegEByDocumentPortType_findAeBRegEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeBRegEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findRegionDocumentByDocumentResponse) Implements OnlineForms.QUADALIN.findAeBRegEByDocumentPortType.findAeBRegEByDocumentAsync
            Return MyBase.Channel.findAeBRegEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task, so callers read aeBRegEList themselves after awaiting.
        ''' </summary>
        Public Function findAeBRegEByDocumentAsync(ByVal findAeBRegEByDocument As OnlineForms.QUADALIN.findAeBRegEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findRegionDocumentByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeBRegEByDocumentRequest = New OnlineForms.QUADALIN.findAeBRegEByDocumentRequest()
            inValue.findAeBRegEByDocument = findAeBRegEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeBRegEByDocumentPortType).findAeBRegEByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for insertAeSUsrD: a single AeSUsrDType record plus the facade attribute, with no
    ''' sort list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeSUsrD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned, in which case the record element is left out of the request.
        ''' </summary>
        Private aeSUsrDField As AeSUsrDType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' SPACE is the default facade here. As with the other payloads, it is sent only when
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.SPACE
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSUsrD() As AeSUsrDType
            Get
                Return Me.aeSUsrDField
            End Get
            Set
                Me.aeSUsrDField = value
                Me.RaisePropertyChanged("aeSUsrD")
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
        ''' Follows the same XmlSerializer Specified convention; it defaults to False, so the SPACE
        ''' default is not emitted.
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
    ''' Unwrapped request message for insertAeSUsrD, holding the payload as its only body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeSUsrDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSUsrD As OnlineForms.QUADALIN.insertAeSUsrD
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeSUsrD As OnlineForms.QUADALIN.insertAeSUsrD)
            MyBase.New
            Me.insertAeSUsrD = insertAeSUsrD
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for insertAeSUsrD; its constructors and wrappers behave the same as the other
    ''' clients'.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeSUsrDPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeSUsrDPortType)
        Implements OnlineForms.QUADALIN.insertAeSUsrDPortType
        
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
        ''' Shares updateAePPhsPredResponse with updateAeCApiConE, so both operations return the
        ''' same success type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeSUsrDPortType_insertAeSUsrD(ByVal request As OnlineForms.QUADALIN.insertAeSUsrDRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeSUsrDPortType.insertAeSUsrD
            Return MyBase.Channel.insertAeSUsrD(request)
        End Function
        
        ''' <summary>
        ''' Sends one AeSUsrDType record and returns only the success member; the rest of the
        ''' response is discarded.
        ''' </summary>
        Public Function insertAeSUsrD(ByVal insertAeSUsrD1 As OnlineForms.QUADALIN.insertAeSUsrD) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeSUsrDRequest = New OnlineForms.QUADALIN.insertAeSUsrDRequest()
            inValue.insertAeSUsrD = insertAeSUsrD1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeSUsrDPortType).insertAeSUsrD(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeSUsrDPortType_insertAeSUsrDAsync(ByVal request As OnlineForms.QUADALIN.insertAeSUsrDRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeSUsrDPortType.insertAeSUsrDAsync
            Return MyBase.Channel.insertAeSUsrDAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task and leaves success for the caller to read.
        ''' </summary>
        Public Function insertAeSUsrDAsync(ByVal insertAeSUsrD As OnlineForms.QUADALIN.insertAeSUsrD) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeSUsrDRequest = New OnlineForms.QUADALIN.insertAeSUsrDRequest()
            inValue.insertAeSUsrD = insertAeSUsrD
            Return CType(Me,OnlineForms.QUADALIN.insertAeSUsrDPortType).insertAeSUsrDAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for findAeSOciEByDocument. It has the same shape as the findAeBRegEByDocument
    ''' payload, with an AeSOciEType value and optional sort entries, but SPACE is its default
    ''' facade.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSOciEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSOciEField As AeSOciEType
        
        ''' <summary>
        ''' Sort entries for the search; when this is Nothing the list element is omitted.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' SPACE is the default; it is not emitted until facadeSpecified is set to True.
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
        ''' Each entry becomes a sortOrder element inside the list wrapper. IsNullable False means
        ''' Nothing entries are not written with a nil marker.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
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
        ''' Decides whether facade is serialized and is never part of the XML itself.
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
    ''' Unwrapped request message for findAeSOciEByDocument, built fresh by each client call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSOciEByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSOciEByDocument As OnlineForms.QUADALIN.findAeSOciEByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSOciEByDocument As OnlineForms.QUADALIN.findAeSOciEByDocument)
            MyBase.New
            Me.findAeSOciEByDocument = findAeSOciEByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for findAeSOciEByDocument. It is unwrapped, so the list element sits
    ''' directly in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSOciEByDocumentResponse
        
        ''' <summary>
        ''' Each aeSOciE element in the reply fills one array entry. With XmlSerializer, a missing
        ''' list element leaves this as Nothing while an empty one gives a zero-length array, so
        ''' readers should handle both.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSOciE", IsNullable:=false),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSOciEList() As OnlineForms.QUADALIN.AeSOciEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSOciEList() As OnlineForms.QUADALIN.AeSOciEType)
            MyBase.New
            Me.aeSOciEList = aeSOciEList
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for findAeSOciEByDocument; its response type is named after the same operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSOciEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSOciEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeSOciEByDocumentPortType
        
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
        ''' Sends the request message and returns the full response message; exceptions from the
        ''' exchange propagate to the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeSOciEByDocumentPortType_findAeSOciEByDocument(ByVal request As OnlineForms.QUADALIN.findAeSOciEByDocumentRequest) As OnlineForms.QUADALIN.findAeSOciEByDocumentResponse Implements OnlineForms.QUADALIN.findAeSOciEByDocumentPortType.findAeSOciEByDocument
            Return MyBase.Channel.findAeSOciEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns aeSOciEList directly, so a reply without the list element gives the caller
        ''' Nothing rather than an empty array.
        ''' </summary>
        Public Function findAeSOciEByDocument(ByVal findAeSOciEByDocument1 As OnlineForms.QUADALIN.findAeSOciEByDocument) As OnlineForms.QUADALIN.AeSOciEType()
            Dim inValue As OnlineForms.QUADALIN.findAeSOciEByDocumentRequest = New OnlineForms.QUADALIN.findAeSOciEByDocumentRequest()
            inValue.findAeSOciEByDocument = findAeSOciEByDocument1
            Dim retVal As OnlineForms.QUADALIN.findAeSOciEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSOciEByDocumentPortType).findAeSOciEByDocument(inValue)
            Return retVal.aeSOciEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeSOciEByDocumentPortType_findAeSOciEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSOciEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSOciEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSOciEByDocumentPortType.findAeSOciEByDocumentAsync
            Return MyBase.Channel.findAeSOciEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task; aeSOciEList must be read from the result after it
        ''' completes.
        ''' </summary>
        Public Function findAeSOciEByDocumentAsync(ByVal findAeSOciEByDocument As OnlineForms.QUADALIN.findAeSOciEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSOciEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeSOciEByDocumentRequest = New OnlineForms.QUADALIN.findAeSOciEByDocumentRequest()
            inValue.findAeSOciEByDocument = findAeSOciEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeSOciEByDocumentPortType).findAeSOciEByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload type whose only member is the facade attribute, with INVENTORY as its default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeIAqrR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Because facadeSpecified starts as False, an instance serialized as constructed has
            ' no attributes and no children.
            Me.facadeField = FacadeType.INVENTORY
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
        ''' Flag that XmlSerializer checks to decide whether facade appears in the output.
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
        ''' Each setter passes its own property name as a literal string, so renaming a property
        ''' means changing that string too; nothing is raised when no handler is subscribed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
