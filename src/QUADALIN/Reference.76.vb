' Defines a client and XML-serializable message types for a web service contract in the QUADALIN
' namespace. findAeIPoeEByDocumentPortTypeClient wraps a findAeIPoeEByDocument payload in a
' request message and passes it through the ClientBase channel. The synchronous call unwraps the
' aeIPoeEList array from the reply, while the asynchronous call returns the whole response task.
' The other classes form a nested graph for XmlSerializer: insertAePlanProE holds an
' AePlanProEType, which holds an attributes block of AttributeType values and a details block of
' four arrays. Each data class keeps its values in private fields and raises PropertyChanged from
' every setter.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Proxy for the findAeIPoeEByDocumentPortType contract. ClientBase owns the channel factory
    ''' and the channel, and this class adds only constructors and two pairs of methods: one pair
    ''' takes the full request message and the other takes the bare findAeIPoeEByDocument payload.
    ''' An instance is a communication object, so it should be closed or disposed after use. Once
    ''' its channel faults, later calls on the same instance fail and a new instance is needed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIPoeEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeIPoeEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeIPoeEByDocumentPortType
        
        ''' <summary>
        ''' Uses the endpoint configured for this contract in the application configuration.
        ''' ClientBase throws if no endpoint there matches the contract, or if more than one could
        ''' be chosen.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint by its name attribute, so the string must match an
        ''' endpoint element for this contract in configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named configuration endpoint but sends to
        ''' remoteAddress instead of the configured address. The string must therefore be a
        ''' well-formed absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except that the address is already an EndpointAddress,
        ''' which can also carry an identity and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client with no configuration lookup at all, because the caller supplies both
        ''' binding and address in code. This overload therefore works where no configuration file
        ''' is present.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract's findAeIPoeEByDocument under a different public name and is
        ''' hidden from IntelliSense by the Advanced editor state. It is the member that the
        ''' interface call in the payload overload lands on. It hands the whole request message to
        ''' the channel and blocks until the response message arrives or a communication or fault
        ''' exception is thrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeIPoeEByDocumentPortType_findAeIPoeEByDocument(ByVal request As OnlineForms.QUADALIN.findAeIPoeEByDocumentRequest) As OnlineForms.QUADALIN.findAeIPoeEByDocumentResponse Implements OnlineForms.QUADALIN.findAeIPoeEByDocumentPortType.findAeIPoeEByDocument
            ' ClientBase creates and opens the typed channel on first access to Channel. The call
            ' serializes the request, sends it and deserializes the reply into a
            ' findAeIPoeEByDocumentResponse.
            Return MyBase.Channel.findAeIPoeEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Convenience form that hides the message wrapper. The caller passes only the inner
        ''' findAeIPoeEByDocument payload and gets back only the AeIPoeEType array, so neither the
        ''' request wrapper nor the response wrapper appears in calling code.
        ''' </summary>
        Public Function findAeIPoeEByDocument(ByVal findAeIPoeEByDocument1 As OnlineForms.QUADALIN.findAeIPoeEByDocument) As OnlineForms.QUADALIN.AeIPoeEType()
            ' A fresh request wrapper is built on every call, so concurrent calls on one client
            ' never share a request object.
            Dim inValue As OnlineForms.QUADALIN.findAeIPoeEByDocumentRequest = New OnlineForms.QUADALIN.findAeIPoeEByDocumentRequest
            ' The payload goes into the wrapper's findAeIPoeEByDocument member, which is the only
            ' member this method sets on the request.
            inValue.findAeIPoeEByDocument = findAeIPoeEByDocument1
            ' The cast to the contract interface is needed because the implementing method is
            ' public only under its long QUADALIN_ name. Calling through the interface dispatches
            ' to that method and from there to the channel.
            Dim retVal As OnlineForms.QUADALIN.findAeIPoeEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeIPoeEByDocumentPortType).findAeIPoeEByDocument(inValue)
            ' Only aeIPoeEList is read from the response. A caller that needs anything else from
            ' the response message must use the request-message method above.
            Return retVal.aeIPoeEList
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the request-message method, reachable publicly under the long
        ''' name or through the contract interface. The returned task completes with the full
        ''' response message, or faults with the communication error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeIPoeEByDocumentPortType_findAeIPoeEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeIPoeEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoeEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeIPoeEByDocumentPortType.findAeIPoeEByDocumentAsync
            Return MyBase.Channel.findAeIPoeEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous payload overload, this method wraps the payload but does not
        ''' unwrap the reply. The synchronous form returns AeIPoeEType() directly, whereas this one
        ''' returns Task(Of findAeIPoeEByDocumentResponse), so an awaiting caller reads aeIPoeEList
        ''' from the result itself.
        ''' </summary>
        Public Function findAeIPoeEByDocumentAsync(ByVal findAeIPoeEByDocument As OnlineForms.QUADALIN.findAeIPoeEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoeEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeIPoeEByDocumentRequest = New OnlineForms.QUADALIN.findAeIPoeEByDocumentRequest
            inValue.findAeIPoeEByDocument = findAeIPoeEByDocument
            ' Routed through the interface for the same reason as the synchronous form, landing on
            ' the Async implementing method and from there on the channel.
            Return CType(Me,OnlineForms.QUADALIN.findAeIPoeEByDocumentPortType).findAeIPoeEByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAePlanProE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Root payload of the insert message: one AePlanProEType, written as the aePlanProE child
        ''' element at order position 0. The class is serialized as an anonymous type, so its XML
        ''' shape belongs to the element that contains it rather than to a named schema type.
        ''' </summary>
        Private aePlanProEField As AePlanProEType
        
        ''' <summary>
        ''' Written as an XML attribute named facade on the enclosing element, not as a child
        ''' element. Its value is one of the FacadeType members.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Companion flag that XmlSerializer reads under its Specified naming rule. While it is
        ''' False, facade is left out of the XML entirely. After deserialization it tells whether
        ''' the attribute was present in the input.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to FacadeType.WORKMGT, but facadeFieldSpecified stays False. A freshly
        ''' built instance therefore serializes without any facade attribute until facadeSpecified
        ''' is set to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning the field rather than the property raises no PropertyChanged during
            ' construction; no handler could be attached at this point anyway.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePlanProE() As AePlanProEType
            Get
                Return Me.aePlanProEField
            End Get
            Set
                ' The setter stores the reference and raises PropertyChanged every time, even when
                ' the same value is assigned again.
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
                ' Setting facade does not touch facadeSpecified. To send the attribute, a caller
                ' must set both, in either order, before serializing.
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
                ' XmlIgnore keeps this flag out of the XML itself. It only steers whether facade
                ' is written, and raising PropertyChanged for it lets bound views follow that
                ' choice.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as a VB event, which creates the hidden PropertyChangedEvent delegate field
        ''' that RaisePropertyChanged reads below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this with its property's name as a string literal. A renamed property
        ''' must have its string updated as well, or listeners will keep receiving the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. A handler removed on another thread between
            ' the Nothing check and the call then cannot leave the invocation holding a Nothing
            ' delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the setter does nothing beyond
            ' storing the value.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, in subscription order. An
                ' exception from a handler propagates out of the property setter after the new
                ' value has already been stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The two children carry explicit order, attributes at position 0 and details at 1, so the
        ''' attributes element is always written before details.
        ''' </summary>
        Private attributesField As AePlanProETypeAttributes
        
        ''' <summary>
        ''' Holds the repeating child collections in one separate object, so that all four lists sit
        ''' under a single details element.
        ''' </summary>
        Private detailsField As AePlanProETypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePlanProETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the attributes block swaps the whole set of AttributeType values at
                ' once. It raises one notification for attributes, not one per inner value.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePlanProETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' As with attributes, Nothing is accepted, and it leaves the details element out
                ' of the serialized XML.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Notifications from this class name only its own two properties. A listener on this
        ''' object therefore does not see changes made inside attributes or details.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every member of this block is an AttributeType, and none carries an XmlElement
        ''' attribute. Each one is written as a child element named exactly after its property, and
        ''' any member left as Nothing is omitted from the XML. The class is anonymous in the
        ''' schema, so its element name comes from the attributes property of AePlanProEType.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private titleField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private totEqpField As AttributeType
        
        Private totMatField As AttributeType
        
        Private totLabField As AttributeType
        
        Private totExtField As AttributeType
        
        Private totHrsField As AttributeType
        
        Private entDateField As AttributeType
        
        Private refField As AttributeType
        
        Private programFyField As AttributeType
        
        Private categoryField As AttributeType
        
        Private requestorField As AttributeType
        
        Private contactField As AttributeType
        
        Private contactPhField As AttributeType
        
        Private budgetField As AttributeType
        
        Private reqDateField As AttributeType
        
        Private desiredDateField As AttributeType
        
        Private aprCodeField As AttributeType
        
        Private printFlagField As AttributeType
        
        Private contactMcField As AttributeType
        
        Private requestorPhField As AttributeType
        
        Private requestorMcField As AttributeType
        
        Private orderTypeField As AttributeType
        
        Private docNoField As AttributeType
        
        Private referenceNoField As AttributeType
        
        Private entClerkField As AttributeType
        
        Private shopField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private authorizationNoField As AttributeType
        
        Private authorizationDateField As AttributeType
        
        Private requestorNameField As AttributeType
        
        Private totOthField As AttributeType
        
        Private templateIdField As AttributeType
        
        Private processedYnField As AttributeType
        
        Private versionField As AttributeType
        
        ''' <summary>
        ''' The to-prefixed members (toRegionCode, toFacId, toBldg, toLocation, toLocId) are stored
        ''' separately from regionCode, facId and bldg. No code here copies or compares values
        ''' between the two groups.
        ''' </summary>
        Private toRegionCodeField As AttributeType
        
        Private toFacIdField As AttributeType
        
        Private toBldgField As AttributeType
        
        Private toLocationField As AttributeType
        
        Private toLocIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' cashFlow1 through cashFlow5 are five independent slots. Nothing in this class relates
        ''' them or checks that they are filled in sequence.
        ''' </summary>
        Private cashFlow1Field As AttributeType
        
        Private cashFlow2Field As AttributeType
        
        Private cashFlow3Field As AttributeType
        
        Private cashFlow4Field As AttributeType
        
        Private cashFlow5Field As AttributeType
        
        Private fcaExtentField As AttributeType
        
        Private fcaPriorityField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private problemCodeField As AttributeType
        
        Private companyIdField As AttributeType
        
        Private deptIdField As AttributeType
        
        Private ocCodeField As AttributeType
        
        Private promotedDateField As AttributeType
        
        Private statusCodeField As AttributeType
        
        Private longDescField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private promoteStatusField As AttributeType
        
        Private estimateFyField As AttributeType
        
        Private woPriCodeField As AttributeType
        
        Private deficiencyIdField As AttributeType
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                ' Each property below follows one pattern: the getter returns the backing field,
                ' and the setter stores the new AttributeType and raises PropertyChanged with the
                ' property's name. No setter validates the value or compares it with the old one.
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property title() As AttributeType
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totEqp() As AttributeType
            Get
                ' The tot-prefixed members are each stored as given. This class never computes any
                ' of them from other members, so a caller that changes one must keep the others
                ' consistent itself.
                Return Me.totEqpField
            End Get
            Set
                Me.totEqpField = value
                Me.RaisePropertyChanged("totEqp")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totMat() As AttributeType
            Get
                Return Me.totMatField
            End Get
            Set
                Me.totMatField = value
                Me.RaisePropertyChanged("totMat")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totLab() As AttributeType
            Get
                Return Me.totLabField
            End Get
            Set
                Me.totLabField = value
                Me.RaisePropertyChanged("totLab")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totExt() As AttributeType
            Get
                Return Me.totExtField
            End Get
            Set
                Me.totExtField = value
                Me.RaisePropertyChanged("totExt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totHrs() As AttributeType
            Get
                Return Me.totHrsField
            End Get
            Set
                Me.totHrsField = value
                Me.RaisePropertyChanged("totHrs")
            End Set
        End Property
        
        '''<remarks/>
        Public Property entDate() As AttributeType
            Get
                Return Me.entDateField
            End Get
            Set
                ' entDate, like the other date members, is held as an AttributeType rather than a
                ' Date, so no date parsing or range check happens in this class.
                Me.entDateField = value
                Me.RaisePropertyChanged("entDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ref() As AttributeType
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
                Me.RaisePropertyChanged("ref")
            End Set
        End Property
        
        '''<remarks/>
        Public Property programFy() As AttributeType
            Get
                Return Me.programFyField
            End Get
            Set
                Me.programFyField = value
                Me.RaisePropertyChanged("programFy")
            End Set
        End Property
        
        '''<remarks/>
        Public Property category() As AttributeType
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
                Me.RaisePropertyChanged("category")
            End Set
        End Property
        
        '''<remarks/>
        Public Property requestor() As AttributeType
            Get
                Return Me.requestorField
            End Get
            Set
                Me.requestorField = value
                Me.RaisePropertyChanged("requestor")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contact() As AttributeType
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
                Me.RaisePropertyChanged("contact")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactPh() As AttributeType
            Get
                Return Me.contactPhField
            End Get
            Set
                Me.contactPhField = value
                Me.RaisePropertyChanged("contactPh")
            End Set
        End Property
        
        '''<remarks/>
        Public Property budget() As AttributeType
            Get
                Return Me.budgetField
            End Get
            Set
                Me.budgetField = value
                Me.RaisePropertyChanged("budget")
            End Set
        End Property
        
        '''<remarks/>
        Public Property reqDate() As AttributeType
            Get
                Return Me.reqDateField
            End Get
            Set
                Me.reqDateField = value
                Me.RaisePropertyChanged("reqDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property desiredDate() As AttributeType
            Get
                Return Me.desiredDateField
            End Get
            Set
                Me.desiredDateField = value
                Me.RaisePropertyChanged("desiredDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property aprCode() As AttributeType
            Get
                Return Me.aprCodeField
            End Get
            Set
                Me.aprCodeField = value
                Me.RaisePropertyChanged("aprCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property printFlag() As AttributeType
            Get
                Return Me.printFlagField
            End Get
            Set
                Me.printFlagField = value
                Me.RaisePropertyChanged("printFlag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactMc() As AttributeType
            Get
                Return Me.contactMcField
            End Get
            Set
                Me.contactMcField = value
                Me.RaisePropertyChanged("contactMc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property requestorPh() As AttributeType
            Get
                Return Me.requestorPhField
            End Get
            Set
                Me.requestorPhField = value
                Me.RaisePropertyChanged("requestorPh")
            End Set
        End Property
        
        '''<remarks/>
        Public Property requestorMc() As AttributeType
            Get
                Return Me.requestorMcField
            End Get
            Set
                Me.requestorMcField = value
                Me.RaisePropertyChanged("requestorMc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderType() As AttributeType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                Me.RaisePropertyChanged("orderType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property docNo() As AttributeType
            Get
                Return Me.docNoField
            End Get
            Set
                Me.docNoField = value
                Me.RaisePropertyChanged("docNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property referenceNo() As AttributeType
            Get
                Return Me.referenceNoField
            End Get
            Set
                Me.referenceNoField = value
                Me.RaisePropertyChanged("referenceNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property entClerk() As AttributeType
            Get
                Return Me.entClerkField
            End Get
            Set
                Me.entClerkField = value
                Me.RaisePropertyChanged("entClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property authorizationNo() As AttributeType
            Get
                Return Me.authorizationNoField
            End Get
            Set
                Me.authorizationNoField = value
                Me.RaisePropertyChanged("authorizationNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property authorizationDate() As AttributeType
            Get
                Return Me.authorizationDateField
            End Get
            Set
                Me.authorizationDateField = value
                Me.RaisePropertyChanged("authorizationDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property requestorName() As AttributeType
            Get
                Return Me.requestorNameField
            End Get
            Set
                Me.requestorNameField = value
                Me.RaisePropertyChanged("requestorName")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totOth() As AttributeType
            Get
                Return Me.totOthField
            End Get
            Set
                Me.totOthField = value
                Me.RaisePropertyChanged("totOth")
            End Set
        End Property
        
        '''<remarks/>
        Public Property templateId() As AttributeType
            Get
                Return Me.templateIdField
            End Get
            Set
                Me.templateIdField = value
                Me.RaisePropertyChanged("templateId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property processedYn() As AttributeType
            Get
                Return Me.processedYnField
            End Get
            Set
                ' processedYn is an AttributeType like the rest, and this class does not restrict
                ' it to any particular values.
                Me.processedYnField = value
                Me.RaisePropertyChanged("processedYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property version() As AttributeType
            Get
                Return Me.versionField
            End Get
            Set
                ' version is ordinary payload data here, and setting it does not change how this
                ' object is serialized.
                Me.versionField = value
                Me.RaisePropertyChanged("version")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toRegionCode() As AttributeType
            Get
                Return Me.toRegionCodeField
            End Get
            Set
                Me.toRegionCodeField = value
                Me.RaisePropertyChanged("toRegionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toFacId() As AttributeType
            Get
                Return Me.toFacIdField
            End Get
            Set
                Me.toFacIdField = value
                Me.RaisePropertyChanged("toFacId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toBldg() As AttributeType
            Get
                Return Me.toBldgField
            End Get
            Set
                Me.toBldgField = value
                Me.RaisePropertyChanged("toBldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toLocation() As AttributeType
            Get
                Return Me.toLocationField
            End Get
            Set
                Me.toLocationField = value
                Me.RaisePropertyChanged("toLocation")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toLocId() As AttributeType
            Get
                Return Me.toLocIdField
            End Get
            Set
                Me.toLocIdField = value
                Me.RaisePropertyChanged("toLocId")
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
        
        '''<remarks/>
        Public Property cashFlow1() As AttributeType
            Get
                Return Me.cashFlow1Field
            End Get
            Set
                Me.cashFlow1Field = value
                Me.RaisePropertyChanged("cashFlow1")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cashFlow2() As AttributeType
            Get
                Return Me.cashFlow2Field
            End Get
            Set
                Me.cashFlow2Field = value
                Me.RaisePropertyChanged("cashFlow2")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cashFlow3() As AttributeType
            Get
                Return Me.cashFlow3Field
            End Get
            Set
                Me.cashFlow3Field = value
                Me.RaisePropertyChanged("cashFlow3")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cashFlow4() As AttributeType
            Get
                Return Me.cashFlow4Field
            End Get
            Set
                Me.cashFlow4Field = value
                Me.RaisePropertyChanged("cashFlow4")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cashFlow5() As AttributeType
            Get
                Return Me.cashFlow5Field
            End Get
            Set
                Me.cashFlow5Field = value
                Me.RaisePropertyChanged("cashFlow5")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fcaExtent() As AttributeType
            Get
                Return Me.fcaExtentField
            End Get
            Set
                Me.fcaExtentField = value
                Me.RaisePropertyChanged("fcaExtent")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fcaPriority() As AttributeType
            Get
                Return Me.fcaPriorityField
            End Get
            Set
                Me.fcaPriorityField = value
                Me.RaisePropertyChanged("fcaPriority")
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property problemCode() As AttributeType
            Get
                Return Me.problemCodeField
            End Get
            Set
                Me.problemCodeField = value
                Me.RaisePropertyChanged("problemCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property companyId() As AttributeType
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
                Me.RaisePropertyChanged("companyId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property deptId() As AttributeType
            Get
                Return Me.deptIdField
            End Get
            Set
                Me.deptIdField = value
                Me.RaisePropertyChanged("deptId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ocCode() As AttributeType
            Get
                Return Me.ocCodeField
            End Get
            Set
                Me.ocCodeField = value
                Me.RaisePropertyChanged("ocCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property promotedDate() As AttributeType
            Get
                Return Me.promotedDateField
            End Get
            Set
                Me.promotedDateField = value
                Me.RaisePropertyChanged("promotedDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property statusCode() As AttributeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property promoteStatus() As AttributeType
            Get
                Return Me.promoteStatusField
            End Get
            Set
                Me.promoteStatusField = value
                Me.RaisePropertyChanged("promoteStatus")
            End Set
        End Property
        
        '''<remarks/>
        Public Property estimateFy() As AttributeType
            Get
                Return Me.estimateFyField
            End Get
            Set
                Me.estimateFyField = value
                Me.RaisePropertyChanged("estimateFy")
            End Set
        End Property
        
        '''<remarks/>
        Public Property woPriCode() As AttributeType
            Get
                Return Me.woPriCodeField
            End Get
            Set
                Me.woPriCodeField = value
                Me.RaisePropertyChanged("woPriCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property deficiencyId() As AttributeType
            Get
                Return Me.deficiencyIdField
            End Get
            Set
                ' Last property of the block. As with the others, assigning Nothing removes its
                ' element from the next serialized output.
                Me.deficiencyIdField = value
                Me.RaisePropertyChanged("deficiencyId")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per setter call. With a handler attached, filling all 65 members of this
        ''' block fires 65 separate notifications, one per assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in the other classes. Each class needs its own copy because a VB event
        ''' can be raised only from inside the class that declares it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlArrayItem on each list property makes the array serialize as a wrapper element named
        ''' after the property, holding one named item element per entry. For example, three
        ''' AeJPrjHType entries yield one aeJPrjHList element with three aeJPrjH children. With
        ''' IsNullable False, Nothing entries are not written as nil elements.
        ''' </summary>
        Private aeJPrjHListField() As AeJPrjHType
        
        ''' <summary>
        ''' Each list is a fixed-size array rather than a growable collection. To add an item, a
        ''' caller builds a new array and assigns it, and the setter then raises one notification
        ''' for the whole list.
        ''' </summary>
        Private aePlanPhsEListField() As AePlanPhsEType
        
        ''' <summary>
        ''' The XML names come from the properties and their XmlArrayItem strings, not from these
        ''' fields. Renaming a field changes nothing in the XML, while renaming a property renames
        ''' its wrapper element.
        ''' </summary>
        Private aePlanProEFyHistListField() As AePlanProEFyHistType
        
        ''' <summary>
        ''' A zero-length array and Nothing differ here: an empty array is written as an empty
        ''' wrapper element, while Nothing omits the wrapper altogether.
        ''' </summary>
        Private aePlanProEUdfListField() As AePlanProEUdfType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjH", IsNullable:=false)>  _
        Public Property aeJPrjHList() As AeJPrjHType()
            Get
                ' The getter hands out the stored array itself. Writing to an element through it
                ' changes this object's data without raising PropertyChanged.
                Return Me.aeJPrjHListField
            End Get
            Set
                Me.aeJPrjHListField = value
                Me.RaisePropertyChanged("aeJPrjHList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanPhsE", IsNullable:=false)>  _
        Public Property aePlanPhsEList() As AePlanPhsEType()
            Get
                Return Me.aePlanPhsEListField
            End Get
            Set
                ' Assigning the same array again still raises aePlanPhsEList, so listeners cannot
                ' tell a real replacement from a re-assignment.
                Me.aePlanPhsEListField = value
                Me.RaisePropertyChanged("aePlanPhsEList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanProEFyHist", IsNullable:=false)>  _
        Public Property aePlanProEFyHistList() As AePlanProEFyHistType()
            Get
                Return Me.aePlanProEFyHistListField
            End Get
            Set
                ' The fiscal-year history list follows the same wrapper and item rules as the
                ' others, with aePlanProEFyHist as the item element name.
                Me.aePlanProEFyHistListField = value
                Me.RaisePropertyChanged("aePlanProEFyHistList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanProEUdf", IsNullable:=false)>  _
        Public Property aePlanProEUdfList() As AePlanProEUdfType()
            Get
                Return Me.aePlanProEUdfListField
            End Get
            Set
                ' Assigning Nothing clears the list, and the aePlanProEUdfList wrapper then
                ' disappears from the next serialized output.
                Me.aePlanProEUdfListField = value
                Me.RaisePropertyChanged("aePlanProEUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' Notifications name only the four list properties. Nothing here watches the items inside
        ''' the arrays.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy has the same purpose as in the other classes: the Nothing check and
            ' the call use one stable delegate reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
