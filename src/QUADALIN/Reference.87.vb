' Client-side SOAP message types and WCF proxies for lookups that send a search object and get
' back an array of matching entities. A caller fills a search object with an entity template, an
' optional sort list and a facade attribute. The client wraps it in an unwrapped request message,
' sends it through its ClientBase channel, and unwraps the array from the reply. Each client pairs
' interface members that only forward raw messages to the channel with public helpers that do the
' wrapping and unwrapping. The search objects raise PropertyChanged on every set, and
' XmlSerializer shapes their XML through element order, array item names and the facadeSpecified
' switch. Each client holds its own channel.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' Unwrapped message contract: the body member is written directly as a child of the SOAP body,
    ''' with no extra element named after this class around it.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeHEmpEByDocumentResponse
        
        ''' <summary>
        ''' Written as one element with an aeHEmpE child per entry; IsNullable false skips Nothing
        ''' entries instead of writing nil elements, and when the reply has no such element the
        ''' field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpE", IsNullable:=false)>  _
        Public aeHEmpEList() As AeHEmpEType
        
        ''' <summary>
        ''' Lets the message formatter create an empty instance before it fills the body member from
        ''' the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given, without copying it; Nothing is accepted.
        ''' </summary>
        Public Sub New(ByVal aeHEmpEList() As AeHEmpEType)
            MyBase.New
            Me.aeHEmpEList = aeHEmpEList
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy whose interface member passes request messages straight to the channel, while the
    ''' public helpers below build the request message and unwrap the reply for callers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeHEmpEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType
        
        ''' <summary>
        ''' Takes binding and address from the one endpoint configured for this contract in the
        ''' application configuration; the channel itself is created on first use of Channel.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the endpoint element with this name from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configured endpoint but replaces its address with this URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, with the address already built as an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration; binding and address come entirely from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract operation by sending the request message unchanged and returning
        ''' the reply; EditorBrowsable Advanced hides it from IntelliSense under default settings,
        ''' steering callers to the helper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeHEmpEByDocumentPortType_findAeHEmpEByDocument(ByVal request As OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest) As OnlineForms.QUADALIN.findAeHEmpEByDocumentResponse Implements OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType.findAeHEmpEByDocument
            Return MyBase.Channel.findAeHEmpEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the search object in a request message, calls the service synchronously and
        ''' returns only the array, dropping the response wrapper. Faults and transport errors reach
        ''' the caller as exceptions from the channel call.
        ''' </summary>
        Public Function findAeHEmpEByDocument(ByVal findAeHEmpEByDocument1 As OnlineForms.QUADALIN.findAeHEmpEByDocument) As OnlineForms.QUADALIN.AeHEmpEType()
            Dim inValue As OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest = New OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest()
            inValue.findAeHEmpEByDocument = findAeHEmpEByDocument1
            ' The cast to the interface sends this call to the prefixed implementation above. On
            ' the class itself, the name findAeHEmpEByDocument means the helper that takes a
            ' search object, not a request message.
            Dim retVal As OnlineForms.QUADALIN.findAeHEmpEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType).findAeHEmpEByDocument(inValue)
            Return retVal.aeHEmpEList
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the forwarding member; the returned task completes when the channel
        ''' receives the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeHEmpEByDocumentPortType_findAeHEmpEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeHEmpEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType.findAeHEmpEByDocumentAsync
            Return MyBase.Channel.findAeHEmpEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request message as the synchronous helper but returns the task of the
        ''' whole response, so callers read aeHEmpEList themselves after awaiting.
        ''' </summary>
        Public Function findAeHEmpEByDocumentAsync(ByVal findAeHEmpEByDocument As OnlineForms.QUADALIN.findAeHEmpEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeHEmpEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest = New OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest()
            inValue.findAeHEmpEByDocument = findAeHEmpEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType).findAeHEmpEByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Search object for the JPrjE lookup, serialized as an anonymous type in the service
    ''' namespace: the entity template comes first, the sort list second, and facade is an XML
    ''' attribute on the element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class findAeJPrjEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Entity template sent as the first child element; Nothing leaves the element out.
        ''' </summary>
        Private aeJPrjEField As AeJPrjEType
        
        ''' <summary>
        ''' Sort entries sent as the second child; Nothing leaves the list element out of the
        ''' request.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer writes the facade attribute only while this is True; it starts False, so
        ''' the constructor's default facade is not sent until a caller sets this switch.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' WORKMGT is only a local default: with facadeSpecified still False, the request
            ' carries no facade attribute at all.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        ''' <summary>
        ''' Each setter stores the value and then raises PropertyChanged, even when the new value
        ''' equals the old one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeJPrjE() As AeJPrjEType
            Get
                Return Me.aeJPrjEField
            End Get
            Set
                Me.aeJPrjEField = Value
                Me.RaisePropertyChanged("aeJPrjE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a list element with one sortOrder child per entry; IsNullable false skips
        ''' Nothing entries.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = Value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute rather than a child element, so it carries no Order.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not touch facadeSpecified, so callers must set both for the
                ' value to be sent; for example, facade = CONTRACT alone still sends no attribute.
                Me.facadeField = Value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this switch out of the XML; when XmlSerializer reads an element that has
        ''' the facade attribute, it sets this to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = Value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners subscribe here; every property setter in this class reports through this one
        ''' event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached; attached handlers run synchronously
        ''' inside the setter that changed the value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request message whose single body member, the search object, goes directly into
    ''' the SOAP body under the service namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeJPrjEByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeJPrjEByDocument As OnlineForms.QUADALIN.findAeJPrjEByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the search object reference as given, so later changes to that object show up in
        ''' this message until it is sent.
        ''' </summary>
        Public Sub New(ByVal findAeJPrjEByDocument As OnlineForms.QUADALIN.findAeJPrjEByDocument)
            MyBase.New
            Me.findAeJPrjEByDocument = findAeJPrjEByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for the JPrjE lookup, shaped like the aeHEmpE response but with aeJPrjE items.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeJPrjEByDocumentResponse
        
        ''' <summary>
        ''' An aeJPrjE child per entry; a reply without this element leaves the field Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjE", IsNullable:=false)>  _
        Public aeJPrjEList() As AeJPrjEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeJPrjEList() As AeJPrjEType)
            MyBase.New
            Me.aeJPrjEList = aeJPrjEList
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the JPrjE lookup with the same layout as the aeHEmpE client: the prefixed members
    ''' forward raw messages, and the public helpers wrap the request and unwrap the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeJPrjEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType
        
        ''' <summary>
        ''' These constructors choose configuration, address or binding exactly as the aeHEmpE
        ''' client's constructors do.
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
        ''' Forwards the request message unchanged to the channel and returns the raw reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeJPrjEByDocumentPortType_findAeJPrjEByDocument(ByVal request As OnlineForms.QUADALIN.findAeJPrjEByDocumentRequest) As OnlineForms.QUADALIN.findAeJPrjEByDocumentResponse Implements OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType.findAeJPrjEByDocument
            Return MyBase.Channel.findAeJPrjEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Synchronous helper: wraps the search object, calls through the interface and returns
        ''' only aeJPrjEList.
        ''' </summary>
        Public Function findAeJPrjEByDocument(ByVal findAeJPrjEByDocument1 As OnlineForms.QUADALIN.findAeJPrjEByDocument) As OnlineForms.QUADALIN.AeJPrjEType()
            Dim inValue As OnlineForms.QUADALIN.findAeJPrjEByDocumentRequest = New OnlineForms.QUADALIN.findAeJPrjEByDocumentRequest()
            inValue.findAeJPrjEByDocument = findAeJPrjEByDocument1
            ' The interface cast picks the message-level implementation, since this class's own
            ' findAeJPrjEByDocument takes a search object.
            Dim retVal As OnlineForms.QUADALIN.findAeJPrjEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType).findAeJPrjEByDocument(inValue)
            Return retVal.aeJPrjEList
        End Function
        
        ''' <summary>
        ''' Asynchronous forwarding member; the task comes straight from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeJPrjEByDocumentPortType_findAeJPrjEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeJPrjEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeJPrjEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType.findAeJPrjEByDocumentAsync
            Return MyBase.Channel.findAeJPrjEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the full response, unlike the synchronous helper, which returns only
        ''' the array.
        ''' </summary>
        Public Function findAeJPrjEByDocumentAsync(ByVal findAeJPrjEByDocument As OnlineForms.QUADALIN.findAeJPrjEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeJPrjEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeJPrjEByDocumentRequest = New OnlineForms.QUADALIN.findAeJPrjEByDocumentRequest()
            inValue.findAeJPrjEByDocument = findAeJPrjEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType).findAeJPrjEByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Search object for the CInvD lookup, laid out like the JPrjE search object but defaulting to
    ''' a different facade.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCInvDByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCInvDField As AeCInvDType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so the CONTRACT default below is only sent once a caller sets
        ''' facadeSpecified to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' CONTRACT is this type's local default, in contrast to WORKMGT on the JPrjE and PPstE
            ' search objects.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        ''' <summary>
        ''' First child element of the search object; the setter raises PropertyChanged on every
        ''' assignment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCInvD() As AeCInvDType
            Get
                Return Me.aeCInvDField
            End Get
            Set
                Me.aeCInvDField = Value
                Me.RaisePropertyChanged("aeCInvD")
            End Set
        End Property
        
        ''' <summary>
        ''' Second child element, with one sortOrder child per entry; IsNullable false skips Nothing
        ''' entries.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = Value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Changing facade here leaves facadeSpecified unchanged.
                Me.facadeField = Value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer reads this switch to decide whether to write facade, and sets it when it
        ''' reads the attribute back in.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = Value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' No handler attached means no work beyond the check RaiseEvent makes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request message carrying the CInvD search object as its only body member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeCInvDByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCInvDByDocument As OnlineForms.QUADALIN.findAeCInvDByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeCInvDByDocument As OnlineForms.QUADALIN.findAeCInvDByDocument)
            MyBase.New
            Me.findAeCInvDByDocument = findAeCInvDByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for the CInvD lookup; its array sits directly in the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCInvDByDocumentResponse
        
        ''' <summary>
        ''' An aeCInvD child per entry; Nothing entries are skipped, and an absent element leaves
        ''' the field Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCInvD", IsNullable:=false)>  _
        Public aeCInvDList() As AeCInvDType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeCInvDList() As AeCInvDType)
            MyBase.New
            Me.aeCInvDList = aeCInvDList
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the CInvD lookup, built like the other two clients, with its own channel from
    ''' ClientBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeCInvDByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCInvDByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeCInvDByDocumentPortType
        
        ''' <summary>
        ''' Default constructor that needs exactly one configured endpoint for this contract.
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
        ''' Sends the request message unchanged and returns the raw reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeCInvDByDocumentPortType_findAeCInvDByDocument(ByVal request As OnlineForms.QUADALIN.findAeCInvDByDocumentRequest) As OnlineForms.QUADALIN.findAeCInvDByDocumentResponse Implements OnlineForms.QUADALIN.findAeCInvDByDocumentPortType.findAeCInvDByDocument
            Return MyBase.Channel.findAeCInvDByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the search object, calls synchronously through the interface and returns
        ''' aeCInvDList alone.
        ''' </summary>
        Public Function findAeCInvDByDocument(ByVal findAeCInvDByDocument1 As OnlineForms.QUADALIN.findAeCInvDByDocument) As OnlineForms.QUADALIN.AeCInvDType()
            Dim inValue As OnlineForms.QUADALIN.findAeCInvDByDocumentRequest = New OnlineForms.QUADALIN.findAeCInvDByDocumentRequest()
            inValue.findAeCInvDByDocument = findAeCInvDByDocument1
            Dim retVal As OnlineForms.QUADALIN.findAeCInvDByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCInvDByDocumentPortType).findAeCInvDByDocument(inValue)
            Return retVal.aeCInvDList
        End Function
        
        ''' <summary>
        ''' Asynchronous forwarding member returning the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeCInvDByDocumentPortType_findAeCInvDByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCInvDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCInvDByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCInvDByDocumentPortType.findAeCInvDByDocumentAsync
            Return MyBase.Channel.findAeCInvDByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the whole response; callers read aeCInvDList after awaiting.
        ''' </summary>
        Public Function findAeCInvDByDocumentAsync(ByVal findAeCInvDByDocument As OnlineForms.QUADALIN.findAeCInvDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCInvDByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeCInvDByDocumentRequest = New OnlineForms.QUADALIN.findAeCInvDByDocumentRequest()
            inValue.findAeCInvDByDocument = findAeCInvDByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeCInvDByDocumentPortType).findAeCInvDByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Search object for the PPstE lookup, with the same order, sort list and facade rules as the
    ''' other search objects and WORKMGT as its default.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAePPstEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aePPstEField As AePPstEType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so the facade attribute is left out of the request until a caller sets
        ''' this switch.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Local default only, sent together with facadeSpecified = True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        ''' <summary>
        ''' Template of type AePPstEType, declared below, written as the first child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePPstE() As AePPstEType
            Get
                Return Me.aePPstEField
            End Get
            Set
                Me.aePPstEField = Value
                Me.RaisePropertyChanged("aePPstE")
            End Set
        End Property
        
        ''' <summary>
        ''' Sort entries written after the template, with one sortOrder child per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = Value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = Value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the switch itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = Value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Entity type for PPstE, declared as a named type in the service namespace rather than an
    ''' anonymous one; it has no constructor, so both parts start as Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPstEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Attributes part, written as the first child; Nothing leaves the element out.
        ''' </summary>
        Private attributesField As AePPstETypeAttributes
        
        ''' <summary>
        ''' Details part, written after attributes.
        ''' </summary>
        Private detailsField As AePPstETypeDetails
        
        ''' <summary>
        ''' Order 0 keeps attributes ahead of details in the XML, whatever order the properties are
        ''' set in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPstETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = Value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 puts details second; the setter raises PropertyChanged whether or not the value
        ''' changed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPstETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = Value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event synchronously and does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
