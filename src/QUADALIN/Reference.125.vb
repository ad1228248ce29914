' Defines clients for three remote service operations, plus the message and parameter types those
' calls carry as XML. A caller fills in a parameter object, such as findAeSCtrEByKey with its
' aeSCtrEKey.contractNo, and passes it to a client's public method. That method wraps the object
' in a request message and calls the contract through the interface on Me, which forwards it to
' ClientBase.Channel. The synchronous form returns one member of the reply, while the Async form
' returns a task for the whole reply. Every parameter setter stores its value and then raises
' PropertyChanged, and facade is sent only when facadeSpecified is True.
Option Strict Off
Option Explicit On


Namespace QUADALIN

    ''' <summary>
    ''' Client for updateAeSBldCUdf. It inherits ClientBase over the port type and also implements
    ''' that port type, so calls made through the interface land in the explicitly named methods
    ''' below and reach the channel. ClientBase opens the channel on first use of Channel and owns
    ''' it until Close or Abort.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeSBldCUdfPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeSBldCUdfPortType)
        Implements OnlineForms.QUADALIN.updateAeSBldCUdfPortType
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration. ClientBase
        ''' throws when no endpoint matches or when more than one endpoint is configured for the
        ''' contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a configured endpoint by its name, which is needed when several endpoints share
        ''' this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration but sends to the given
        ''' address string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, except the address is an EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration: binding and address are both supplied in code, so the config
        ''' file has no effect on this instance.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract method under its own name, hidden from
        ''' IntelliSense by EditorBrowsable Advanced. It passes the request message straight to the
        ''' channel, which serializes it and performs the remote call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeSBldCUdfPortType_updateAeSBldCUdf(ByVal request As updateAeSBldCUdfRequest) As updateAePPhsPredResponse Implements updateAeSBldCUdfPortType.updateAeSBldCUdf
            Return MyBase.Channel.updateAeSBldCUdf(request)
        End Function
        
        ''' <summary>
        ''' Wraps the parameter object into a request message, invokes the contract, and returns
        ''' only the success member of the reply, so the rest of the reply is discarded.
        ''' </summary>
        Public Function updateAeSBldCUdf(ByVal updateAeSBldCUdf1 As updateAeSBldCUdf) As success
            Dim inValue As updateAeSBldCUdfRequest = New updateAeSBldCUdfRequest()
            inValue.updateAeSBldCUdf = updateAeSBldCUdf1
            ' The cast is needed because the contract method is implemented under a different
            ' public name, and calling through the interface dispatches to it. A service fault or
            ' communication failure surfaces here as an exception from the channel.
            Dim retVal As updateAePPhsPredResponse = CType(Me,updateAeSBldCUdfPortType).updateAeSBldCUdf(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeSBldCUdfPortType_updateAeSBldCUdfAsync(ByVal request As updateAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeSBldCUdfPortType.updateAeSBldCUdfAsync
            ' Returns the channel's task without awaiting it, so completion, faults and
            ' cancellation all travel through that task.
            Return MyBase.Channel.updateAeSBldCUdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole reply rather than its success
        ''' member, so callers read that member themselves after awaiting.
        ''' </summary>
        Public Function updateAeSBldCUdfAsync(ByVal updateAeSBldCUdf As updateAeSBldCUdf) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As updateAeSBldCUdfRequest = New updateAeSBldCUdfRequest()
            inValue.updateAeSBldCUdf = updateAeSBldCUdf
            Return CType(Me,updateAeSBldCUdfPortType).updateAeSBldCUdfAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Parameter object for findAeSOciAccountsByDocument, written by XmlSerializer as an anonymous
    ''' inline schema type in the service namespace. It carries the accounts template, an optional
    ''' sort list and the facade attribute.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class findAeSOciAccountsByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The accounts value to search by, written as the first child element (Order 0).
        ''' </summary>
        Private aeSOciAccountsField As AeSOciAccountsType
        
        ''' <summary>
        ''' Sort instructions, one sortOrder element per entry.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Starts as FacadeType.SPACE, but that default reaches the XML only when
        ''' facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.SPACE
        
        ''' <summary>
        ''' False by default, so a newly built object sends no facade attribute at all.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSOciAccounts() As AeSOciAccountsType
            Get
                Return Me.aeSOciAccountsField
            End Get
            Set
                Me.aeSOciAccountsField = value
                ' Raised after the store on every set, even when the new value equals the old one.
                ' RaiseEvent does nothing when no handler is attached.
                Me.RaisePropertyChanged("aeSOciAccounts")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a list wrapper element holding sortOrder children, placed after
        ''' aeSOciAccounts. Because the array is not nullable, a Nothing array writes no list
        ''' element.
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
        ''' Written as an attribute on the parameter element rather than as a child, and only when
        ''' facadeSpecified allows it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Setting facade alone does not send it. For example, if facade is changed to
                ' another member but facadeSpecified stays False, the attribute is still omitted.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the XmlSerializer Specified convention: XmlIgnore keeps it out of the output,
        ''' and its value decides whether facade is emitted. Set it to True together with facade.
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
        ''' Each class in this namespace declares its own copy of this event and raiser; they share
        ''' no base class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The string passed is the public property name, which bound listeners use to refresh just
        ''' that property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for findAeSOciAccountsByDocument. With IsWrapped False, the parameter object
    ''' is the direct child of the message body, with no operation wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSOciAccountsByDocumentRequest
        
        ''' <summary>
        ''' The single body member, qualified with the service namespace. Order 0 places it first in
        ''' the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSOciAccountsByDocument As findAeSOciAccountsByDocument
        
        ''' <summary>
        ''' Leaves the body member Nothing, and the client methods assign it afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the body member in one step. The client methods use the parameterless form and
        ''' assign the field instead.
        ''' </summary>
        Public Sub New(ByVal findAeSOciAccountsByDocument As findAeSOciAccountsByDocument)
            MyBase.New
            Me.findAeSOciAccountsByDocument = findAeSOciAccountsByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for findAeSOciAccountsByDocument, also unwrapped, whose body is a single array
    ''' of accounts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSOciAccountsByDocumentResponse
        
        ''' <summary>
        ''' Each entry is read and written as an aeSOciAccounts element, and IsNullable False means
        ''' entries are not written as nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSOciAccounts", IsNullable:=false)>  _
        Public aeSOciAccountsList() As AeSOciAccountsType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSOciAccountsList() As AeSOciAccountsType)
            MyBase.New
            Me.aeSOciAccountsList = aeSOciAccountsList
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for findAeSOciAccountsByDocument, built like the update client: explicit contract
    ''' methods forward to the channel, and public methods wrap and unwrap messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSOciAccountsByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSOciAccountsByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeSOciAccountsByDocumentPortType
        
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
        ''' Reached only through the interface. It exchanges whole request and response messages
        ''' with the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSOciAccountsByDocumentPortType_findAeSOciAccountsByDocument(ByVal request As findAeSOciAccountsByDocumentRequest) As findAeSOciAccountsByDocumentResponse Implements findAeSOciAccountsByDocumentPortType.findAeSOciAccountsByDocument
            Return MyBase.Channel.findAeSOciAccountsByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns just the accounts array from the reply. For example, a reply with two
        ''' aeSOciAccounts elements yields an array of length 2.
        ''' </summary>
        Public Function findAeSOciAccountsByDocument(ByVal findAeSOciAccountsByDocument1 As findAeSOciAccountsByDocument) As AeSOciAccountsType()
            Dim inValue As findAeSOciAccountsByDocumentRequest = New findAeSOciAccountsByDocumentRequest()
            inValue.findAeSOciAccountsByDocument = findAeSOciAccountsByDocument1
            ' Goes through the interface so the call reaches the explicit implementation and then
            ' the channel.
            Dim retVal As findAeSOciAccountsByDocumentResponse = CType(Me,findAeSOciAccountsByDocumentPortType).findAeSOciAccountsByDocument(inValue)
            Return retVal.aeSOciAccountsList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSOciAccountsByDocumentPortType_findAeSOciAccountsByDocumentAsync(ByVal request As findAeSOciAccountsByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciAccountsByDocumentResponse) Implements findAeSOciAccountsByDocumentPortType.findAeSOciAccountsByDocumentAsync
            Return MyBase.Channel.findAeSOciAccountsByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Awaiting the task gives the full reply. Read aeSOciAccountsList from it to get what the
        ''' synchronous method returns.
        ''' </summary>
        Public Function findAeSOciAccountsByDocumentAsync(ByVal findAeSOciAccountsByDocument As findAeSOciAccountsByDocument) As System.Threading.Tasks.Task(Of findAeSOciAccountsByDocumentResponse)
            Dim inValue As findAeSOciAccountsByDocumentRequest = New findAeSOciAccountsByDocumentRequest()
            inValue.findAeSOciAccountsByDocument = findAeSOciAccountsByDocument
            Return CType(Me,findAeSOciAccountsByDocumentPortType).findAeSOciAccountsByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Parameter object for findAeSCtrEByKey: a key element plus the facade attribute. Facade
    ''' starts as CONTRACT but is sent only when facadeSpecified is True.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class findAeSCtrEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Identifies the record to fetch through its contractNo attribute.
        ''' </summary>
        Private aeSCtrEKeyField As AeSCtrEKeyType
        
        Private facadeField As FacadeType = FacadeType.CONTRACT
        
        ''' <summary>
        ''' Must be True for the CONTRACT default, or any other facade value, to appear in the
        ''' request.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Only child element of the parameter. If it is left Nothing, no key element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSCtrEKey() As AeSCtrEKeyType
            Get
                Return Me.aeSCtrEKeyField
            End Get
            Set
                Me.aeSCtrEKeyField = value
                Me.RaisePropertyChanged("aeSCtrEKey")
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
        ''' Never serialized itself, it only decides whether facade is written.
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
        ''' Same notification pattern as the other parameter types, raised once per property set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Key type declared as a named schema type in the service namespace rather than an anonymous
    ''' one. Its only data is the contractNo attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private contractNoField As String
        
        ''' <summary>
        ''' Sent as an attribute on the key element. A Nothing value leaves the attribute out.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property contractNo() As String
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for findAeSCtrEByKey, unwrapped, so the findAeSCtrEByKey element sits
    ''' directly in the message body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSCtrEByKeyRequest
        
        ''' <summary>
        ''' The only body member, in the service namespace, at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSCtrEByKey As findAeSCtrEByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSCtrEByKey As findAeSCtrEByKey)
            MyBase.New
            Me.findAeSCtrEByKey = findAeSCtrEByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for findAeSCtrEByKey. Its reply type is templateAeSCtrEResponse, from which the
    ''' synchronous method takes aeSCtrE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSCtrEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSCtrEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeSCtrEByKeyPortType
        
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
        ''' Forwards the request message to the channel and returns the full
        ''' templateAeSCtrEResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSCtrEByKeyPortType_findAeSCtrEByKey(ByVal request As findAeSCtrEByKeyRequest) As templateAeSCtrEResponse Implements findAeSCtrEByKeyPortType.findAeSCtrEByKey
            Return MyBase.Channel.findAeSCtrEByKey(request)
        End Function
        
        ''' <summary>
        ''' Typical use: set aeSCtrEKey.contractNo on the parameter, call this, and receive the
        ''' aeSCtrE member. Nothing else in the reply reaches the caller.
        ''' </summary>
        Public Function findAeSCtrEByKey(ByVal findAeSCtrEByKey1 As findAeSCtrEByKey) As AeSCtrEType
            Dim inValue As findAeSCtrEByKeyRequest = New findAeSCtrEByKeyRequest()
            inValue.findAeSCtrEByKey = findAeSCtrEByKey1
            ' A fault from the service is raised here as an exception, before retVal is read.
            Dim retVal As templateAeSCtrEResponse = CType(Me,findAeSCtrEByKeyPortType).findAeSCtrEByKey(inValue)
            Return retVal.aeSCtrE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSCtrEByKeyPortType_findAeSCtrEByKeyAsync(ByVal request As findAeSCtrEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeSCtrEResponse) Implements findAeSCtrEByKeyPortType.findAeSCtrEByKeyAsync
            Return MyBase.Channel.findAeSCtrEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a task of the full reply, and the caller takes aeSCtrE after awaiting it.
        ''' </summary>
        Public Function findAeSCtrEByKeyAsync(ByVal findAeSCtrEByKey As findAeSCtrEByKey) As System.Threading.Tasks.Task(Of templateAeSCtrEResponse)
            Dim inValue As findAeSCtrEByKeyRequest = New findAeSCtrEByKeyRequest()
            inValue.findAeSCtrEByKey = findAeSCtrEByKey
            Return CType(Me,findAeSCtrEByKeyPortType).findAeSCtrEByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Parameter object for a find-by-document query on organization documents. It has the same
    ''' shape as findAeSOciAccountsByDocument: a template element, a sortOrder list, and a facade
    ''' that starts as DOCUMENT.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class findOrganizationDocumentByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The search template, written as the first child element.
        ''' </summary>
        Private organizationDocumentField As OrganizationDocumentType
        
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' DOCUMENT is the starting value, but it is transmitted only when facadeFieldSpecified is
        ''' True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.DOCUMENT
        
        Private facadeFieldSpecified As Boolean
        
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
        ''' Second child element: a list wrapper with sortOrder items, omitted when the array is
        ''' Nothing.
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
        ''' Gates the facade attribute, and is itself never written to the XML.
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
    ''' Named schema type in the service namespace holding one components element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class OrganizationDocumentType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private componentsField As OrganizationDocumentTypeComponents
        
        ''' <summary>
        ''' Written as the only child element, and a Nothing value leaves it out.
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
        
        ''' <summary>
        ''' Raises PropertyChanged with the name passed in, here "components" whenever that property
        ''' is set.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
