' Defines the XML shapes and the client proxy for one request/reply service operation. A caller
' builds a templateAePWkaE value and hands it to templateAePWkaEPortTypeClient. The client wraps
' the value in a templateAePWkaERequest message and sends it over its ClientBase channel, then
' takes the AePWkaEType out of the templateAePWkaEResponse. AePWkaEType holds an attributes block
' of AttributeType values and a details block with an array of AePWkaDType records, and each
' record again splits into attributes and details. Every property setter raises PropertyChanged so
' bound views can refresh, and instances share no state.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Root record of a reply. The XmlType namespace places its child elements in the service
    ''' namespace, and the Order values make the serializer write attributes before details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePWkaEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until it is set or deserialized. While it is Nothing, the attributes
        ''' element is left out of serialized output, because the element is not marked nullable.
        ''' </summary>
        Private attributesField As AePWkaETypeAttributes
        
        ''' <summary>
        ''' Like attributesField: while it is Nothing, no details element is written.
        ''' </summary>
        Private detailsField As AePWkaETypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePWkaETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' attributes already sees the new object.
                Me.attributesField = value
                ' The event fires even when the same reference is assigned again. The string must
                ' match the property name exactly, or bound views listening for attributes never
                ' refresh.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePWkaETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Replacing details raises the event, but editing the existing details object
                ' changes nothing here and raises nothing on this object.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' In Visual Basic, RaiseEvent does nothing when no handler is attached. Setters called by
        ''' the XmlSerializer while it builds the object therefore raise events that nobody receives
        ''' yet.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the same event for properties it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType makes this class the inline content of the attributes element rather than a
    ''' named schema type. Its properties have no Order, so each one becomes a child element named
    ''' after the property, in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePWkaETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All ten fields hold AttributeType objects. Any that are Nothing are left out of the XML,
        ''' and this class does no parsing or range checking of any value.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private schedDateField As AttributeType
        
        Private entryClerkField As AttributeType
        
        Private entryDateField As AttributeType
        
        Private postFlagField As AttributeType
        
        Private transNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private descriptionField As AttributeType
        
        ''' <summary>
        ''' Declaration order sets the element order on output, so reordering these properties
        ''' changes the XML that is sent or stored.
        ''' </summary>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                ' The store comes before RaisePropertyChanged in every setter of this class, so
                ' handlers always read the updated field.
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        Public Property schedDate() As AttributeType
            Get
                Return Me.schedDateField
            End Get
            Set
                Me.schedDateField = value
                ' A misspelt name string would raise the event with a name no binding expects, and
                ' the compiler would not catch it.
                Me.RaisePropertyChanged("schedDate")
            End Set
        End Property
        
        Public Property entryClerk() As AttributeType
            Get
                Return Me.entryClerkField
            End Get
            Set
                Me.entryClerkField = value
                Me.RaisePropertyChanged("entryClerk")
            End Set
        End Property
        
        Public Property entryDate() As AttributeType
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
                Me.RaisePropertyChanged("entryDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as AttributeType like every other member, so no flag value is interpreted or
        ''' checked here.
        ''' </summary>
        Public Property postFlag() As AttributeType
            Get
                Return Me.postFlagField
            End Get
            Set
                Me.postFlagField = value
                Me.RaisePropertyChanged("postFlag")
            End Set
        End Property
        
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                ' Same pattern as the other setters: one assignment, then one event carrying the
                ' literal property name.
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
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
        
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                ' Renaming this property means updating this string to match, or change
                ' notifications go out under the old name.
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                ' The event fires on every assignment, even when value equals the current field,
                ' so handlers should tolerate repeated notifications.
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        ''' <summary>
        ''' Each data class declares its own event and raiser, so a subscriber to an AePWkaEType
        ''' sees only changes to its two direct properties, not changes inside nested objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Anonymous type that forms the content of the details element under AePWkaEType. Its only
    ''' member is the list of AePWkaDType records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePWkaETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing and an empty array are different states: the first writes no wrapper element,
        ''' while the second writes an empty aePWkaDList.
        ''' </summary>
        Private aePWkaDListField() As AePWkaDType
        
        ''' <summary>
        ''' The array is written as an aePWkaDList wrapper with one aePWkaD child per entry. Because
        ''' IsNullable is false, entries that are Nothing are skipped rather than written as nil.
        ''' For example, an array of three with a Nothing in the middle comes back as two records
        ''' after a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePWkaD", IsNullable:=false)>  _
        Public Property aePWkaDList() As AePWkaDType()
            Get
                Return Me.aePWkaDListField
            End Get
            Set
                ' The caller's array reference is stored as-is. Changing its elements later alters
                ' this object without any event, and only assigning a new array raises
                ' PropertyChanged.
                Me.aePWkaDListField = value
                Me.RaisePropertyChanged("aePWkaDList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised only from the aePWkaDList setter, never for changes inside individual
            ' AePWkaDType records.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of aePWkaDList. It follows the same two-part layout as AePWkaEType, with Order
    ''' forcing attributes before details in output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePWkaDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until it is assigned; a record without it is serialized with no attributes
        ''' element.
        ''' </summary>
        Private attributesField As AePWkaDTypeAttributes
        
        Private detailsField As AePWkaDTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePWkaDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Assigning first and then raising the event keeps the order used by every setter
                ' in this document.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePWkaDTypeDetails
            Get
                ' Returns the stored reference, so callers editing the returned object bypass this
                ' class's change notification.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the event on AePWkaEType; a parent object does not forward these
        ''' notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Anonymous content of the attributes element of AePWkaDType, with twenty-four AttributeType
    ''' members serialized in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePWkaDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in the header class, a field left as Nothing is dropped from the XML, so a partially
        ''' filled record serializes only its assigned members.
        ''' </summary>
        Private transNoField As AttributeType
        
        Private itemNoField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private proposalField As AttributeType
        
        Private actHrsField As AttributeType
        
        Private timeTypeField As AttributeType
        
        Private craftCodeField As AttributeType
        
        Private actionTakenField As AttributeType
        
        Private laborClassField As AttributeType
        
        Private levCodeField As AttributeType
        
        Private startTimeField As AttributeType
        
        Private stopTimeField As AttributeType
        
        Private adjTimeTypeField As AttributeType
        
        Private approvalDateField As AttributeType
        
        Private negAdjAmtField As AttributeType
        
        Private origItemNoField As AttributeType
        
        Private longDescField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private adjTranxNoField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private actCostField As AttributeType
        
        Private currentRateField As AttributeType
        
        Private crewTcSubmittedField As AttributeType
        
        ''' <summary>
        ''' This transNo belongs to the record; nothing in this code ties its value to the transNo
        ''' on AePWkaETypeAttributes or checks that the two agree.
        ''' </summary>
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property
        
        Public Property itemNo() As AttributeType
            Get
                Return Me.itemNoField
            End Get
            Set
                Me.itemNoField = value
                Me.RaisePropertyChanged("itemNo")
            End Set
        End Property
        
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is held as an AttributeType, so no numeric conversion, rounding or sign check
        ''' happens in this class.
        ''' </summary>
        Public Property actHrs() As AttributeType
            Get
                Return Me.actHrsField
            End Get
            Set
                Me.actHrsField = value
                Me.RaisePropertyChanged("actHrs")
            End Set
        End Property
        
        Public Property timeType() As AttributeType
            Get
                Return Me.timeTypeField
            End Get
            Set
                Me.timeTypeField = value
                Me.RaisePropertyChanged("timeType")
            End Set
        End Property
        
        Public Property craftCode() As AttributeType
            Get
                Return Me.craftCodeField
            End Get
            Set
                Me.craftCodeField = value
                Me.RaisePropertyChanged("craftCode")
            End Set
        End Property
        
        Public Property actionTaken() As AttributeType
            Get
                Return Me.actionTakenField
            End Get
            Set
                Me.actionTakenField = value
                Me.RaisePropertyChanged("actionTaken")
            End Set
        End Property
        
        Public Property laborClass() As AttributeType
            Get
                Return Me.laborClassField
            End Get
            Set
                Me.laborClassField = value
                Me.RaisePropertyChanged("laborClass")
            End Set
        End Property
        
        Public Property levCode() As AttributeType
            Get
                Return Me.levCodeField
            End Get
            Set
                Me.levCodeField = value
                Me.RaisePropertyChanged("levCode")
            End Set
        End Property
        
        ''' <summary>
        ''' startTime and stopTime are independent; nothing here compares them or checks their
        ''' order.
        ''' </summary>
        Public Property startTime() As AttributeType
            Get
                Return Me.startTimeField
            End Get
            Set
                Me.startTimeField = value
                Me.RaisePropertyChanged("startTime")
            End Set
        End Property
        
        Public Property stopTime() As AttributeType
            Get
                Return Me.stopTimeField
            End Get
            Set
                Me.stopTimeField = value
                Me.RaisePropertyChanged("stopTime")
            End Set
        End Property
        
        Public Property adjTimeType() As AttributeType
            Get
                Return Me.adjTimeTypeField
            End Get
            Set
                Me.adjTimeTypeField = value
                Me.RaisePropertyChanged("adjTimeType")
            End Set
        End Property
        
        Public Property approvalDate() As AttributeType
            Get
                Return Me.approvalDateField
            End Get
            Set
                Me.approvalDateField = value
                Me.RaisePropertyChanged("approvalDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored without validation, like every member; any arithmetic on the amount happens
        ''' outside this class.
        ''' </summary>
        Public Property negAdjAmt() As AttributeType
            Get
                Return Me.negAdjAmtField
            End Get
            Set
                Me.negAdjAmtField = value
                Me.RaisePropertyChanged("negAdjAmt")
            End Set
        End Property
        
        Public Property origItemNo() As AttributeType
            Get
                Return Me.origItemNoField
            End Get
            Set
                Me.origItemNoField = value
                Me.RaisePropertyChanged("origItemNo")
            End Set
        End Property
        
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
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
        ''' The name strings repeat across classes (editClerk also appears in
        ''' AePWkaETypeAttributes), but each class raises only on its own instance.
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
        
        Public Property adjTranxNo() As AttributeType
            Get
                Return Me.adjTranxNoField
            End Get
            Set
                Me.adjTranxNoField = value
                Me.RaisePropertyChanged("adjTranxNo")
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
        
        Public Property actCost() As AttributeType
            Get
                Return Me.actCostField
            End Get
            Set
                Me.actCostField = value
                Me.RaisePropertyChanged("actCost")
            End Set
        End Property
        
        Public Property currentRate() As AttributeType
            Get
                Return Me.currentRateField
            End Get
            Set
                Me.currentRateField = value
                Me.RaisePropertyChanged("currentRate")
            End Set
        End Property
        
        ''' <summary>
        ''' Last in declaration order, so it is written as the final child element of the attributes
        ''' block.
        ''' </summary>
        Public Property crewTcSubmitted() As AttributeType
            Get
                Return Me.crewTcSubmittedField
            End Get
            Set
                Me.crewTcSubmittedField = value
                Me.RaisePropertyChanged("crewTcSubmitted")
            End Set
        End Property
        
        ''' <summary>
        ''' Shared by all twenty-four setters above; one handler receives every change, with the
        ''' property name in the event args.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no properties, so it always serializes as an empty details element. Any child content in
    ''' incoming XML is skipped as unknown by the XmlSerializer rather than kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePWkaDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped:=false puts the body member directly in the SOAP body, with no extra wrapper
    ''' element named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePWkaERequest
        
        ''' <summary>
        ''' Its Order and namespace fix where and how the argument appears in the message body. A
        ''' public field is enough for the message contract to serialize it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAePWkaE As templateAePWkaE
        
        ''' <summary>
        ''' A parameterless constructor lets the framework create the message when it reads one in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter has the same name as the field, so Me is needed to make the assignment
        ''' reach the field.
        ''' </summary>
        Public Sub New(ByVal templateAePWkaE As templateAePWkaE)
            MyBase.New
            Me.templateAePWkaE = templateAePWkaE
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message with the same unwrapped layout: the body carries only the aePWkaE element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePWkaEResponse
        
        ''' <summary>
        ''' Left as Nothing if the reply body holds no matching element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aePWkaE As AePWkaEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aePWkaE As AePWkaEType)
            MyBase.New
            Me.aePWkaE = aePWkaE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy over ClientBase, which owns the channel factory and channel. After a communication
    ''' fault a ClientBase goes into the Faulted state and can no longer send, so a new instance is
    ''' needed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePWkaEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of templateAePWkaEPortType)
        Implements templateAePWkaEPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint for this contract in the application
        ''' configuration. It throws if the configuration has none, or has several without a name
        ''' being given.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The named configuration supplies binding and behaviours, while remoteAddress overrides
        ''' the address configured there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from the given binding and address, without reading any
        ''' endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface method under a longer name and is hidden from IntelliSense, so
        ''' ordinary callers use the overloads below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAePWkaEPortType_templateAePWkaE(ByVal request As templateAePWkaERequest) As templateAePWkaEResponse Implements templateAePWkaEPortType.templateAePWkaE
            ' Channel is created from the factory on first use. Transport and fault errors are not
            ' caught here, so they propagate to the caller as exceptions.
            Return MyBase.Channel.templateAePWkaE(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named templateAePWkaE1 so it does not clash with the method name inside
        ''' the body.
        ''' </summary>
        Public Overloads Function templateAePWkaE(ByVal templateAePWkaE1 As templateAePWkaE) As AePWkaEType
            Dim inValue As templateAePWkaERequest = New templateAePWkaERequest()
            inValue.templateAePWkaE = templateAePWkaE1
            ' The cast sends the call through the interface, which lands on
            ' QUADALIN_templateAePWkaEPortType_templateAePWkaE, because this class has no public
            ' method with that interface signature.
            Dim retVal As templateAePWkaEResponse = CType(Me,templateAePWkaEPortType).templateAePWkaE(inValue)
            ' Unwraps the reply, which gives Nothing if the response carried no aePWkaE element.
            Return retVal.aePWkaE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAePWkaEPortType_templateAePWkaEAsync(ByVal request As templateAePWkaERequest) As System.Threading.Tasks.Task(Of templateAePWkaEResponse) Implements templateAePWkaEPortType.templateAePWkaEAsync
            ' Returns the channel's task unchanged, so faults surface when the task is awaited,
            ' not here.
            Return MyBase.Channel.templateAePWkaEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this does not unwrap: the task yields the whole
        ''' response, and callers read aePWkaE after awaiting it.
        ''' </summary>
        Public Function templateAePWkaEAsync(ByVal templateAePWkaE As templateAePWkaE) As System.Threading.Tasks.Task(Of templateAePWkaEResponse)
            Dim inValue As templateAePWkaERequest = New templateAePWkaERequest()
            inValue.templateAePWkaE = templateAePWkaE
            ' The same interface cast as the synchronous path, routing to the hidden async
            ' implementation above.
            Return CType(Me,templateAePWkaEPortType).templateAePWkaEAsync(inValue)
        End Function
    End Class
End Namespace
