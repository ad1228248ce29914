' Wraps a set of remote SOAP operations for WCF callers, each built from three pieces: a client
' class on ClientBase, a request class that carries one body element, and XML-serializable payload
' classes that raise PropertyChanged on every set. A call starts with a payload object. The
' client's convenience method places it in its request wrapper and passes the wrapper to the
' explicit interface method, which hands it to the channel. The reply comes back as a response
' wrapper, and synchronous calls unwrap its single field. Payload classes preset their facade
' attribute in the constructor, but the serializer writes it only when the matching
' facadeSpecified flag is True.
Namespace FServicesPROD

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class findAeAAssetEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeAAssetEByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAeAAssetEByKeyPortType

        ''' <summary>
        ''' Uses the single client endpoint in the application configuration whose contract is
        ''' findAeAAssetEByKeyPortType; ClientBase throws if it finds none, or more than one, for
        ''' that contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the configured endpoint by its name attribute, so the string must match a name
        ''' in the client configuration exactly.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding and behaviors from the named configuration but sends to remoteAddress
        ''' instead of the configured address; the string must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress, which can also carry identity
        ''' and headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the endpoint wholly in code without reading configuration, so settings such as
        ''' timeouts and message size limits must already be set on the binding passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit implementation of the contract method: it sends the already wrapped request to
        ''' the channel and returns the full response message without unwrapping it. ClientBase
        ''' creates and opens that channel on first use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeAAssetEByKeyPortType_findAeAAssetEByKey(ByVal request As OnlineForms.FServicesPROD.findAeAAssetEByKeyRequest) As OnlineForms.FServicesPROD.templateAeAAssetEResponse Implements OnlineForms.FServicesPROD.findAeAAssetEByKeyPortType.findAeAAssetEByKey
            Return MyBase.Channel.findAeAAssetEByKey(request)
        End Function

        ''' <summary>
        ''' Synchronous convenience call that wraps the payload, sends it through the interface and
        ''' returns only the aeAAssetE element. It blocks until a reply or the binding's timeout,
        ''' and service faults surface here as exceptions.
        ''' </summary>
        Public Function findAeAAssetEByKey(ByVal findAeAAssetEByKey1 As OnlineForms.FServicesPROD.findAeAAssetEByKey) As OnlineForms.FServicesPROD.AeAAssetEType
            Dim inValue As OnlineForms.FServicesPROD.findAeAAssetEByKeyRequest = New OnlineForms.FServicesPROD.findAeAAssetEByKeyRequest()
            inValue.findAeAAssetEByKey = findAeAAssetEByKey1
            ' The cast to the interface is how this reaches the explicit implementation above,
            ' because that method is exposed on the class under a different name.
            Dim retVal As OnlineForms.FServicesPROD.templateAeAAssetEResponse = CType(Me,OnlineForms.FServicesPROD.findAeAAssetEByKeyPortType).findAeAAssetEByKey(inValue)
            ' If the reply carries no aeAAssetE element, this returns Nothing, and the caller gets
            ' no other sign of an empty result.
            Return retVal.aeAAssetE
        End Function

        ''' <summary>
        ''' Task-based counterpart of the explicit method; the channel produces the Task, so faults
        ''' show up when it is awaited rather than on this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeAAssetEByKeyPortType_findAeAAssetEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeAAssetEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeAAssetEResponse) Implements OnlineForms.FServicesPROD.findAeAAssetEByKeyPortType.findAeAAssetEByKeyAsync
            Return MyBase.Channel.findAeAAssetEByKeyAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response, so callers read
        ''' aeAAssetE from the awaited result themselves.
        ''' </summary>
        Public Function findAeAAssetEByKeyAsync(ByVal findAeAAssetEByKey As OnlineForms.FServicesPROD.findAeAAssetEByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeAAssetEResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeAAssetEByKeyRequest = New OnlineForms.FServicesPROD.findAeAAssetEByKeyRequest()
            inValue.findAeAAssetEByKey = findAeAAssetEByKey
            Return CType(Me,OnlineForms.FServicesPROD.findAeAAssetEByKeyPortType).findAeAAssetEByKeyAsync(inValue)
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findAePWkaEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Key of the record to fetch, written as the first child element (Order 0). It stays
        ''' Nothing until set, and while it is Nothing the serializer writes no element for it.
        ''' </summary>
        Private aePWkaEKeyField As AePWkaEKeyType

        ''' <summary>
        ''' Serialized as an XML attribute on the payload element, not as a child element.
        ''' </summary>
        Private facadeField As FacadeType

        ''' <summary>
        ''' Companion flag under the XmlSerializer Specified pattern: the facade attribute is
        ''' written only while this is True, and on reading it becomes True when the attribute was
        ''' present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' Presets facade to WORKMGT, but facadeFieldSpecified stays False, so this value is
            ' not sent unless a caller also sets facadeSpecified to True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePWkaEKey() As AePWkaEKeyType
            Get
                Return Me.aePWkaEKeyField
            End Get
            Set
                Me.aePWkaEKeyField = value
                ' Raised on every assignment, even when the new value equals the old one, so bound
                ' listeners can get redundant notifications.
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
        ''' XmlIgnore keeps the flag itself out of the XML; it only controls whether facade is
        ''' emitted.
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
        ''' VB exposes the delegate behind this event as PropertyChangedEvent, which
        ''' RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot cause a NullReferenceException.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, so the notification is skipped.
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class findAePWkaEByKeyRequest

        ''' <summary>
        ''' Because the message contract sets IsWrapped false, this member becomes the SOAP body
        ''' element directly, with no operation wrapper around it. Its namespace and element name
        ''' must therefore match what the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePWkaEByKey As findAePWkaEByKey

        ''' <summary>
        ''' Leaves findAePWkaEByKey as Nothing; the client's convenience methods use this form and
        ''' assign the field afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Builds the request in one step for callers that use the explicit interface method
        ''' directly.
        ''' </summary>
        Public Sub New(ByVal findAePWkaEByKey As findAePWkaEByKey)
            MyBase.New
            Me.findAePWkaEByKey = findAePWkaEByKey
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class findAePWkaEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAePWkaEByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAePWkaEByKeyPortType

        ''' <summary>
        ''' Reads the single configured endpoint whose contract is findAePWkaEByKeyPortType; the
        ''' other overloads follow the same choices as the first client class.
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
        ''' Hands the wrapped request to the channel and returns the full templateAePWkaEResponse
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAePWkaEByKeyPortType_findAePWkaEByKey(ByVal request As OnlineForms.FServicesPROD.findAePWkaEByKeyRequest) As OnlineForms.FServicesPROD.templateAePWkaEResponse Implements OnlineForms.FServicesPROD.findAePWkaEByKeyPortType.findAePWkaEByKey
            Return MyBase.Channel.findAePWkaEByKey(request)
        End Function

        ''' <summary>
        ''' Wraps the payload in a new request, routes it through the interface cast, and returns
        ''' only aePWkaE, which is Nothing when the reply lacks that element.
        ''' </summary>
        Public Function findAePWkaEByKey(ByVal findAePWkaEByKey1 As OnlineForms.FServicesPROD.findAePWkaEByKey) As OnlineForms.FServicesPROD.AePWkaEType
            Dim inValue As OnlineForms.FServicesPROD.findAePWkaEByKeyRequest = New OnlineForms.FServicesPROD.findAePWkaEByKeyRequest()
            inValue.findAePWkaEByKey = findAePWkaEByKey1
            Dim retVal As OnlineForms.FServicesPROD.templateAePWkaEResponse = CType(Me,OnlineForms.FServicesPROD.findAePWkaEByKeyPortType).findAePWkaEByKey(inValue)
            Return retVal.aePWkaE
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAePWkaEByKeyPortType_findAePWkaEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAePWkaEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAePWkaEResponse) Implements OnlineForms.FServicesPROD.findAePWkaEByKeyPortType.findAePWkaEByKeyAsync
            Return MyBase.Channel.findAePWkaEByKeyAsync(request)
        End Function

        ''' <summary>
        ''' Returns the whole response Task, so callers read aePWkaE from the awaited result.
        ''' </summary>
        Public Function findAePWkaEByKeyAsync(ByVal findAePWkaEByKey As OnlineForms.FServicesPROD.findAePWkaEByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAePWkaEResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAePWkaEByKeyRequest = New OnlineForms.FServicesPROD.findAePWkaEByKeyRequest()
            inValue.findAePWkaEByKey = findAePWkaEByKey
            Return CType(Me,OnlineForms.FServicesPROD.findAePWkaEByKeyPortType).findAePWkaEByKeyAsync(inValue)
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class templateAeSCtrE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The facade attribute is the only thing this payload serializes; it has no child
        ''' elements, so the body element carries nothing else.
        ''' </summary>
        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' Presets CONTRACT; as with the other payloads, the attribute is sent only after
            ' facadeSpecified is set to True.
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
        ''' Not serialized itself; it decides whether facade appears in the outgoing XML.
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
        ''' Same delegate-copy pattern as the other payloads: copy to a local, check for Nothing,
        ''' then invoke with this property's name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class templateAeSCtrERequest

        ''' <summary>
        ''' Placed directly as the SOAP body element because the contract is unwrapped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeSCtrE As templateAeSCtrE

        ''' <summary>
        ''' Leaves templateAeSCtrE as Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal templateAeSCtrE As templateAeSCtrE)
            MyBase.New
            Me.templateAeSCtrE = templateAeSCtrE
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class templateAeSCtrEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeSCtrEPortType)
        Implements OnlineForms.FServicesPROD.templateAeSCtrEPortType

        ''' <summary>
        ''' Reads the single configured endpoint whose contract is templateAeSCtrEPortType.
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
        ''' The reply type for this operation is findAeSCtrEByKeyResponse; this method returns that
        ''' message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeSCtrEPortType_templateAeSCtrE(ByVal request As OnlineForms.FServicesPROD.templateAeSCtrERequest) As OnlineForms.FServicesPROD.findAeSCtrEByKeyResponse Implements OnlineForms.FServicesPROD.templateAeSCtrEPortType.templateAeSCtrE
            Return MyBase.Channel.templateAeSCtrE(request)
        End Function

        ''' <summary>
        ''' Wraps the payload, sends it through the interface, and unwraps aeSCtrE from the
        ''' findAeSCtrEByKeyResponse reply.
        ''' </summary>
        Public Function templateAeSCtrE(ByVal templateAeSCtrE1 As OnlineForms.FServicesPROD.templateAeSCtrE) As OnlineForms.FServicesPROD.AeSCtrEType
            Dim inValue As OnlineForms.FServicesPROD.templateAeSCtrERequest = New OnlineForms.FServicesPROD.templateAeSCtrERequest()
            inValue.templateAeSCtrE = templateAeSCtrE1
            Dim retVal As OnlineForms.FServicesPROD.findAeSCtrEByKeyResponse = CType(Me,OnlineForms.FServicesPROD.templateAeSCtrEPortType).templateAeSCtrE(inValue)
            ' Nothing when the reply carries no aeSCtrE element.
            Return retVal.aeSCtrE
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeSCtrEPortType_templateAeSCtrEAsync(ByVal request As OnlineForms.FServicesPROD.templateAeSCtrERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSCtrEByKeyResponse) Implements OnlineForms.FServicesPROD.templateAeSCtrEPortType.templateAeSCtrEAsync
            Return MyBase.Channel.templateAeSCtrEAsync(request)
        End Function

        ''' <summary>
        ''' Returns the full findAeSCtrEByKeyResponse Task without unwrapping.
        ''' </summary>
        Public Function templateAeSCtrEAsync(ByVal templateAeSCtrE As OnlineForms.FServicesPROD.templateAeSCtrE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSCtrEByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeSCtrERequest = New OnlineForms.FServicesPROD.templateAeSCtrERequest()
            inValue.templateAeSCtrE = templateAeSCtrE
            Return CType(Me,OnlineForms.FServicesPROD.templateAeSCtrEPortType).templateAeSCtrEAsync(inValue)
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findAeSCtrEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' An AeSCtrEType record sent as the first child element (Order 0), ahead of the sort list.
        ''' </summary>
        Private aeSCtrEField As AeSCtrEType

        ''' <summary>
        ''' Sort instructions, serialized as one list element with a sortOrder child per array
        ''' entry; for example, a two-entry array gives a list element with two sortOrder children.
        ''' </summary>
        Private listField() As SortObjectType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' Presets CONTRACT, which is sent only once facadeSpecified is True.
            Me.facadeField = FacadeType.CONTRACT
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSCtrE() As AeSCtrEType
            Get
                Return Me.aeSCtrEField
            End Get
            Set
                Me.aeSCtrEField = value
                Me.RaisePropertyChanged("aeSCtrE")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places the list after aeSCtrE. When the whole array is Nothing, no list element
        ''' is written.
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
        ''' Attribute on the payload element, controlled by facadeSpecified like in the other
        ''' payloads.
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
        ''' Invoked by every setter, with the literal name of the property that changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class findAeSCtrEByDocumentRequest

        ''' <summary>
        ''' Placed directly as the SOAP body element because the contract is unwrapped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSCtrEByDocument As findAeSCtrEByDocument

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal findAeSCtrEByDocument As findAeSCtrEByDocument)
            MyBase.New
            Me.findAeSCtrEByDocument = findAeSCtrEByDocument
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class findAeSCtrEByDocumentResponse

        ''' <summary>
        ''' Carries the results as one body element whose children are each named aeSCtrE; the order
        ''' of entries is the order they were read from the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrE", IsNullable:=false)>  _
        Public aeSCtrEList() As AeSCtrEType

        ''' <summary>
        ''' Leaves aeSCtrEList as Nothing until the deserializer or a caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given array reference as it is.
        ''' </summary>
        Public Sub New(ByVal aeSCtrEList() As AeSCtrEType)
            MyBase.New
            Me.aeSCtrEList = aeSCtrEList
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class findAeSCtrEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSCtrEByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeSCtrEByDocumentPortType

        ''' <summary>
        ''' Reads the single configured endpoint whose contract is findAeSCtrEByDocumentPortType.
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
        ''' Returns the full response message, with its array still inside.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSCtrEByDocumentPortType_findAeSCtrEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeSCtrEByDocumentRequest) As OnlineForms.FServicesPROD.findAeSCtrEByDocumentResponse Implements OnlineForms.FServicesPROD.findAeSCtrEByDocumentPortType.findAeSCtrEByDocument
            Return MyBase.Channel.findAeSCtrEByDocument(request)
        End Function

        ''' <summary>
        ''' Synchronous search that returns the aeSCtrEList array from the reply.
        ''' </summary>
        Public Function findAeSCtrEByDocument(ByVal findAeSCtrEByDocument1 As OnlineForms.FServicesPROD.findAeSCtrEByDocument) As OnlineForms.FServicesPROD.AeSCtrEType()
            Dim inValue As OnlineForms.FServicesPROD.findAeSCtrEByDocumentRequest = New OnlineForms.FServicesPROD.findAeSCtrEByDocumentRequest()
            inValue.findAeSCtrEByDocument = findAeSCtrEByDocument1
            Dim retVal As OnlineForms.FServicesPROD.findAeSCtrEByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeSCtrEByDocumentPortType).findAeSCtrEByDocument(inValue)
            ' Returned as it is, so callers should allow for Nothing as well as an empty array
            ' before iterating.
            Return retVal.aeSCtrEList
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSCtrEByDocumentPortType_findAeSCtrEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeSCtrEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSCtrEByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeSCtrEByDocumentPortType.findAeSCtrEByDocumentAsync
            Return MyBase.Channel.findAeSCtrEByDocumentAsync(request)
        End Function

        ''' <summary>
        ''' Returns the whole response Task; callers take aeSCtrEList from the awaited result.
        ''' </summary>
        Public Function findAeSCtrEByDocumentAsync(ByVal findAeSCtrEByDocument As OnlineForms.FServicesPROD.findAeSCtrEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSCtrEByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeSCtrEByDocumentRequest = New OnlineForms.FServicesPROD.findAeSCtrEByDocumentRequest()
            inValue.findAeSCtrEByDocument = findAeSCtrEByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeSCtrEByDocumentPortType).findAeSCtrEByDocumentAsync(inValue)
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class updateAeMoE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Record to send as the first child element (Order 0); while it is Nothing the serializer
        ''' writes no element for it.
        ''' </summary>
        Private aeMoEField As AeMoEType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' Presets SPACEMGT; the attribute is emitted only after facadeSpecified is set to
            ' True.
            Me.facadeField = FacadeType.SPACEMGT
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeMoE() As AeMoEType
            Get
                Return Me.aeMoEField
            End Get
            Set
                Me.aeMoEField = value
                ' Notifies on every assignment, including when the same reference is assigned
                ' again.
                Me.RaisePropertyChanged("aeMoE")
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
        ''' Not serialized; it only decides whether the facade attribute is written.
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
        ''' Same delegate-copy pattern as the other payloads, so a handler removed concurrently
        ''' cannot trigger a NullReferenceException.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
