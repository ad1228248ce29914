' Defines client contracts and proxies for three remote service operations: a keyed lookup, a
' template request and a document search that returns a list. It also defines an update payload
' and the asset record it carries. Each call follows the same path: a public proxy method wraps
' the caller's payload in a request message contract and hands it to the port-type interface,
' which forwards it to the WCF channel; the method then unwraps the reply's single body member.
' Payload classes are written by XmlSerializer into the service's XML namespace, and every
' property setter raises PropertyChanged so bound listeners see edits. Option Strict and Explicit
' reject implicit narrowing conversions and undeclared variables here.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Threading.Tasks
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Request message for the keyed lookup. IsWrapped false writes the single body member straight
    ''' into the message body with no operation wrapper element, so the payload's own element
    ''' becomes the body's content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSFndApiByKeyRequest
        
        ''' <summary>
        ''' Order 0 and the namespace fix where the payload element goes and which XML namespace it
        ''' is qualified with. Both must match what the service expects for this element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSFndApiByKey As FServicesPROD.findAeSFndApiByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the body member in one step. This is the same as calling the default constructor
        ''' and then assigning the field, which is what the proxy methods below do.
        ''' </summary>
        Public Sub New(ByVal findAeSFndApiByKey As FServicesPROD.findAeSFndApiByKey)
            MyBase.New
            Me.findAeSFndApiByKey = findAeSFndApiByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for the keyed lookup, also unwrapped. The synchronous proxy method returns
    ''' only its aeSFndApi member to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSFndApiByKeyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSFndApi As FServicesPROD.AeSFndApiType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSFndApi As FServicesPROD.AeSFndApiType)
            MyBase.New
            Me.aeSFndApi = aeSFndApi
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the keyed lookup. ClientBase owns the channel and its lifecycle, so each instance
    ''' talks to one endpoint and should be closed, or aborted after a failure, once the caller is
    ''' done with it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeSFndApiByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.findAeSFndApiByKeyPortType)
        Implements FServicesPROD.findAeSFndApiByKeyPortType
        
        ''' <summary>
        ''' Uses the one endpoint configured in the application configuration for this contract.
        ''' ClientBase throws if there is no such endpoint or if there are several.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, which is useful when several
        ''' endpoints serve the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configuration entry but sends to the address
        ''' given as a URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, but the address is an EndpointAddress, which can also
        ''' carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely, so the binding and address built in code are all the
        ''' proxy uses.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface operation under a distinct name. EditorBrowsable Advanced hides
        ''' it from IntelliSense by default, while the public wrapper below exposes a signature that
        ''' takes the plain payload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeSFndApiByKeyPortType_findAeSFndApiByKey(ByVal request As FServicesPROD.findAeSFndApiByKeyRequest) As FServicesPROD.findAeSFndApiByKeyResponse Implements FServicesPROD.findAeSFndApiByKeyPortType.findAeSFndApiByKey
            ' Channel is ClientBase's typed channel and is opened on first use if the caller has
            ' not opened it. Transport errors and SOAP faults surface here as exceptions.
            Return MyBase.Channel.findAeSFndApiByKey(request)
        End Function
        
        ''' <summary>
        ''' Synchronous lookup: wraps the payload in a request contract, sends it and returns only
        ''' the aeSFndApi member of the reply.
        ''' </summary>
        Public Function findAeSFndApiByKey(ByVal findAeSFndApiByKey1 As FServicesPROD.findAeSFndApiByKey) As FServicesPROD.AeSFndApiType
            Dim inValue As FServicesPROD.findAeSFndApiByKeyRequest = New FServicesPROD.findAeSFndApiByKeyRequest()
            inValue.findAeSFndApiByKey = findAeSFndApiByKey1
            ' Casting Me to the interface dispatches to the implementation above. Calling
            ' findAeSFndApiByKey by name here would instead resolve to this same public overload.
            Dim retVal As FServicesPROD.findAeSFndApiByKeyResponse = CType(Me,FServicesPROD.findAeSFndApiByKeyPortType).findAeSFndApiByKey(inValue)
            Return retVal.aeSFndApi
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart: returns the channel's task as is, without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeSFndApiByKeyPortType_findAeSFndApiByKeyAsync(ByVal request As FServicesPROD.findAeSFndApiByKeyRequest) As System.Threading.Tasks.Task(Of FServicesPROD.findAeSFndApiByKeyResponse) Implements FServicesPROD.findAeSFndApiByKeyPortType.findAeSFndApiByKeyAsync
            Return MyBase.Channel.findAeSFndApiByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, the task yields the whole response contract, so callers
        ''' read aeSFndApi from the awaited result themselves.
        ''' </summary>
        Public Function findAeSFndApiByKeyAsync(ByVal findAeSFndApiByKey As FServicesPROD.findAeSFndApiByKey) As System.Threading.Tasks.Task(Of FServicesPROD.findAeSFndApiByKeyResponse)
            Dim inValue As FServicesPROD.findAeSFndApiByKeyRequest = New FServicesPROD.findAeSFndApiByKeyRequest()
            inValue.findAeSFndApiByKey = findAeSFndApiByKey
            Return CType(Me,FServicesPROD.findAeSFndApiByKeyPortType).findAeSFndApiByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the template operation, carrying only the facade attribute. AnonymousType maps
    ''' the class to the inline type of its element in the schema rather than to a named schema
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeMoE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FServicesPROD.FacadeType
        
        ''' <summary>
        ''' Companion flag for facade. XmlSerializer writes the facade attribute only when this is
        ''' True, and sets it to True when it reads the attribute from incoming XML.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' SPACEMGT is the starting value. Because facadeSpecified stays False, the attribute
            ' is still left out of the XML until a caller sets facadeSpecified to True.
            Me.facadeField = FServicesPROD.FacadeType.SPACEMGT
        End Sub
        
        ''' <summary>
        ''' Written as an XML attribute on the payload element rather than as a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FServicesPROD.FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with facade
        ''' through the Specified suffix, so renaming either one breaks that pairing.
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
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter, even when the new value equals the old one. The string must
        ''' match the property name for bound listeners to react, and RaiseEvent does nothing when
        ''' no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request message for the template operation, holding the payload as its only body
    ''' member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeMoERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeMoE As FServicesPROD.templateAeMoE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeMoE As FServicesPROD.templateAeMoE)
            MyBase.New
            Me.templateAeMoE = templateAeMoE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the template operation. Its constructors follow the same choices as the lookup
    ''' proxy: the configured default endpoint, a named endpoint, an address override, or a binding
    ''' supplied in code.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAeMoEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.templateAeMoEPortType)
        Implements FServicesPROD.templateAeMoEPortType
        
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
        ''' The reply is typed as findAeMoEByKeyResponse rather than as a response class specific to
        ''' the template operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAeMoEPortType_templateAeMoE(ByVal request As FServicesPROD.templateAeMoERequest) As FServicesPROD.findAeMoEByKeyResponse Implements FServicesPROD.templateAeMoEPortType.templateAeMoE
            Return MyBase.Channel.templateAeMoE(request)
        End Function
        
        ''' <summary>
        ''' Sends the template payload and returns the aeMoE member of that reply.
        ''' </summary>
        Public Function templateAeMoE(ByVal templateAeMoE1 As FServicesPROD.templateAeMoE) As FServicesPROD.AeMoEType
            Dim inValue As FServicesPROD.templateAeMoERequest = New FServicesPROD.templateAeMoERequest()
            inValue.templateAeMoE = templateAeMoE1
            ' Same interface dispatch as in the lookup proxy, which avoids calling back into this
            ' public function.
            Dim retVal As FServicesPROD.findAeMoEByKeyResponse = CType(Me,FServicesPROD.templateAeMoEPortType).templateAeMoE(inValue)
            Return retVal.aeMoE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAeMoEPortType_templateAeMoEAsync(ByVal request As FServicesPROD.templateAeMoERequest) As System.Threading.Tasks.Task(Of FServicesPROD.findAeMoEByKeyResponse) Implements FServicesPROD.templateAeMoEPortType.templateAeMoEAsync
            Return MyBase.Channel.templateAeMoEAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the whole findAeMoEByKeyResponse, so callers take aeMoE from it after
        ''' awaiting.
        ''' </summary>
        Public Function templateAeMoEAsync(ByVal templateAeMoE As FServicesPROD.templateAeMoE) As System.Threading.Tasks.Task(Of FServicesPROD.findAeMoEByKeyResponse)
            Dim inValue As FServicesPROD.templateAeMoERequest = New FServicesPROD.templateAeMoERequest()
            inValue.templateAeMoE = templateAeMoE
            Return CType(Me,FServicesPROD.templateAeMoEPortType).templateAeMoEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the document search: a lease-invoice record used as the criteria, an optional
    ''' sort list and the facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeAstLeaseInvByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeAstLeaseInvField As FServicesPROD.AeAstLeaseInvType
        
        ''' <summary>
        ''' Sort entries for the search. When this is Nothing, the serializer leaves the list
        ''' element out entirely.
        ''' </summary>
        Private listField() As FServicesPROD.SortObjectType
        
        Private facadeField As FServicesPROD.FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' MP is the starting value, under the same rule as other facades: the attribute is
            ' sent only when facadeSpecified is True.
            Me.facadeField = FServicesPROD.FacadeType.MP
        End Sub
        
        ''' <summary>
        ''' Order 0 places this element before the sort list. Once one element member sets Order,
        ''' XmlSerializer requires all element members of the class to set it, so any new element
        ''' property needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeAstLeaseInv() As FServicesPROD.AeAstLeaseInvType
            Get
                Return Me.aeAstLeaseInvField
            End Get
            Set
                Me.aeAstLeaseInvField = value
                Me.RaisePropertyChanged("aeAstLeaseInv")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a list wrapper element with one sortOrder child per array entry. IsNullable
        ''' False means Nothing entries are skipped rather than written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property list() As FServicesPROD.SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the payload element. It is emitted only alongside a True facadeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FServicesPROD.FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with facade by name, exactly as in the template payload.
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
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request message for the document search.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeAstLeaseInvByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeAstLeaseInvByDocument As FServicesPROD.findAeAstLeaseInvByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeAstLeaseInvByDocument As FServicesPROD.findAeAstLeaseInvByDocument)
            MyBase.New
            Me.findAeAstLeaseInvByDocument = findAeAstLeaseInvByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for the document search, carrying an array of lease-invoice records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeAstLeaseInvByDocumentResponse
        
        ''' <summary>
        ''' Each record is read from an aeAstLeaseInv child element of the body member, and entries
        ''' that are Nothing are not written as nil elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeAstLeaseInv", IsNullable:=false)>  _
        Public aeAstLeaseInvList() As FServicesPROD.AeAstLeaseInvType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeAstLeaseInvList() As FServicesPROD.AeAstLeaseInvType)
            MyBase.New
            Me.aeAstLeaseInvList = aeAstLeaseInvList
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the document search. Its constructors and channel handling match the other two
    ''' proxies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeAstLeaseInvByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.findAeAstLeaseInvByDocumentPortType)
        Implements FServicesPROD.findAeAstLeaseInvByDocumentPortType
        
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
        ''' Forwards the request contract unchanged to the channel and returns its reply contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeAstLeaseInvByDocumentPortType_findAeAstLeaseInvByDocument(ByVal request As FServicesPROD.findAeAstLeaseInvByDocumentRequest) As FServicesPROD.findAeAstLeaseInvByDocumentResponse Implements FServicesPROD.findAeAstLeaseInvByDocumentPortType.findAeAstLeaseInvByDocument
            Return MyBase.Channel.findAeAstLeaseInvByDocument(request)
        End Function
        
        ''' <summary>
        ''' Synchronous search: returns the record array itself rather than the response wrapper.
        ''' </summary>
        Public Function findAeAstLeaseInvByDocument(ByVal findAeAstLeaseInvByDocument1 As FServicesPROD.findAeAstLeaseInvByDocument) As FServicesPROD.AeAstLeaseInvType()
            Dim inValue As FServicesPROD.findAeAstLeaseInvByDocumentRequest = New FServicesPROD.findAeAstLeaseInvByDocumentRequest()
            inValue.findAeAstLeaseInvByDocument = findAeAstLeaseInvByDocument1
            ' The interface cast reaches the implementation above instead of this public overload
            ' of the same name.
            Dim retVal As FServicesPROD.findAeAstLeaseInvByDocumentResponse = CType(Me,FServicesPROD.findAeAstLeaseInvByDocumentPortType).findAeAstLeaseInvByDocument(inValue)
            Return retVal.aeAstLeaseInvList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeAstLeaseInvByDocumentPortType_findAeAstLeaseInvByDocumentAsync(ByVal request As FServicesPROD.findAeAstLeaseInvByDocumentRequest) As System.Threading.Tasks.Task(Of FServicesPROD.findAeAstLeaseInvByDocumentResponse) Implements FServicesPROD.findAeAstLeaseInvByDocumentPortType.findAeAstLeaseInvByDocumentAsync
            Return MyBase.Channel.findAeAstLeaseInvByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the whole response contract, so callers read aeAstLeaseInvList from it
        ''' after awaiting.
        ''' </summary>
        Public Function findAeAstLeaseInvByDocumentAsync(ByVal findAeAstLeaseInvByDocument As FServicesPROD.findAeAstLeaseInvByDocument) As System.Threading.Tasks.Task(Of FServicesPROD.findAeAstLeaseInvByDocumentResponse)
            Dim inValue As FServicesPROD.findAeAstLeaseInvByDocumentRequest = New FServicesPROD.findAeAstLeaseInvByDocumentRequest()
            inValue.findAeAstLeaseInvByDocument = findAeAstLeaseInvByDocument
            Return CType(Me,FServicesPROD.findAeAstLeaseInvByDocumentPortType).findAeAstLeaseInvByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Update payload: one asset record plus the facade attribute, serialized as an anonymous
    ''' schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeAAssetE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeAAssetEField As FServicesPROD.AeAAssetEType
        
        Private facadeField As FServicesPROD.FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' ASSETMGT is the starting value, but like the other facades it is sent only once
            ' facadeSpecified is set to True.
            Me.facadeField = FServicesPROD.FacadeType.ASSETMGT
        End Sub
        
        ''' <summary>
        ''' The single asset record element. When it is Nothing, the serializer omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeAAssetE() As FServicesPROD.AeAAssetEType
            Get
                Return Me.aeAAssetEField
            End Get
            Set
                Me.aeAAssetEField = value
                Me.RaisePropertyChanged("aeAAssetE")
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the update element, paired with facadeSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FServicesPROD.FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether facade is written. On deserialization it becomes True when the
        ''' attribute was present.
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
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Asset record used by the update payload. Unlike the payload classes, this is a named schema
    ''' type. It has no constructor of its own, so both members start as Nothing and are left out of
    ''' the XML until set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeAAssetEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As FServicesPROD.AeAAssetETypeAttributes
        
        Private detailsField As FServicesPROD.AeAAssetETypeDetails
        
        ''' <summary>
        ''' Order 0 writes attributes before details, which keeps the element sequence fixed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As FServicesPROD.AeAAssetETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 follows attributes. Like every element member here, it needs an explicit Order
        ''' because the other member has one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As FServicesPROD.AeAAssetETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised by both setters with the property's name, with no check for whether the value
        ''' changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
