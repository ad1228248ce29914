' Declares SOAP client proxies and XML-serialized message types for three lookups: one returning
' an AeAAssetE record by key, one returning a list of AeCApiConD records for a document, and one
' returning an AePWkaE record by key. Each client follows one path: a payload object is wrapped in
' a request message, sent through the WCF channel, and the response is unwrapped. Payload classes
' carry a facade attribute whose constructor default differs per type, and a companion Specified
' flag decides whether it is written at all. Every settable property raises PropertyChanged, so
' bound UI sees each assignment.
Namespace QUADALIN
    
    ''' <summary>
    ''' Client for the AeAAssetE by-key lookup. It inherits ClientBase, which creates and caches the
    ''' channel on first use of Channel, so a single instance can make repeated calls until closed
    ''' or faulted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeAAssetEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeAAssetEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeAAssetEByKeyPortType
        
        ''' <summary>
        ''' Uses the default endpoint from configuration, which works only when exactly one endpoint
        ''' for this contract is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration; its binding and address are both
        ''' used.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named endpoint, but the string replaces its
        ''' configured address and must be a valid absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely, so the caller supplies the full binding and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation that the convenience overloads below route through; it
        ''' is hidden from default IntelliSense lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeAAssetEByKeyPortType_findAeAAssetEByKey(ByVal request As OnlineForms.QUADALIN.findAeAAssetEByKeyRequest) As OnlineForms.QUADALIN.templateAeAAssetEResponse Implements OnlineForms.QUADALIN.findAeAAssetEByKeyPortType.findAeAAssetEByKey
            ' Sends the message as-is; communication and SOAP fault exceptions from the channel
            ' reach the caller uncaught.
            Return MyBase.Channel.findAeAAssetEByKey(request)
        End Function
        
        ''' <summary>
        ''' Convenience form that hides the message envelope: the caller passes only the payload and
        ''' gets back only the record.
        ''' </summary>
        Public Function findAeAAssetEByKey(ByVal findAeAAssetEByKey1 As OnlineForms.QUADALIN.findAeAAssetEByKey) As OnlineForms.QUADALIN.AeAAssetEType
            Dim inValue As OnlineForms.QUADALIN.findAeAAssetEByKeyRequest = New OnlineForms.QUADALIN.findAeAAssetEByKeyRequest()
            inValue.findAeAAssetEByKey = findAeAAssetEByKey1
            ' Casting Me to the contract interface dispatches to the explicit implementation
            ' above, so both entry points share one send path.
            Dim retVal As OnlineForms.QUADALIN.templateAeAAssetEResponse = CType(Me,OnlineForms.QUADALIN.findAeAAssetEByKeyPortType).findAeAAssetEByKey(inValue)
            ' Only the record is returned; any other content of the response wrapper is dropped
            ' here.
            Return retVal.aeAAssetE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeAAssetEByKeyPortType_findAeAAssetEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeAAssetEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeAAssetEResponse) Implements OnlineForms.QUADALIN.findAeAAssetEByKeyPortType.findAeAAssetEByKeyAsync
            Return MyBase.Channel.findAeAAssetEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response task, so the caller must
        ''' read aeAAssetE from the result after awaiting.
        ''' </summary>
        Public Function findAeAAssetEByKeyAsync(ByVal findAeAAssetEByKey As OnlineForms.QUADALIN.findAeAAssetEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeAAssetEResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeAAssetEByKeyRequest = New OnlineForms.QUADALIN.findAeAAssetEByKeyRequest()
            inValue.findAeAAssetEByKey = findAeAAssetEByKey
            Return CType(Me,OnlineForms.QUADALIN.findAeAAssetEByKeyPortType).findAeAAssetEByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Request payload for the AeCApiConD lookup by document. AnonymousType means it has no named
    ''' schema type and is described only by its element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCApiConDByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Sample record whose filled-in values describe what to look up; it is written first in
        ''' the payload.
        ''' </summary>
        Private aeCApiConDField As AeCApiConDType
        
        ''' <summary>
        ''' Optional sort specification; null omits the list element entirely.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified; while False the serializer leaves the facade attribute out of the
        ''' XML.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults the facade to PURCHASING, but because facadeSpecified starts False this
            ' default is not sent unless the caller also sets that flag.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' Order values fix element sequence in the XML; once one element uses Order, XmlSerializer
        ''' requires Order on every element of the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiConD() As AeCApiConDType
            Get
                Return Me.aeCApiConDField
            End Get
            Set
                Me.aeCApiConDField = value
                ' Raised on every assignment, even when the new value equals the old one, since no
                ' comparison is made.
                Me.RaisePropertyChanged("aeCApiConD")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list element containing one sortOrder child per array item, for example
        ''' two items give list with two sortOrder children.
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
        ''' Written as an XML attribute, not an element, and only when facadeSpecified is True.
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
        ''' Excluded from the XML itself; the serializer reads it to decide whether to emit facade
        ''' and sets it True when it reads that attribute. Setting facade alone does not change this
        ''' flag.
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
        ''' RaiseEvent with no subscribed handlers does nothing, so setters are usable on instances
        ''' nobody listens to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can raise notifications for properties they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the document lookup request. IsWrapped False makes the payload element
    ''' itself the SOAP body, with no extra operation-named wrapper around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCApiConDByDocumentRequest
        
        ''' <summary>
        ''' Body member in the service namespace; a null value sends an empty body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCApiConDByDocument As OnlineForms.QUADALIN.findAeCApiConDByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that sets the single body member in one step.
        ''' </summary>
        Public Sub New(ByVal findAeCApiConDByDocument As OnlineForms.QUADALIN.findAeCApiConDByDocument)
            MyBase.New
            Me.findAeCApiConDByDocument = findAeCApiConDByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the document lookup response; unwrapped like the request, so the array
    ''' element is the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCApiConDByDocumentResponse
        
        ''' <summary>
        ''' Each array entry is read from an aeCApiConD child element; if the list element is absent
        ''' the field stays Nothing rather than an empty array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConD", IsNullable:=false)>  _
        Public aeCApiConDList() As OnlineForms.QUADALIN.AeCApiConDType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets the response be built directly from an array.
        ''' </summary>
        Public Sub New(ByVal aeCApiConDList() As OnlineForms.QUADALIN.AeCApiConDType)
            MyBase.New
            Me.aeCApiConDList = aeCApiConDList
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for the AeCApiConD lookup by document; constructors and channel handling match the
    ''' asset client above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCApiConDByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType
        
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
        ''' Explicit contract implementation that sends the full request message over the cached
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeCApiConDByDocumentPortType_findAeCApiConDByDocument(ByVal request As OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest) As OnlineForms.QUADALIN.findAeCApiConDByDocumentResponse Implements OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType.findAeCApiConDByDocument
            Return MyBase.Channel.findAeCApiConDByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the document query payload, sends it, and returns only the array of matching
        ''' records.
        ''' </summary>
        Public Function findAeCApiConDByDocument(ByVal findAeCApiConDByDocument1 As OnlineForms.QUADALIN.findAeCApiConDByDocument) As OnlineForms.QUADALIN.AeCApiConDType()
            Dim inValue As OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest = New OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest()
            inValue.findAeCApiConDByDocument = findAeCApiConDByDocument1
            Dim retVal As OnlineForms.QUADALIN.findAeCApiConDByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType).findAeCApiConDByDocument(inValue)
            ' Callers should handle Nothing as well as an empty array, because an absent list
            ' element deserializes to Nothing.
            Return retVal.aeCApiConDList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeCApiConDByDocumentPortType_findAeCApiConDByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConDByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType.findAeCApiConDByDocumentAsync
            Return MyBase.Channel.findAeCApiConDByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task; callers read aeCApiConDList after awaiting it.
        ''' </summary>
        Public Function findAeCApiConDByDocumentAsync(ByVal findAeCApiConDByDocument As OnlineForms.QUADALIN.findAeCApiConDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConDByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest = New OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest()
            inValue.findAeCApiConDByDocument = findAeCApiConDByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType).findAeCApiConDByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Request payload for the AePWkaE lookup by key; unlike the document query it has no sort
    ''' list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAePWkaEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key of the record to fetch, written as the only element of the payload.
        ''' </summary>
        Private aePWkaEKeyField As AePWkaEKeyType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults the facade to WORKMGT; as with the other payloads it is sent only once
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePWkaEKey() As AePWkaEKeyType
            Get
                Return Me.aePWkaEKeyField
            End Get
            Set
                Me.aePWkaEKeyField = value
                Me.RaisePropertyChanged("aePWkaEKey")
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
        ''' Controls whether facade appears in the XML; the serializer sets it True on reading the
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
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract whose body is the AePWkaE by-key payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePWkaEByKeyRequest
        
        ''' <summary>
        ''' Single body member; its element name and namespace must match the service contract for
        ''' the service to recognise the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePWkaEByKey As OnlineForms.QUADALIN.findAePWkaEByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAePWkaEByKey As OnlineForms.QUADALIN.findAePWkaEByKey)
            MyBase.New
            Me.findAePWkaEByKey = findAePWkaEByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for the AePWkaE lookup by key; same constructor choices and channel reuse as the
    ''' other clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAePWkaEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePWkaEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAePWkaEByKeyPortType
        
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
        ''' Explicit contract implementation reached through the interface cast in the convenience
        ''' methods below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAePWkaEByKeyPortType_findAePWkaEByKey(ByVal request As OnlineForms.QUADALIN.findAePWkaEByKeyRequest) As OnlineForms.QUADALIN.templateAePWkaEResponse Implements OnlineForms.QUADALIN.findAePWkaEByKeyPortType.findAePWkaEByKey
            Return MyBase.Channel.findAePWkaEByKey(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from the payload, sends it synchronously and returns only the aePWkaE
        ''' record from the response.
        ''' </summary>
        Public Function findAePWkaEByKey(ByVal findAePWkaEByKey1 As OnlineForms.QUADALIN.findAePWkaEByKey) As OnlineForms.QUADALIN.AePWkaEType
            Dim inValue As OnlineForms.QUADALIN.findAePWkaEByKeyRequest = New OnlineForms.QUADALIN.findAePWkaEByKeyRequest()
            inValue.findAePWkaEByKey = findAePWkaEByKey1
            Dim retVal As OnlineForms.QUADALIN.templateAePWkaEResponse = CType(Me,OnlineForms.QUADALIN.findAePWkaEByKeyPortType).findAePWkaEByKey(inValue)
            Return retVal.aePWkaE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAePWkaEByKeyPortType_findAePWkaEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAePWkaEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAePWkaEResponse) Implements OnlineForms.QUADALIN.findAePWkaEByKeyPortType.findAePWkaEByKeyAsync
            Return MyBase.Channel.findAePWkaEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous form that returns the whole response task instead of the unwrapped record.
        ''' </summary>
        Public Function findAePWkaEByKeyAsync(ByVal findAePWkaEByKey As OnlineForms.QUADALIN.findAePWkaEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAePWkaEResponse)
            Dim inValue As OnlineForms.QUADALIN.findAePWkaEByKeyRequest = New OnlineForms.QUADALIN.findAePWkaEByKeyRequest()
            inValue.findAePWkaEByKey = findAePWkaEByKey
            Return CType(Me,OnlineForms.QUADALIN.findAePWkaEByKeyPortType).findAePWkaEByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Anonymous payload carrying only the facade attribute; with facadeSpecified False it
    ''' serializes as an element with no attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeSCtrE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults the facade to CONTRACT, which is emitted only after facadeSpecified is set.
            Me.facadeField = FacadeType.CONTRACT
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
        ''' Decides whether the facade attribute is written; it is not set by assigning facade.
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
    ''' Named schema type, unlike the anonymous payloads above, and without a facade attribute or
    ''' constructor default.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class AeSCtrEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both fields start as Nothing, and a Nothing value is left out of the XML.
        ''' </summary>
        Private attributesField As AeSCtrETypeAttributes
        
        Private detailsField As AeSCtrETypeDetails
        
        ''' <summary>
        ''' Written before details, as Order 0 and 1 fix their sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSCtrETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSCtrETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Notification event for the attributes and details setters, raised on every assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
