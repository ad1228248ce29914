' Declares SOAP client proxies and XML message types for the operations
' templateAePReqENotesAePReqE, findAeCpPrjCompFundByDocument and templateAeCpExtE. Each typed
' client wraps the caller's argument in a request message and sends it over its WCF channel
' through the port-type interface. The synchronous path then unwraps the response's single body
' member, while the Async path returns the whole response message. Data classes keep values in
' private backing fields and raise PropertyChanged from every setter. Optional facade attributes
' follow the XmlSerializer Specified pattern, so a default value reaches the wire only when its
' flag is set.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace QUADALIN
    
    ''' <summary>
    ''' Response message for templateAePReqENotesAePReqE. With IsWrapped false, aePReqENotes becomes
    ''' the top element of the SOAP body and no operation-named wrapper element surrounds it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAePReqENotesAePReqEResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aePReqENotes As AePReqENotesType
        
        ''' <summary>
        ''' Lets the message formatter create an empty instance before it fills aePReqENotes from a
        ''' received body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a response around an existing notes value; the value is stored as given,
        ''' including Nothing.
        ''' </summary>
        Public Sub New(ByVal aePReqENotes As AePReqENotesType)
            MyBase.New
            Me.aePReqENotes = aePReqENotes
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed WCF client for templateAePReqENotesAePReqE. Callers construct it with one of the
    ''' overloads below and then use either the unwrapped synchronous method or the Async method,
    ''' which returns the full response message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAePReqENotesAePReqEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of templateAePReqENotesAePReqEPortType)
        Implements templateAePReqENotesAePReqEPortType
        
        ''' <summary>
        ''' Takes both binding and address from the application configuration's client endpoint for
        ''' this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured client endpoint whose name matches endpointConfigurationName.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configured endpoint, but replaces its address with remoteAddress parsed
        ''' as a URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an already built EndpointAddress, which can also
        ''' carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without reading configuration, so binding and remoteAddress fully
        ''' define the endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation under a prefixed name, so it does not clash with the
        ''' public overload of the same operation name. It passes the request message unchanged to
        ''' the channel, which serializes it, sends it and deserializes the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAePReqENotesAePReqEPortType_templateAePReqENotesAePReqE(ByVal request As templateAePReqENotesAePReqERequest) As templateAePReqENotesAePReqEResponse Implements templateAePReqENotesAePReqEPortType.templateAePReqENotesAePReqE
            Return MyBase.Channel.templateAePReqENotesAePReqE(request)
        End Function
        
        ''' <summary>
        ''' Convenience call: wraps the caller's value in a request message, sends it synchronously
        ''' and returns only the aePReqENotes body member. Transport or SOAP faults raised by the
        ''' channel pass straight through to the caller.
        ''' </summary>
        Public Function templateAePReqENotesAePReqE(ByVal templateAePReqENotesAePReqE1 As templateAePReqENotesAePReqE) As AePReqENotesType
            Dim inValue As templateAePReqENotesAePReqERequest = New templateAePReqENotesAePReqERequest()
            inValue.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE1
            ' The cast to the interface routes the call to the prefixed forwarding method above.
            ' Without it, the public overload with this name, which takes a different parameter
            ' type, would be the only one visible.
            Dim retVal As templateAePReqENotesAePReqEResponse = CType(Me,templateAePReqENotesAePReqEPortType).templateAePReqENotesAePReqE(inValue)
            Return retVal.aePReqENotes
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the forwarding method; the channel completes the task when the
        ''' reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAePReqENotesAePReqEPortType_templateAePReqENotesAePReqEAsync(ByVal request As templateAePReqENotesAePReqERequest) As System.Threading.Tasks.Task(Of templateAePReqENotesAePReqEResponse) Implements templateAePReqENotesAePReqEPortType.templateAePReqENotesAePReqEAsync
            Return MyBase.Channel.templateAePReqENotesAePReqEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole response message. After
        ''' awaiting, a caller reads result.aePReqENotes to get the value the synchronous method
        ''' would have returned.
        ''' </summary>
        Public Function templateAePReqENotesAePReqEAsync(ByVal templateAePReqENotesAePReqE As templateAePReqENotesAePReqE) As System.Threading.Tasks.Task(Of templateAePReqENotesAePReqEResponse)
            Dim inValue As templateAePReqENotesAePReqERequest = New templateAePReqENotesAePReqERequest()
            inValue.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE
            Return CType(Me,templateAePReqENotesAePReqEPortType).templateAePReqENotesAePReqEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Body element of the find operation request. It carries a funding record (element order 0),
    ''' an optional sortOrder list (order 1) and a facade XML attribute. AnonymousType true means
    ''' the schema defines its type inline inside its element rather than as a named type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCpPrjCompFundByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCpPrjCompFundField As AeCpPrjCompFundType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer writes the facade attribute only while this flag is True. It starts False,
        ''' and assigning facade does not change it.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults facade to CP, but that value stays off the wire until facadeSpecified is set.
        ''' For example, a new instance serializes with no facade attribute; after facadeSpecified =
        ''' True, it carries facade with CP's XML name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CP
        End Sub
        
        ''' <summary>
        ''' Written first inside the request element, under the property name as element name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpPrjCompFund() As AeCpPrjCompFundType
            Get
                Return Me.aeCpPrjCompFundField
            End Get
            Set
                Me.aeCpPrjCompFundField = value
                Me.RaisePropertyChanged("aeCpPrjCompFund")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list element whose entries each appear as a sortOrder child. IsNullable
        ''' false means no xsi:nil marker is written for an entry. If the array itself is Nothing,
        ''' no list element is written.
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
        ''' Written as an XML attribute on the request element rather than as a child element, and
        ''' only when facadeSpecified is True.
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
        ''' XmlIgnore keeps this flag itself out of the XML; it only steers whether facade is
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
        
        ''' <summary>
        ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so setters work
        ''' without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes the property name as a plain string, so renaming a property also needs the
        ''' matching string in its setter changed. Every assignment raises the event, even when the
        ''' new value equals the old one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named schema type for one funding record. It is used both as the search input of the find
    ''' request and as each item of the find response array. It holds two child elements:
    ''' attributes, then details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeCpPrjCompFundTypeAttributes
        
        Private detailsField As AeCpPrjCompFundTypeDetails
        
        ''' <summary>
        ''' Order 0 places attributes before details, matching the sequence the schema expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPrjCompFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places details after attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPrjCompFundTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each setter stores the value before raising this event, so handlers that read the
        ''' property see the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Field set of one funding record, with every value carried as an AttributeType. None of the
    ''' twelve properties has an XmlElement attribute, so each is written under its own property
    ''' name in declaration order. A property left as Nothing is omitted from the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private fundingSourceField As AttributeType
        
        Private budgetPercentField As AttributeType
        
        Private lockedYnField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Every property below follows the same pattern: the getter returns the backing field and
        ''' the setter stores the value, then raises PropertyChanged with the property's own name.
        ''' </summary>
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = value
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from sequence above and from refSequence below; each is written as its own
        ''' element.
        ''' </summary>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is whatever the AttributeType holds; this class performs no range checks on
        ''' it.
        ''' </summary>
        Public Property budgetPercent() As AttributeType
            Get
                Return Me.budgetPercentField
            End Get
            Set
                Me.budgetPercentField = value
                Me.RaisePropertyChanged("budgetPercent")
            End Set
        End Property
        
        Public Property lockedYn() As AttributeType
            Get
                Return Me.lockedYnField
            End Get
            Set
                Me.lockedYnField = value
                Me.RaisePropertyChanged("lockedYn")
            End Set
        End Property
        
        ''' <summary>
        ''' startDate and endDate are stored independently; nothing here checks that one precedes
        ''' the other.
        ''' </summary>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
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
        
        ''' <summary>
        ''' Last element in the attributes block, so it is written after editDate.
        ''' </summary>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per assignment to any of the twelve properties, carrying that property's
        ''' name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Details part of a funding record. It declares no properties, so an instance serializes as a
    ''' details element with no children or attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the find operation. With IsWrapped false, the
    ''' findAeCpPrjCompFundByDocument element sits directly in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeCpPrjCompFundByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCpPrjCompFundByDocument As findAeCpPrjCompFundByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given query object as the single body member.
        ''' </summary>
        Public Sub New(ByVal findAeCpPrjCompFundByDocument As findAeCpPrjCompFundByDocument)
            MyBase.New
            Me.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for the find operation. The body holds a list element whose children are
    ''' aeCpPrjCompFund records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeCpPrjCompFundByDocumentResponse
        
        ''' <summary>
        ''' XmlArrayItem names each array entry aeCpPrjCompFund; the array itself maps to the body
        ''' member named aeCpPrjCompFundList.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompFund", IsNullable:=false)>  _
        Public aeCpPrjCompFundList() As AeCpPrjCompFundType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeCpPrjCompFundList() As AeCpPrjCompFundType)
            MyBase.New
            Me.aeCpPrjCompFundList = aeCpPrjCompFundList
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed WCF client for findAeCpPrjCompFundByDocument. Its constructors and call paths follow
    ''' the same layout as the notes client above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeCpPrjCompFundByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of findAeCpPrjCompFundByDocumentPortType)
        Implements findAeCpPrjCompFundByDocumentPortType
        
        ''' <summary>
        ''' Reads the client endpoint for this contract from the application configuration.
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
        ''' Builds the client from the given binding and address alone, with no configuration
        ''' lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation that hands the request message to the channel and
        ''' returns the full response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeCpPrjCompFundByDocumentPortType_findAeCpPrjCompFundByDocument(ByVal request As findAeCpPrjCompFundByDocumentRequest) As findAeCpPrjCompFundByDocumentResponse Implements findAeCpPrjCompFundByDocumentPortType.findAeCpPrjCompFundByDocument
            Return MyBase.Channel.findAeCpPrjCompFundByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the query object, sends it synchronously and returns just the record array. For
        ''' example, a reply that lists two aeCpPrjCompFund elements yields an array of length 2.
        ''' </summary>
        Public Function findAeCpPrjCompFundByDocument(ByVal findAeCpPrjCompFundByDocument1 As findAeCpPrjCompFundByDocument) As AeCpPrjCompFundType()
            Dim inValue As findAeCpPrjCompFundByDocumentRequest = New findAeCpPrjCompFundByDocumentRequest()
            inValue.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument1
            ' The interface cast reaches the prefixed forwarding method, because the public method
            ' with this name takes the bare query object instead.
            Dim retVal As findAeCpPrjCompFundByDocumentResponse = CType(Me,findAeCpPrjCompFundByDocumentPortType).findAeCpPrjCompFundByDocument(inValue)
            Return retVal.aeCpPrjCompFundList
        End Function
        
        ''' <summary>
        ''' Task-based forwarding to the channel; the task completes with the deserialized response
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeCpPrjCompFundByDocumentPortType_findAeCpPrjCompFundByDocumentAsync(ByVal request As findAeCpPrjCompFundByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjCompFundByDocumentResponse) Implements findAeCpPrjCompFundByDocumentPortType.findAeCpPrjCompFundByDocumentAsync
            Return MyBase.Channel.findAeCpPrjCompFundByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response message, so after awaiting, callers read aeCpPrjCompFundList
        ''' themselves. The parameter shares its name with the type, but it is only copied into the
        ''' request.
        ''' </summary>
        Public Function findAeCpPrjCompFundByDocumentAsync(ByVal findAeCpPrjCompFundByDocument As findAeCpPrjCompFundByDocument) As System.Threading.Tasks.Task(Of findAeCpPrjCompFundByDocumentResponse)
            Dim inValue As findAeCpPrjCompFundByDocumentRequest = New findAeCpPrjCompFundByDocumentRequest()
            inValue.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument
            Return CType(Me,findAeCpPrjCompFundByDocumentPortType).findAeCpPrjCompFundByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Body element of the templateAeCpExtE request. Its only data is the facade XML attribute,
    ''' which follows the same Specified rule as the find request, so a new instance serializes as
    ''' an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeCpExtE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so the facade attribute is left out until a caller sets facadeSpecified to
        ''' True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sets facade to CP; with facadeSpecified still False, that default is not written.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CP
        End Sub
        
        ''' <summary>
        ''' Written as an attribute on the templateAeCpExtE element when facadeSpecified is True.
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
        ''' Kept out of the XML by XmlIgnore; XmlSerializer reads it only to decide whether facade
        ''' is emitted.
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
        ''' Same notification helper as in the other data classes; the name string must match the
        ''' property being set.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for templateAeCpExtE. With IsWrapped false, its one member is placed
    ''' directly in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeCpExtERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCpExtE As templateAeCpExtE
        
        ''' <summary>
        ''' Parameterless form used when the formatter deserializes an incoming message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeCpExtE As templateAeCpExtE)
            MyBase.New
            Me.templateAeCpExtE = templateAeCpExtE
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for templateAeCpExtE, whose body carries a single aeCpExtE element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeCpExtEResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCpExtE As AeCpExtEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given record as the response body, unchanged.
        ''' </summary>
        Public Sub New(ByVal aeCpExtE As AeCpExtEType)
            MyBase.New
            Me.aeCpExtE = aeCpExtE
        End Sub
    End Class
    
End Namespace
