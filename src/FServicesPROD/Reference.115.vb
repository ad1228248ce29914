' Declares the SOAP message types and WCF client proxies for calls to a remote web service. Each
' call follows the same path. A caller fills a payload object, and the port client wraps it in a
' matching unwrapped request message. The client then sends it through the channel supplied by
' ClientBase and hands back one member of the reply, or the whole reply in the Task-based form.
' Payload objects are serialized with XmlSerializer and raise PropertyChanged on every property
' set. findAeSSecCNotesByDocument is declared only as a payload; none of the clients below sends
' it.
Namespace FServicesPROD
    
    ''' <summary>
    ''' Payload for the insert call: one AeKacRequestEType record plus a facade attribute. Because
    ''' the XML type is anonymous, the element name on the wire comes from the insertAeKacRequestE
    ''' body member of insertAeKacRequestERequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeKacRequestE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record to insert; it stays Nothing until the caller assigns it, and is then written as
        ''' the first child element.
        ''' </summary>
        Private aeKacRequestEField As AeKacRequestEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backing flag for facadeSpecified; it starts False, so the facade attribute is left out
        ''' of the XML until someone sets it True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default facade is KEY, but because facadeFieldSpecified stays False, this
            ' default is only sent if the caller also sets facadeSpecified to True.
            Me.facadeField = FacadeType.KEY
        End Sub
        
        ''' <summary>
        ''' Written as the first child element (Order 0); the setter raises PropertyChanged on every
        ''' assignment, even when the same reference is assigned again.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeKacRequestE() As AeKacRequestEType
            Get
                Return Me.aeKacRequestEField
            End Get
            Set
                Me.aeKacRequestEField = value
                Me.RaisePropertyChanged("aeKacRequestE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute on the payload element rather than as a child element, and
        ''' only when facadeSpecified is True.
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
        ''' XmlSerializer treats a Boolean named after a member plus "Specified" as that member's
        ''' presence switch. True writes the facade attribute and False drops it, and deserializing
        ''' sets it True when the attribute is found. The flag itself is never serialized.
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
        ''' Listeners receive the property name as a plain string; every setter in this class raises
        ''' it after storing the new value, never before.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' With no subscribers, RaiseEvent does nothing. The name passed must match the property
        ''' name exactly, or bound listeners will not refresh that property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' With IsWrapped set to false, the single body member becomes the SOAP body element directly,
    ''' with no extra wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class insertAeKacRequestERequest
        
        ''' <summary>
        ''' The only body part of the request; if it is left Nothing, the message body carries no
        ''' payload element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeKacRequestE As insertAeKacRequestE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's reference, not a copy, so changes made to the payload before sending
        ''' still show up in the message.
        ''' </summary>
        Public Sub New(ByVal insertAeKacRequestE As insertAeKacRequestE)
            MyBase.New
            Me.insertAeKacRequestE = insertAeKacRequestE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the insert port. ClientBase builds the channel from configuration or from an
    ''' explicit binding and address. This class offers both the raw message form and a simpler form
    ''' that takes the payload and returns one value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeKacRequestEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeKacRequestEPortType)
        Implements OnlineForms.FServicesPROD.insertAeKacRequestEPortType
        
        ''' <summary>
        ''' Uses the single endpoint configured for this contract; ClientBase throws if the
        ''' configuration has none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The named configuration entry supplies the binding, and remoteAddress replaces the
        ''' address that entry would otherwise use.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Skips configuration entirely; the caller supplies both the binding and the endpoint
        ''' address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation, reachable only through the port-type interface, which
        ''' is why the public wrapper casts Me first. It forwards the message unchanged to the
        ''' channel, which performs the SOAP exchange.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeKacRequestEPortType_insertAeKacRequestE(ByVal request As OnlineForms.FServicesPROD.insertAeKacRequestERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeKacRequestEPortType.insertAeKacRequestE
            Return MyBase.Channel.insertAeKacRequestE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload in a new request message, sends it synchronously and returns only the
        ''' success member of the reply. Faults and communication errors raised by the channel
        ''' propagate to the caller.
        ''' </summary>
        Public Function insertAeKacRequestE(ByVal insertAeKacRequestE1 As OnlineForms.FServicesPROD.insertAeKacRequestE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeKacRequestERequest = New OnlineForms.FServicesPROD.insertAeKacRequestERequest()
            inValue.insertAeKacRequestE = insertAeKacRequestE1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeKacRequestEPortType).insertAeKacRequestE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the explicit implementation; the channel starts the call, and
        ''' the Task completes when the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeKacRequestEPortType_insertAeKacRequestEAsync(ByVal request As OnlineForms.FServicesPROD.insertAeKacRequestERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeKacRequestEPortType.insertAeKacRequestEAsync
            Return MyBase.Channel.insertAeKacRequestEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response message in the Task, so
        ''' the caller reads success from the result after awaiting it.
        ''' </summary>
        Public Function insertAeKacRequestEAsync(ByVal insertAeKacRequestE As OnlineForms.FServicesPROD.insertAeKacRequestE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeKacRequestERequest = New OnlineForms.FServicesPROD.insertAeKacRequestERequest()
            inValue.insertAeKacRequestE = insertAeKacRequestE
            Return CType(Me,OnlineForms.FServicesPROD.insertAeKacRequestEPortType).insertAeKacRequestEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query payload for the AeSUsrD lookup: an AeSUsrDType value plus an optional list of
    ''' SortObjectType entries, with a facade attribute that defaults to SPACE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSUsrDByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as the first child element (Order 0); it stays Nothing until the caller assigns
        ''' it.
        ''' </summary>
        Private aeSUsrDField As AeSUsrDType
        
        ''' <summary>
        ''' Backing array for list; Nothing means the list element is left out of the request.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' This default is SPACE, unlike the KEY default of the insert and template payloads.
            ' As there, it is written only when facadeSpecified is True.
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
        
        ''' <summary>
        ''' Serialized after aeSUsrD (Order 1) as a list element containing one sortOrder element
        ''' per entry. Because IsNullable is false, Nothing entries are not written as xsi:nil
        ''' elements.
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
        ''' Same presence switch as in the insert payload: the facade attribute goes out only while
        ''' this is True.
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
    ''' Unwrapped request for the AeSUsrD lookup; its single member becomes the body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSUsrDByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSUsrDByDocument As findAeSUsrDByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's payload reference, so the payload and the request share one object.
        ''' </summary>
        Public Sub New(ByVal findAeSUsrDByDocument As findAeSUsrDByDocument)
            MyBase.New
            Me.findAeSUsrDByDocument = findAeSUsrDByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response whose body element holds the matching records directly as an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSUsrDByDocumentResponse
        
        ''' <summary>
        ''' The body element contains one aeSUsrD element per array entry; with IsNullable false, no
        ''' item is written or read as xsi:nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSUsrD", IsNullable:=false)>  _
        Public aeSUsrDList() As AeSUsrDType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSUsrDList() As AeSUsrDType)
            MyBase.New
            Me.aeSUsrDList = aeSUsrDList
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the AeSUsrD lookup port; it has the same constructor choices and channel
    ''' forwarding as the insert client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSUsrDByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSUsrDByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeSUsrDByDocumentPortType
        
        ''' <summary>
        ''' Relies on exactly one configured endpoint for this contract, as the parameterless
        ''' ClientBase constructor requires.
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
        ''' Explicit interface member that passes the request message straight to the channel and
        ''' returns the deserialized response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeSUsrDByDocumentPortType_findAeSUsrDByDocument(ByVal request As OnlineForms.FServicesPROD.findAeSUsrDByDocumentRequest) As OnlineForms.FServicesPROD.findAeSUsrDByDocumentResponse Implements OnlineForms.FServicesPROD.findAeSUsrDByDocumentPortType.findAeSUsrDByDocument
            Return MyBase.Channel.findAeSUsrDByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the query in a request message, calls synchronously and returns the aeSUsrDList
        ''' array from the reply as-is, without copying or filtering it.
        ''' </summary>
        Public Function findAeSUsrDByDocument(ByVal findAeSUsrDByDocument1 As OnlineForms.FServicesPROD.findAeSUsrDByDocument) As OnlineForms.FServicesPROD.AeSUsrDType()
            Dim inValue As OnlineForms.FServicesPROD.findAeSUsrDByDocumentRequest = New OnlineForms.FServicesPROD.findAeSUsrDByDocumentRequest()
            inValue.findAeSUsrDByDocument = findAeSUsrDByDocument1
            Dim retVal As OnlineForms.FServicesPROD.findAeSUsrDByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeSUsrDByDocumentPortType).findAeSUsrDByDocument(inValue)
            Return retVal.aeSUsrDList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeSUsrDByDocumentPortType_findAeSUsrDByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeSUsrDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSUsrDByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeSUsrDByDocumentPortType.findAeSUsrDByDocumentAsync
            Return MyBase.Channel.findAeSUsrDByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response in the Task, so after awaiting, the caller reads aeSUsrDList
        ''' from the result rather than receiving the array directly.
        ''' </summary>
        Public Function findAeSUsrDByDocumentAsync(ByVal findAeSUsrDByDocument As OnlineForms.FServicesPROD.findAeSUsrDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSUsrDByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeSUsrDByDocumentRequest = New OnlineForms.FServicesPROD.findAeSUsrDByDocumentRequest()
            inValue.findAeSUsrDByDocument = findAeSUsrDByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeSUsrDByDocumentPortType).findAeSUsrDByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the template call; it has no child elements, only the facade attribute, so the
    ''' request body is an empty element unless facadeSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeKacRequestE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default is KEY, the same as the insert payload, and it is sent only when
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.KEY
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
        ''' Presence switch for the facade attribute; because the payload has no other content, this
        ''' flag alone decides whether the element carries any data.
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
    ''' Unwrapped request for the template call; its single member becomes the body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeKacRequestERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeKacRequestE As templateAeKacRequestE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeKacRequestE As templateAeKacRequestE)
            MyBase.New
            Me.templateAeKacRequestE = templateAeKacRequestE
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response for the template call, whose body element is a single AeKacRequestEType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeKacRequestEResponse
        
        ''' <summary>
        ''' Its type matches the aeKacRequestE property of insertAeKacRequestE, so a value read from
        ''' here can be assigned there directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeKacRequestE As AeKacRequestEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeKacRequestE As AeKacRequestEType)
            MyBase.New
            Me.aeKacRequestE = aeKacRequestE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the template port; it has the same constructor choices and channel forwarding as
    ''' the other clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeKacRequestEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeKacRequestEPortType)
        Implements OnlineForms.FServicesPROD.templateAeKacRequestEPortType
        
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
        ''' Explicit interface member that forwards the request message unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAeKacRequestEPortType_templateAeKacRequestE(ByVal request As OnlineForms.FServicesPROD.templateAeKacRequestERequest) As OnlineForms.FServicesPROD.templateAeKacRequestEResponse Implements OnlineForms.FServicesPROD.templateAeKacRequestEPortType.templateAeKacRequestE
            Return MyBase.Channel.templateAeKacRequestE(request)
        End Function
        
        ''' <summary>
        ''' Sends the template payload synchronously and returns only the aeKacRequestE member of
        ''' the reply, discarding the response wrapper.
        ''' </summary>
        Public Function templateAeKacRequestE(ByVal templateAeKacRequestE1 As OnlineForms.FServicesPROD.templateAeKacRequestE) As OnlineForms.FServicesPROD.AeKacRequestEType
            Dim inValue As OnlineForms.FServicesPROD.templateAeKacRequestERequest = New OnlineForms.FServicesPROD.templateAeKacRequestERequest()
            inValue.templateAeKacRequestE = templateAeKacRequestE1
            Dim retVal As OnlineForms.FServicesPROD.templateAeKacRequestEResponse = CType(Me,OnlineForms.FServicesPROD.templateAeKacRequestEPortType).templateAeKacRequestE(inValue)
            Return retVal.aeKacRequestE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAeKacRequestEPortType_templateAeKacRequestEAsync(ByVal request As OnlineForms.FServicesPROD.templateAeKacRequestERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeKacRequestEResponse) Implements OnlineForms.FServicesPROD.templateAeKacRequestEPortType.templateAeKacRequestEAsync
            Return MyBase.Channel.templateAeKacRequestEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response in the Task; after awaiting, the caller reads aeKacRequestE
        ''' from the result.
        ''' </summary>
        Public Function templateAeKacRequestEAsync(ByVal templateAeKacRequestE As OnlineForms.FServicesPROD.templateAeKacRequestE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeKacRequestEResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeKacRequestERequest = New OnlineForms.FServicesPROD.templateAeKacRequestERequest()
            inValue.templateAeKacRequestE = templateAeKacRequestE
            Return CType(Me,OnlineForms.FServicesPROD.templateAeKacRequestEPortType).templateAeKacRequestEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query payload for the notes lookup: an AeSSecCNotesType value plus an optional sort list,
    ''' with a facade attribute that defaults to NOTES.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSSecCNotesByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as the first child element (Order 0); it stays Nothing until the caller assigns
        ''' it.
        ''' </summary>
        Private aeSSecCNotesField As AeSSecCNotesType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' This default is NOTES, unlike the SPACE default of the AeSUsrD query, and it is sent
            ' only when facadeSpecified is True.
            Me.facadeField = FacadeType.NOTES
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSSecCNotes() As AeSSecCNotesType
            Get
                Return Me.aeSSecCNotesField
            End Get
            Set
                Me.aeSSecCNotesField = value
                Me.RaisePropertyChanged("aeSSecCNotes")
            End Set
        End Property
        
        ''' <summary>
        ''' Same layout as the AeSUsrD query: a list element holding one sortOrder element per
        ''' entry, placed after aeSSecCNotes (Order 1).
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
        ''' Presence switch for facade: True writes the attribute, False omits it, and deserializing
        ''' sets it when the attribute appears.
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
        ''' The name string must match the property exactly; a listener that filters by name will
        ''' not see a change under a mismatched name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
