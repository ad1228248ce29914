' Defines SOAP message contracts, XML-serializable data classes and WCF client proxies for remote
' operations in the QUADALIN namespace. A caller builds an operation argument object, such as
' findAeSSecCNotesByDocument or updateAeCpConsultInv, and passes it to a proxy's public method.
' The proxy wraps it in a Request message contract, sends it through the channel that ClientBase
' opens, and unwraps the result array from the Response contract. Every data class stores each
' value in a private field and raises PropertyChanged from its setter, so bound UI sees each
' assignment. The facade attribute on the argument classes reaches the wire only when its paired
' facadeSpecified flag is True.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace QUADALIN
    
    ''' <summary>
    ''' Response contract for the work-order-document lookup. IsWrapped false puts the array element
    ''' directly in the SOAP body with no wrapper element named after the operation, so the element
    ''' names and namespace below must match what the service sends.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findWorkOrderDocumentDTOByDocumentResponse
        
        ''' <summary>
        ''' Each array entry is read and written as an "aePProE" element. IsNullable false means no
        ''' xsi:nil marker is written for Nothing entries. If the service sends no list element, the
        ''' field stays Nothing rather than becoming an empty array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePProE", IsNullable:=false)>  _
        Public aePProEList() As AePProEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array reference as is, so later changes to that array show through
        ''' this response object.
        ''' </summary>
        Public Sub New(ByVal aePProEList() As AePProEType)
            MyBase.New
            Me.aePProEList = aePProEList
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Proxy for the work-order-document operation. ClientBase supplies the channel, the endpoint
    ''' configuration and the open/close lifetime. The class also implements the service contract
    ''' itself, so its public convenience methods can route calls through the interface members
    ''' below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findWorkOrderDocumentDTOByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType)
        Implements OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration. Construction
        ''' fails if the configuration does not resolve to a usable endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint element with this name. This matters when the
        ''' configuration holds more than one endpoint for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding and behaviors, but replaces its address with this URI
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the channel without reading configuration. The caller supplies both the binding
        ''' and the address, so both must match what the service expects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract's synchronous operation. It forwards the full
        ''' message contract unchanged to the channel, which serializes the request and blocks until
        ''' the response arrives or a fault or timeout exception is thrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findWorkOrderDocumentDTOByDocumentPortType_findWorkOrderDocumentDTOByDocument(ByVal request As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest) As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse Implements OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType.findWorkOrderDocumentDTOByDocument
            Return MyBase.Channel.findWorkOrderDocumentDTOByDocument(request)
        End Function
        
        ''' <summary>
        ''' Convenience form that hides the message contracts. For example, passing an argument
        ''' object A builds a Request whose only body member is A, sends it, and returns just the
        ''' response's aePProEList, which may be Nothing.
        ''' </summary>
        Public Function findWorkOrderDocumentDTOByDocument(ByVal findWorkOrderDocumentDTOByDocument1 As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocument) As OnlineForms.QUADALIN.AePProEType()
            Dim inValue As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest = New OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest()
            inValue.findWorkOrderDocumentDTOByDocument = findWorkOrderDocumentDTOByDocument1
            ' The CType to the contract interface is needed to reach the explicit implementation
            ' above. A plain call on Me by this name resolves to this overload family, not to the
            ' interface member.
            Dim retVal As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType).findWorkOrderDocumentDTOByDocument(inValue)
            ' Only the array is returned. Any other response content is dropped, and there is no
            ' check for a Nothing response or list.
            Return retVal.aePProEList
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the explicit member. It returns the channel's task directly,
        ''' so faults surface when the task is awaited, not when this method returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findWorkOrderDocumentDTOByDocumentPortType_findWorkOrderDocumentDTOByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse) Implements OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType.findWorkOrderDocumentDTOByDocumentAsync
            Return MyBase.Channel.findWorkOrderDocumentDTOByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole Response contract inside the task.
        ''' Callers read aePProEList themselves after awaiting.
        ''' </summary>
        Public Function findWorkOrderDocumentDTOByDocumentAsync(ByVal findWorkOrderDocumentDTOByDocument As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest = New OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest()
            inValue.findWorkOrderDocumentDTOByDocument = findWorkOrderDocumentDTOByDocument
            Return CType(Me,OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType).findWorkOrderDocumentDTOByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Argument object for the notes lookup. It is serialized by XmlSerializer as an anonymous
    ''' schema type in the service namespace and carries a notes filter, a sort list and a facade
    ''' attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSSecCNotesByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Filter record whose attributes and details describe which notes to match.
        ''' </summary>
        Private aeSSecCNotesField As AeSSecCNotesType
        
        ''' <summary>
        ''' Sort entries. They are serialized as repeated "sortOrder" items inside a "list" element,
        ''' and their order in the array is the order sent.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Starts at NOTES. Because facadeFieldSpecified starts False, this default is not sent
        ''' unless facadeSpecified is set to True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.NOTES
        
        ''' <summary>
        ''' Backing store for the XmlSerializer "Specified" companion of facade. When False the
        ''' facade attribute is omitted on output. On input the serializer sets it True only if the
        ''' attribute was present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Raised after every property assignment, including assignments of the same value, because
        ''' the setters do not compare old and new values.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 and Order 1 fix this element before the sort list in the XML sequence. Changing
        ''' either value changes the wire format the service must accept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSSecCNotes() As AeSSecCNotesType
            Get
                Return Me.aeSSecCNotesField
            End Get
            Set
                Me.aeSSecCNotesField = value
                ' The field is updated before the event fires, so handlers that read the property
                ' see the new value.
                Me.RaisePropertyChanged("aeSSecCNotes")
            End Set
        End Property
        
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
        ''' Written as an XML attribute on the argument element, not as a child element. It is
        ''' emitted only when facadeSpecified is True. For example, setting facade = NOTES alone
        ''' sends nothing, while also setting facadeSpecified = True writes the attribute.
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
        ''' Excluded from XML by XmlIgnore. XmlSerializer still reads and sets it by naming
        ''' convention to decide whether facade is written.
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
        ''' Shared by all setters in this class. It sends Me as the sender and the given name as
        ''' PropertyName, so the names passed must match the property names for binding to update.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Notes record in its named schema type. It pairs an attributes block with a details block and
    ''' is used both as a lookup filter and as an item of the lookup response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSSecCNotesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeSSecCNotesTypeAttributes
        
        Private detailsField As AeSSecCNotesTypeDetails
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Attributes are serialized first (Order 0) and details second (Order 1). The service
        ''' reads them in that sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSSecCNotesTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSSecCNotesTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Field set of a notes record. Each member is an AttributeType, so every field carries that
    ''' type's own structure rather than a bare value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSSecCNotesTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The six fields below are serialized without explicit Order values, so XmlSerializer
        ''' writes them in declaration order. Reordering the declarations changes the element order
        ''' sent.
        ''' </summary>
        Private loginField As AttributeType
        
        Private seqField As AttributeType
        
        Private notesTypeField As AttributeType
        
        Private notesField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each property here follows the same pattern: store the field, then raise PropertyChanged
        ''' with the property's own name.
        ''' </summary>
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                Me.RaisePropertyChanged("login")
            End Set
        End Property
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property notesType() As AttributeType
            Get
                Return Me.notesTypeField
            End Get
            Set
                Me.notesTypeField = value
                Me.RaisePropertyChanged("notesType")
            End Set
        End Property
        
        Public Property notes() As AttributeType
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
                Me.RaisePropertyChanged("notes")
            End Set
        End Property
        
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Details block of a notes record. The class declares no data members of its own, so only the
    ''' element itself is exchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSSecCNotesTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Request contract for the notes lookup. Because it is unwrapped, the argument object is
    ''' placed directly in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSSecCNotesByDocumentRequest
        
        ''' <summary>
        ''' The single body member. Its element name comes from the field name and its namespace
        ''' from this attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSSecCNotesByDocument As OnlineForms.QUADALIN.findAeSSecCNotesByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's argument reference unchanged, so edits made to that object before
        ''' the call is sent still take effect.
        ''' </summary>
        Public Sub New(ByVal findAeSSecCNotesByDocument As OnlineForms.QUADALIN.findAeSSecCNotesByDocument)
            MyBase.New
            Me.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Response contract for the notes lookup, also unwrapped, so the service's array element sits
    ''' directly in the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSSecCNotesByDocumentResponse
        
        ''' <summary>
        ''' Each returned record is read as an "aeSSecCNotes" element. The array is Nothing when the
        ''' element is absent and empty when it has no items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSSecCNotes", IsNullable:=false)>  _
        Public aeSSecCNotesList() As AeSSecCNotesType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSSecCNotesList() As AeSSecCNotesType)
            MyBase.New
            Me.aeSSecCNotesList = aeSSecCNotesList
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the notes lookup. It follows the same layering as the work-order-document proxy:
    ''' public convenience methods wrap the argument and call the explicit contract members, which
    ''' call the ClientBase channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSSecCNotesByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType
        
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
        ''' Forwards the message contract to the channel and blocks until the response arrives.
        ''' Communication errors and service faults are raised as exceptions from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeSSecCNotesByDocumentPortType_findAeSSecCNotesByDocument(ByVal request As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest) As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentResponse Implements OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType.findAeSSecCNotesByDocument
            Return MyBase.Channel.findAeSSecCNotesByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the argument in a new Request, sends it through the interface member, and returns
        ''' only the notes array. A response with no list yields Nothing, so callers must check
        ''' before iterating.
        ''' </summary>
        Public Function findAeSSecCNotesByDocument(ByVal findAeSSecCNotesByDocument1 As OnlineForms.QUADALIN.findAeSSecCNotesByDocument) As OnlineForms.QUADALIN.AeSSecCNotesType()
            Dim inValue As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest = New OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest()
            inValue.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument1
            Dim retVal As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType).findAeSSecCNotesByDocument(inValue)
            ' Other response content is discarded. Only the array reaches the caller.
            Return retVal.aeSSecCNotesList
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unchanged. Errors appear when the task is awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeSSecCNotesByDocumentPortType_findAeSSecCNotesByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSSecCNotesByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType.findAeSSecCNotesByDocumentAsync
            Return MyBase.Channel.findAeSSecCNotesByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' The parameter shares its name with its type, so the type inside this method is written
        ''' fully qualified. The task yields the whole Response contract, not just the array.
        ''' </summary>
        Public Function findAeSSecCNotesByDocumentAsync(ByVal findAeSSecCNotesByDocument As OnlineForms.QUADALIN.findAeSSecCNotesByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSSecCNotesByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest = New OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest()
            inValue.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType).findAeSSecCNotesByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Argument object for the consult-invoice update. It carries one record and the same optional
    ''' facade attribute pattern as the notes lookup argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeCpConsultInv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record to send. It is the only element child, at Order 0.
        ''' </summary>
        Private aeCpConsultInvField As AeCpConsultInvType
        
        ''' <summary>
        ''' Default facade differs from the notes lookup's. As with that class, the value is not
        ''' sent until facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.PURCHASING
        
        ''' <summary>
        ''' Starts False, so a freshly built update omits the facade attribute unless the caller
        ''' opts in.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpConsultInv() As AeCpConsultInvType
            Get
                Return Me.aeCpConsultInvField
            End Get
            Set
                Me.aeCpConsultInvField = value
                Me.RaisePropertyChanged("aeCpConsultInv")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute of the update element, guarded by facadeSpecified.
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
        ''' Not serialized itself. XmlSerializer uses it only to decide whether to write facade and
        ''' to record whether facade was read.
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request contract for the update. It is unwrapped, so the update argument is the direct child
    ''' of the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCpConsultInvRequest
        
        ''' <summary>
        ''' Only body member of the update request. Its element name and namespace must match what
        ''' the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCpConsultInv As OnlineForms.QUADALIN.updateAeCpConsultInv
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the caller's update object by reference. It is serialized only when the request is
        ''' actually sent.
        ''' </summary>
        Public Sub New(ByVal updateAeCpConsultInv As OnlineForms.QUADALIN.updateAeCpConsultInv)
            MyBase.New
            Me.updateAeCpConsultInv = updateAeCpConsultInv
        End Sub
    End Class
    
End Namespace
