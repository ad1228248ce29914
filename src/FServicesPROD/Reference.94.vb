' Defines XML-serializable request payloads, the SOAP message contracts that carry them, and WCF
' clients for a find-by-document query, an insert and a template call, plus the payload and
' messages for a second find-by-document query. A caller fills a payload object and passes it to a
' client's convenience method. That method wraps the payload in a Request message, sends it
' through the port-type interface to ClientBase.Channel, and unwraps the single member of the
' Response. Every payload presets its facade attribute in its constructor, but the attribute is
' only written when the matching facadeSpecified flag is True. Each property setter raises
' PropertyChanged.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Query payload for the find-by-document call. AnonymousType:=true gives it no named schema
    ''' type of its own, so its XML element name comes from the request field that carries it, in
    ''' the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAePPhsPredByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backs the aePPhsPred element, written first (Order 0); when it is Nothing the element is
        ''' left out of the message.
        ''' </summary>
        Private aePPhsPredField As AePPhsPredType
        
        ''' <summary>
        ''' Backs the list element; each entry becomes one sortOrder child, and a Nothing array
        ''' leaves the list element out.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, which is what keeps facade out of the XML until a caller opts in.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to WORKMGT, but facadeFieldSpecified stays False, so a fresh instance
        ''' serializes with no facade attribute. For example, New findAePPhsPredByDocument() sends
        ''' no attribute; setting facadeSpecified = True as well sends facade="WORKMGT".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePPhsPred() As AePPhsPredType
            Get
                Return Me.aePPhsPredField
            End Get
            Set
                Me.aePPhsPredField = value
                ' Raised only after the field is stored, so handlers that read the property see
                ' the new value. It fires on every set, even when the value did not change.
                Me.RaisePropertyChanged("aePPhsPred")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray with Order 1 writes a list wrapper element after aePPhsPred, holding one
        ''' sortOrder element per array entry. Once any member of the class uses Order, the
        ''' serializer requires every serialized element member to use it too.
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
        ''' Written as an attribute on the payload element, not as a child. Assigning it does not
        ''' set facadeSpecified, so a changed facade is still not sent until that flag is True.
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
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer links it to facade by the
        ''' name pattern facade plus Specified. It reads the flag before writing the attribute, and
        ''' sets it to True when it reads a facade attribute back.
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
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ''' Protected access lets a subclass raise the event for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the outgoing query. IsWrapped:=false puts the single body member
    ''' directly under the SOAP Body, with no operation wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePPhsPredByDocumentRequest
        
        ''' <summary>
        ''' The only body part. Its field name becomes the body element name in the service
        ''' namespace, so renaming the field changes the message on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePPhsPredByDocument As findAePPhsPredByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller build the message in one step. The payload is stored by reference, so
        ''' later changes to it are seen when the message is sent.
        ''' </summary>
        Public Sub New(ByVal findAePPhsPredByDocument As findAePPhsPredByDocument)
            MyBase.New
            Me.findAePPhsPredByDocument = findAePPhsPredByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response message; the result array is the only body part.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePPhsPredByDocumentResponse
        
        ''' <summary>
        ''' Read from a container element that holds one aePPhsPred child per result. Nothing in
        ''' this class replaces a Nothing array with an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePPhsPred", IsNullable:=false)>  _
        Public aePPhsPredList() As AePPhsPredType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aePPhsPredList() As AePPhsPredType)
            MyBase.New
            Me.aePPhsPredList = aePPhsPredList
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF client for the find-by-document operation. It inherits channel creation and lifetime
    ''' from ClientBase and implements the port-type interface explicitly, so the message-level
    ''' methods stay out of normal IntelliSense.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAePPhsPredByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentPortType)
        Implements Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentPortType
        
        ''' <summary>
        ''' Takes the binding and address from the endpoint configured for this contract. ClientBase
        ''' fails here when configuration does not settle on a single endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address overrides the address in the named configuration entry. The binding
        ''' still comes from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all; the binding and address passed in are used as given.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that works at the message level. It forwards the whole Request
        ''' to the channel, which serializes it, sends it and blocks until the Response is
        ''' deserialized. SOAP faults and communication failures come back as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAePPhsPredByDocumentPortType_findAePPhsPredByDocument(ByVal request As Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentRequest) As Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentResponse Implements Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentPortType.findAePPhsPredByDocument
            Return MyBase.Channel.findAePPhsPredByDocument(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: it wraps the payload in a new Request, sends it through the interface
        ''' method above and returns only the result array. Any fault is raised as an exception, so
        ''' no partial result is returned.
        ''' </summary>
        Public Function findAePPhsPredByDocument(ByVal findAePPhsPredByDocument1 As Global.OnlineForms.FServicesPROD.findAePPhsPredByDocument) As Global.OnlineForms.FServicesPROD.AePPhsPredType()
            Dim inValue As Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentRequest = New Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentRequest()
            inValue.findAePPhsPredByDocument = findAePPhsPredByDocument1
            ' The cast is needed because the interface member is implemented under a different
            ' public name. Calling findAePPhsPredByDocument on Me without the cast would bind to
            ' this convenience overload instead.
            Dim retVal As Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentResponse = CType(Me,Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentPortType).findAePPhsPredByDocument(inValue)
            ' Returns the array exactly as deserialized, so a response without the list element
            ' can yield Nothing rather than an empty array.
            Return retVal.aePPhsPredList
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the message-level call. The channel completes the task with
        ''' the Response, or faults it with the communication exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAePPhsPredByDocumentPortType_findAePPhsPredByDocumentAsync(ByVal request As Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentRequest) As System.Threading.Tasks.Task(Of Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentResponse) Implements Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentPortType.findAePPhsPredByDocumentAsync
            Return MyBase.Channel.findAePPhsPredByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns a Task of the whole Response, not the
        ''' array. The caller must read aePPhsPredList from the task result.
        ''' </summary>
        Public Function findAePPhsPredByDocumentAsync(ByVal findAePPhsPredByDocument As Global.OnlineForms.FServicesPROD.findAePPhsPredByDocument) As System.Threading.Tasks.Task(Of Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentResponse)
            Dim inValue As Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentRequest = New Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentRequest()
            inValue.findAePPhsPredByDocument = findAePPhsPredByDocument
            Return CType(Me,Global.OnlineForms.FServicesPROD.findAePPhsPredByDocumentPortType).findAePPhsPredByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Insert payload. It carries one aeLShpE element and a facade attribute preset to SHOP, with
    ''' no sort list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeLShpE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeLShpEField As AeLShpEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' SHOP is only the default value. It is sent only when facadeSpecified is set to True.
            Me.facadeField = FacadeType.SHOP
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeLShpE() As AeLShpEType
            Get
                Return Me.aeLShpEField
            End Get
            Set
                Me.aeLShpEField = value
                Me.RaisePropertyChanged("aeLShpE")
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeLShpERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeLShpE As insertAeLShpE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeLShpE As insertAeLShpE)
            MyBase.New
            Me.insertAeLShpE = insertAeLShpE
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF client for the insert operation. Its constructors choose the endpoint the same way as
    ''' the find client's constructors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeLShpEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Global.OnlineForms.FServicesPROD.insertAeLShpEPortType)
        Implements Global.OnlineForms.FServicesPROD.insertAeLShpEPortType
        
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
        ''' The response type declared for this operation is updateAePPhsPredResponse, and the
        ''' convenience method below reads its success member. The call blocks until the reply
        ''' arrives or an exception is raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeLShpEPortType_insertAeLShpE(ByVal request As Global.OnlineForms.FServicesPROD.insertAeLShpERequest) As Global.OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements Global.OnlineForms.FServicesPROD.insertAeLShpEPortType.insertAeLShpE
            Return MyBase.Channel.insertAeLShpE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, sends it through the interface and returns only the success part of
        ''' the reply, so anything else in the response is not visible to callers of this overload.
        ''' </summary>
        Public Function insertAeLShpE(ByVal insertAeLShpE1 As Global.OnlineForms.FServicesPROD.insertAeLShpE) As Global.OnlineForms.FServicesPROD.success
            Dim inValue As Global.OnlineForms.FServicesPROD.insertAeLShpERequest = New Global.OnlineForms.FServicesPROD.insertAeLShpERequest()
            inValue.insertAeLShpE = insertAeLShpE1
            Dim retVal As Global.OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,Global.OnlineForms.FServicesPROD.insertAeLShpEPortType).insertAeLShpE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeLShpEPortType_insertAeLShpEAsync(ByVal request As Global.OnlineForms.FServicesPROD.insertAeLShpERequest) As System.Threading.Tasks.Task(Of Global.OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements Global.OnlineForms.FServicesPROD.insertAeLShpEPortType.insertAeLShpEAsync
            Return MyBase.Channel.insertAeLShpEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the full response object; callers read success from the completed
        ''' result themselves.
        ''' </summary>
        Public Function insertAeLShpEAsync(ByVal insertAeLShpE As Global.OnlineForms.FServicesPROD.insertAeLShpE) As System.Threading.Tasks.Task(Of Global.OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As Global.OnlineForms.FServicesPROD.insertAeLShpERequest = New Global.OnlineForms.FServicesPROD.insertAeLShpERequest()
            inValue.insertAeLShpE = insertAeLShpE
            Return CType(Me,Global.OnlineForms.FServicesPROD.insertAeLShpEPortType).insertAeLShpEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Template request payload. It has no child elements, so the only data it can send is the
    ''' facade attribute, which is preset to WORKMGT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAePReqE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' While facadeSpecified is False, this payload is written as an empty element with no
            ' attributes.
            Me.facadeField = FacadeType.WORKMGT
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
    ''' Unwrapped request message whose only body part is the template payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAePReqERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAePReqE As templateAePReqE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAePReqE As templateAePReqE)
            MyBase.New
            Me.templateAePReqE = templateAePReqE
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response message carrying a single aePReqE element rather than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAePReqEResponse
        
        ''' <summary>
        ''' The returned record. Its element name and namespace come from this attribute and field
        ''' name, so both must match what the service sends.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aePReqE As AePReqEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aePReqE As AePReqEType)
            MyBase.New
            Me.aePReqE = aePReqE
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF client for the template operation; its constructors and channel use follow the same
    ''' pattern as the other two clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePReqEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of Global.OnlineForms.FServicesPROD.templateAePReqEPortType)
        Implements Global.OnlineForms.FServicesPROD.templateAePReqEPortType
        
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
        ''' Message-level implementation that hands the Request straight to the channel and returns
        ''' the deserialized Response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAePReqEPortType_templateAePReqE(ByVal request As Global.OnlineForms.FServicesPROD.templateAePReqERequest) As Global.OnlineForms.FServicesPROD.templateAePReqEResponse Implements Global.OnlineForms.FServicesPROD.templateAePReqEPortType.templateAePReqE
            Return MyBase.Channel.templateAePReqE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, calls through the interface and returns the single aePReqE record,
        ''' which can be Nothing if the reply omits that element.
        ''' </summary>
        Public Function templateAePReqE(ByVal templateAePReqE1 As Global.OnlineForms.FServicesPROD.templateAePReqE) As Global.OnlineForms.FServicesPROD.AePReqEType
            Dim inValue As Global.OnlineForms.FServicesPROD.templateAePReqERequest = New Global.OnlineForms.FServicesPROD.templateAePReqERequest()
            inValue.templateAePReqE = templateAePReqE1
            Dim retVal As Global.OnlineForms.FServicesPROD.templateAePReqEResponse = CType(Me,Global.OnlineForms.FServicesPROD.templateAePReqEPortType).templateAePReqE(inValue)
            Return retVal.aePReqE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAePReqEPortType_templateAePReqEAsync(ByVal request As Global.OnlineForms.FServicesPROD.templateAePReqERequest) As System.Threading.Tasks.Task(Of Global.OnlineForms.FServicesPROD.templateAePReqEResponse) Implements Global.OnlineForms.FServicesPROD.templateAePReqEPortType.templateAePReqEAsync
            Return MyBase.Channel.templateAePReqEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a Task of the whole response wrapper; aePReqE has to be read from the task
        ''' result.
        ''' </summary>
        Public Function templateAePReqEAsync(ByVal templateAePReqE As Global.OnlineForms.FServicesPROD.templateAePReqE) As System.Threading.Tasks.Task(Of Global.OnlineForms.FServicesPROD.templateAePReqEResponse)
            Dim inValue As Global.OnlineForms.FServicesPROD.templateAePReqERequest = New Global.OnlineForms.FServicesPROD.templateAePReqERequest()
            inValue.templateAePReqE = templateAePReqE
            Return CType(Me,Global.OnlineForms.FServicesPROD.templateAePReqEPortType).templateAePReqEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Find-by-document payload for notes. Its shape matches the first query payload, with an
    ''' aeIPoeENotes element at Order 0, a sortOrder list at Order 1 and facade preset to NOTES.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeIPoeENotesByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeIPoeENotesField As AeIPoeENotesType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' NOTES is written only after facadeSpecified is set to True, just as in the other
            ' payloads.
            Me.facadeField = FacadeType.NOTES
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIPoeENotes() As AeIPoeENotesType
            Get
                Return Me.aeIPoeENotesField
            End Get
            Set
                Me.aeIPoeENotesField = value
                Me.RaisePropertyChanged("aeIPoeENotes")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry becomes a sortOrder element inside the list wrapper, which follows the
        ''' aeIPoeENotes element.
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
    ''' Unwrapped request message for the notes query; the body element is named after the field
    ''' below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIPoeENotesByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIPoeENotesByDocument As findAeIPoeENotesByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeIPoeENotesByDocument As findAeIPoeENotesByDocument)
            MyBase.New
            Me.findAeIPoeENotesByDocument = findAeIPoeENotesByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response message; its results arrive as aeIPoeENotes items inside the
    ''' aeIPoeENotesList element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIPoeENotesByDocumentResponse
        
        ''' <summary>
        ''' The item name set here must match the child element names in the reply, or those entries
        ''' are not read into the array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeENotes", IsNullable:=false)>  _
        Public aeIPoeENotesList() As AeIPoeENotesType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeIPoeENotesList() As AeIPoeENotesType)
            MyBase.New
            Me.aeIPoeENotesList = aeIPoeENotesList
        End Sub
    End Class
    
End Namespace
