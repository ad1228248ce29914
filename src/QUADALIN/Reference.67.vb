' Wraps four remote SOAP operations as typed client calls. A caller fills a body object and passes
' it to a client's public method. That method wraps the body in a request message and calls itself
' through the service interface, and the implementing function forwards the message to the channel
' that ClientBase manages. The synchronous wrappers unwrap the reply to its single payload member,
' while the Async wrappers return a task of the whole response message. The body classes here
' start with a fixed facade value and raise PropertyChanged on every property set, and facade is
' written only when facadeSpecified is True.
Namespace QUADALIN

    ''' <summary>
    ''' Response message for findAeXSubEByDocument. IsWrapped false puts its member straight into
    ''' the SOAP body with no wrapper element. The debugger steps over its code and editors hide it
    ''' by default.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeXSubEByDocumentResponse

        ''' <summary>
        ''' The array is serialized as one element holding aeXSubE child items, and IsNullable false
        ''' means items are never written as nil elements. If the reply lacks the element, the field
        ''' stays Nothing, so callers of the unwrapping client method can get Nothing rather than an
        ''' empty array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeXSubE", IsNullable:=false)>  _
        Public aeXSubEList() As AeXSubEType

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the caller's array reference itself, so later changes to that array are seen
        ''' through this message.
        ''' </summary>
        Public Sub New(ByVal aeXSubEList() As AeXSubEType)
            MyBase.New
            Me.aeXSubEList = aeXSubEList
        End Sub
    End Class

    ''' <summary>
    ''' Client for findAeXSubEByDocument. ClientBase owns the channel, its opening and its closing,
    ''' so an instance should be closed or aborted after use.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeXSubEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeXSubEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeXSubEByDocumentPortType

        ''' <summary>
        ''' Takes the endpoint for this contract from application configuration; ClientBase throws
        ''' when no matching endpoint can be chosen.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Same as the named form, but the string address replaces the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client entirely from code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Interface implementation that the public wrappers reach through a cast. It hands the
        ''' request message to the ClientBase channel, which sends it and blocks until a reply or
        ''' fault arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeXSubEByDocumentPortType_findAeXSubEByDocument(ByVal request As OnlineForms.QUADALIN.findAeXSubEByDocumentRequest) As OnlineForms.QUADALIN.findAeXSubEByDocumentResponse Implements OnlineForms.QUADALIN.findAeXSubEByDocumentPortType.findAeXSubEByDocument
            Return MyBase.Channel.findAeXSubEByDocument(request)
        End Function

        ''' <summary>
        ''' Wraps the body in a new request and calls through the interface member, which routes to
        ''' the implementing function above. It then returns only aeXSubEList. Faults and
        ''' communication failures surface as exceptions from the channel.
        ''' </summary>
        Public Function findAeXSubEByDocument(ByVal findAeXSubEByDocument1 As OnlineForms.QUADALIN.findAeXSubEByDocument) As OnlineForms.QUADALIN.AeXSubEType()
            Dim inValue As OnlineForms.QUADALIN.findAeXSubEByDocumentRequest = New OnlineForms.QUADALIN.findAeXSubEByDocumentRequest()
            inValue.findAeXSubEByDocument = findAeXSubEByDocument1
            ' The cast makes the call use the interface member name, so it always goes through the
            ' contract implementation rather than this overload.
            Dim retVal As OnlineForms.QUADALIN.findAeXSubEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeXSubEByDocumentPortType).findAeXSubEByDocument(inValue)
            Return retVal.aeXSubEList
        End Function

        ''' <summary>
        ''' Task-based counterpart that passes the request to the channel's async operation without
        ''' waiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeXSubEByDocumentPortType_findAeXSubEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeXSubEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeXSubEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeXSubEByDocumentPortType.findAeXSubEByDocumentAsync
            Return MyBase.Channel.findAeXSubEByDocumentAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response task, so the caller
        ''' reads aeXSubEList after awaiting it.
        ''' </summary>
        Public Function findAeXSubEByDocumentAsync(ByVal findAeXSubEByDocument As OnlineForms.QUADALIN.findAeXSubEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeXSubEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeXSubEByDocumentRequest = New OnlineForms.QUADALIN.findAeXSubEByDocumentRequest()
            inValue.findAeXSubEByDocument = findAeXSubEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeXSubEByDocumentPortType).findAeXSubEByDocumentAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Body for findAeAAssetEByDocument. It is an anonymous XML type in the service namespace, with
    ''' child elements written in their Order and facade written as an attribute on the root
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeAAssetEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store; assigning through the property also raises PropertyChanged.
        ''' </summary>
        Private aeAAssetEField As AeAAssetEType

        ''' <summary>
        ''' Sort entries sent with the query; Nothing means no list element is written.
        ''' </summary>
        Private listField() As SortObjectType

        Private facadeField As FacadeType

        ''' <summary>
        ''' XmlSerializer writes the facade attribute only when this flag is True, and it starts
        ''' False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' Defaults facade to ASSETMGT. Because facadeFieldSpecified stays False, that value is not
        ''' sent until facadeSpecified is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.ASSETMGT
        End Sub

        ''' <summary>
        ''' Order 0 puts this element first, ahead of the list element, and the element order must
        ''' match the service schema's sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeAAssetE() As AeAAssetEType
            Get
                Return Me.aeAAssetEField
            End Get
            Set
                Me.aeAAssetEField = value
                Me.RaisePropertyChanged("aeAAssetE")
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a list element whose children are sortOrder elements; Order 1 keeps it
        ''' after aeAAssetE. A Nothing array writes no list element at all.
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
        ''' Setting facade alone does not mark it present. Set facadeSpecified to True as well, or
        ''' the attribute is left out of the message.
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
        ''' XmlIgnore keeps the flag off the wire, and the serializer finds it by the facade plus
        ''' Specified naming pattern.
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
        ''' Raised after every property set, even when the new value equals the old one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so the setters work without
        ''' listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for findAeAAssetEByDocument. Being unwrapped, its body object becomes the
    ''' SOAP body element directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeAAssetEByDocumentRequest

        ''' <summary>
        ''' The message's only body member, in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeAAssetEByDocument As OnlineForms.QUADALIN.findAeAAssetEByDocument

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the caller's object by reference, so edits made to it before the call are what
        ''' gets serialized.
        ''' </summary>
        Public Sub New(ByVal findAeAAssetEByDocument As OnlineForms.QUADALIN.findAeAAssetEByDocument)
            MyBase.New
            Me.findAeAAssetEByDocument = findAeAAssetEByDocument
        End Sub
    End Class

    ''' <summary>
    ''' Response message for findAeAAssetEByDocument, unwrapped like the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeAAssetEByDocumentResponse

        ''' <summary>
        ''' Same rules as aeXSubEList: item elements are named aeAAssetE, and the field is Nothing
        ''' when the reply omits the list.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetE", IsNullable:=false)>  _
        Public aeAAssetEList() As AeAAssetEType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aeAAssetEList() As AeAAssetEType)
            MyBase.New
            Me.aeAAssetEList = aeAAssetEList
        End Sub
    End Class

    ''' <summary>
    ''' Client for findAeAAssetEByDocument, with the same constructor and call path as the client
    ''' above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeAAssetEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType

        ''' <summary>
        ''' Endpoint is read from configuration for this contract.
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
        ''' Forwards the request message unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeAAssetEByDocumentPortType_findAeAAssetEByDocument(ByVal request As OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest) As OnlineForms.QUADALIN.findAeAAssetEByDocumentResponse Implements OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType.findAeAAssetEByDocument
            Return MyBase.Channel.findAeAAssetEByDocument(request)
        End Function

        ''' <summary>
        ''' Wraps the body, calls through the interface and returns aeAAssetEList, which may be
        ''' Nothing.
        ''' </summary>
        Public Function findAeAAssetEByDocument(ByVal findAeAAssetEByDocument1 As OnlineForms.QUADALIN.findAeAAssetEByDocument) As OnlineForms.QUADALIN.AeAAssetEType()
            Dim inValue As OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest = New OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest()
            inValue.findAeAAssetEByDocument = findAeAAssetEByDocument1
            Dim retVal As OnlineForms.QUADALIN.findAeAAssetEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType).findAeAAssetEByDocument(inValue)
            Return retVal.aeAAssetEList
        End Function

        ''' <summary>
        ''' Async form that forwards directly to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeAAssetEByDocumentPortType_findAeAAssetEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeAAssetEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType.findAeAAssetEByDocumentAsync
            Return MyBase.Channel.findAeAAssetEByDocumentAsync(request)
        End Function

        ''' <summary>
        ''' Returns the full response task, not the list.
        ''' </summary>
        Public Function findAeAAssetEByDocumentAsync(ByVal findAeAAssetEByDocument As OnlineForms.QUADALIN.findAeAAssetEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeAAssetEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest = New OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest()
            inValue.findAeAAssetEByDocument = findAeAAssetEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType).findAeAAssetEByDocumentAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Body for insertAePWkaE: one child element plus the facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAePWkaE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The record to insert; Nothing writes no aePWkaE element.
        ''' </summary>
        Private aePWkaEField As AePWkaEType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' Defaults to WORKMGT. As with the other bodies, the value is sent only once
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub

        ''' <summary>
        ''' Order 0, the only child element.
        ''' </summary>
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
        ''' Written as an attribute, and only while facadeSpecified is True.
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
        ''' Serializer presence flag for facade, never written itself.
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
    ''' Request message for insertAePWkaE, unwrapped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class insertAePWkaERequest

        ''' <summary>
        ''' The single body member placed straight into the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAePWkaE As OnlineForms.QUADALIN.insertAePWkaE

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal insertAePWkaE As OnlineForms.QUADALIN.insertAePWkaE)
            MyBase.New
            Me.insertAePWkaE = insertAePWkaE
        End Sub
    End Class

    ''' <summary>
    ''' Client for insertAePWkaE. The contract declares updateAePPhsPredResponse as its reply type,
    ''' and only the success member is taken from it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAePWkaEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAePWkaEPortType)
        Implements OnlineForms.QUADALIN.insertAePWkaEPortType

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
        ''' Returns the reply type exactly as the contract interface declares it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAePWkaEPortType_insertAePWkaE(ByVal request As OnlineForms.QUADALIN.insertAePWkaERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAePWkaEPortType.insertAePWkaE
            Return MyBase.Channel.insertAePWkaE(request)
        End Function

        ''' <summary>
        ''' Blocks until the reply arrives, then returns its success member to the caller.
        ''' </summary>
        Public Function insertAePWkaE(ByVal insertAePWkaE1 As OnlineForms.QUADALIN.insertAePWkaE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAePWkaERequest = New OnlineForms.QUADALIN.insertAePWkaERequest()
            inValue.insertAePWkaE = insertAePWkaE1
            ' The reply is typed by the contract, so a change there must be matched here and in
            ' the Async wrapper.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAePWkaEPortType).insertAePWkaE(inValue)
            Return retVal.success
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAePWkaEPortType_insertAePWkaEAsync(ByVal request As OnlineForms.QUADALIN.insertAePWkaERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAePWkaEPortType.insertAePWkaEAsync
            Return MyBase.Channel.insertAePWkaEAsync(request)
        End Function

        ''' <summary>
        ''' Returns the task of the whole updateAePPhsPredResponse, so success is read after
        ''' awaiting.
        ''' </summary>
        Public Function insertAePWkaEAsync(ByVal insertAePWkaE As OnlineForms.QUADALIN.insertAePWkaE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAePWkaERequest = New OnlineForms.QUADALIN.insertAePWkaERequest()
            inValue.insertAePWkaE = insertAePWkaE
            Return CType(Me,OnlineForms.QUADALIN.insertAePWkaEPortType).insertAePWkaEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Body for templateAeCpConsultInv. It has no child elements, only the facade attribute, so
    ''' while facadeSpecified is False the body element goes out empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeCpConsultInv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' Defaults to PURCHASING, which is not sent until facadeSpecified is True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub

        ''' <summary>
        ''' The body's only serialized value, carried as an attribute.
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
        ''' Must be True for the facade attribute to appear.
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
    ''' Request message for templateAeCpConsultInv, unwrapped.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeCpConsultInvRequest

        ''' <summary>
        ''' The body object placed directly in the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCpConsultInv As OnlineForms.QUADALIN.templateAeCpConsultInv

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal templateAeCpConsultInv As OnlineForms.QUADALIN.templateAeCpConsultInv)
            MyBase.New
            Me.templateAeCpConsultInv = templateAeCpConsultInv
        End Sub
    End Class

    ''' <summary>
    ''' Response holding a single AeCpConsultInvType object rather than an array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeCpConsultInvResponse

        ''' <summary>
        ''' Stays Nothing when the reply has no aeCpConsultInv element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCpConsultInv As OnlineForms.QUADALIN.AeCpConsultInvType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aeCpConsultInv As OnlineForms.QUADALIN.AeCpConsultInvType)
            MyBase.New
            Me.aeCpConsultInv = aeCpConsultInv
        End Sub
    End Class

    ''' <summary>
    ''' Client for templateAeCpConsultInv, built the same way as the other clients.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAeCpConsultInvPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeCpConsultInvPortType)
        Implements OnlineForms.QUADALIN.templateAeCpConsultInvPortType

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
        ''' Forwards the request to the channel and blocks for the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeCpConsultInvPortType_templateAeCpConsultInv(ByVal request As OnlineForms.QUADALIN.templateAeCpConsultInvRequest) As OnlineForms.QUADALIN.templateAeCpConsultInvResponse Implements OnlineForms.QUADALIN.templateAeCpConsultInvPortType.templateAeCpConsultInv
            Return MyBase.Channel.templateAeCpConsultInv(request)
        End Function

        ''' <summary>
        ''' Wraps the body, calls through the interface and returns the single aeCpConsultInv
        ''' object, which may be Nothing.
        ''' </summary>
        Public Function templateAeCpConsultInv(ByVal templateAeCpConsultInv1 As OnlineForms.QUADALIN.templateAeCpConsultInv) As OnlineForms.QUADALIN.AeCpConsultInvType
            Dim inValue As OnlineForms.QUADALIN.templateAeCpConsultInvRequest = New OnlineForms.QUADALIN.templateAeCpConsultInvRequest()
            inValue.templateAeCpConsultInv = templateAeCpConsultInv1
            Dim retVal As OnlineForms.QUADALIN.templateAeCpConsultInvResponse = CType(Me,OnlineForms.QUADALIN.templateAeCpConsultInvPortType).templateAeCpConsultInv(inValue)
            Return retVal.aeCpConsultInv
        End Function

        ''' <summary>
        ''' Async form passing the request to the channel without waiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeCpConsultInvPortType_templateAeCpConsultInvAsync(ByVal request As OnlineForms.QUADALIN.templateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCpConsultInvResponse) Implements OnlineForms.QUADALIN.templateAeCpConsultInvPortType.templateAeCpConsultInvAsync
            Return MyBase.Channel.templateAeCpConsultInvAsync(request)
        End Function

        ''' <summary>
        ''' Returns the whole response task, so the caller reads aeCpConsultInv after awaiting.
        ''' </summary>
        Public Function templateAeCpConsultInvAsync(ByVal templateAeCpConsultInv As OnlineForms.QUADALIN.templateAeCpConsultInv) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCpConsultInvResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAeCpConsultInvRequest = New OnlineForms.QUADALIN.templateAeCpConsultInvRequest()
            inValue.templateAeCpConsultInv = templateAeCpConsultInv
            Return CType(Me,OnlineForms.QUADALIN.templateAeCpConsultInvPortType).templateAeCpConsultInvAsync(inValue)
        End Function
    End Class
End Namespace
