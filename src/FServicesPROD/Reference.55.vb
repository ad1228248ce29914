' Client proxies and XML message types for three service operations: a lookup that returns an
' array of records for a given payload, an insert of a notes record, and an update of a plan
' record. Each client class wraps the caller's payload object in a request message and sends it
' over the WCF channel that ClientBase builds from a configured endpoint or an explicit binding.
' It then unwraps one member of the response. XmlSerializer writes the payload classes, and their
' element order, attribute placement and facadeSpecified switch decide the exact XML on the wire.
' The insert and update operations share one response type and both hand back its success member.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Proxy for the lookup operation. Each instance owns one channel, opened on the first call
    ''' through Channel and reused after that. As with any ClientBase, close or abort it when done
    ''' so the connection is released.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeCInvDByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.findAeCInvDByDocumentPortType)
        Implements FServicesPROD.findAeCInvDByDocumentPortType
        
        ''' <summary>
        ''' Reads the single client endpoint configured for this contract from the application
        ''' configuration. Construction fails if the configuration has no such endpoint or has more
        ''' than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint from configuration, which is needed when several endpoints share
        ''' this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and behaviors but replaces its address with this URI
        ''' string. One configuration entry can then reach different servers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry identity and address
        ''' headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without any configuration file. The binding given here must match the
        ''' service's security mode and message version, or the first call fails.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract member under a different name, hidden from
        ''' IntelliSense. It passes the request message unchanged to the channel, which serializes
        ''' it, sends it and blocks until a reply, a fault or a timeout arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeCInvDByDocumentPortType_findAeCInvDByDocument(ByVal request As FServicesPROD.findAeCInvDByDocumentRequest) As FServicesPROD.findAeCInvDByDocumentResponse Implements FServicesPROD.findAeCInvDByDocumentPortType.findAeCInvDByDocument
            Return MyBase.Channel.findAeCInvDByDocument(request)
        End Function
        
        ''' <summary>
        ''' Convenience form that takes only the payload. For example, a caller passes one
        ''' findAeCInvDByDocument object and gets back the array from the response, without touching
        ''' the request or response wrapper types.
        ''' </summary>
        Public Function findAeCInvDByDocument(ByVal findAeCInvDByDocument1 As FServicesPROD.findAeCInvDByDocument) As FServicesPROD.AeCInvDType()
            Dim inValue As FServicesPROD.findAeCInvDByDocumentRequest = New FServicesPROD.findAeCInvDByDocumentRequest()
            ' The request type is the message contract. Its single body member is this payload, so
            ' leaving it unset sends an empty body.
            inValue.findAeCInvDByDocument = findAeCInvDByDocument1
            ' Casting Me to the contract interface routes the call to the explicit implementation
            ' above, because that method implements the interface member under another name.
            Dim retVal As FServicesPROD.findAeCInvDByDocumentResponse = CType(Me, FServicesPROD.findAeCInvDByDocumentPortType).findAeCInvDByDocument(inValue)
            ' Only the array is returned. Any other member the response type may have is dropped
            ' here.
            Return retVal.aeCInvDList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeCInvDByDocumentPortType_findAeCInvDByDocumentAsync(ByVal request As FServicesPROD.findAeCInvDByDocumentRequest) As System.Threading.Tasks.Task(Of FServicesPROD.findAeCInvDByDocumentResponse) Implements FServicesPROD.findAeCInvDByDocumentPortType.findAeCInvDByDocumentAsync
            ' The task completes with the full response message. Channel and SOAP faults show up
            ' as exceptions when the task is awaited or its Result is read, not at this call.
            Return MyBase.Channel.findAeCInvDByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response. The caller must read
        ''' aeCInvDList from the completed task's result.
        ''' </summary>
        Public Function findAeCInvDByDocumentAsync(ByVal findAeCInvDByDocument As FServicesPROD.findAeCInvDByDocument) As System.Threading.Tasks.Task(Of FServicesPROD.findAeCInvDByDocumentResponse)
            Dim inValue As FServicesPROD.findAeCInvDByDocumentRequest = New FServicesPROD.findAeCInvDByDocumentRequest()
            inValue.findAeCInvDByDocument = findAeCInvDByDocument
            Return CType(Me, FServicesPROD.findAeCInvDByDocumentPortType).findAeCInvDByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeIPoeENotes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized as the first child element (Order 0). If left as Nothing, no child element is
        ''' written.
        ''' </summary>
        Private aeIPoeENotesField As AeIPoeENotesType
        
        ''' <summary>
        ''' Written as an XML attribute on the enclosing element, not as a child element, because of
        ''' XmlAttribute on the facade property.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified. By XmlSerializer convention, the facade attribute is only written
        ''' when this is True, and it starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to NOTES but leaves facadeSpecified False. So a freshly built object
        ''' sends no facade attribute unless the caller also sets facadeSpecified = True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.NOTES
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIPoeENotes() As AeIPoeENotesType
            Get
                Return Me.aeIPoeENotesField
            End Get
            Set
                Me.aeIPoeENotesField = value
                ' The event fires on every set, even when the value is unchanged. RaiseEvent does
                ' nothing when no handler is attached, so no null check is needed.
                Me.RaisePropertyChanged("aeIPoeENotes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' Reading facade still returns NOTES while facadeSpecified is False. The value
                ' exists in memory even though it is not serialized.
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not flip facadeSpecified. Both must be set for a new value
                ' to reach the XML.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. XmlSerializer reads it to decide
                ' whether facade is emitted and sets it to True when deserializing XML that
                ' contains the attribute.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets data-binding clients follow edits. Every setter in this class raises it with the
        ''' property's own name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Takes the property name as a literal string, so renaming a property without updating the
        ''' matching string leaves listeners watching the old name.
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
    Public Class AeIPoeENotesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as the first child element (Order 0). Once one member carries Order,
        ''' XmlSerializer requires Order on every serialized element member of the class.
        ''' </summary>
        Private attributesField As AeIPoeENotesTypeAttributes
        
        ''' <summary>
        ''' Written second (Order 1), after attributes.
        ''' </summary>
        Private detailsField As AeIPoeENotesTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeENotesTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Replacing the whole attributes object raises a change here. Edits made inside
                ' the child object raise events only on that child.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeENotesTypeDetails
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeENotesTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The six fields have no XmlElement attributes, so each is written as an element named
        ''' after its property, in declaration order: poCode, seq, notesType, notes, editDate,
        ''' editClerk.
        ''' </summary>
        Private poCodeField As AttributeType
        
        Private seqField As AttributeType
        
        ''' <summary>
        ''' Each member is the same AttributeType, so how a value and its type are carried depends
        ''' on that class rather than on this one.
        ''' </summary>
        Private notesTypeField As AttributeType
        
        Private notesField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                Me.poCodeField = value
                ' Change events use the property name, which is also the XML element name here,
                ' since no element name override is given.
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property notesType() As AttributeType
            Get
                Return Me.notesTypeField
            End Get
            Set
                Me.notesTypeField = value
                Me.RaisePropertyChanged("notesType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property notes() As AttributeType
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
                Me.RaisePropertyChanged("notes")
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
                ' Last of the six elements in declaration order. Moving a property declaration
                ' changes the element order in the XML.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeENotesTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares no data members, so serializing it yields an element with no child
        ''' content. Only whether details is set or Nothing changes the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class insertAeIPoeENotesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeIPoeENotes As FServicesPROD.insertAeIPoeENotes
        
        ''' <summary>
        ''' Parameterless constructor needed by WCF to create the message. With IsWrapped false, the
        ''' body member itself becomes the SOAP body's root element, with no wrapper around it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the single body member in one step, the same thing the client's convenience method
        ''' does by assigning the field.
        ''' </summary>
        Public Sub New(ByVal insertAeIPoeENotes As FServicesPROD.insertAeIPoeENotes)
            MyBase.New
            Me.insertAeIPoeENotes = insertAeIPoeENotes
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeIPoeENotesPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.insertAeIPoeENotesPortType)
        Implements FServicesPROD.insertAeIPoeENotesPortType
        
        ''' <summary>
        ''' Proxy for the insert-notes operation. Its constructors behave like those of the lookup
        ''' client, selecting an endpoint from configuration or taking a binding and address in
        ''' code.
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
        ''' With this overload, the binding and address given in code take the place of any
        ''' configuration file.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Forwards the request message to the channel as is. The reply is typed as the response
        ''' shared with the plan update operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeIPoeENotesPortType_insertAeIPoeENotes(ByVal request As FServicesPROD.insertAeIPoeENotesRequest) As FServicesPROD.updateAePPhsPredResponse Implements FServicesPROD.insertAeIPoeENotesPortType.insertAeIPoeENotes
            Return MyBase.Channel.insertAeIPoeENotes(request)
        End Function
        
        ''' <summary>
        ''' Wraps the notes payload, calls through the contract, and returns only the success member
        ''' of the shared response.
        ''' </summary>
        Public Function insertAeIPoeENotes(ByVal insertAeIPoeENotes1 As FServicesPROD.insertAeIPoeENotes) As FServicesPROD.success
            Dim inValue As FServicesPROD.insertAeIPoeENotesRequest = New FServicesPROD.insertAeIPoeENotesRequest()
            ' The payload keeps whatever facade settings the caller chose. Its NOTES default is
            ' only sent if facadeSpecified was set to True.
            inValue.insertAeIPoeENotes = insertAeIPoeENotes1
            ' Casting to the interface is what reaches the explicit implementation, because the
            ' class member has a different name.
            Dim retVal As FServicesPROD.updateAePPhsPredResponse = CType(Me, FServicesPROD.insertAeIPoeENotesPortType).insertAeIPoeENotes(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeIPoeENotesPortType_insertAeIPoeENotesAsync(ByVal request As FServicesPROD.insertAeIPoeENotesRequest) As System.Threading.Tasks.Task(Of FServicesPROD.updateAePPhsPredResponse) Implements FServicesPROD.insertAeIPoeENotesPortType.insertAeIPoeENotesAsync
            ' Returns the channel's task directly. Faults surface when the task is awaited.
            Return MyBase.Channel.insertAeIPoeENotesAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full shared response task rather than success, so the caller reads success
        ''' from the result.
        ''' </summary>
        Public Function insertAeIPoeENotesAsync(ByVal insertAeIPoeENotes As FServicesPROD.insertAeIPoeENotes) As System.Threading.Tasks.Task(Of FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As FServicesPROD.insertAeIPoeENotesRequest = New FServicesPROD.insertAeIPoeENotesRequest()
            inValue.insertAeIPoeENotes = insertAeIPoeENotes
            Return CType(Me, FServicesPROD.insertAeIPoeENotesPortType).insertAeIPoeENotesAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAePlanProE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload element, written first (Order 0).
        ''' </summary>
        Private aePlanProEField As AePlanProEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Same emit switch as in the notes payload. It starts False, so the facade attribute is
        ''' left out by default.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to WORKMGT rather than NOTES. As before, the attribute only appears in
        ''' the XML after facadeSpecified is set to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePlanProE() As AePlanProEType
            Get
                Return Me.aePlanProEField
            End Get
            Set
                Me.aePlanProEField = value
                Me.RaisePropertyChanged("aePlanProE")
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
                ' Raises a change event on every assignment, but does not touch facadeSpecified.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same event helper pattern as the other payload classes. Each class keeps its own event,
        ''' so listeners subscribe per object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class updateAePlanProERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePlanProE As FServicesPROD.updateAePlanProE
        
        ''' <summary>
        ''' Empty constructor used by WCF when it builds the unwrapped message. The body member is
        ''' then filled by assignment.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the single body member. That element becomes the SOAP body's root, because
        ''' IsWrapped is false.
        ''' </summary>
        Public Sub New(ByVal updateAePlanProE As FServicesPROD.updateAePlanProE)
            MyBase.New
            Me.updateAePlanProE = updateAePlanProE
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAePlanProEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.updateAePlanProEPortType)
        Implements FServicesPROD.updateAePlanProEPortType
        
        ''' <summary>
        ''' Proxy for the plan update operation. Its construction and channel lifetime follow the
        ''' other two clients.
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
        ''' Binding and address supplied in code, with no configuration entry consulted.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract member. It passes the request to the channel and blocks for the reply,
        ''' which uses the same response type as the notes insert.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAePlanProEPortType_updateAePlanProE(ByVal request As FServicesPROD.updateAePlanProERequest) As FServicesPROD.updateAePPhsPredResponse Implements FServicesPROD.updateAePlanProEPortType.updateAePlanProE
            Return MyBase.Channel.updateAePlanProE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the plan payload and returns just the success member from the response.
        ''' </summary>
        Public Function updateAePlanProE(ByVal updateAePlanProE1 As FServicesPROD.updateAePlanProE) As FServicesPROD.success
            Dim inValue As FServicesPROD.updateAePlanProERequest = New FServicesPROD.updateAePlanProERequest()
            inValue.updateAePlanProE = updateAePlanProE1
            ' The interface cast dispatches to the explicit implementation above, which owns the
            ' actual channel call.
            Dim retVal As FServicesPROD.updateAePPhsPredResponse = CType(Me, FServicesPROD.updateAePlanProEPortType).updateAePlanProE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAePlanProEPortType_updateAePlanProEAsync(ByVal request As FServicesPROD.updateAePlanProERequest) As System.Threading.Tasks.Task(Of FServicesPROD.updateAePPhsPredResponse) Implements FServicesPROD.updateAePlanProEPortType.updateAePlanProEAsync
            ' Asynchronous channel call. Its task yields the whole shared response.
            Return MyBase.Channel.updateAePlanProEAsync(request)
        End Function
        
        ''' <summary>
        ''' Same wrapping as the synchronous form, but returns the response task unwrapped. Callers
        ''' read success once the task completes.
        ''' </summary>
        Public Function updateAePlanProEAsync(ByVal updateAePlanProE As FServicesPROD.updateAePlanProE) As System.Threading.Tasks.Task(Of FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As FServicesPROD.updateAePlanProERequest = New FServicesPROD.updateAePlanProERequest()
            inValue.updateAePlanProE = updateAePlanProE
            Return CType(Me, FServicesPROD.updateAePlanProEPortType).updateAePlanProEAsync(inValue)
        End Function
    End Class
    
End Namespace
