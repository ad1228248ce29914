' Client-side SOAP plumbing for three web service operations and the XML payload types they carry.
' Each port-type client derives from the WCF ClientBase. Its convenience method wraps the caller's
' payload in a request message object, calls its own interface implementation, which forwards to
' the underlying channel, and returns one member of the response. The payload classes are property
' bags serialized by XmlSerializer into the service's XML namespace, and every setter raises
' PropertyChanged so bound UI can track edits. Optional enum attributes pair with an ignored
' Specified flag that decides whether they appear on the wire.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Proxy for the document-based property profile lookup; it keeps no state of its own beyond
    ''' what ClientBase holds (binding, endpoint and channel).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findPropertyProfileDocumentByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentPortType
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint whose name matches, so that name must exist in the client
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configured endpoint but sends to the given
        ''' address instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' As the string overload, but with an EndpointAddress object, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation that passes the full request message straight to the
        ''' channel; it is hidden from IntelliSense so callers use the simpler overload below.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findPropertyProfileDocumentByDocumentPortType_findPropertyProfileDocumentByDocument(ByVal request As OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentRequest) As OnlineForms.FServicesPROD.findAeSBldCByDocumentResponse Implements OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentPortType.findPropertyProfileDocumentByDocument
            Return MyBase.Channel.findPropertyProfileDocumentByDocument(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: the caller supplies only the body object and gets back only the
        ''' aeSBldCList array.
        ''' </summary>
        Public Function findPropertyProfileDocumentByDocument(ByVal findPropertyProfileDocumentByDocument1 As OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocument) As OnlineForms.FServicesPROD.AeSBldCType()
            Dim inValue As OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentRequest = New OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentRequest()
            inValue.findPropertyProfileDocumentByDocument = findPropertyProfileDocumentByDocument1
            ' The interface member is implemented by the long-named method above, so casting Me to
            ' the contract is what reaches it by its contract name.
            Dim retVal As OnlineForms.FServicesPROD.findAeSBldCByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentPortType).findPropertyProfileDocumentByDocument(inValue)
            ' Returns the array from the response as is; if the response carries no list this is
            ' Nothing, and a Nothing response raises NullReferenceException here.
            Return retVal.aeSBldCList
        End Function
        
        ''' <summary>
        ''' Task-based twin of the explicit method above; the channel performs the asynchronous
        ''' send.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findPropertyProfileDocumentByDocumentPortType_findPropertyProfileDocumentByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSBldCByDocumentResponse) Implements OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentPortType.findPropertyProfileDocumentByDocumentAsync
            Return MyBase.Channel.findPropertyProfileDocumentByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole response task, so the caller
        ''' must read aeSBldCList after awaiting it.
        ''' </summary>
        Public Function findPropertyProfileDocumentByDocumentAsync(ByVal findPropertyProfileDocumentByDocument As OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSBldCByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentRequest = New OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentRequest()
            inValue.findPropertyProfileDocumentByDocument = findPropertyProfileDocumentByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocumentPortType).findPropertyProfileDocumentByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Body object for the templateAePProE operation; it carries only the facade attribute and no
    ''' child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAePProE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to WORKMGT, but the value reaches the XML only when facadeSpecified is True;
        ''' setting facade does not change that flag, so callers must set both.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.WORKMGT
        
        ''' <summary>
        ''' Follows the XmlSerializer Specified convention: False leaves the facade attribute out on
        ''' serialization, and on deserialization the flag becomes True when the attribute was
        ''' present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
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
        ''' Marked XmlIgnore, so the flag itself never appears in the XML; it only steers whether
        ''' facade is written.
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
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter, even when the assigned value equals the current one; with no
        ''' handler attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract with IsWrapped False, so the templateAePProE element itself is the SOAP
    ''' body content, with no extra wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAePProERequest
        
        ''' <summary>
        ''' Order 0 makes this the first, and here only, body part; the namespace forms part of the
        ''' element's qualified name on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAePProE As OnlineForms.FServicesPROD.templateAePProE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets callers build the message in one step instead of assigning the field afterwards.
        ''' </summary>
        Public Sub New(ByVal templateAePProE As OnlineForms.FServicesPROD.templateAePProE)
            MyBase.New
            Me.templateAePProE = templateAePProE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the templateAePProE operation, built the same way as the document lookup client:
    ''' constructors choose configuration or code, and explicit members forward to the channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePProEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAePProEPortType)
        Implements OnlineForms.FServicesPROD.templateAePProEPortType
        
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
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAePProEPortType_templateAePProE(ByVal request As OnlineForms.FServicesPROD.templateAePProERequest) As OnlineForms.FServicesPROD.findAePProEByKeyResponse Implements OnlineForms.FServicesPROD.templateAePProEPortType.templateAePProE
            Return MyBase.Channel.templateAePProE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the body, calls through the contract, and returns just the aePProE member of the
        ''' findAePProEByKeyResponse that the operation yields.
        ''' </summary>
        Public Function templateAePProE(ByVal templateAePProE1 As OnlineForms.FServicesPROD.templateAePProE) As OnlineForms.FServicesPROD.AePProEType
            Dim inValue As OnlineForms.FServicesPROD.templateAePProERequest = New OnlineForms.FServicesPROD.templateAePProERequest()
            inValue.templateAePProE = templateAePProE1
            ' The cast is needed for the same reason as in the document lookup client: the
            ' contract member is implemented under the long name.
            Dim retVal As OnlineForms.FServicesPROD.findAePProEByKeyResponse = CType(Me,OnlineForms.FServicesPROD.templateAePProEPortType).templateAePProE(inValue)
            Return retVal.aePProE
        End Function
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAePProEPortType_templateAePProEAsync(ByVal request As OnlineForms.FServicesPROD.templateAePProERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAePProEByKeyResponse) Implements OnlineForms.FServicesPROD.templateAePProEPortType.templateAePProEAsync
            Return MyBase.Channel.templateAePProEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task, so the aePProE member must be read after completion.
        ''' </summary>
        Public Function templateAePProEAsync(ByVal templateAePProE As OnlineForms.FServicesPROD.templateAePProE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAePProEByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAePProERequest = New OnlineForms.FServicesPROD.templateAePProERequest()
            inValue.templateAePProE = templateAePProE
            Return CType(Me,OnlineForms.FServicesPROD.templateAePProEPortType).templateAePProEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query body for an AeILocE search: a filter record, an optional sort list, and a facade
    ''' attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeILocEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeILocEField As AeILocEType
        
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Defaults to INVENTORY, unlike the WORKMGT default in templateAePProE; as there, it is
        ''' sent only when facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.INVENTORY
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values fix the element sequence in the XML: aeILocE first, then list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeILocE() As AeILocEType
            Get
                Return Me.aeILocEField
            End Get
            Set
                Me.aeILocEField = value
                Me.RaisePropertyChanged("aeILocE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list wrapper element holding one sortOrder child per array entry.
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
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declared as a named schema type rather than an anonymous one, and splits a record into
    ''' attributes and details parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeILocEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeILocETypeAttributes
        
        Private detailsField As AeILocETypeDetails
        
        ''' <summary>
        ''' Order 0 and 1 keep attributes ahead of details inside the serialized element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeILocETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeILocETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
