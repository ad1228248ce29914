' Defines XML-serializable message types and channel-based clients for two SOAP operations:
' finding organization documents by document and checking whether a phase is open. Each data class
' keeps its values in private fields and raises PropertyChanged from every setter, so bound
' listeners see each assignment. A call starts in a client's convenience method, which wraps the
' caller's body object in a request message and passes it through the explicitly implemented
' interface member to the ClientBase channel. Synchronous calls unwrap one member of the response,
' while async calls hand back the whole response task. The client classes hold no fields of their
' own beyond what ClientBase keeps.
Namespace QUADALIN
    
    ''' <summary>
    ''' Holds one instance of each of nine component types that make up an organization document.
    ''' Every property is a plain reference slot with no validation, so any of them may be Nothing.
    ''' The anonymous-type XML mapping makes the serializer treat this class as the inline content
    ''' of an enclosing element rather than as a named schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class OrganizationDocumentTypeComponents
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields are read and written only through the matching properties so that each
        ''' change passes through RaisePropertyChanged. Assigning a field directly inside the class
        ''' would skip the notification.
        ''' </summary>
        Private aeSOciEField As AeSOciEType
        
        Private aeSFndOrganizationField As AeSFndOrganizationType
        
        Private aeSOciAccountsField As AeSOciAccountsType
        
        Private aeSOciEUdfField As AeSOciEUdfType
        
        Private aeSUsrDField As AeSUsrDType
        
        Private aeSUsrDUdfField As AeSUsrDUdfType
        
        Private aeUtlOrgDistField As AeUtlOrgDistType
        
        Private aeUmOrgDistField As AeUmOrgDistType
        
        Private aeUmOrgDistRateField As AeUmOrgDistRateType
        
        Public Property aeSOciE() As AeSOciEType
            Get
                Return Me.aeSOciEField
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads aeSOciE sees
                ' the new value. There is no equality check, so assigning the same reference again
                ' still raises the event.
                Me.aeSOciEField = value
                ' The literal must match the property name exactly because listeners match on this
                ' string. Renaming the property without updating the literal would silently stop
                ' change notifications for it.
                Me.RaisePropertyChanged("aeSOciE")
            End Set
        End Property
        
        Public Property aeSFndOrganization() As AeSFndOrganizationType
            Get
                Return Me.aeSFndOrganizationField
            End Get
            Set
                Me.aeSFndOrganizationField = value
                Me.RaisePropertyChanged("aeSFndOrganization")
            End Set
        End Property
        
        Public Property aeSOciAccounts() As AeSOciAccountsType
            Get
                Return Me.aeSOciAccountsField
            End Get
            Set
                Me.aeSOciAccountsField = value
                Me.RaisePropertyChanged("aeSOciAccounts")
            End Set
        End Property
        
        Public Property aeSOciEUdf() As AeSOciEUdfType
            Get
                Return Me.aeSOciEUdfField
            End Get
            Set
                Me.aeSOciEUdfField = value
                Me.RaisePropertyChanged("aeSOciEUdf")
            End Set
        End Property
        
        Public Property aeSUsrD() As AeSUsrDType
            Get
                Return Me.aeSUsrDField
            End Get
            Set
                Me.aeSUsrDField = value
                Me.RaisePropertyChanged("aeSUsrD")
            End Set
        End Property
        
        Public Property aeSUsrDUdf() As AeSUsrDUdfType
            Get
                Return Me.aeSUsrDUdfField
            End Get
            Set
                Me.aeSUsrDUdfField = value
                Me.RaisePropertyChanged("aeSUsrDUdf")
            End Set
        End Property
        
        Public Property aeUtlOrgDist() As AeUtlOrgDistType
            Get
                Return Me.aeUtlOrgDistField
            End Get
            Set
                Me.aeUtlOrgDistField = value
                Me.RaisePropertyChanged("aeUtlOrgDist")
            End Set
        End Property
        
        Public Property aeUmOrgDist() As AeUmOrgDistType
            Get
                Return Me.aeUmOrgDistField
            End Get
            Set
                Me.aeUmOrgDistField = value
                Me.RaisePropertyChanged("aeUmOrgDist")
            End Set
        End Property
        
        Public Property aeUmOrgDistRate() As AeUmOrgDistRateType
            Get
                Return Me.aeUmOrgDistRateField
            End Get
            Set
                Me.aeUmOrgDistRateField = value
                ' Every setter in this class uses the same store-then-notify order with a literal
                ' name, and none compares the old and new values.
                Me.RaisePropertyChanged("aeUmOrgDistRate")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so the XML serializer can fill
            ' a fresh instance without any subscriber. Attached handlers run synchronously on the
            ' setter's thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''findOrganizationDocumentByDocumentPortType
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findOrganizationDocumentByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findOrganizationDocumentByDocumentPortType)
        Implements OnlineForms.QUADALIN.findOrganizationDocumentByDocumentPortType
        
        ''' <summary>
        ''' Each constructor only forwards to the matching ClientBase constructor. The parameterless
        ''' and name-only forms take endpoint settings from application configuration. The other
        ''' forms let the caller override the address or supply the binding directly.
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
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findOrganizationDocumentByDocumentPortType_findOrganizationDocumentByDocument(ByVal request As OnlineForms.QUADALIN.findOrganizationDocumentByDocumentRequest) As OnlineForms.QUADALIN.findAeSOciEByDocumentResponse Implements OnlineForms.QUADALIN.findOrganizationDocumentByDocumentPortType.findOrganizationDocumentByDocument
            ' This explicit interface member is where the request actually goes over the channel.
            ' Both the synchronous wrapper below and any caller holding the interface type reach
            ' the service through it. The Advanced browsable state hides it from normal member
            ' lists.
            Return MyBase.Channel.findOrganizationDocumentByDocument(request)
        End Function
        
        Public Function findOrganizationDocumentByDocument(ByVal findOrganizationDocumentByDocument1 As OnlineForms.QUADALIN.findOrganizationDocumentByDocument) As OnlineForms.QUADALIN.AeSOciEType()
            ' The caller's body object is wrapped in a fresh request message because the contract
            ' operation takes the message-contract type, not the bare body.
            Dim inValue As OnlineForms.QUADALIN.findOrganizationDocumentByDocumentRequest = New OnlineForms.QUADALIN.findOrganizationDocumentByDocumentRequest()
            inValue.findOrganizationDocumentByDocument = findOrganizationDocumentByDocument1
            ' Casting Me to the interface routes the call through the explicit implementation
            ' above. Calling the public overload by name would pick a different signature.
            Dim retVal As OnlineForms.QUADALIN.findAeSOciEByDocumentResponse = CType(Me, OnlineForms.QUADALIN.findOrganizationDocumentByDocumentPortType).findOrganizationDocumentByDocument(inValue)
            ' Only aeSOciEList is passed back, exactly as the response holds it; any other
            ' response content is dropped.
            Return retVal.aeSOciEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findOrganizationDocumentByDocumentPortType_findOrganizationDocumentByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findOrganizationDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSOciEByDocumentResponse) Implements OnlineForms.QUADALIN.findOrganizationDocumentByDocumentPortType.findOrganizationDocumentByDocumentAsync
            ' This is the async counterpart of the channel call; the returned task completes when
            ' the reply arrives.
            Return MyBase.Channel.findOrganizationDocumentByDocumentAsync(request)
        End Function
        
        Public Function findOrganizationDocumentByDocumentAsync(ByVal findOrganizationDocumentByDocument As OnlineForms.QUADALIN.findOrganizationDocumentByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSOciEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findOrganizationDocumentByDocumentRequest = New OnlineForms.QUADALIN.findOrganizationDocumentByDocumentRequest()
            ' Here the parameter has the same name as the method and shadows it, so this line
            ' assigns the caller's object, not a method reference.
            inValue.findOrganizationDocumentByDocument = findOrganizationDocumentByDocument
            ' Unlike the synchronous version, this task yields the whole response, so callers must
            ' read aeSOciEList themselves after awaiting.
            Return CType(Me, OnlineForms.QUADALIN.findOrganizationDocumentByDocumentPortType).findOrganizationDocumentByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<summary>
    '''isPhaseOpen
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class isPhaseOpen
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private phaseBeanField As PhaseBeanType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Controls whether the facade attribute is written at all. It starts False, so a new
        ''' instance serializes without facade even though the field already holds WS.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' WS becomes the in-memory default for facade, but it only reaches the XML once
            ' facadeSpecified is set True. Setting facade alone does not set facadeSpecified.
            Me.facadeField = FacadeType.WS
        End Sub
        
        ''' <summary>
        ''' Order 0 places phaseBean as the first child element of the request body.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property phaseBean() As PhaseBeanType
            Get
                Return Me.phaseBeanField
            End Get
            Set
                Me.phaseBeanField = value
                Me.RaisePropertyChanged("phaseBean")
            End Set
        End Property
        
        ''' <summary>
        ''' facade is written as an attribute on the isPhaseOpen element, not as a child element.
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
        ''' XmlIgnore keeps this flag out of the XML itself. The serializer pairs it with facade by
        ''' the Name plus Specified convention to decide whether to emit facade, and on reading it
        ''' sets the flag True when the attribute is present.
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
    
    '''<summary>
    '''Complex Type PhaseBeanType.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class PhaseBeanType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both values of this type are serialized as attributes of the element that holds it, and
        ''' a Nothing string is omitted rather than written empty.
        ''' </summary>
        Private proposalField As String
        
        Private sortCodeField As String
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property proposal() As String
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property sortCode() As String
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''A Request Wrapper Class for Service Method isPhaseOpen.
    '''</summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class isPhaseOpenRequest
        
        ''' <summary>
        ''' With IsWrapped false, the isPhaseOpen object becomes the direct child of the SOAP body
        ''' in the service namespace, with no operation wrapper element around it. The message
        ''' contract serializes this public field directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public isPhaseOpen As OnlineForms.QUADALIN.isPhaseOpen
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This convenience constructor builds a ready-to-send message from an existing body object
        ''' in one step.
        ''' </summary>
        Public Sub New(ByVal isPhaseOpen As OnlineForms.QUADALIN.isPhaseOpen)
            MyBase.New
            Me.isPhaseOpen = isPhaseOpen
        End Sub
    End Class
    
    '''<summary>
    '''isPhaseOpenPortType
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class isPhaseOpenPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.isPhaseOpenPortType)
        Implements OnlineForms.QUADALIN.isPhaseOpenPortType
        
        ''' <summary>
        ''' These constructors mirror those of the organization-document client and only select the
        ''' endpoint configuration, address and binding.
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
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_isPhaseOpenPortType_isPhaseOpen(ByVal request As OnlineForms.QUADALIN.isPhaseOpenRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.isPhaseOpenPortType.isPhaseOpen
            ' This sends the request over the channel; the reply type updateAePPhsPredResponse is
            ' the one the interface declares for this operation.
            Return MyBase.Channel.isPhaseOpen(request)
        End Function
        
        Public Function isPhaseOpen(ByVal isPhaseOpen1 As OnlineForms.QUADALIN.isPhaseOpen) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.isPhaseOpenRequest = New OnlineForms.QUADALIN.isPhaseOpenRequest()
            inValue.isPhaseOpen = isPhaseOpen1
            ' The interface cast sends the call through the explicit member above rather than into
            ' this same-named public overload.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, OnlineForms.QUADALIN.isPhaseOpenPortType).isPhaseOpen(inValue)
            ' Only the success member of the response is returned, and the rest of the reply is
            ' discarded.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_isPhaseOpenPortType_isPhaseOpenAsync(ByVal request As OnlineForms.QUADALIN.isPhaseOpenRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.isPhaseOpenPortType.isPhaseOpenAsync
            ' This is the async channel call; faults and transport errors surface when the task is
            ' awaited.
            Return MyBase.Channel.isPhaseOpenAsync(request)
        End Function
        
        Public Function isPhaseOpenAsync(ByVal isPhaseOpen As OnlineForms.QUADALIN.isPhaseOpen) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.isPhaseOpenRequest = New OnlineForms.QUADALIN.isPhaseOpenRequest()
            ' The parameter shadows the method name here, so the caller's body object is what is
            ' stored in the request.
            inValue.isPhaseOpen = isPhaseOpen
            ' The full response task is returned unchanged, so an async caller reads success
            ' itself, unlike the synchronous isPhaseOpen.
            Return CType(Me, OnlineForms.QUADALIN.isPhaseOpenPortType).isPhaseOpenAsync(inValue)
        End Function
    End Class
End Namespace
