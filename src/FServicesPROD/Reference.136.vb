' Defines SOAP client proxies for three service operations, along with the XML payload classes
' they carry. A caller builds a payload object and passes it to a client's convenience method.
' That method wraps the payload in an unwrapped message-contract request, sends it through the
' ClientBase channel, and returns either one unwrapped part of the reply (synchronous) or the
' whole response task (asynchronous). Each payload class keeps its state in private backing fields
' and raises PropertyChanged on every property set. Each one also writes its facade attribute only
' when the paired facadeSpecified flag is True.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Request message for the insert operation. IsWrapped False means no wrapper element is
    ''' emitted, so the single body member below becomes the SOAP body element itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeAAssetERequest
        
        ''' <summary>
        ''' The only body part, serialized at Order 0 in the service's XML namespace. The client's
        ''' convenience method fills it from the caller's payload before sending.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeAAssetE As OnlineForms.FServicesPROD.insertAeAAssetE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request in one step. It is equivalent to using the parameterless constructor
        ''' and then assigning the field.
        ''' </summary>
        Public Sub New(ByVal insertAeAAssetE As OnlineForms.FServicesPROD.insertAeAAssetE)
            MyBase.New
            Me.insertAeAAssetE = insertAeAAssetE
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed WCF proxy for the insert operation. Every call ends at MyBase.Channel, which carries
    ''' the insertAeAAssetEPortType contract. As with any ClientBase, the owner should close or
    ''' abort the instance when done.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeAAssetEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeAAssetEPortType)
        Implements OnlineForms.FServicesPROD.insertAeAAssetEPortType
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration, as ClientBase
        ''' does by default.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration and uses both its binding and its
        ''' address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration for the binding, but the given string address replaces the
        ''' configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress object, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code, using the given binding and address, with no
        ''' configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the port type member under a different public name, so the class's own
        ''' insertAeAAssetE name is free for the payload-taking wrapper. It forwards the request
        ''' message unchanged. Its return type, updateAePPhsPredResponse, is the one the port type
        ''' declares.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeAAssetEPortType_insertAeAAssetE(ByVal request As OnlineForms.FServicesPROD.insertAeAAssetERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeAAssetEPortType.insertAeAAssetE
            Return MyBase.Channel.insertAeAAssetE(request)
        End Function
        
        ''' <summary>
        ''' Synchronous wrapper. It wraps the payload in a fresh request, sends it through the
        ''' interface path, and blocks until the reply arrives or the channel throws.
        ''' </summary>
        Public Function insertAeAAssetE(ByVal insertAeAAssetE1 As OnlineForms.FServicesPROD.insertAeAAssetE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeAAssetERequest = New OnlineForms.FServicesPROD.insertAeAAssetERequest()
            inValue.insertAeAAssetE = insertAeAAssetE1
            ' The cast is required because the request-taking method is reachable only through the
            ' interface member name; the class's own insertAeAAssetE takes the bare payload.
            ' Without the cast, Option Strict would reject the call.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeAAssetEPortType).insertAeAAssetE(inValue)
            ' Only the success part of the reply is handed back; everything else in the response
            ' object is discarded here.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous interface implementation. It returns the channel's task directly, so any
        ''' service fault surfaces when the task is awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeAAssetEPortType_insertAeAAssetEAsync(ByVal request As OnlineForms.FServicesPROD.insertAeAAssetERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeAAssetEPortType.insertAeAAssetEAsync
            Return MyBase.Channel.insertAeAAssetEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response task. Callers must read
        ''' success themselves after awaiting.
        ''' </summary>
        Public Function insertAeAAssetEAsync(ByVal insertAeAAssetE As OnlineForms.FServicesPROD.insertAeAAssetE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeAAssetERequest = New OnlineForms.FServicesPROD.insertAeAAssetERequest()
            inValue.insertAeAAssetE = insertAeAAssetE
            Return CType(Me,OnlineForms.FServicesPROD.insertAeAAssetEPortType).insertAeAAssetEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Input payload for the template operation. XmlType is anonymous, so this class has no schema
    ''' type name and supplies the content of its element. It carries nothing but the facade
    ''' attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeSAdjE
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for facade. The constructor seeds it, so it is never left at the enum's
        ''' zero value by default.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer's Specified-pattern flag for facade. While it is False, the facade
        ''' attribute is left out of the XML; when deserializing, the serializer sets it True if the
        ''' attribute was present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' FINANCE is what facade reads as on a new instance, but it goes on the wire only once
            ' facadeSpecified is True. For example, a new object serialized as is has no facade
            ' attribute. After facadeSpecified = True, the same object is written with the FINANCE
            ' value.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        ''' <summary>
        ''' Written as an XML attribute rather than an element. Setting it does not touch
        ''' facadeSpecified, so a caller who wants it sent must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                ' Raised on every set, even when the new value equals the old one, because there
                ' is no equality check.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer finds and honours it by
        ''' its name alone.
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
        ''' Lets data-binding or other observers react when any property of this payload is
        ''' assigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single place every setter raises the change event. In Visual Basic, RaiseEvent does
        ''' nothing when no handler is attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the template operation, with the same unwrapped, single-member layout as
    ''' the insert request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeSAdjERequest
        
        ''' <summary>
        ''' Carries the caller's templateAeSAdjE payload as the body element, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeSAdjE As OnlineForms.FServicesPROD.templateAeSAdjE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeSAdjE As OnlineForms.FServicesPROD.templateAeSAdjE)
            MyBase.New
            Me.templateAeSAdjE = templateAeSAdjE
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for the template operation. Because it is unwrapped, the body element is
    ''' read straight into aeSAdjE.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeSAdjEResponse
        
        ''' <summary>
        ''' The service's reply body, deserialized as AeSAdjEType. This is the value the synchronous
        ''' client wrapper returns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSAdjE As OnlineForms.FServicesPROD.AeSAdjEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSAdjE As OnlineForms.FServicesPROD.AeSAdjEType)
            MyBase.New
            Me.aeSAdjE = aeSAdjE
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed proxy for the template operation. Its constructors, interface forwarding and wrappers
    ''' follow the same pattern as the insert client.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAeSAdjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeSAdjEPortType)
        Implements OnlineForms.FServicesPROD.templateAeSAdjEPortType
        
        ''' <summary>
        ''' Takes this contract's endpoint from configuration.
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
        ''' Builds from a binding and address given in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Forwards the request message unchanged to the channel. Editor browsing is set to
        ''' Advanced, so the payload wrapper is what normally appears to callers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeSAdjEPortType_templateAeSAdjE(ByVal request As OnlineForms.FServicesPROD.templateAeSAdjERequest) As OnlineForms.FServicesPROD.templateAeSAdjEResponse Implements OnlineForms.FServicesPROD.templateAeSAdjEPortType.templateAeSAdjE
            Return MyBase.Channel.templateAeSAdjE(request)
        End Function
        
        ''' <summary>
        ''' Synchronous wrapper. It sends the payload and returns only the AeSAdjEType from the
        ''' response, dropping the message wrapper.
        ''' </summary>
        Public Function templateAeSAdjE(ByVal templateAeSAdjE1 As OnlineForms.FServicesPROD.templateAeSAdjE) As OnlineForms.FServicesPROD.AeSAdjEType
            Dim inValue As OnlineForms.FServicesPROD.templateAeSAdjERequest = New OnlineForms.FServicesPROD.templateAeSAdjERequest()
            inValue.templateAeSAdjE = templateAeSAdjE1
            ' The cast routes through the port type member. The class's own templateAeSAdjE takes
            ' the bare payload, not the request message.
            Dim retVal As OnlineForms.FServicesPROD.templateAeSAdjEResponse = CType(Me,OnlineForms.FServicesPROD.templateAeSAdjEPortType).templateAeSAdjE(inValue)
            Return retVal.aeSAdjE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeSAdjEPortType_templateAeSAdjEAsync(ByVal request As OnlineForms.FServicesPROD.templateAeSAdjERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeSAdjEResponse) Implements OnlineForms.FServicesPROD.templateAeSAdjEPortType.templateAeSAdjEAsync
            Return MyBase.Channel.templateAeSAdjEAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous wrapper. It returns the task of the full response message, so the caller
        ''' reads aeSAdjE after awaiting.
        ''' </summary>
        Public Function templateAeSAdjEAsync(ByVal templateAeSAdjE As OnlineForms.FServicesPROD.templateAeSAdjE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeSAdjEResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeSAdjERequest = New OnlineForms.FServicesPROD.templateAeSAdjERequest()
            inValue.templateAeSAdjE = templateAeSAdjE
            Return CType(Me,OnlineForms.FServicesPROD.templateAeSAdjEPortType).templateAeSAdjEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query payload for finding accounts by document. It holds a criteria object, an optional list
    ''' of sort orders, and a facade attribute. Element order on the wire is fixed by the Order
    ''' values: aeSOciAccounts first, then list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSOciAccountsByDocument
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Criteria object sent as the first child element. If it is left Nothing, the element is
        ''' simply not written.
        ''' </summary>
        Private aeSOciAccountsField As AeSOciAccountsType
        
        ''' <summary>
        ''' Sort specification array. It stays Nothing until a caller assigns one.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' SPACE is the default facade value, but, as with every facade here, it is written
            ' only when facadeSpecified is True.
            Me.facadeField = FacadeType.SPACE
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSOciAccounts() As AeSOciAccountsType
            Get
                Return Me.aeSOciAccountsField
            End Get
            Set
                Me.aeSOciAccountsField = value
                Me.RaisePropertyChanged("aeSOciAccounts")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a wrapper element named list containing one sortOrder element per entry.
        ''' IsNullable False means Nothing entries are not written as nil elements.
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
        ''' Specified-pattern flag. It must be set True for the SPACE default, or any other value,
        ''' to be sent.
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
    ''' Request message for the find-accounts operation, unwrapped, with the query payload as its
    ''' only body part.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSOciAccountsByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSOciAccountsByDocument As OnlineForms.FServicesPROD.findAeSOciAccountsByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSOciAccountsByDocument As OnlineForms.FServicesPROD.findAeSOciAccountsByDocument)
            MyBase.New
            Me.findAeSOciAccountsByDocument = findAeSOciAccountsByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for the find-accounts operation. Its one body member is an array rather
    ''' than a single object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSOciAccountsByDocumentResponse
        
        ''' <summary>
        ''' Each array entry is read from an element named aeSOciAccounts inside the body element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSOciAccounts", IsNullable:=false),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSOciAccountsList() As OnlineForms.FServicesPROD.AeSOciAccountsType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSOciAccountsList() As OnlineForms.FServicesPROD.AeSOciAccountsType)
            MyBase.New
            Me.aeSOciAccountsList = aeSOciAccountsList
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed proxy for the find-accounts operation, built like the other two clients.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeSOciAccountsByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentPortType
        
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
        ''' Forwards the request to the channel and returns the full response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSOciAccountsByDocumentPortType_findAeSOciAccountsByDocument(ByVal request As OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentRequest) As OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentResponse Implements OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentPortType.findAeSOciAccountsByDocument
            Return MyBase.Channel.findAeSOciAccountsByDocument(request)
        End Function
        
        ''' <summary>
        ''' Synchronous query wrapper. It returns just the accounts array; its length and contents
        ''' are whatever the service reply deserialized to.
        ''' </summary>
        Public Function findAeSOciAccountsByDocument(ByVal findAeSOciAccountsByDocument1 As OnlineForms.FServicesPROD.findAeSOciAccountsByDocument) As OnlineForms.FServicesPROD.AeSOciAccountsType()
            Dim inValue As OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentRequest = New OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentRequest()
            inValue.findAeSOciAccountsByDocument = findAeSOciAccountsByDocument1
            ' The cast reaches the port type member, because the class's own method of this name
            ' takes the payload rather than the request.
            Dim retVal As OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentPortType).findAeSOciAccountsByDocument(inValue)
            Return retVal.aeSOciAccountsList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSOciAccountsByDocumentPortType_findAeSOciAccountsByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentPortType.findAeSOciAccountsByDocumentAsync
            Return MyBase.Channel.findAeSOciAccountsByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous query. It yields the whole response, so the caller reads aeSOciAccountsList
        ''' after awaiting.
        ''' </summary>
        Public Function findAeSOciAccountsByDocumentAsync(ByVal findAeSOciAccountsByDocument As OnlineForms.FServicesPROD.findAeSOciAccountsByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentRequest = New OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentRequest()
            inValue.findAeSOciAccountsByDocument = findAeSOciAccountsByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeSOciAccountsByDocumentPortType).findAeSOciAccountsByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query payload for finding organization documents. It has the same shape as the accounts
    ''' query, but takes organizationDocument as the criteria and defaults facade to DOCUMENT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findOrganizationDocumentByDocument
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Criteria object, serialized as the first child element.
        ''' </summary>
        Private organizationDocumentField As OrganizationDocumentType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' DOCUMENT is the default, but it is written only when facadeSpecified is True.
            Me.facadeField = FacadeType.DOCUMENT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property organizationDocument() As OrganizationDocumentType
            Get
                Return Me.organizationDocumentField
            End Get
            Set
                Me.organizationDocumentField = value
                Me.RaisePropertyChanged("organizationDocument")
            End Set
        End Property
        
        ''' <summary>
        ''' Sort orders, written as a list wrapper containing sortOrder items. Nothing entries are
        ''' skipped rather than written as nil.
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
        ''' Specified-pattern flag that controls whether the facade attribute is emitted.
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
    ''' Named schema type, unlike the anonymous payload classes above. It has a single components
    ''' element and no constructor, so components stays Nothing until it is assigned or
    ''' deserialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class OrganizationDocumentType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private componentsField As OrganizationDocumentTypeComponents
        
        ''' <summary>
        ''' The sole child element, at Order 0. Assigning it raises PropertyChanged like every other
        ''' setter in these payloads.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property components() As OrganizationDocumentTypeComponents
            Get
                Return Me.componentsField
            End Get
            Set
                Me.componentsField = value
                Me.RaisePropertyChanged("components")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
