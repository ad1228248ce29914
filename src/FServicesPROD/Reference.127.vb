' Defines WCF client proxies and XML-serializable payload types for four remote operations: a
' lookup by document, an insert, an update and an approval of external charges. A caller fills a
' payload object, such as insertAePReqE with its nested record, and passes it to a convenience
' method on the matching PortTypeClient. That method wraps the payload in a Request message
' contract and casts Me to the port-type interface to reach the interface implementation, which
' forwards the message to ClientBase.Channel. The synchronous wrappers unwrap one member of the
' reply, while the Async wrappers return the whole response task. The insert, update and approve
' operations all reply with updateAePPhsPredResponse, and their synchronous wrappers read only its
' success member.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Proxy for the lookup operation, with two layers: the interface methods take and return full
    ''' message contracts, and the public convenience methods take the bare payload and do the
    ''' wrapping and unwrapping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSBldCUdfByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentPortType
        
        ''' <summary>
        ''' Uses the endpoint configured for this contract in the application configuration, so
        ''' exactly one matching endpoint entry must exist for construction to succeed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element when the configuration holds several entries for this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviours of the named endpoint but sends to the given address
        ''' string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address is supplied as an EndpointAddress, which
        ''' can also carry an identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses the configuration file entirely, so the caller must supply a complete binding
        ''' and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that hands the message straight to the channel, which
        ''' ClientBase creates and opens on first use. It is marked Advanced so editors hide it by
        ''' default.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSBldCUdfByDocumentPortType_findAeSBldCUdfByDocument(ByVal request As OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentRequest) As OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentResponse Implements OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentPortType.findAeSBldCUdfByDocument
            Return MyBase.Channel.findAeSBldCUdfByDocument(request)
        End Function
        
        ''' <summary>
        ''' The parameter carries a 1 suffix because in Visual Basic a parameter may not share the
        ''' name of its enclosing function, which also names the return variable.
        ''' </summary>
        Public Function findAeSBldCUdfByDocument(ByVal findAeSBldCUdfByDocument1 As OnlineForms.FServicesPROD.findAeSBldCUdfByDocument) As OnlineForms.FServicesPROD.AeSBldCUdfType()
            ' A fresh request object is built on every call, so a message contract is never shared
            ' between concurrent calls.
            Dim inValue As OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentRequest = New OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentRequest()
            inValue.findAeSBldCUdfByDocument = findAeSBldCUdfByDocument1
            ' The cast to the interface is needed because the implementing method has a different
            ' public name, and the cast is the only route from this overload to the channel call.
            Dim retVal As OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentPortType).findAeSBldCUdfByDocument(inValue)
            ' Only the returned list is passed back; any other content of the response is dropped
            ' at this point.
            Return retVal.aeSBldCUdfList
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the channel call, resolving to the whole response rather than
        ''' an unwrapped value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSBldCUdfByDocumentPortType_findAeSBldCUdfByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentPortType.findAeSBldCUdfByDocumentAsync
            Return MyBase.Channel.findAeSBldCUdfByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this one does not unwrap, so the caller reads
        ''' aeSBldCUdfList from the response once the task completes.
        ''' </summary>
        Public Function findAeSBldCUdfByDocumentAsync(ByVal findAeSBldCUdfByDocument As OnlineForms.FServicesPROD.findAeSBldCUdfByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentRequest = New OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentRequest()
            inValue.findAeSBldCUdfByDocument = findAeSBldCUdfByDocument
            ' Returns the channel's task directly, without awaiting, so any faults surface when
            ' the caller awaits it.
            Return CType(Me,OnlineForms.FServicesPROD.findAeSBldCUdfByDocumentPortType).findAeSBldCUdfByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload of the insert request. It is serialized as an anonymous XML type, so it appears only
    ''' as the body element and not as a named schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAePReqE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Child element holding the record to insert, written as the first element because of
        ''' Order 0.
        ''' </summary>
        Private aePReqEField As AePReqEType
        
        ''' <summary>
        ''' Written as an XML attribute, and only when facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Flag read by XmlSerializer through its Specified naming convention: while False, the
        ''' facade attribute is omitted from the output even though the field holds a value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The constructor presets facade to WORKMGT, but because facadeSpecified starts as False
        ''' that default is not sent unless a caller also sets facadeSpecified to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqE() As AePReqEType
            Get
                Return Me.aePReqEField
            End Get
            Set
                Me.aePReqEField = value
                ' The event fires on every assignment, including one that stores the same value
                ' again.
                Me.RaisePropertyChanged("aePReqE")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' XmlIgnore keeps the flag itself out of the XML while the serializer still consults it
        ''' for the facade attribute. On deserialization the serializer sets it to True when the
        ''' attribute is present.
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
        ''' Visual Basic stores the subscriber list of this event in the hidden field
        ''' PropertyChangedEvent, which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters of this class. It passes the literal property name, so renaming a
        ''' property requires renaming its string as well.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local means that a handler removed on another thread
            ' between the check and the call cannot cause a null invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the method does nothing.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract with IsWrapped False, so the single body member is serialized directly as
    ''' the SOAP body element with no extra wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAePReqERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAePReqE As OnlineForms.FServicesPROD.insertAePReqE
        
        ''' <summary>
        ''' The parameterless constructor leaves the body member as Nothing. The convenience methods
        ''' use it and assign the member afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor for callers that build the message themselves before calling the
        ''' Advanced interface method.
        ''' </summary>
        Public Sub New(ByVal insertAePReqE As OnlineForms.FServicesPROD.insertAePReqE)
            MyBase.New
            Me.insertAePReqE = insertAePReqE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the insert operation. Its interface methods reply with updateAePPhsPredResponse,
    ''' and the synchronous wrapper reduces that reply to its success member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAePReqEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAePReqEPortType)
        Implements OnlineForms.FServicesPROD.insertAePReqEPortType
        
        ''' <summary>
        ''' Picks up the single configured endpoint for the insert contract. The other constructors
        ''' select or override it exactly as in the lookup client.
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
        ''' Forwards the wrapped insert message unchanged to the channel opened by ClientBase.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAePReqEPortType_insertAePReqE(ByVal request As OnlineForms.FServicesPROD.insertAePReqERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAePReqEPortType.insertAePReqE
            Return MyBase.Channel.insertAePReqE(request)
        End Function
        
        ''' <summary>
        ''' Returns success rather than the response object, so callers that need more of the reply
        ''' must use the Async overload or the Advanced method.
        ''' </summary>
        Public Function insertAePReqE(ByVal insertAePReqE1 As OnlineForms.FServicesPROD.insertAePReqE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAePReqERequest = New OnlineForms.FServicesPROD.insertAePReqERequest()
            inValue.insertAePReqE = insertAePReqE1
            ' The cast routes the call through the interface implementation above, keeping one
            ' path to the channel for both overloads.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAePReqEPortType).insertAePReqE(inValue)
            ' Unwraps the reply: the caller receives only the success member of the shared
            ' response type.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAePReqEPortType_insertAePReqEAsync(ByVal request As OnlineForms.FServicesPROD.insertAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAePReqEPortType.insertAePReqEAsync
            Return MyBase.Channel.insertAePReqEAsync(request)
        End Function
        
        ''' <summary>
        ''' The task resolves to the full updateAePPhsPredResponse, from which the caller reads
        ''' success after awaiting.
        ''' </summary>
        Public Function insertAePReqEAsync(ByVal insertAePReqE As OnlineForms.FServicesPROD.insertAePReqE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAePReqERequest = New OnlineForms.FServicesPROD.insertAePReqERequest()
            inValue.insertAePReqE = insertAePReqE
            ' The task is handed back as is, so exceptions from the channel appear when the task
            ' is awaited.
            Return CType(Me,OnlineForms.FServicesPROD.insertAePReqEPortType).insertAePReqEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload of the update request, following the same pattern as insertAePReqE: one ordered
    ''' child element plus an optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeCApiE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCApiEField As AeCApiEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' While this flag is False, XmlSerializer leaves out the facade attribute, so the
        ''' PURCHASING default goes out only when the flag is set.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to PURCHASING, unlike WORKMGT in the insert payload. The value is sent
        ''' only when facadeSpecified is True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiE() As AeCApiEType
            Get
                Return Me.aeCApiEField
            End Get
            Set
                Me.aeCApiEField = value
                Me.RaisePropertyChanged("aeCApiE")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Hidden from the XML by XmlIgnore but used by the serializer to decide whether facade is
        ''' written.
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
        ''' Same snapshot-then-invoke pattern as in insertAePReqE, raised unconditionally by every
        ''' setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract: the updateAeCApiE payload becomes the SOAP body element itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCApiERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCApiE As OnlineForms.FServicesPROD.updateAeCApiE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeCApiE As OnlineForms.FServicesPROD.updateAeCApiE)
            MyBase.New
            Me.updateAeCApiE = updateAeCApiE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the update operation. It has the same two-layer shape as the insert client and
    ''' shares updateAePPhsPredResponse as the reply type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCApiEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeCApiEPortType)
        Implements OnlineForms.FServicesPROD.updateAeCApiEPortType
        
        ''' <summary>
        ''' Requires exactly one configured endpoint for the update contract, as with the other
        ''' parameterless constructors.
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
        
        ''' <summary>
        ''' Lets code build the binding in memory, so no configuration entry is needed for this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCApiEPortType_updateAeCApiE(ByVal request As OnlineForms.FServicesPROD.updateAeCApiERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeCApiEPortType.updateAeCApiE
            Return MyBase.Channel.updateAeCApiE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload into updateAeCApiERequest and calls through the interface cast, in the
        ''' same way as the insert wrapper.
        ''' </summary>
        Public Function updateAeCApiE(ByVal updateAeCApiE1 As OnlineForms.FServicesPROD.updateAeCApiE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeCApiERequest = New OnlineForms.FServicesPROD.updateAeCApiERequest()
            inValue.updateAeCApiE = updateAeCApiE1
            ' The reply type is updateAePPhsPredResponse, the same type used by the insert and
            ' approve operations.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeCApiEPortType).updateAeCApiE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCApiEPortType_updateAeCApiEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeCApiERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeCApiEPortType.updateAeCApiEAsync
            Return MyBase.Channel.updateAeCApiEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the unawaited channel task resolving to the whole response, unlike the
        ''' synchronous wrapper, which returns success.
        ''' </summary>
        Public Function updateAeCApiEAsync(ByVal updateAeCApiE As OnlineForms.FServicesPROD.updateAeCApiE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeCApiERequest = New OnlineForms.FServicesPROD.updateAeCApiERequest()
            inValue.updateAeCApiE = updateAeCApiE
            Return CType(Me,OnlineForms.FServicesPROD.updateAeCApiEPortType).updateAeCApiEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload of the approval request. Instead of a full record it carries only a key element
    ''' identifying the external charge.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class approveExternalCharges
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key of the external charge to approve, serialized as the first child element.
        ''' </summary>
        Private aeIExtEKeyField As AeIExtEKeyType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets facade to FINANCE. As in the other payloads, the attribute is emitted only
            ' when facadeSpecified is True.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIExtEKey() As AeIExtEKeyType
            Get
                Return Me.aeIExtEKeyField
            End Get
            Set
                Me.aeIExtEKeyField = value
                Me.RaisePropertyChanged("aeIExtEKey")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' XmlSerializer's Specified flag for facade. It starts as False, so a new
        ''' approveExternalCharges instance sends no facade attribute.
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
        ''' Snapshot of the hidden event field before invoking, so an unsubscribe racing with the
        ''' check cannot lead to a null call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Named XML type holding the key of an external charge. It has one attribute and no child
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIExtEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as a String because xs:integer is unbounded and so may exceed the range of any
        ''' fixed-size numeric type.
        ''' </summary>
        Private transNoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property transNo() As String
            Get
                Return Me.transNoField
            End Get
            Set
                ' The value is stored without validation. The integer lexical form is only met if
                ' the caller supplies digits.
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract whose single body member is the approval payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class approveExternalChargesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public approveExternalCharges As OnlineForms.FServicesPROD.approveExternalCharges
        
        ''' <summary>
        ''' Leaves approveExternalCharges as Nothing until it is assigned, as the convenience
        ''' wrappers do right after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal approveExternalCharges As OnlineForms.FServicesPROD.approveExternalCharges)
            MyBase.New
            Me.approveExternalCharges = approveExternalCharges
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the approval operation, sharing updateAePPhsPredResponse as its reply type with
    ''' the insert and update clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class approveExternalChargesPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.approveExternalChargesPortType)
        Implements OnlineForms.FServicesPROD.approveExternalChargesPortType
        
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
            ' Keeps the named endpoint's binding but redirects it to the supplied EndpointAddress.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends the wrapped approval message through the channel that ClientBase opens on first
        ''' use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_approveExternalChargesPortType_approveExternalCharges(ByVal request As OnlineForms.FServicesPROD.approveExternalChargesRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.approveExternalChargesPortType.approveExternalCharges
            Return MyBase.Channel.approveExternalCharges(request)
        End Function
        
        ''' <summary>
        ''' Example: passing an approveExternalCharges whose aeIExtEKey has transNo "42" yields a
        ''' request whose body element carries that key as an attribute, and returns only the
        ''' success member of the reply.
        ''' </summary>
        Public Function approveExternalCharges(ByVal approveExternalCharges1 As OnlineForms.FServicesPROD.approveExternalCharges) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.approveExternalChargesRequest = New OnlineForms.FServicesPROD.approveExternalChargesRequest()
            inValue.approveExternalCharges = approveExternalCharges1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.approveExternalChargesPortType).approveExternalCharges(inValue)
            ' Any other content of updateAePPhsPredResponse is dropped, and only success reaches
            ' the caller.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_approveExternalChargesPortType_approveExternalChargesAsync(ByVal request As OnlineForms.FServicesPROD.approveExternalChargesRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.approveExternalChargesPortType.approveExternalChargesAsync
            Return MyBase.Channel.approveExternalChargesAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task without awaiting it, so the caller awaits it and then
        ''' reads success.
        ''' </summary>
        Public Function approveExternalChargesAsync(ByVal approveExternalCharges As OnlineForms.FServicesPROD.approveExternalCharges) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.approveExternalChargesRequest = New OnlineForms.FServicesPROD.approveExternalChargesRequest()
            inValue.approveExternalCharges = approveExternalCharges
            Return CType(Me,OnlineForms.FServicesPROD.approveExternalChargesPortType).approveExternalChargesAsync(inValue)
        End Function
    End Class
End Namespace
