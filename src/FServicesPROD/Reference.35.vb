' Client side of one SOAP operation, findWorkOrderDocumentDTOByDocument, plus XML-serializable
' data types used in such messages. A caller passes a findWorkOrderDocumentDTOByDocument argument
' to the client. The client wraps it in a request message contract, sends it through the WCF
' channel and returns the aePProEList array from the response. The data classes are property bags:
' every setter stores the value and raises PropertyChanged, and XmlSerializer attributes fix
' element order, element-or-attribute placement and array item names. State lives only in
' per-instance fields, and the only call order needed is constructing a client before calling it.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace FServicesPROD
    
    ''' <summary>
    ''' Message contract with IsWrapped false, so its single body member is written as a direct
    ''' child of the SOAP body instead of being nested inside an element named after this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findWorkOrderDocumentDTOByDocumentRequest
        
        ''' <summary>
        ''' Order 0 puts this element first in the body. The namespace given here has to agree with
        ''' the service schema, or the element is not matched on the other side.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findWorkOrderDocumentDTOByDocument As FServicesPROD.findWorkOrderDocumentDTOByDocument
        
        ''' <summary>
        ''' Leaves the body member Nothing, so nothing is sent in the body until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument reference as given, with no validation or copy.
        ''' </summary>
        Public Sub New( _
                    ByVal findWorkOrderDocumentDTOByDocument As FServicesPROD.findWorkOrderDocumentDTOByDocument)
            MyBase.New
            Me.findWorkOrderDocumentDTOByDocument = findWorkOrderDocumentDTOByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response contract: the array below is read straight from the SOAP body rather than
    ''' from a wrapper element named after this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findWorkOrderDocumentDTOByDocumentResponse
        
        ''' <summary>
        ''' Read as an XML array whose items are named aePProE. IsNullable false means Nothing
        ''' entries are left out instead of being written as nil items. When the response carries no
        ''' such array, this field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePProE", IsNullable:=false)>  _
        Public aePProEList() As FServicesPROD.AePProEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the passed array itself, so later changes to that array show through this message.
        ''' </summary>
        Public Sub New(ByVal aePProEList() As FServicesPROD.AePProEType)
            MyBase.New
            Me.aePProEList = aePProEList
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase creates and owns the channel. The instance is a communication object that ends up
    ''' closed or faulted, and ClientBase implements IDisposable for releasing it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findWorkOrderDocumentDTOByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase takes the endpoint for this contract from application
        ''' configuration and throws if it cannot settle on exactly one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint element with this name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding but replaces its configured address with the given URI
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code, with no configuration lookup, so binding and
        ''' address must both be supplied.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation, hidden from normal IntelliSense. It hands the full
        ''' request message to the channel unchanged, so faults and communication exceptions reach
        ''' the caller as thrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findWorkOrderDocumentDTOByDocumentPortType_findWorkOrderDocumentDTOByDocument(ByVal request As OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentRequest) As OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentResponse Implements OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentPortType.findWorkOrderDocumentDTOByDocument
            Return MyBase.Channel.findWorkOrderDocumentDTOByDocument(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload that takes only the body object. For example, passing a DTO x
        ''' builds a request whose body member is x, sends it, and returns response.aePProEList.
        ''' That result may be Nothing when the reply has no array.
        ''' </summary>
        Public Function findWorkOrderDocumentDTOByDocument(ByVal findWorkOrderDocumentDTOByDocument1 As OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocument) As OnlineForms.FServicesPROD.AePProEType()
            Dim inValue As OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentRequest = New OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentRequest()
            inValue.findWorkOrderDocumentDTOByDocument = findWorkOrderDocumentDTOByDocument1
            ' The cast is needed because the public method on this class with the same name takes
            ' the body object, not the request. Going through the interface reaches the explicit
            ' implementation above.
            Dim retVal As OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentPortType).findWorkOrderDocumentDTOByDocument(inValue)
            Return retVal.aePProEList
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the explicit implementation, returning the channel's Task
        ''' without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findWorkOrderDocumentDTOByDocumentPortType_findWorkOrderDocumentDTOByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentResponse) Implements OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentPortType.findWorkOrderDocumentDTOByDocumentAsync
            Return MyBase.Channel.findWorkOrderDocumentDTOByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this does not unwrap the result. The Task yields the
        ''' whole response, so the caller reads aePProEList after awaiting it.
        ''' </summary>
        Public Function findWorkOrderDocumentDTOByDocumentAsync(ByVal findWorkOrderDocumentDTOByDocument As OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentRequest = New OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentRequest()
            inValue.findWorkOrderDocumentDTOByDocument = findWorkOrderDocumentDTOByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentPortType).findWorkOrderDocumentDTOByDocumentAsync(inValue)
        End Function
    End Class

    
    ''' <summary>
    ''' Anonymous XML type, meaning its schema type is declared inline in its element rather than
    ''' under its own type name. Two elements are written in a fixed order, plus an optional facade
    ''' attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findRegionDocumentByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for the first element; Nothing means the element is omitted.
        ''' </summary>
        Private regionDocumentField As OnlineForms.FServicesPROD.RegionDocumentType
        
        ''' <summary>
        ''' Backing array for the sortOrder items; Nothing leaves out the whole list element.
        ''' </summary>
        Private listField() As OnlineForms.FServicesPROD.SortObjectType
        
        ''' <summary>
        ''' Enum backing field. Being a value type, it always holds some value, so presence on the
        ''' wire is tracked separately.
        ''' </summary>
        Private facadeField As OnlineForms.FServicesPROD.FacadeType
        
        ''' <summary>
        ''' Follows XmlSerializer's Specified convention. While False, facade is not written,
        ''' whatever its value; on reading, it becomes True only when the attribute was present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to DOCUMENT. Because facadeSpecified starts False, this default is still
        ''' not sent until facadeSpecified is set to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = OnlineForms.FServicesPROD.FacadeType.DOCUMENT
        End Sub
        
        ''' <summary>
        ''' Order 0 places regionDocument before list in the serialized element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property regionDocument() As OnlineForms.FServicesPROD.RegionDocumentType
            Get
                Return Me.regionDocumentField
            End Get
            Set
                Me.regionDocumentField = value
                Me.RaisePropertyChanged("regionDocument")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places the array after regionDocument. Each entry becomes a sortOrder child, and
        ''' Nothing entries are skipped because IsNullable is false.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As OnlineForms.FServicesPROD.SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML attribute on this element, not as a child element, so it carries no
        ''' Order.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As OnlineForms.FServicesPROD.FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. The serializer consults it to decide
        ''' whether to write facade, so assigning facade alone has no effect on the output.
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
        ''' Raised by every setter in this class. Handlers receive the property name exactly as
        ''' written in each setter string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed. Setters
        ''' call this even when the new value equals the old one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    
    ''' <summary>
    ''' Named schema type holding a single components element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class RegionDocumentType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for the only element; Nothing omits it from the output.
        ''' </summary>
        Private componentsField As OnlineForms.FServicesPROD.RegionDocumentTypeComponents
        
        ''' <summary>
        ''' Order 0, the only element in the sequence, placed at this member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property components() As OnlineForms.FServicesPROD.RegionDocumentTypeComponents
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

    
    ''' <summary>
    ''' Has no data members, so it serializes as an empty element. Child elements arriving in a
    ''' reply have no member to land in and are not kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared for the interface, but no setter exists here to raise it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    
    ''' <summary>
    ''' Groups an attributes part and a details part, written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProOffsetType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Attributes part, emitted first because of Order 0.
        ''' </summary>
        Private attributesField As OnlineForms.FServicesPROD.AePProOffsetTypeAttributes
        
        ''' <summary>
        ''' Details part, emitted second because of Order 1; its type has no members, so it is
        ''' always empty.
        ''' </summary>
        Private detailsField As OnlineForms.FServicesPROD.AePProOffsetTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As OnlineForms.FServicesPROD.AePProOffsetTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As OnlineForms.FServicesPROD.AePProOffsetTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    
    ''' <summary>
    ''' Properties here carry no Order, so the serializer writes them in declaration order. Adding
    ''' Order to one of them would require adding it to all, or serialization setup fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProOffsetTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field holds one AttributeType element named after its property; Nothing
        ''' omits that element.
        ''' </summary>
        Private proposalField As OnlineForms.FServicesPROD.AttributeType
        
        Private offsetfundingCodeField As OnlineForms.FServicesPROD.AttributeType
        
        Private offsetsubCodeField As OnlineForms.FServicesPROD.AttributeType
        
        Private seqField As OnlineForms.FServicesPROD.AttributeType
        
        Private subLedgerField As OnlineForms.FServicesPROD.AttributeType
        
        Private startDateField As OnlineForms.FServicesPROD.AttributeType
        
        Private endDateField As OnlineForms.FServicesPROD.AttributeType
        
        Private lockedDistField As OnlineForms.FServicesPROD.AttributeType
        
        Private editDateField As OnlineForms.FServicesPROD.AttributeType
        
        Private editClerkField As OnlineForms.FServicesPROD.AttributeType
        
        ''' <summary>
        ''' This property and those after it only store the value and raise PropertyChanged with the
        ''' matching name. Renaming one means changing its string as well, or listeners see the old
        ''' name.
        ''' </summary>
        Public Property proposal() As OnlineForms.FServicesPROD.AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        Public Property offsetfundingCode() As OnlineForms.FServicesPROD.AttributeType
            Get
                Return Me.offsetfundingCodeField
            End Get
            Set
                Me.offsetfundingCodeField = value
                Me.RaisePropertyChanged("offsetfundingCode")
            End Set
        End Property
        
        Public Property offsetsubCode() As OnlineForms.FServicesPROD.AttributeType
            Get
                Return Me.offsetsubCodeField
            End Get
            Set
                Me.offsetsubCodeField = value
                Me.RaisePropertyChanged("offsetsubCode")
            End Set
        End Property
        
        Public Property seq() As OnlineForms.FServicesPROD.AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property subLedger() As OnlineForms.FServicesPROD.AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                Me.subLedgerField = value
                Me.RaisePropertyChanged("subLedger")
            End Set
        End Property
        
        Public Property startDate() As OnlineForms.FServicesPROD.AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        Public Property endDate() As OnlineForms.FServicesPROD.AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        Public Property lockedDist() As OnlineForms.FServicesPROD.AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
            End Set
        End Property
        
        Public Property editDate() As OnlineForms.FServicesPROD.AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As OnlineForms.FServicesPROD.AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    
    ''' <summary>
    ''' Anonymous type with no members, so it always round-trips as an empty details element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProOffsetTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared to satisfy the interface; nothing in this class raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
