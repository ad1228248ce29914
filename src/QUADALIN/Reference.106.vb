' Declares the client side of several SOAP operations: proxy clients built on WCF's ClientBase,
' the message-contract request wrappers they send, and the XML-serializable payload classes those
' wrappers carry. A call always flows the same way. A caller builds a payload, the client's public
' method puts it in a request wrapper, the call goes through the contract interface to the base
' channel, and then one member of the response is handed back. The async variants stop earlier and
' return the whole response task. Payload classes report every property assignment through
' INotifyPropertyChanged. Their facade attribute is only written to XML when the matching
' facadeSpecified flag is True.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN

    ''' <summary>
    ''' Proxy for the findAeIWhsEByDocument operation. The contract interface is implemented by the
    ''' Advanced-hidden functions, which just forward to the channel, while the public overloads
    ''' take the bare payload and do the request wrapping and response unwrapping themselves.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeIWhsEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of QUADALIN.findAeIWhsEByDocumentPortType)
        Implements QUADALIN.findAeIWhsEByDocumentPortType

        ''' <summary>
        ''' With no arguments, ClientBase takes the binding and address from the application's
        ''' configuration entry for this contract, so that entry must be present and unambiguous or
        ''' construction fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Picks one named endpoint entry from configuration, which is how a caller chooses between
        ''' several endpoints declared for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Keeps the binding from the named configuration entry but sends to the given address
        ''' string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client purely from code, with no configuration lookup, so the caller owns
        ''' every binding setting.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Interface implementation that hands the already-wrapped request straight to the base
        ''' channel. Any communication or SOAP fault exception raised by the channel passes out
        ''' unchanged, because nothing here catches it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeIWhsEByDocumentPortType_findAeIWhsEByDocument(ByVal request As QUADALIN.findAeIWhsEByDocumentRequest) As QUADALIN.findAeIWhsEByDocumentResponse Implements QUADALIN.findAeIWhsEByDocumentPortType.findAeIWhsEByDocument
            Return MyBase.Channel.findAeIWhsEByDocument(request)
        End Function

        ''' <summary>
        ''' Wraps the payload in a request message, makes the blocking call, and returns only the
        ''' aeIWhsEList member of the response. Any other content of the response is dropped.
        ''' </summary>
        Public Function findAeIWhsEByDocument(ByVal findAeIWhsEByDocument1 As QUADALIN.findAeIWhsEByDocument) As QUADALIN.AeIWhsEType()
            Dim inValue As QUADALIN.findAeIWhsEByDocumentRequest = New QUADALIN.findAeIWhsEByDocumentRequest()
            inValue.findAeIWhsEByDocument = findAeIWhsEByDocument1
            ' The cast to the contract interface routes the call into the interface implementation
            ' above, which reaches MyBase.Channel. Calling the channel directly would behave the
            ' same, but this keeps a single path per operation.
            Dim retVal As QUADALIN.findAeIWhsEByDocumentResponse = CType(Me,QUADALIN.findAeIWhsEByDocumentPortType).findAeIWhsEByDocument(inValue)
            Return retVal.aeIWhsEList
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeIWhsEByDocumentPortType_findAeIWhsEByDocumentAsync(ByVal request As QUADALIN.findAeIWhsEByDocumentRequest) As System.Threading.Tasks.Task(Of QUADALIN.findAeIWhsEByDocumentResponse) Implements QUADALIN.findAeIWhsEByDocumentPortType.findAeIWhsEByDocumentAsync
            Return MyBase.Channel.findAeIWhsEByDocumentAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous overload, this returns the task of the whole response message, so
        ''' callers must read aeIWhsEList from the result themselves after awaiting it.
        ''' </summary>
        Public Function findAeIWhsEByDocumentAsync(ByVal findAeIWhsEByDocument As QUADALIN.findAeIWhsEByDocument) As System.Threading.Tasks.Task(Of QUADALIN.findAeIWhsEByDocumentResponse)
            Dim inValue As QUADALIN.findAeIWhsEByDocumentRequest = New QUADALIN.findAeIWhsEByDocumentRequest()
            inValue.findAeIWhsEByDocument = findAeIWhsEByDocument
            Return CType(Me,QUADALIN.findAeIWhsEByDocumentPortType).findAeIWhsEByDocumentAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Request payload for the findAePProEByDocument operation. It is serialized as an anonymous
    ''' type, so its element name comes from the message body member that carries it rather than
    ''' from this class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAePProEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Query example sent as the first child element.
        ''' </summary>
        Private aePProEField As AePProEType

        ''' <summary>
        ''' Optional sort specification, written after aePProE.
        ''' </summary>
        Private listField() As SortObjectType

        ''' <summary>
        ''' Backing value for the facade XML attribute, seeded by the constructor.
        ''' </summary>
        Private facadeField As FacadeType

        ''' <summary>
        ''' Tells XmlSerializer whether the facade attribute is emitted at all. It starts False, so
        ''' the constructor default is not sent until this is set.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' Gives facade the WORKMGT value, but facadeSpecified stays False. As a result, a freshly
        ''' built instance serializes without any facade attribute.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub

        ''' <summary>
        ''' Order 0 places this element before list. Once one element member carries an Order,
        ''' XmlSerializer requires every element member of the class to carry one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePProE() As AePProEType
            Get
                Return Me.aePProEField
            End Get
            Set
                Me.aePProEField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' and it fires after the field is already updated.
                Me.RaisePropertyChanged("aePProE")
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a list wrapper element holding one sortOrder element per array entry.
        ''' Because IsNullable is False, no nil markers are written for Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1), _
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
        ''' Written as an XML attribute rather than a child element, and only when facadeSpecified
        ''' is True.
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
        ''' XmlIgnore keeps this flag itself out of the XML. XmlSerializer still consults it by its
        ''' name, facade plus Specified, to decide whether facade is emitted, and on deserialization
        ''' it sets the flag True when the attribute is present.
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
        ''' Each instance has its own subscribers, and no state is shared between payload objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' VB's RaiseEvent does nothing when there are no handlers, so setters are safe to call on
        ''' an instance nobody is listening to.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped message contract: the single body member is placed directly inside the SOAP body,
    ''' with no extra operation wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePProEByDocumentRequest

        ''' <summary>
        ''' The field name and namespace here decide the XML element name of the payload, because
        ''' the payload type itself is anonymous.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePProEByDocument As QUADALIN.findAePProEByDocument

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Convenience constructor that stores the payload reference as given, without copying it.
        ''' </summary>
        Public Sub New(ByVal findAePProEByDocument As QUADALIN.findAePProEByDocument)
            MyBase.New
            Me.findAePProEByDocument = findAePProEByDocument
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for findAePProEByDocument, built the same way as the client above: hidden interface
    ''' members forward to the channel, and public overloads wrap and unwrap.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAePProEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of QUADALIN.findAePProEByDocumentPortType)
        Implements QUADALIN.findAePProEByDocumentPortType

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
        ''' The reply for this operation is typed as findWorkOrderDocumentDTOByDocumentResponse. Any
        ''' change to that response class affects this client too.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAePProEByDocumentPortType_findAePProEByDocument(ByVal request As QUADALIN.findAePProEByDocumentRequest) As QUADALIN.findWorkOrderDocumentDTOByDocumentResponse Implements QUADALIN.findAePProEByDocumentPortType.findAePProEByDocument
            Return MyBase.Channel.findAePProEByDocument(request)
        End Function

        ''' <summary>
        ''' Returns only the aePProEList member of that response to the caller.
        ''' </summary>
        Public Function findAePProEByDocument(ByVal findAePProEByDocument1 As QUADALIN.findAePProEByDocument) As QUADALIN.AePProEType()
            Dim inValue As QUADALIN.findAePProEByDocumentRequest = New QUADALIN.findAePProEByDocumentRequest()
            inValue.findAePProEByDocument = findAePProEByDocument1
            Dim retVal As QUADALIN.findWorkOrderDocumentDTOByDocumentResponse = CType(Me,QUADALIN.findAePProEByDocumentPortType).findAePProEByDocument(inValue)
            Return retVal.aePProEList
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAePProEByDocumentPortType_findAePProEByDocumentAsync(ByVal request As QUADALIN.findAePProEByDocumentRequest) As System.Threading.Tasks.Task(Of QUADALIN.findWorkOrderDocumentDTOByDocumentResponse) Implements QUADALIN.findAePProEByDocumentPortType.findAePProEByDocumentAsync
            Return MyBase.Channel.findAePProEByDocumentAsync(request)
        End Function

        ''' <summary>
        ''' Returns the task of the full findWorkOrderDocumentDTOByDocumentResponse, which is not
        ''' unwrapped, so callers read aePProEList after awaiting.
        ''' </summary>
        Public Function findAePProEByDocumentAsync(ByVal findAePProEByDocument As QUADALIN.findAePProEByDocument) As System.Threading.Tasks.Task(Of QUADALIN.findWorkOrderDocumentDTOByDocumentResponse)
            Dim inValue As QUADALIN.findAePProEByDocumentRequest = New QUADALIN.findAePProEByDocumentRequest()
            inValue.findAePProEByDocument = findAePProEByDocument
            Return CType(Me,QUADALIN.findAePProEByDocumentPortType).findAePProEByDocumentAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for templateAeCApiConE. It has no data elements, only the optional facade attribute,
    ''' so with facadeSpecified False the request element is sent empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeCApiConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' Defaults facade to PURCHASING. As with the other payloads, this value only reaches
            ' the wire after facadeSpecified is set True.
            Me.facadeField = FacadeType.PURCHASING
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
        ''' Controls whether the facade attribute appears. This is the only optional content this
        ''' payload can send.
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
    ''' Unwrapped message contract carrying the templateAeCApiConE payload directly in the SOAP
    ''' body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeCApiConERequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCApiConE As QUADALIN.templateAeCApiConE

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal templateAeCApiConE As QUADALIN.templateAeCApiConE)
            MyBase.New
            Me.templateAeCApiConE = templateAeCApiConE
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for the templateAeCApiConE operation. Its synchronous overload returns a single object
    ''' instead of a list.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAeCApiConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of QUADALIN.templateAeCApiConEPortType)
        Implements QUADALIN.templateAeCApiConEPortType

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
        ''' The reply type for this operation is findAeCApiConEByKeyResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeCApiConEPortType_templateAeCApiConE(ByVal request As QUADALIN.templateAeCApiConERequest) As QUADALIN.findAeCApiConEByKeyResponse Implements QUADALIN.templateAeCApiConEPortType.templateAeCApiConE
            Return MyBase.Channel.templateAeCApiConE(request)
        End Function

        ''' <summary>
        ''' Sends the payload and returns the single aeCApiConE member of
        ''' findAeCApiConEByKeyResponse.
        ''' </summary>
        Public Function templateAeCApiConE(ByVal templateAeCApiConE1 As QUADALIN.templateAeCApiConE) As QUADALIN.AeCApiConEType
            Dim inValue As QUADALIN.templateAeCApiConERequest = New QUADALIN.templateAeCApiConERequest()
            inValue.templateAeCApiConE = templateAeCApiConE1
            Dim retVal As QUADALIN.findAeCApiConEByKeyResponse = CType(Me,QUADALIN.templateAeCApiConEPortType).templateAeCApiConE(inValue)
            Return retVal.aeCApiConE
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeCApiConEPortType_templateAeCApiConEAsync(ByVal request As QUADALIN.templateAeCApiConERequest) As System.Threading.Tasks.Task(Of QUADALIN.findAeCApiConEByKeyResponse) Implements QUADALIN.templateAeCApiConEPortType.templateAeCApiConEAsync
            Return MyBase.Channel.templateAeCApiConEAsync(request)
        End Function

        ''' <summary>
        ''' Returns the task of the whole findAeCApiConEByKeyResponse, so the caller unwraps
        ''' aeCApiConE itself.
        ''' </summary>
        Public Function templateAeCApiConEAsync(ByVal templateAeCApiConE As QUADALIN.templateAeCApiConE) As System.Threading.Tasks.Task(Of QUADALIN.findAeCApiConEByKeyResponse)
            Dim inValue As QUADALIN.templateAeCApiConERequest = New QUADALIN.templateAeCApiConERequest()
            inValue.templateAeCApiConE = templateAeCApiConE
            Return CType(Me,QUADALIN.templateAeCApiConEPortType).templateAeCApiConEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Update payload: one aeCpExtE record as the only element, plus the optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeCpExtE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private aeCpExtEField As AeCpExtEType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' Defaults facade to CP, which is not sent until facadeSpecified is True.
            Me.facadeField = FacadeType.CP
        End Sub

        ''' <summary>
        ''' Order 0 is the only element order used, because this class has a single data element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpExtE() As AeCpExtEType
            Get
                Return Me.aeCpExtEField
            End Get
            Set
                Me.aeCpExtEField = value
                Me.RaisePropertyChanged("aeCpExtE")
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
    ''' Unwrapped message contract putting the updateAeCpExtE payload directly in the SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCpExtERequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCpExtE As QUADALIN.updateAeCpExtE

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal updateAeCpExtE As QUADALIN.updateAeCpExtE)
            MyBase.New
            Me.updateAeCpExtE = updateAeCpExtE
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for updateAeCpExtE. Its synchronous overload reports the outcome through a success
    ''' object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeCpExtEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of QUADALIN.updateAeCpExtEPortType)
        Implements QUADALIN.updateAeCpExtEPortType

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
        ''' The reply for this operation is typed as updateAePPhsPredResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeCpExtEPortType_updateAeCpExtE(ByVal request As QUADALIN.updateAeCpExtERequest) As QUADALIN.updateAePPhsPredResponse Implements QUADALIN.updateAeCpExtEPortType.updateAeCpExtE
            Return MyBase.Channel.updateAeCpExtE(request)
        End Function

        ''' <summary>
        ''' Sends the update and returns the success member of updateAePPhsPredResponse. A SOAP
        ''' fault surfaces as an exception instead of a return value.
        ''' </summary>
        Public Function updateAeCpExtE(ByVal updateAeCpExtE1 As QUADALIN.updateAeCpExtE) As QUADALIN.success
            Dim inValue As QUADALIN.updateAeCpExtERequest = New QUADALIN.updateAeCpExtERequest()
            inValue.updateAeCpExtE = updateAeCpExtE1
            Dim retVal As QUADALIN.updateAePPhsPredResponse = CType(Me,QUADALIN.updateAeCpExtEPortType).updateAeCpExtE(inValue)
            Return retVal.success
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeCpExtEPortType_updateAeCpExtEAsync(ByVal request As QUADALIN.updateAeCpExtERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse) Implements QUADALIN.updateAeCpExtEPortType.updateAeCpExtEAsync
            Return MyBase.Channel.updateAeCpExtEAsync(request)
        End Function

        ''' <summary>
        ''' Returns the task of the full updateAePPhsPredResponse, so success must be read from it
        ''' after awaiting.
        ''' </summary>
        Public Function updateAeCpExtEAsync(ByVal updateAeCpExtE As QUADALIN.updateAeCpExtE) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
            Dim inValue As QUADALIN.updateAeCpExtERequest = New QUADALIN.updateAeCpExtERequest()
            inValue.updateAeCpExtE = updateAeCpExtE
            Return CType(Me,QUADALIN.updateAeCpExtEPortType).updateAeCpExtEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Find payload built the same way as findAePProEByDocument: a query example element, an
    ''' optional sortOrder list, and the optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeBZoneCodeByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private aeBZoneCodeField As AeBZoneCodeType

        Private listField() As SortObjectType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' PROPERTY is bracketed because Property is a reserved word in VB. The default is
            ' still only sent after facadeSpecified is set True.
            Me.facadeField = FacadeType.[PROPERTY]
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeBZoneCode() As AeBZoneCodeType
            Get
                Return Me.aeBZoneCodeField
            End Get
            Set
                Me.aeBZoneCodeField = value
                Me.RaisePropertyChanged("aeBZoneCode")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 keeps the sort list after aeBZoneCode in the serialized element sequence.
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
        ''' While this stays False, XmlSerializer omits the facade attribute from the request.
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
        ''' Raised by every setter after the field is assigned, so handlers already see the new
        ''' value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
