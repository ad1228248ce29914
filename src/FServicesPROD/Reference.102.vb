' Defines the XML data shapes and the service client for a SOAP operation that finds project
' component funding records by document. A caller fills a findAeCpPrjCompFundByDocument with a
' criteria record, optional sort orders and a facade, then passes it to
' findAeCpPrjCompFundByDocumentPortTypeClient. The client wraps it in
' findAeCpPrjCompFundByDocumentRequest, sends it through the channel, and unwraps the record array
' from findAeCpPrjCompFundByDocumentResponse. Every data class raises PropertyChanged from each
' property setter, so bound views see every assignment. templateAeIReleaseE and AeIReleaseEType
' follow the same pattern for a second record shape that this client does not use.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Query body of the find operation. Because the type is anonymous, XmlSerializer writes its
    ''' members inline under the operation element rather than under a named schema type, all in the
    ''' declared service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCpPrjCompFundByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record whose attribute values act as the search criteria. Element Order 0 makes it
        ''' serialize before the sort list, as the schema sequence requires.
        ''' </summary>
        Private aeCpPrjCompFundField As AeCpPrjCompFundType
        
        ''' <summary>
        ''' Sort orders for the result. They serialize as a list element that wraps one sortOrder
        ''' element per entry, and IsNullable False means no xsi:nil placeholder is written for a
        ''' null entry.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Starts as CP, but XmlSerializer writes the facade attribute only when facadeSpecified is
        ''' True. A new instance therefore sends no facade at all until the flag is set.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.CP
        
        ''' <summary>
        ''' Backing flag for the Specified convention. On deserialization XmlSerializer sets it to
        ''' True when the facade attribute was present, so False means the attribute was absent
        ''' rather than that it held the default value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpPrjCompFund() As AeCpPrjCompFundType
            Get
                Return Me.aeCpPrjCompFundField
            End Get
            Set
                Me.aeCpPrjCompFundField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' because the setter makes no comparison first.
                Me.RaisePropertyChanged("aeCpPrjCompFund")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                ' Replacing the array raises the event, but changing an element inside the
                ' existing array does not, because only the setter raises it.
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                ' Setting facade alone does not make it serialize; callers who want the attribute
                ' sent must also set facadeSpecified to True.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' INotifyPropertyChanged event that each setter in this class raises with the property's
        ''' own name as the argument.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters in the class. RaiseEvent does nothing when no handler is attached,
        ''' so unbound instances pay only the cost of the event-args allocation.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Column values of the record. Order 0 places attributes ahead of details in both requests
        ''' and responses.
        ''' </summary>
        Private attributesField As AeCpPrjCompFundTypeAttributes
        
        ''' <summary>
        ''' Second element of the record, always serialized after attributes because of Order 1.
        ''' </summary>
        Private detailsField As AeCpPrjCompFundTypeDetails
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        ''' Raised by both setters above; a handler on the record is not told about changes made
        ''' inside the nested attributes object, which raises its own event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each column is held as an AttributeType rather than a primitive. The same class can then
        ''' carry a criterion in a request and a value in a response.
        ''' </summary>
        Private capitalProjectField As AttributeType
        
        ''' <summary>
        ''' With no XmlElement Order on these properties, the elements take their property names,
        ''' and XmlSerializer writes them in declaration order.
        ''' </summary>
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
        
        ''' <summary>
        ''' Last of the twelve column fields; together with editDate it holds the record's edit
        ''' metadata.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = value
                ' Swapping in a new AttributeType raises the event here, but edits made inside an
                ' existing AttributeType are not reported by this class.
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        '''<remarks/>
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property
        
        '''<remarks/>
        Public Property budgetPercent() As AttributeType
            Get
                Return Me.budgetPercentField
            End Get
            Set
                Me.budgetPercentField = value
                Me.RaisePropertyChanged("budgetPercent")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lockedYn() As AttributeType
            Get
                Return Me.lockedYnField
            End Get
            Set
                Me.lockedYnField = value
                Me.RaisePropertyChanged("lockedYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' One event per instance, raised with the name of whichever of the twelve properties was
        ''' assigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The class declares no data properties, so a non-null instance serializes as an empty
        ''' details element and deserialization keeps no child content.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCpPrjCompFundByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCpPrjCompFundByDocument As FServicesPROD.findAeCpPrjCompFundByDocument
        
        ''' <summary>
        ''' Leaves the body member Nothing; the client's convenience methods create the request this
        ''' way and assign the query afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that takes the query directly. Because the message contract is
        ''' unwrapped, this member becomes the whole SOAP body with no extra operation wrapper
        ''' element.
        ''' </summary>
        Public Sub New(ByVal findAeCpPrjCompFundByDocument As FServicesPROD.findAeCpPrjCompFundByDocument)
            MyBase.New
            Me.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCpPrjCompFundByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompFund", IsNullable:=false)>  _
        Public aeCpPrjCompFundList() As FServicesPROD.AeCpPrjCompFundType
        
        ''' <summary>
        ''' Used when the response is read from the wire; aeCpPrjCompFundList stays Nothing until
        ''' the body is read into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference as given, so later changes to that array are visible
        ''' through the response.
        ''' </summary>
        Public Sub New(ByVal aeCpPrjCompFundList() As FServicesPROD.AeCpPrjCompFundType)
            MyBase.New
            ' On the wire each array entry is an aeCpPrjCompFund element inside the unwrapped
            ' body, and IsNullable False means no xsi:nil entry is written for a null item.
            Me.aeCpPrjCompFundList = aeCpPrjCompFundList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCpPrjCompFundByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.findAeCpPrjCompFundByDocumentPortType)
        Implements FServicesPROD.findAeCpPrjCompFundByDocumentPortType
        
        ''' <summary>
        ''' Uses the application's configured client endpoint for this contract. ClientBase throws
        ''' if none, or more than one, matching endpoint is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a configured endpoint by name, which is needed when several endpoints exist for
        ''' the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configuration but overrides the address with
        ''' the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, with the address passed as an EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration file lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation holding the message-contract form. It is the only
        ''' place where the synchronous request actually reaches the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeCpPrjCompFundByDocumentPortType_findAeCpPrjCompFundByDocument(ByVal request As FServicesPROD.findAeCpPrjCompFundByDocumentRequest) As FServicesPROD.findAeCpPrjCompFundByDocumentResponse Implements FServicesPROD.findAeCpPrjCompFundByDocumentPortType.findAeCpPrjCompFundByDocument
            ' The channel opens on first use, and faults or SOAP errors from the service surface
            ' here as exceptions to the caller.
            Return MyBase.Channel.findAeCpPrjCompFundByDocument(request)
        End Function
        
        ''' <summary>
        ''' Friendly synchronous wrapper that hides the message contracts. It takes the bare query
        ''' and returns only the record array from the response.
        ''' </summary>
        Public Function findAeCpPrjCompFundByDocument(ByVal findAeCpPrjCompFundByDocument1 As FServicesPROD.findAeCpPrjCompFundByDocument) As FServicesPROD.AeCpPrjCompFundType()
            ' The request starts empty and the query is attached on the next line; a Nothing query
            ' gives a request with no body content.
            Dim inValue As FServicesPROD.findAeCpPrjCompFundByDocumentRequest = New FServicesPROD.findAeCpPrjCompFundByDocumentRequest()
            inValue.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument1
            ' The cast is needed because the interface method is implemented under a different
            ' public name. Calling through the interface dispatches to the explicit implementation
            ' above.
            Dim retVal As FServicesPROD.findAeCpPrjCompFundByDocumentResponse = CType(Me,FServicesPROD.findAeCpPrjCompFundByDocumentPortType).findAeCpPrjCompFundByDocument(inValue)
            ' Returns the array exactly as the response deserialized it, with no copy or null
            ' check, so callers must handle Nothing and empty arrays themselves.
            Return retVal.aeCpPrjCompFundList
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the explicit implementation; it hands the request to the
        ''' channel and returns its task without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeCpPrjCompFundByDocumentPortType_findAeCpPrjCompFundByDocumentAsync(ByVal request As FServicesPROD.findAeCpPrjCompFundByDocumentRequest) As System.Threading.Tasks.Task(Of FServicesPROD.findAeCpPrjCompFundByDocumentResponse) Implements FServicesPROD.findAeCpPrjCompFundByDocumentPortType.findAeCpPrjCompFundByDocumentAsync
            Return MyBase.Channel.findAeCpPrjCompFundByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response wrapper, so callers read
        ''' aeCpPrjCompFundList from the awaited result themselves.
        ''' </summary>
        Public Function findAeCpPrjCompFundByDocumentAsync(ByVal findAeCpPrjCompFundByDocument As FServicesPROD.findAeCpPrjCompFundByDocument) As System.Threading.Tasks.Task(Of FServicesPROD.findAeCpPrjCompFundByDocumentResponse)
            Dim inValue As FServicesPROD.findAeCpPrjCompFundByDocumentRequest = New FServicesPROD.findAeCpPrjCompFundByDocumentRequest()
            inValue.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument
            ' Goes through the interface cast for the same reason as the synchronous path, so both
            ' paths share a single channel call site each.
            Return CType(Me,FServicesPROD.findAeCpPrjCompFundByDocumentPortType).findAeCpPrjCompFundByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeIReleaseE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to INVENTORY, but as with the query type, the attribute is written only when
        ''' facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.INVENTORY
        
        ''' <summary>
        ''' Set to True by XmlSerializer when an incoming element carries a facade attribute, so it
        ''' tells absent apart from explicitly INVENTORY.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                ' Raised separately from facade, so a handler sees two notifications when both
                ' values are set.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIReleaseEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Column values of this second record shape, serialized first because of Order 0,
        ''' mirroring AeCpPrjCompFundType.
        ''' </summary>
        Private attributesField As AeIReleaseETypeAttributes
        
        ''' <summary>
        ''' Second element of the record, always written after attributes because of Order 1.
        ''' </summary>
        Private detailsField As AeIReleaseETypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIReleaseETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIReleaseETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same null-safe raising pattern as the other data classes; it creates new event args on
        ''' every call, whether or not a handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
