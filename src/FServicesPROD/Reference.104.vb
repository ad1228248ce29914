' Holds SOAP client types that exchange XML payloads with a remote service. For the
' templateAeCpExtE and findAeCConEByKey operations, a payload class is wrapped in a request
' message, sent by a port-type client over its channel, and the result comes back in a response
' message with one body member. The client's plain method does the wrapping and unwrapping, so
' most callers only build a payload and read the returned type. Every payload setter raises
' PropertyChanged so objects can be data-bound. Each facade attribute is written only when its
' companion Specified flag is true.
Namespace FServicesPROD

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Public Class templateAeCpExtE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts as FacadeType.CP from the constructor. XmlSerializer also runs that constructor
        ''' before reading a message, so a response without the attribute still reads CP.
        ''' </summary>
        Private facadeField As FacadeType

        ''' <summary>
        ''' Left False by default. Under the XmlSerializer "Specified" convention, the facade
        ''' attribute is therefore omitted from outgoing XML until a caller sets facadeSpecified to
        ''' True, even though facade holds CP.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CP
        End Sub

        ''' <summary>
        ''' Serialized as an XML attribute, not a child element. Assigning it does not touch
        ''' facadeSpecified, so a new value is still not sent unless that flag is set as well.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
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
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer reads it to decide
        ''' whether to emit facade, and sets it to True when an incoming message carries the
        ''' attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Raises the event with the given name. If no handler is attached, the event does nothing.
        ''' Setters call this on every assignment, even when the new value equals the old one, so
        ''' listeners may see repeated notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' An unwrapped message contract. The single body member becomes the SOAP body element
    ''' directly, with no extra wrapper named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class templateAeCpExtERequest

        ''' <summary>
        ''' Order 0 places this payload first, and only, in the message body. Nothing forbids a
        ''' Nothing payload here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
        Public templateAeCpExtE As templateAeCpExtE

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Convenience overload that sets the payload in one step. The parameterless constructor
        ''' leaves it Nothing for the channel or caller to fill.
        ''' </summary>
        Public Sub New(ByVal templateAeCpExtE As templateAeCpExtE)
            MyBase.New
            Me.templateAeCpExtE = templateAeCpExtE
        End Sub
    End Class

    ''' <summary>
    ''' Receives the service's reply. Its body member is deserialized straight from the body
    ''' element, in the same unwrapped layout as the request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class templateAeCpExtEResponse

        ''' <summary>
        ''' The result object the synchronous client method returns to its caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
        Public aeCpExtE As AeCpExtEType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aeCpExtE As AeCpExtEType)
            MyBase.New
            Me.aeCpExtE = aeCpExtE
        End Sub
    End Class

    ''' <summary>
    ''' A channel-based client. ClientBase creates and owns the channel, and the explicit interface
    ''' members below forward each request to it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class templateAeCpExtEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.templateAeCpExtEPortType)
        Implements FServicesPROD.templateAeCpExtEPortType

        ''' <summary>
        ''' Takes the binding and address from the application's endpoint configuration. This
        ''' constructor expects exactly one matching endpoint for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named configuration but overrides its address with the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client entirely in code, with no configuration file lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Implements the port-type contract under a different, hidden name. Calls made through the
        ''' interface land here and go straight to the channel, with no extra handling.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function FServicesPROD_templateAeCpExtEPortType_templateAeCpExtE(ByVal request As FServicesPROD.templateAeCpExtERequest) As FServicesPROD.templateAeCpExtEResponse Implements FServicesPROD.templateAeCpExtEPortType.templateAeCpExtE
            Return MyBase.Channel.templateAeCpExtE(request)
        End Function

        ''' <summary>
        ''' Typical entry point. It turns the bare payload into a request message and hands back
        ''' only the unwrapped result.
        ''' </summary>
        Public Function templateAeCpExtE(ByVal templateAeCpExtE1 As FServicesPROD.templateAeCpExtE) As FServicesPROD.AeCpExtEType
            Dim inValue As FServicesPROD.templateAeCpExtERequest = New FServicesPROD.templateAeCpExtERequest()
            inValue.templateAeCpExtE = templateAeCpExtE1
            ' The cast is needed because the interface method is implemented under another name.
            ' Casting routes this call to the forwarding member above, which then calls the
            ' channel.
            Dim retVal As FServicesPROD.templateAeCpExtEResponse = CType(Me, FServicesPROD.templateAeCpExtEPortType).templateAeCpExtE(inValue)
            ' Returns the response's single body member. Faults and communication errors from the
            ' channel surface as exceptions before this line runs.
            Return retVal.aeCpExtE
        End Function

        ''' <summary>
        ''' Asynchronous counterpart of the forwarding member. It returns the channel's task
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function FServicesPROD_templateAeCpExtEPortType_templateAeCpExtEAsync(ByVal request As FServicesPROD.templateAeCpExtERequest) As System.Threading.Tasks.Task(Of FServicesPROD.templateAeCpExtEResponse) Implements FServicesPROD.templateAeCpExtEPortType.templateAeCpExtEAsync
            Return MyBase.Channel.templateAeCpExtEAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous method, this one returns the task of the whole response message.
        ''' The caller must read aeCpExtE from the completed response.
        ''' </summary>
        Public Function templateAeCpExtEAsync(ByVal templateAeCpExtE As FServicesPROD.templateAeCpExtE) As System.Threading.Tasks.Task(Of FServicesPROD.templateAeCpExtEResponse)
            Dim inValue As FServicesPROD.templateAeCpExtERequest = New FServicesPROD.templateAeCpExtERequest()
            inValue.templateAeCpExtE = templateAeCpExtE
            Return CType(Me, FServicesPROD.templateAeCpExtEPortType).templateAeCpExtEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for looking up a record by key. It pairs a key element with the same facade
    ''' attribute and Specified pattern used by the other payloads.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Public Class findAeCConEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Written as the first child element (Order 0). If left Nothing, the key element is simply
        ''' absent from the request.
        ''' </summary>
        Private aeCConEKeyField As AeCConEKeyType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' The default here is CONTRACT rather than CP. It still goes over the wire only once
        ''' facadeSpecified is set to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CONTRACT
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property aeCConEKey() As AeCConEKeyType
            Get
                Return Me.aeCConEKeyField
            End Get
            Set
                Me.aeCConEKeyField = value
                Me.RaisePropertyChanged("aeCConEKey")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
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
        ''' Same convention as above. While this flag is False, the CONTRACT default never reaches
        ''' the service.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
    ''' Named, non-anonymous XML type, so other messages can reuse it as a typed element. The key is
    ''' carried entirely in one attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Public Class AeCConEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the key value. Starts as Nothing.
        ''' </summary>
        Private contractorField As String

        ''' <summary>
        ''' Emitted as a contractor attribute on the key element. XmlSerializer writes no attribute
        ''' while the value is Nothing, so an unset key goes out with no contractor.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property contractor() As String
            Get
                Return Me.contractorField
            End Get
            Set
                Me.contractorField = value
                Me.RaisePropertyChanged("contractor")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped request for the key lookup. Its one body member is the findAeCConEByKey payload,
    ''' placed at Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class findAeCConEByKeyRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
        Public findAeCConEByKey As findAeCConEByKey

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal findAeCConEByKey As findAeCConEByKey)
            MyBase.New
            Me.findAeCConEByKey = findAeCConEByKey
        End Sub
    End Class

    ''' <summary>
    ''' Reply to the key lookup. It carries the found record as its only body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class findAeCConEByKeyResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
        Public aeCConE As AeCConEType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aeCConE As AeCConEType)
            MyBase.New
            Me.aeCConE = aeCConE
        End Sub
    End Class

    ''' <summary>
    ''' Client for the key lookup. It follows the same wrap, forward and unwrap flow as the other
    ''' client, but over its own contract.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Public Class findAeCConEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.findAeCConEByKeyPortType)
        Implements FServicesPROD.findAeCConEByKeyPortType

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
        ''' Hidden implementation of the contract method. It passes the request message to the
        ''' channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function FServicesPROD_findAeCConEByKeyPortType_findAeCConEByKey(ByVal request As FServicesPROD.findAeCConEByKeyRequest) As FServicesPROD.findAeCConEByKeyResponse Implements FServicesPROD.findAeCConEByKeyPortType.findAeCConEByKey
            Return MyBase.Channel.findAeCConEByKey(request)
        End Function

        ''' <summary>
        ''' Example: set aeCConEKey.contractor on a findAeCConEByKey payload and pass it here. The
        ''' method sends it in a findAeCConEByKeyRequest and returns the response's aeCConE.
        ''' </summary>
        Public Function findAeCConEByKey(ByVal findAeCConEByKey1 As FServicesPROD.findAeCConEByKey) As FServicesPROD.AeCConEType
            Dim inValue As FServicesPROD.findAeCConEByKeyRequest = New FServicesPROD.findAeCConEByKeyRequest()
            inValue.findAeCConEByKey = findAeCConEByKey1
            ' The interface cast sends the call through the forwarding member, because the public
            ' name differs from the contract's method name.
            Dim retVal As FServicesPROD.findAeCConEByKeyResponse = CType(Me, FServicesPROD.findAeCConEByKeyPortType).findAeCConEByKey(inValue)
            Return retVal.aeCConE
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function FServicesPROD_findAeCConEByKeyPortType_findAeCConEByKeyAsync(ByVal request As FServicesPROD.findAeCConEByKeyRequest) As System.Threading.Tasks.Task(Of FServicesPROD.findAeCConEByKeyResponse) Implements FServicesPROD.findAeCConEByKeyPortType.findAeCConEByKeyAsync
            Return MyBase.Channel.findAeCConEByKeyAsync(request)
        End Function

        ''' <summary>
        ''' Returns the full response task, not the unwrapped record. Callers read aeCConE after
        ''' awaiting.
        ''' </summary>
        Public Function findAeCConEByKeyAsync(ByVal findAeCConEByKey As FServicesPROD.findAeCConEByKey) As System.Threading.Tasks.Task(Of FServicesPROD.findAeCConEByKeyResponse)
            Dim inValue As FServicesPROD.findAeCConEByKeyRequest = New FServicesPROD.findAeCConEByKeyRequest()
            inValue.findAeCConEByKey = findAeCConEByKey
            Return CType(Me, FServicesPROD.findAeCConEByKeyPortType).findAeCConEByKeyAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Query payload for finding project components. It holds a component template, an optional
    ''' list of sort entries and the facade attribute, which defaults to CP.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Public Class findAeCpPrjCompByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Sent first (Order 0), as the component element of the query.
        ''' </summary>
        Private aeCpPrjCompField As AeCpPrjCompType

        ''' <summary>
        ''' Can be Nothing or empty. XmlSerializer writes no list element when the array is Nothing.
        ''' </summary>
        Private listField() As SortObjectType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CP
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property aeCpPrjComp() As AeCpPrjCompType
            Get
                Return Me.aeCpPrjCompField
            End Get
            Set
                Me.aeCpPrjCompField = value
                Me.RaisePropertyChanged("aeCpPrjComp")
            End Set
        End Property

        ''' <summary>
        ''' Serialized after aeCpPrjComp as a list element. Each array entry becomes one child
        ''' element named sortOrder, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1), _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=False)> _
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
        ''' Attribute form, as in the other payloads. The CP default set in the constructor is sent
        ''' only when facadeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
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
        ''' XmlIgnore keeps this flag out of the XML. It decides whether facade is written at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
    ''' Named XML type made of two ordered child elements. The type is shared wherever a project
    ''' component appears, including inside the query payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Public Class AeCpPrjCompType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private attributesField As AeCpPrjCompTypeAttributes

        Private detailsField As AeCpPrjCompTypeDetails

        ''' <summary>
        ''' Written first (Order 0), before details. XmlSerializer follows these Order values when
        ''' writing elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property attributes() As AeCpPrjCompTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Written second (Order 1). Either element may be Nothing, in which case it is left out of
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property details() As AeCpPrjCompTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by both setters, so a binding sees attributes and details changes under their own
        ''' property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
