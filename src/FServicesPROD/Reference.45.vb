' Defines a client for a SOAP time-card approval operation and a set of XML-serializable data
' classes for a report lookup key and a report's structure. approveTimeCardPortTypeClient wraps
' the caller's approveTimeCard body in an approveTimeCardRequest and sends it over the channel
' that ClientBase supplies. The synchronous call then unwraps the success member of the
' updateAePPhsPredResponse it gets back. Each data class keeps its values in private fields and
' raises PropertyChanged on every set, so bound UI can refresh. XmlSerializer attributes fix how
' each property maps to an element or attribute and in what order, from findAeReportByKey down
' through AeReportType to the nested authorization entries.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Derives from ClientBase for the approveTimeCardPortType contract, so channel creation,
    ''' opening and closing come from the base class. The contract methods are implemented under
    ''' prefixed names, which lets the public approveTimeCard overloads take the bare
    ''' approveTimeCard body instead of the wrapper message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class approveTimeCardPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.approveTimeCardPortType)
        Implements OnlineForms.FServicesPROD.approveTimeCardPortType
        
        ''' <summary>
        ''' Uses the endpoint for this contract from the application configuration, so that
        ''' configuration must define one before this constructor is called.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects one named endpoint from configuration, which is needed when the configuration
        ''' lists several endpoints for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named configuration endpoint but sends calls to
        ''' the address given as a string, for example a test server in place of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, which can carry more
        ''' than a bare URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, with no configuration file entry, using the given
        ''' binding and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Contract implementation that forwards the wrapped request unchanged to the channel. The
        ''' Advanced browsable state hides it from ordinary member lists, so callers normally go
        ''' through approveTimeCard below. Faults and communication errors from the service surface
        ''' here as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_approveTimeCardPortType_approveTimeCard(ByVal request As OnlineForms.FServicesPROD.approveTimeCardRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements FServicesPROD.approveTimeCardPortType.approveTimeCard
            Return MyBase.Channel.approveTimeCard(request)
        End Function
        
        ''' <summary>
        ''' Synchronous convenience call: wraps the body, sends it through the contract method and
        ''' returns only the success part of the response. A caller that needs other parts of the
        ''' response would have to call the contract method directly.
        ''' </summary>
        Public Function approveTimeCard(ByVal approveTimeCard1 As OnlineForms.FServicesPROD.approveTimeCard) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.approveTimeCardRequest = New OnlineForms.FServicesPROD.approveTimeCardRequest()
            inValue.approveTimeCard = approveTimeCard1
            ' The cast to the interface is what selects the contract method that takes
            ' approveTimeCardRequest. The class's own public approveTimeCard overload accepts only
            ' the bare body type, so the call has to go through the interface.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.approveTimeCardPortType).approveTimeCard(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous contract implementation, forwarded to the channel just like the synchronous
        ''' one. It returns the channel's task directly without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_approveTimeCardPortType_approveTimeCardAsync(ByVal request As OnlineForms.FServicesPROD.approveTimeCardRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements FServicesPROD.approveTimeCardPortType.approveTimeCardAsync
            Return MyBase.Channel.approveTimeCardAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous convenience call. Unlike the synchronous version, it returns the whole
        ''' response task rather than only its success member, so after awaiting, the caller reads
        ''' success from the result. The parameter shares its name with its type, so inside this
        ''' method approveTimeCard refers to the argument.
        ''' </summary>
        Public Function approveTimeCardAsync(ByVal approveTimeCard As OnlineForms.FServicesPROD.approveTimeCard) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.approveTimeCardRequest = New OnlineForms.FServicesPROD.approveTimeCardRequest()
            inValue.approveTimeCard = approveTimeCard
            Return CType(Me,OnlineForms.FServicesPROD.approveTimeCardPortType).approveTimeCardAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Request body for looking up one report by its key. AnonymousType marks it as the inline type
    ''' of an element in the schema, not a named schema type. It holds the key element and an
    ''' optional facade attribute.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeReportByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The key that is written as the first child element.
        ''' </summary>
        Private aeReportKeyField As AeReportKeyType
        
        ''' <summary>
        ''' Backing value for the facade attribute; the constructor sets it to REPORT.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Tells XmlSerializer whether to write the facade attribute at all. It starts as False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sets facade to REPORT but leaves facadeSpecified False. Under the XmlSerializer
        ''' Specified convention, a freshly built object therefore sends no facade attribute. For
        ''' example, setting facade and then serializing still omits the attribute until
        ''' facadeSpecified is set to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.REPORT
        End Sub
        
        ''' <summary>
        ''' Order 0 makes aeReportKey the first element in the serialized request. Leaving it
        ''' Nothing means no key element is written.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeReportKey() As AeReportKeyType
            Get
                Return Me.aeReportKeyField
            End Get
            Set
                Me.aeReportKeyField = value
                Me.RaisePropertyChanged("aeReportKey")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute on the request element rather than as a child element. It
        ''' only appears when facadeSpecified is True.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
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
        ''' XmlIgnore keeps this flag out of the XML itself. The serializer reads it to decide
        ''' whether facade is emitted, so set it together with facade.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
        ''' Raised by every property setter, even when the new value equals the old one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter calls this after storing the value, so handlers already see the new value.
        ''' With no handlers attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Identifier for one report, used by findAeReportByKey as its aeReportKey element.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the key as text, not as a number.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' DataType integer maps the attribute to the schema integer type, which has no size limit.
        ''' Keeping it as a String lets a value such as "12345678901234567890", which is too large
        ''' for Int64, pass through without overflow. Leaving it Nothing means no id attribute is
        ''' written.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One report: a block of attribute values followed by a details block holding its
    ''' authorization and screen lists.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeReportTypeAttributes
        
        Private detailsField As AeReportTypeDetails
        
        ''' <summary>
        ''' Order 0 puts the attributes block before details. Because these properties carry Order,
        ''' every serialized member of this class must carry it too.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeReportTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places details after attributes; swapping the two numbers would change the
        ''' element sequence on the wire.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeReportTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Shared change notification for both properties of this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Flat record of the report's attribute values, each held as an AttributeType. None of these
    ''' properties carries an Order or element attribute, so each one is serialized as an element
    ''' named after the property, in declaration order. Reordering the declarations therefore
    ''' reorders the XML.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the following fields backs exactly one property of the same stem and is only
        ''' touched through that property.
        ''' </summary>
        Private idField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private workmgtField As AttributeType
        
        Private propertyField As AttributeType
        
        Private assetmgtField As AttributeType
        
        Private sysadmnField As AttributeType
        
        Private financeField As AttributeType
        
        Private hrField As AttributeType
        
        Private contractField As AttributeType
        
        Private purchasingField As AttributeType
        
        Private inventoryField As AttributeType
        
        Private workdeskField As AttributeType
        
        Private budgetmgtField As AttributeType
        
        Private timemgtField As AttributeType
        
        Private custserviceField As AttributeType
        
        Private leavemgtField As AttributeType
        
        Private apField As AttributeType
        
        Private globalField As AttributeType
        
        Private projmgtField As AttributeType
        
        Private pmField As AttributeType
        
        Private spacemgtField As AttributeType
        
        Private titleField As AttributeType
        
        Private docIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private utilityField As AttributeType
        
        Private leaseField As AttributeType
        
        Private fcaField As AttributeType
        
        Private estimateField As AttributeType
        
        Private kacField As AttributeType
        
        Private ehsField As AttributeType
        
        Private flagField As AttributeType
        
        Private greenField As AttributeType
        
        Private mpField As AttributeType
        
        Private aimportField As AttributeType
        
        Private farmField As AttributeType
        
        Private cpField As AttributeType
        
        Private umField As AttributeType
        
        Private pnaField As AttributeType
        
        ''' <summary>
        ''' Like every property in this class, the setter stores the value and then raises
        ''' PropertyChanged with a name matching the property and its XML element.
        ''' </summary>
        Public Property id() As AttributeType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Property workmgt() As AttributeType
            Get
                Return Me.workmgtField
            End Get
            Set
                Me.workmgtField = value
                Me.RaisePropertyChanged("workmgt")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets are needed because Property is a reserved word in Visual Basic. The raised
        ''' name and the element name are still plain "property".
        ''' </summary>
        Public Property [property]() As AttributeType
            Get
                Return Me.propertyField
            End Get
            Set
                Me.propertyField = value
                Me.RaisePropertyChanged("property")
            End Set
        End Property
        
        Public Property assetmgt() As AttributeType
            Get
                Return Me.assetmgtField
            End Get
            Set
                Me.assetmgtField = value
                Me.RaisePropertyChanged("assetmgt")
            End Set
        End Property
        
        Public Property sysadmn() As AttributeType
            Get
                Return Me.sysadmnField
            End Get
            Set
                Me.sysadmnField = value
                Me.RaisePropertyChanged("sysadmn")
            End Set
        End Property
        
        Public Property finance() As AttributeType
            Get
                Return Me.financeField
            End Get
            Set
                Me.financeField = value
                Me.RaisePropertyChanged("finance")
            End Set
        End Property
        
        Public Property hr() As AttributeType
            Get
                Return Me.hrField
            End Get
            Set
                Me.hrField = value
                Me.RaisePropertyChanged("hr")
            End Set
        End Property
        
        Public Property contract() As AttributeType
            Get
                Return Me.contractField
            End Get
            Set
                Me.contractField = value
                Me.RaisePropertyChanged("contract")
            End Set
        End Property
        
        Public Property purchasing() As AttributeType
            Get
                Return Me.purchasingField
            End Get
            Set
                Me.purchasingField = value
                Me.RaisePropertyChanged("purchasing")
            End Set
        End Property
        
        Public Property inventory() As AttributeType
            Get
                Return Me.inventoryField
            End Get
            Set
                Me.inventoryField = value
                Me.RaisePropertyChanged("inventory")
            End Set
        End Property
        
        Public Property workdesk() As AttributeType
            Get
                Return Me.workdeskField
            End Get
            Set
                Me.workdeskField = value
                Me.RaisePropertyChanged("workdesk")
            End Set
        End Property
        
        Public Property budgetmgt() As AttributeType
            Get
                Return Me.budgetmgtField
            End Get
            Set
                Me.budgetmgtField = value
                Me.RaisePropertyChanged("budgetmgt")
            End Set
        End Property
        
        Public Property timemgt() As AttributeType
            Get
                Return Me.timemgtField
            End Get
            Set
                Me.timemgtField = value
                Me.RaisePropertyChanged("timemgt")
            End Set
        End Property
        
        Public Property custservice() As AttributeType
            Get
                Return Me.custserviceField
            End Get
            Set
                Me.custserviceField = value
                Me.RaisePropertyChanged("custservice")
            End Set
        End Property
        
        Public Property leavemgt() As AttributeType
            Get
                Return Me.leavemgtField
            End Get
            Set
                Me.leavemgtField = value
                Me.RaisePropertyChanged("leavemgt")
            End Set
        End Property
        
        Public Property ap() As AttributeType
            Get
                Return Me.apField
            End Get
            Set
                Me.apField = value
                Me.RaisePropertyChanged("ap")
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed because Global is a reserved word in Visual Basic. The notification and the
        ''' element both use "global".
        ''' </summary>
        Public Property [global]() As AttributeType
            Get
                Return Me.globalField
            End Get
            Set
                Me.globalField = value
                Me.RaisePropertyChanged("global")
            End Set
        End Property
        
        Public Property projmgt() As AttributeType
            Get
                Return Me.projmgtField
            End Get
            Set
                Me.projmgtField = value
                Me.RaisePropertyChanged("projmgt")
            End Set
        End Property
        
        Public Property pm() As AttributeType
            Get
                Return Me.pmField
            End Get
            Set
                Me.pmField = value
                Me.RaisePropertyChanged("pm")
            End Set
        End Property
        
        Public Property spacemgt() As AttributeType
            Get
                Return Me.spacemgtField
            End Get
            Set
                Me.spacemgtField = value
                Me.RaisePropertyChanged("spacemgt")
            End Set
        End Property
        
        Public Property title() As AttributeType
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing the AttributeType instance raises PropertyChanged. Changing members inside the
        ''' existing instance does not raise it from this class.
        ''' </summary>
        Public Property docId() As AttributeType
            Get
                Return Me.docIdField
            End Get
            Set
                Me.docIdField = value
                Me.RaisePropertyChanged("docId")
            End Set
        End Property
        
        ''' <summary>
        ''' Same store-then-notify pattern as the other attributes; no date parsing or checking
        ''' happens here.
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
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Property utility() As AttributeType
            Get
                Return Me.utilityField
            End Get
            Set
                Me.utilityField = value
                Me.RaisePropertyChanged("utility")
            End Set
        End Property
        
        Public Property lease() As AttributeType
            Get
                Return Me.leaseField
            End Get
            Set
                Me.leaseField = value
                Me.RaisePropertyChanged("lease")
            End Set
        End Property
        
        Public Property fca() As AttributeType
            Get
                Return Me.fcaField
            End Get
            Set
                Me.fcaField = value
                Me.RaisePropertyChanged("fca")
            End Set
        End Property
        
        Public Property estimate() As AttributeType
            Get
                Return Me.estimateField
            End Get
            Set
                Me.estimateField = value
                Me.RaisePropertyChanged("estimate")
            End Set
        End Property
        
        Public Property kac() As AttributeType
            Get
                Return Me.kacField
            End Get
            Set
                Me.kacField = value
                Me.RaisePropertyChanged("kac")
            End Set
        End Property
        
        Public Property ehs() As AttributeType
            Get
                Return Me.ehsField
            End Get
            Set
                Me.ehsField = value
                Me.RaisePropertyChanged("ehs")
            End Set
        End Property
        
        Public Property flag() As AttributeType
            Get
                Return Me.flagField
            End Get
            Set
                Me.flagField = value
                Me.RaisePropertyChanged("flag")
            End Set
        End Property
        
        Public Property green() As AttributeType
            Get
                Return Me.greenField
            End Get
            Set
                Me.greenField = value
                Me.RaisePropertyChanged("green")
            End Set
        End Property
        
        Public Property mp() As AttributeType
            Get
                Return Me.mpField
            End Get
            Set
                Me.mpField = value
                Me.RaisePropertyChanged("mp")
            End Set
        End Property
        
        Public Property aimport() As AttributeType
            Get
                Return Me.aimportField
            End Get
            Set
                Me.aimportField = value
                Me.RaisePropertyChanged("aimport")
            End Set
        End Property
        
        Public Property farm() As AttributeType
            Get
                Return Me.farmField
            End Get
            Set
                Me.farmField = value
                Me.RaisePropertyChanged("farm")
            End Set
        End Property
        
        Public Property cp() As AttributeType
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
                Me.RaisePropertyChanged("cp")
            End Set
        End Property
        
        Public Property um() As AttributeType
            Get
                Return Me.umField
            End Get
            Set
                Me.umField = value
                Me.RaisePropertyChanged("um")
            End Set
        End Property
        
        ''' <summary>
        ''' Last declared, so pna is the last element written for this record.
        ''' </summary>
        Public Property pna() As AttributeType
            Get
                Return Me.pnaField
            End Get
            Set
                Me.pnaField = value
                Me.RaisePropertyChanged("pna")
            End Set
        End Property
        
        ''' <summary>
        ''' One event covers all properties of this class; handlers tell them apart by PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the two collections that follow a report's attributes: its authorization entries and
    ''' its screen entries.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Arrays rather than lists, so adding or removing an entry means assigning a new array
        ''' through the property.
        ''' </summary>
        Private aeReportAuthzListField() As AeReportAuthzType
        
        Private aeReportScreenListField() As AeReportScreenType
        
        ''' <summary>
        ''' XmlArrayItem makes the list a wrapper element named aeReportAuthzList, with one
        ''' aeReportAuthz child per entry. IsNullable False means entries are not written as nil
        ''' elements. Replacing the array raises PropertyChanged, but editing an element in place
        ''' does not.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlArrayItemAttribute("aeReportAuthz", IsNullable:=false)>  _
        Public Property aeReportAuthzList() As AeReportAuthzType()
            Get
                Return Me.aeReportAuthzListField
            End Get
            Set
                Me.aeReportAuthzListField = value
                Me.RaisePropertyChanged("aeReportAuthzList")
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper-and-item layout as the authorization list, with aeReportScreen children. An
        ''' empty array gives an empty wrapper element.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlArrayItemAttribute("aeReportScreen", IsNullable:=false)>  _
        Public Property aeReportScreenList() As AeReportScreenType()
            Get
                Return Me.aeReportScreenListField
            End Get
            Set
                Me.aeReportScreenListField = value
                Me.RaisePropertyChanged("aeReportScreenList")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only when a whole array is replaced, not when entries inside an array change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One authorization entry of a report. It has the same two-part shape as AeReportType: an
    ''' attributes block followed by a details block.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Global.System.SerializableAttribute(),  _
     Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportAuthzType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized first, before details.
        ''' </summary>
        Private attributesField As AeReportAuthzTypeAttributes
        
        ''' <summary>
        ''' Serialized second.
        ''' </summary>
        Private detailsField As AeReportAuthzTypeDetails
        
        ''' <summary>
        ''' Order 0 keeps attributes ahead of details, matching the layout used by AeReportType.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeReportAuthzTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1; as in AeReportType, both members carry an Order because the serializer requires
        ''' either all of them or none.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeReportAuthzTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Notification for the attributes and details of this entry. It does not cover changes
        ''' inside those nested objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by both setters after the field is assigned, with the property name as the
        ''' argument.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
