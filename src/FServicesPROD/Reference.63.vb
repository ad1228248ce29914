' Holds the data classes, SOAP message wrappers and WCF client proxies for calls to a remote web
' service that exchanges XML. The data classes keep each value in a private field behind a public
' property. Each setter stores the value and then raises PropertyChanged with the property's name,
' so bound views or listeners see every assignment. Each operation has three parts: a request
' class wrapping the outgoing object, a response class wrapping the returned payload, and a client
' that wraps an argument, sends it over the ClientBase channel and unwraps the reply. Classes with
' a facade attribute set a default facade in their constructor and pair it with a facadeSpecified
' flag that XmlSerializer checks before it writes that attribute.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD

    ''' <summary>
    ''' AnonymousType:=true means the XML schema defines this type inline inside its containing
    ''' element rather than as a named type. The Namespace argument places every child element in
    ''' the service namespace, so a mismatch here would make the serializer skip incoming elements
    ''' without raising an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSFndDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One private AttributeType field backs each public property below. The properties carry
        ''' no XmlElement attribute, so XmlSerializer uses each property name as the XML element
        ''' name. Renaming a property therefore changes the wire format, while the field names play
        ''' no part in the XML.
        ''' </summary>
        Private fundingCodeField As AttributeType

        Private subCodeField As AttributeType

        Private beginBudLabField As AttributeType

        Private budgetLabField As AttributeType

        Private actualLabField As AttributeType

        Private priorYearLabField As AttributeType

        Private encumberLabField As AttributeType

        Private beginBudMatField As AttributeType

        Private budgetMatField As AttributeType

        Private actualMatField As AttributeType

        Private priorYearMatField As AttributeType

        Private encumberMatField As AttributeType

        Private beginBudEqpField As AttributeType

        Private budgetEqpField As AttributeType

        Private actualEqpField As AttributeType

        Private priorYearEqpField As AttributeType

        Private encumberEqpField As AttributeType

        Private beginBudOthField As AttributeType

        Private budgetOthField As AttributeType

        Private actualOthField As AttributeType

        Private priorYearOthField As AttributeType

        Private encumberOthField As AttributeType

        Private otherYnField As AttributeType

        Private reserveLabField As AttributeType

        Private reserveMatField As AttributeType

        Private reserveEqpField As AttributeType

        Private reserveOthField As AttributeType

        Private reserveTotField As AttributeType

        Private actualTotField As AttributeType

        Private encumberTotField As AttributeType

        Private beginBudTotField As AttributeType

        Private budgetTotField As AttributeType

        Private priorYearTotField As AttributeType

        Private editDateField As AttributeType

        Private reconcileLabField As AttributeType

        Private reconcileMatField As AttributeType

        Private reconcileEqpField As AttributeType

        Private reconcileOthField As AttributeType

        Private reconcileTotField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' Every property in this class follows the same pattern: the getter returns the backing
        ''' field, and the setter assigns it and then notifies. To add a field from the service
        ''' schema, repeat this pattern with a property named exactly like the XML element.
        ''' </summary>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                ' The setter does not compare the new value with the old one, so assigning the
                ' same object again still raises PropertyChanged. XmlSerializer fills objects
                ' through these setters, so deserializing one instance raises one notification for
                ' each element present in the XML.
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property

        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property

        Public Property beginBudLab() As AttributeType
            Get
                Return Me.beginBudLabField
            End Get
            Set
                Me.beginBudLabField = value
                Me.RaisePropertyChanged("beginBudLab")
            End Set
        End Property

        Public Property budgetLab() As AttributeType
            Get
                Return Me.budgetLabField
            End Get
            Set
                Me.budgetLabField = value
                Me.RaisePropertyChanged("budgetLab")
            End Set
        End Property

        Public Property actualLab() As AttributeType
            Get
                Return Me.actualLabField
            End Get
            Set
                Me.actualLabField = value
                Me.RaisePropertyChanged("actualLab")
            End Set
        End Property

        Public Property priorYearLab() As AttributeType
            Get
                Return Me.priorYearLabField
            End Get
            Set
                Me.priorYearLabField = value
                Me.RaisePropertyChanged("priorYearLab")
            End Set
        End Property

        Public Property encumberLab() As AttributeType
            Get
                Return Me.encumberLabField
            End Get
            Set
                Me.encumberLabField = value
                Me.RaisePropertyChanged("encumberLab")
            End Set
        End Property

        Public Property beginBudMat() As AttributeType
            Get
                Return Me.beginBudMatField
            End Get
            Set
                Me.beginBudMatField = value
                Me.RaisePropertyChanged("beginBudMat")
            End Set
        End Property

        Public Property budgetMat() As AttributeType
            Get
                Return Me.budgetMatField
            End Get
            Set
                Me.budgetMatField = value
                Me.RaisePropertyChanged("budgetMat")
            End Set
        End Property

        Public Property actualMat() As AttributeType
            Get
                Return Me.actualMatField
            End Get
            Set
                Me.actualMatField = value
                Me.RaisePropertyChanged("actualMat")
            End Set
        End Property

        Public Property priorYearMat() As AttributeType
            Get
                Return Me.priorYearMatField
            End Get
            Set
                Me.priorYearMatField = value
                Me.RaisePropertyChanged("priorYearMat")
            End Set
        End Property

        Public Property encumberMat() As AttributeType
            Get
                Return Me.encumberMatField
            End Get
            Set
                Me.encumberMatField = value
                Me.RaisePropertyChanged("encumberMat")
            End Set
        End Property

        Public Property beginBudEqp() As AttributeType
            Get
                Return Me.beginBudEqpField
            End Get
            Set
                Me.beginBudEqpField = value
                Me.RaisePropertyChanged("beginBudEqp")
            End Set
        End Property

        Public Property budgetEqp() As AttributeType
            Get
                Return Me.budgetEqpField
            End Get
            Set
                Me.budgetEqpField = value
                Me.RaisePropertyChanged("budgetEqp")
            End Set
        End Property

        Public Property actualEqp() As AttributeType
            Get
                Return Me.actualEqpField
            End Get
            Set
                Me.actualEqpField = value
                Me.RaisePropertyChanged("actualEqp")
            End Set
        End Property

        Public Property priorYearEqp() As AttributeType
            Get
                Return Me.priorYearEqpField
            End Get
            Set
                Me.priorYearEqpField = value
                Me.RaisePropertyChanged("priorYearEqp")
            End Set
        End Property

        Public Property encumberEqp() As AttributeType
            Get
                Return Me.encumberEqpField
            End Get
            Set
                Me.encumberEqpField = value
                Me.RaisePropertyChanged("encumberEqp")
            End Set
        End Property

        Public Property beginBudOth() As AttributeType
            Get
                Return Me.beginBudOthField
            End Get
            Set
                Me.beginBudOthField = value
                Me.RaisePropertyChanged("beginBudOth")
            End Set
        End Property

        Public Property budgetOth() As AttributeType
            Get
                Return Me.budgetOthField
            End Get
            Set
                Me.budgetOthField = value
                Me.RaisePropertyChanged("budgetOth")
            End Set
        End Property

        Public Property actualOth() As AttributeType
            Get
                Return Me.actualOthField
            End Get
            Set
                Me.actualOthField = value
                Me.RaisePropertyChanged("actualOth")
            End Set
        End Property

        Public Property priorYearOth() As AttributeType
            Get
                Return Me.priorYearOthField
            End Get
            Set
                Me.priorYearOthField = value
                Me.RaisePropertyChanged("priorYearOth")
            End Set
        End Property

        Public Property encumberOth() As AttributeType
            Get
                Return Me.encumberOthField
            End Get
            Set
                Me.encumberOthField = value
                Me.RaisePropertyChanged("encumberOth")
            End Set
        End Property

        ''' <summary>
        ''' otherYn is typed as AttributeType like every other member. Nothing in this class
        ''' restricts its content to any particular set of values.
        ''' </summary>
        Public Property otherYn() As AttributeType
            Get
                Return Me.otherYnField
            End Get
            Set
                Me.otherYnField = value
                Me.RaisePropertyChanged("otherYn")
            End Set
        End Property

        ''' <summary>
        ''' The reserve, actual, encumber, beginBud, budget and priorYear families each have Lab,
        ''' Mat, Eqp and Oth members plus a Tot member. Each Tot is stored independently. Nothing in
        ''' this class adds up the four parts or checks a total against them, so a caller that
        ''' changes one part must also set the matching Tot if the two must agree.
        ''' </summary>
        Public Property reserveLab() As AttributeType
            Get
                Return Me.reserveLabField
            End Get
            Set
                Me.reserveLabField = value
                Me.RaisePropertyChanged("reserveLab")
            End Set
        End Property

        Public Property reserveMat() As AttributeType
            Get
                Return Me.reserveMatField
            End Get
            Set
                Me.reserveMatField = value
                Me.RaisePropertyChanged("reserveMat")
            End Set
        End Property

        Public Property reserveEqp() As AttributeType
            Get
                Return Me.reserveEqpField
            End Get
            Set
                Me.reserveEqpField = value
                Me.RaisePropertyChanged("reserveEqp")
            End Set
        End Property

        Public Property reserveOth() As AttributeType
            Get
                Return Me.reserveOthField
            End Get
            Set
                Me.reserveOthField = value
                Me.RaisePropertyChanged("reserveOth")
            End Set
        End Property

        Public Property reserveTot() As AttributeType
            Get
                Return Me.reserveTotField
            End Get
            Set
                Me.reserveTotField = value
                Me.RaisePropertyChanged("reserveTot")
            End Set
        End Property

        Public Property actualTot() As AttributeType
            Get
                Return Me.actualTotField
            End Get
            Set
                Me.actualTotField = value
                Me.RaisePropertyChanged("actualTot")
            End Set
        End Property

        Public Property encumberTot() As AttributeType
            Get
                Return Me.encumberTotField
            End Get
            Set
                Me.encumberTotField = value
                Me.RaisePropertyChanged("encumberTot")
            End Set
        End Property

        Public Property beginBudTot() As AttributeType
            Get
                Return Me.beginBudTotField
            End Get
            Set
                Me.beginBudTotField = value
                Me.RaisePropertyChanged("beginBudTot")
            End Set
        End Property

        Public Property budgetTot() As AttributeType
            Get
                Return Me.budgetTotField
            End Get
            Set
                Me.budgetTotField = value
                Me.RaisePropertyChanged("budgetTot")
            End Set
        End Property

        Public Property priorYearTot() As AttributeType
            Get
                Return Me.priorYearTotField
            End Get
            Set
                Me.priorYearTotField = value
                Me.RaisePropertyChanged("priorYearTot")
            End Set
        End Property

        ''' <summary>
        ''' editDate and editClerk sit among the amount properties but are plain AttributeType
        ''' values too. Nothing here sets them automatically when another property changes.
        ''' </summary>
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
        ''' The reconcile family breaks the naming order of the others. Its members are declared
        ''' after editDate, and each is still serialized under its own property name.
        ''' </summary>
        Public Property reconcileLab() As AttributeType
            Get
                Return Me.reconcileLabField
            End Get
            Set
                Me.reconcileLabField = value
                Me.RaisePropertyChanged("reconcileLab")
            End Set
        End Property

        Public Property reconcileMat() As AttributeType
            Get
                Return Me.reconcileMatField
            End Get
            Set
                Me.reconcileMatField = value
                Me.RaisePropertyChanged("reconcileMat")
            End Set
        End Property

        Public Property reconcileEqp() As AttributeType
            Get
                Return Me.reconcileEqpField
            End Get
            Set
                Me.reconcileEqpField = value
                Me.RaisePropertyChanged("reconcileEqp")
            End Set
        End Property

        Public Property reconcileOth() As AttributeType
            Get
                Return Me.reconcileOthField
            End Get
            Set
                Me.reconcileOthField = value
                Me.RaisePropertyChanged("reconcileOth")
            End Set
        End Property

        Public Property reconcileTot() As AttributeType
            Get
                Return Me.reconcileTotField
            End Get
            Set
                Me.reconcileTotField = value
                Me.RaisePropertyChanged("reconcileTot")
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

        ''' <summary>
        ''' Events are not XML-serialized, so subscribers are never carried across a service call.
        ''' Each deserialized instance starts with no listeners attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so setters can call
        ''' this before anyone has subscribed. It is Protected, so derived classes can raise
        ''' notifications for properties they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the attributes class, this class declares no properties, so an instance serializes as
    ''' an empty element. Only the change-notification plumbing is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSFndDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' IsWrapped:=false tells WCF to write the single body member directly as the SOAP body
    ''' element, with no extra wrapper element named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSFndCByDocumentRequest

        ''' <summary>
        ''' This is the only body member, so Order:=0 makes it the first and sole element of the
        ''' body. The field and its type share a name, which is legal in Visual Basic because the
        ''' compiler resolves each use by context.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSFndCByDocument As findAeSFndCByDocument

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' This constructor just assigns the argument. A Nothing argument is accepted here and is
        ''' simply sent as an absent or empty body.
        ''' </summary>
        Public Sub New(ByVal findAeSFndCByDocument As findAeSFndCByDocument)
            MyBase.New
            Me.findAeSFndCByDocument = findAeSFndCByDocument
        End Sub
    End Class

    ''' <summary>
    ''' On the response side, IsWrapped:=false means the returned list element is itself the SOAP
    ''' body, and WCF binds it to aeSFndCList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSFndCByDocumentResponse

        ''' <summary>
        ''' XmlArrayItem makes each array entry an element named aeSFndC inside the list element.
        ''' IsNullable:=false means a Nothing entry is not written as an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSFndC", IsNullable:=false),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSFndCList() As AeSFndCType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aeSFndCList() As AeSFndCType)
            MyBase.New
            Me.aeSFndCList = aeSFndCList
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for the findAeSFndCByDocument operation. ClientBase supplies the channel, the
    ''' configuration lookup and the lifetime, and this class adds the typed call methods. One
    ''' instance can serve repeated calls and should be closed or aborted by the caller when
    ''' finished.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeSFndCByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSFndCByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeSFndCByDocumentPortType

        ''' <summary>
        ''' With no arguments, ClientBase reads the binding and address from the application
        ''' configuration entry for this contract. It fails at construction when that entry is
        ''' missing, and also when more than one entry matches the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The name selects one named endpoint entry in configuration. Use this overload when the
        ''' configuration holds several endpoints for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Binding settings come from the named endpoint, while the string supplies the address to
        ''' call in place of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Takes the binding and address fully from code, so this overload needs no configuration
        ''' entry at all.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' This method is the interface implementation, renamed so it does not clash with the
        ''' simpler overload below. EditorBrowsable Advanced hides it from IntelliSense by default.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSFndCByDocumentPortType_findAeSFndCByDocument(ByVal request As OnlineForms.FServicesPROD.findAeSFndCByDocumentRequest) As OnlineForms.FServicesPROD.findAeSFndCByDocumentResponse Implements OnlineForms.FServicesPROD.findAeSFndCByDocumentPortType.findAeSFndCByDocument
            ' Channel is the ClientBase proxy for the port type. The request message is sent as
            ' given and the full response message comes back.
            Return MyBase.Channel.findAeSFndCByDocument(request)
        End Function

        ''' <summary>
        ''' Convenience entry point that takes the bare payload, builds the request envelope, calls
        ''' the operation and returns only the list of results.
        ''' </summary>
        Public Function findAeSFndCByDocument(ByVal findAeSFndCByDocument1 As OnlineForms.FServicesPROD.findAeSFndCByDocument) As OnlineForms.FServicesPROD.AeSFndCType()
            Dim inValue As OnlineForms.FServicesPROD.findAeSFndCByDocumentRequest = New OnlineForms.FServicesPROD.findAeSFndCByDocumentRequest()
            inValue.findAeSFndCByDocument = findAeSFndCByDocument1
            ' Casting Me to the port type sends the call through the interface mapping above,
            ' which reaches the same Channel path as any other caller of the interface.
            Dim retVal As OnlineForms.FServicesPROD.findAeSFndCByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeSFndCByDocumentPortType).findAeSFndCByDocument(inValue)
            ' retVal is used without a Nothing check, and the array is returned exactly as
            ' deserialized. An absent list element leaves aeSFndCList at its default of Nothing
            ' rather than an empty array.
            Return retVal.aeSFndCList
        End Function

        ''' <summary>
        ''' Asynchronous counterpart of the interface method. It returns the channel's task directly
        ''' without awaiting it, so faults surface when the caller awaits the task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSFndCByDocumentPortType_findAeSFndCByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeSFndCByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSFndCByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeSFndCByDocumentPortType.findAeSFndCByDocumentAsync
            Return MyBase.Channel.findAeSFndCByDocumentAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous overload, this one returns the whole response task rather than
        ''' the unwrapped array. Callers read aeSFndCList from the completed result themselves.
        ''' </summary>
        Public Function findAeSFndCByDocumentAsync(ByVal findAeSFndCByDocument As OnlineForms.FServicesPROD.findAeSFndCByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSFndCByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeSFndCByDocumentRequest = New OnlineForms.FServicesPROD.findAeSFndCByDocumentRequest()
            inValue.findAeSFndCByDocument = findAeSFndCByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeSFndCByDocumentPortType).findAeSFndCByDocumentAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Outgoing payload for the templateAePlanProE operation. Its only content is the facade XML
    ''' attribute on the element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAePlanProE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' XmlAttribute on the property below makes facade serialize as an XML attribute of the
        ''' element rather than as a child element.
        ''' </summary>
        Private facadeField As FacadeType

        ''' <summary>
        ''' Backs facadeSpecified. It starts as False, so until a caller sets it to True the facade
        ''' attribute is left out of the XML even though the constructor gives facade a value.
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
        ''' XmlSerializer treats a Boolean property named after another property plus Specified as
        ''' that property's presence flag. XmlIgnore keeps the flag itself out of the XML. During
        ''' deserialization the serializer sets it to True whenever the attribute is present.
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
        ''' For example, New templateAePlanProE() has facade equal to WORKMGT and facadeSpecified
        ''' equal to False, so it serializes with no facade attribute. After facadeSpecified = True,
        ''' the same object is written with facade carrying the WORKMGT value.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The default is written straight to the field, bypassing the setter. This way no
            ' PropertyChanged event fires during construction, when no listener could be attached
            ' anyway.
            Me.facadeField = FacadeType.WORKMGT
        End Sub

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request envelope for templateAePlanProE. As with the other request classes, IsWrapped:=false
    ''' makes the payload object itself the SOAP body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAePlanProERequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAePlanProE As templateAePlanProE

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal templateAePlanProE As templateAePlanProE)
            MyBase.New
            Me.templateAePlanProE = templateAePlanProE
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAePlanProEResponse

        ''' <summary>
        ''' The reply carries a single AePlanProEType, and the client's convenience method returns
        ''' it. Nothing is checked here, so an empty body arrives as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aePlanProE As AePlanProEType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aePlanProE As AePlanProEType)
            MyBase.New
            Me.aePlanProE = aePlanProE
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for templateAePlanProE. Its construction options and call flow match the
    ''' findAeSFndCByDocument client above: wrap the argument, call through the interface, then
    ''' unwrap the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAePlanProEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAePlanProEPortType)
        Implements OnlineForms.FServicesPROD.templateAePlanProEPortType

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
        ''' Interface implementation that forwards the request envelope unchanged to the channel. It
        ''' is the method reached by the cast in the convenience overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAePlanProEPortType_templateAePlanProE(ByVal request As OnlineForms.FServicesPROD.templateAePlanProERequest) As OnlineForms.FServicesPROD.templateAePlanProEResponse Implements OnlineForms.FServicesPROD.templateAePlanProEPortType.templateAePlanProE
            Return MyBase.Channel.templateAePlanProE(request)
        End Function

        ''' <summary>
        ''' Builds the request from the caller's payload and returns only aePlanProE from the
        ''' response. The caller must set facadeSpecified beforehand if the service needs the facade
        ''' attribute.
        ''' </summary>
        Public Function templateAePlanProE(ByVal templateAePlanProE1 As OnlineForms.FServicesPROD.templateAePlanProE) As OnlineForms.FServicesPROD.AePlanProEType
            Dim inValue As OnlineForms.FServicesPROD.templateAePlanProERequest = New OnlineForms.FServicesPROD.templateAePlanProERequest()
            inValue.templateAePlanProE = templateAePlanProE1
            Dim retVal As OnlineForms.FServicesPROD.templateAePlanProEResponse = CType(Me,OnlineForms.FServicesPROD.templateAePlanProEPortType).templateAePlanProE(inValue)
            Return retVal.aePlanProE
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAePlanProEPortType_templateAePlanProEAsync(ByVal request As OnlineForms.FServicesPROD.templateAePlanProERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAePlanProEResponse) Implements OnlineForms.FServicesPROD.templateAePlanProEPortType.templateAePlanProEAsync
            Return MyBase.Channel.templateAePlanProEAsync(request)
        End Function

        ''' <summary>
        ''' Returns the response task without unwrapping it, so the caller reads aePlanProE from the
        ''' result after awaiting.
        ''' </summary>
        Public Function templateAePlanProEAsync(ByVal templateAePlanProE As OnlineForms.FServicesPROD.templateAePlanProE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAePlanProEResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAePlanProERequest = New OnlineForms.FServicesPROD.templateAePlanProERequest()
            inValue.templateAePlanProE = templateAePlanProE
            Return CType(Me,OnlineForms.FServicesPROD.templateAePlanProEPortType).templateAePlanProEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for a lookup by key. It holds the key as a child element and the facade as an
    ''' attribute, and its constructor gives facade a different default from templateAePlanProE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSSecCByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until a caller assigns it. When it is Nothing, XmlSerializer leaves the
        ''' aeSSecCKey element out of the XML.
        ''' </summary>
        Private aeSSecCKeyField As AeSSecCKeyType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' Order:=0 fixes this as the first child element. Once any member of a class uses Order,
        ''' XmlSerializer requires every serialized element member of that class to carry one, so
        ''' new element properties need explicit Order values too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSSecCKey() As AeSSecCKeyType
            Get
                Return Me.aeSSecCKeyField
            End Get
            Set
                Me.aeSSecCKeyField = value
                Me.RaisePropertyChanged("aeSSecCKey")
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an attribute, so its position is unaffected by the Order values on the
        ''' element members.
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
        ''' Same presence-flag rule as in templateAePlanProE. Setting facade alone never makes the
        ''' attribute appear, and the caller must also set this flag to True.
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

        Public Sub New()
            MyBase.New
            ' For example, a fresh findAeSSecCByKey has facade equal to SECURITY and
            ' facadeSpecified equal to False. Sent as is, it carries only the aeSSecCKey element,
            ' with no facade attribute.
            Me.facadeField = FacadeType.SECURITY
        End Sub

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by every setter in this class, with the property name passed as a literal string.
        ''' Renaming a property without updating its string would make listeners receive the old
        ''' name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
