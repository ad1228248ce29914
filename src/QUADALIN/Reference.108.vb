' Defines the XML data classes, the WCF message contract and the client proxy used to call the
' findWoCostDocumentByDocument service operation. A caller passes a findWoCostDocumentByDocument
' value to the client. The client wraps it in a findWoCostDocumentByDocumentRequest and sends it
' through the ClientBase channel. On the synchronous path it returns only the response's
' aePProEList array; on the asynchronous path it returns the whole response task. Every data class
' keeps each value in a private backing field, and each property setter stores the value and then
' raises PropertyChanged with that property's name, so binding listeners see every assignment.
' generatePM and AeRGenEType shape a separate request body whose facade attribute is written only
' when facadeSpecified is true.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' With AnonymousType set, XmlSerializer writes this class inline as the content of whatever
    ''' parent element holds it, rather than as a separately named schema type. DebuggerStepThrough
    ''' makes the debugger step over its members, and Serializable allows formatter-based
    ''' serialization alongside XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AimPhaseCostDTOTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field starts as Nothing and stays Nothing until its property is assigned.
        ''' None of these properties carries an XmlElement Order setting, unlike the members of
        ''' AeRGenEType further down.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        ''' <summary>
        ''' The est, enc, unallocExp, allocExp, actual and billed groups each repeat Labor,
        ''' Material, Equipment, Contract and Total slots, and est and actual also add an Hours
        ''' slot. The class never computes or checks a Total against its parts, so each slot must be
        ''' set on its own.
        ''' </summary>
        Private estLaborField As AttributeType
        
        Private estMaterialField As AttributeType
        
        Private estEquipmentField As AttributeType
        
        Private estContractField As AttributeType
        
        Private estTotalField As AttributeType
        
        Private estHoursField As AttributeType
        
        Private encLaborField As AttributeType
        
        Private encMaterialField As AttributeType
        
        Private encEquipmentField As AttributeType
        
        Private encContractField As AttributeType
        
        Private encTotalField As AttributeType
        
        ''' <summary>
        ''' The unallocExp and allocExp sets run in parallel. Nothing here links an allocated value
        ''' to its unallocated counterpart or moves amounts between them.
        ''' </summary>
        Private unallocExpLaborField As AttributeType
        
        Private unallocExpMaterialField As AttributeType
        
        Private unallocExpEquipmentField As AttributeType
        
        Private unallocExpContractField As AttributeType
        
        Private unallocExpTotalField As AttributeType
        
        Private allocExpLaborField As AttributeType
        
        Private allocExpMaterialField As AttributeType
        
        Private allocExpEquipmentField As AttributeType
        
        Private allocExpContractField As AttributeType
        
        Private allocExpTotalField As AttributeType
        
        Private actualLaborField As AttributeType
        
        Private actualMaterialField As AttributeType
        
        Private actualEquipmentField As AttributeType
        
        Private actualContractField As AttributeType
        
        Private actualTotalField As AttributeType
        
        Private actualHoursField As AttributeType
        
        Private billedLaborField As AttributeType
        
        Private billedMaterialField As AttributeType
        
        Private billedEquipmentField As AttributeType
        
        Private billedContractField As AttributeType
        
        Private billedTotalField As AttributeType
        
        ''' <summary>
        ''' Every property in this class follows the same setter pattern: store the value first,
        ''' then raise PropertyChanged, so a handler that reads the property back sees the new
        ''' value. The event fires on every assignment, even when the same value is assigned again.
        ''' </summary>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                ' The literal name must match the property name exactly. A listener that filters
                ' on the name, such as data binding, would stop seeing updates if the property
                ' were renamed and this string left as it is.
                Me.RaisePropertyChanged("proposal")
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
        
        Public Property estLabor() As AttributeType
            Get
                Return Me.estLaborField
            End Get
            Set
                Me.estLaborField = value
                Me.RaisePropertyChanged("estLabor")
            End Set
        End Property
        
        Public Property estMaterial() As AttributeType
            Get
                Return Me.estMaterialField
            End Get
            Set
                Me.estMaterialField = value
                Me.RaisePropertyChanged("estMaterial")
            End Set
        End Property
        
        Public Property estEquipment() As AttributeType
            Get
                Return Me.estEquipmentField
            End Get
            Set
                Me.estEquipmentField = value
                Me.RaisePropertyChanged("estEquipment")
            End Set
        End Property
        
        Public Property estContract() As AttributeType
            Get
                Return Me.estContractField
            End Get
            Set
                Me.estContractField = value
                Me.RaisePropertyChanged("estContract")
            End Set
        End Property
        
        Public Property estTotal() As AttributeType
            Get
                Return Me.estTotalField
            End Get
            Set
                Me.estTotalField = value
                Me.RaisePropertyChanged("estTotal")
            End Set
        End Property
        
        Public Property estHours() As AttributeType
            Get
                Return Me.estHoursField
            End Get
            Set
                Me.estHoursField = value
                Me.RaisePropertyChanged("estHours")
            End Set
        End Property
        
        Public Property encLabor() As AttributeType
            Get
                Return Me.encLaborField
            End Get
            Set
                Me.encLaborField = value
                Me.RaisePropertyChanged("encLabor")
            End Set
        End Property
        
        Public Property encMaterial() As AttributeType
            Get
                Return Me.encMaterialField
            End Get
            Set
                Me.encMaterialField = value
                Me.RaisePropertyChanged("encMaterial")
            End Set
        End Property
        
        Public Property encEquipment() As AttributeType
            Get
                Return Me.encEquipmentField
            End Get
            Set
                Me.encEquipmentField = value
                Me.RaisePropertyChanged("encEquipment")
            End Set
        End Property
        
        Public Property encContract() As AttributeType
            Get
                Return Me.encContractField
            End Get
            Set
                Me.encContractField = value
                Me.RaisePropertyChanged("encContract")
            End Set
        End Property
        
        Public Property encTotal() As AttributeType
            Get
                Return Me.encTotalField
            End Get
            Set
                Me.encTotalField = value
                Me.RaisePropertyChanged("encTotal")
            End Set
        End Property
        
        Public Property unallocExpLabor() As AttributeType
            Get
                Return Me.unallocExpLaborField
            End Get
            Set
                Me.unallocExpLaborField = value
                Me.RaisePropertyChanged("unallocExpLabor")
            End Set
        End Property
        
        Public Property unallocExpMaterial() As AttributeType
            Get
                Return Me.unallocExpMaterialField
            End Get
            Set
                Me.unallocExpMaterialField = value
                Me.RaisePropertyChanged("unallocExpMaterial")
            End Set
        End Property
        
        Public Property unallocExpEquipment() As AttributeType
            Get
                Return Me.unallocExpEquipmentField
            End Get
            Set
                Me.unallocExpEquipmentField = value
                Me.RaisePropertyChanged("unallocExpEquipment")
            End Set
        End Property
        
        Public Property unallocExpContract() As AttributeType
            Get
                Return Me.unallocExpContractField
            End Get
            Set
                Me.unallocExpContractField = value
                Me.RaisePropertyChanged("unallocExpContract")
            End Set
        End Property
        
        Public Property unallocExpTotal() As AttributeType
            Get
                Return Me.unallocExpTotalField
            End Get
            Set
                Me.unallocExpTotalField = value
                Me.RaisePropertyChanged("unallocExpTotal")
            End Set
        End Property
        
        Public Property allocExpLabor() As AttributeType
            Get
                Return Me.allocExpLaborField
            End Get
            Set
                Me.allocExpLaborField = value
                Me.RaisePropertyChanged("allocExpLabor")
            End Set
        End Property
        
        Public Property allocExpMaterial() As AttributeType
            Get
                Return Me.allocExpMaterialField
            End Get
            Set
                Me.allocExpMaterialField = value
                Me.RaisePropertyChanged("allocExpMaterial")
            End Set
        End Property
        
        Public Property allocExpEquipment() As AttributeType
            Get
                Return Me.allocExpEquipmentField
            End Get
            Set
                Me.allocExpEquipmentField = value
                Me.RaisePropertyChanged("allocExpEquipment")
            End Set
        End Property
        
        Public Property allocExpContract() As AttributeType
            Get
                Return Me.allocExpContractField
            End Get
            Set
                Me.allocExpContractField = value
                Me.RaisePropertyChanged("allocExpContract")
            End Set
        End Property
        
        Public Property allocExpTotal() As AttributeType
            Get
                Return Me.allocExpTotalField
            End Get
            Set
                Me.allocExpTotalField = value
                Me.RaisePropertyChanged("allocExpTotal")
            End Set
        End Property
        
        Public Property actualLabor() As AttributeType
            Get
                Return Me.actualLaborField
            End Get
            Set
                Me.actualLaborField = value
                Me.RaisePropertyChanged("actualLabor")
            End Set
        End Property
        
        Public Property actualMaterial() As AttributeType
            Get
                Return Me.actualMaterialField
            End Get
            Set
                Me.actualMaterialField = value
                Me.RaisePropertyChanged("actualMaterial")
            End Set
        End Property
        
        Public Property actualEquipment() As AttributeType
            Get
                Return Me.actualEquipmentField
            End Get
            Set
                Me.actualEquipmentField = value
                Me.RaisePropertyChanged("actualEquipment")
            End Set
        End Property
        
        Public Property actualContract() As AttributeType
            Get
                Return Me.actualContractField
            End Get
            Set
                Me.actualContractField = value
                Me.RaisePropertyChanged("actualContract")
            End Set
        End Property
        
        Public Property actualTotal() As AttributeType
            Get
                Return Me.actualTotalField
            End Get
            Set
                Me.actualTotalField = value
                Me.RaisePropertyChanged("actualTotal")
            End Set
        End Property
        
        Public Property actualHours() As AttributeType
            Get
                Return Me.actualHoursField
            End Get
            Set
                Me.actualHoursField = value
                Me.RaisePropertyChanged("actualHours")
            End Set
        End Property
        
        Public Property billedLabor() As AttributeType
            Get
                Return Me.billedLaborField
            End Get
            Set
                Me.billedLaborField = value
                Me.RaisePropertyChanged("billedLabor")
            End Set
        End Property
        
        Public Property billedMaterial() As AttributeType
            Get
                Return Me.billedMaterialField
            End Get
            Set
                Me.billedMaterialField = value
                Me.RaisePropertyChanged("billedMaterial")
            End Set
        End Property
        
        Public Property billedEquipment() As AttributeType
            Get
                Return Me.billedEquipmentField
            End Get
            Set
                Me.billedEquipmentField = value
                Me.RaisePropertyChanged("billedEquipment")
            End Set
        End Property
        
        Public Property billedContract() As AttributeType
            Get
                Return Me.billedContractField
            End Get
            Set
                Me.billedContractField = value
                Me.RaisePropertyChanged("billedContract")
            End Set
        End Property
        
        Public Property billedTotal() As AttributeType
            Get
                Return Me.billedTotalField
            End Get
            Set
                Me.billedTotalField = value
                Me.RaisePropertyChanged("billedTotal")
            End Set
        End Property
        
        ''' <summary>
        ''' Raising this event with no handlers attached does nothing in Visual Basic, so
        ''' RaisePropertyChanged needs no null check before RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can announce changes to its own properties through the
        ''' same event. The event arguments carry only the property name, not the old or new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no data members, so XmlSerializer writes it as an element with no child content,
    ''' and incoming child elements have nothing to bind to. It carries only the change-notification
    ''' plumbing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AimPhaseCostDTOTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared only to satisfy INotifyPropertyChanged; with no properties in the class,
        ''' nothing here ever raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped false means the SOAP body holds the single findWoCostDocumentByDocument element
    ''' directly, with no extra wrapper element named after the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findWoCostDocumentByDocumentRequest
        
        ''' <summary>
        ''' Order 0 makes this the first and only body part, and the namespace qualifies its element
        ''' name on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findWoCostDocumentByDocument As QUADALIN.findWoCostDocumentByDocument
        
        ''' <summary>
        ''' The parameterless constructor leaves the body member as Nothing; both client helpers
        ''' below fill it before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body value without any check, so passing Nothing produces a request
        ''' with an empty body part.
        ''' </summary>
        Public Sub New(ByVal findWoCostDocumentByDocument As QUADALIN.findWoCostDocumentByDocument)
            MyBase.New
            Me.findWoCostDocumentByDocument = findWoCostDocumentByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed WCF proxy in which ClientBase supplies the channel, binding and endpoint handling.
    ''' This class adds two ways to call the operation: interface members that forward a prepared
    ''' message straight to the channel, and public helpers that build the request message from a
    ''' bare argument.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findWoCostDocumentByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of QUADALIN.findWoCostDocumentByDocumentPortType)
        Implements QUADALIN.findWoCostDocumentByDocumentPortType
        
        ''' <summary>
        ''' Uses the endpoint configured for the port-type contract in the application's
        ''' configuration file; ClientBase throws if no such endpoint, or more than one, is
        ''' configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration instead of relying on the single
        ''' default.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint configuration but replaces its address with the given URI
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely; the caller supplies both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation that passes the already built message contract to the
        ''' channel unchanged and returns the full response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findWoCostDocumentByDocumentPortType_findWoCostDocumentByDocument(ByVal request As QUADALIN.findWoCostDocumentByDocumentRequest) As QUADALIN.findWorkOrderDocumentDTOByDocumentResponse Implements QUADALIN.findWoCostDocumentByDocumentPortType.findWoCostDocumentByDocument
            Return MyBase.Channel.findWoCostDocumentByDocument(request)
        End Function
        
        ''' <summary>
        ''' Synchronous helper that wraps the argument in a new request message and calls through
        ''' the interface. It returns only the response's aePProEList, so no other part of the
        ''' response reaches the caller. The call blocks until the service replies, or until a fault
        ''' or the binding's timeout ends it with an exception.
        ''' </summary>
        Public Function findWoCostDocumentByDocument(ByVal findWoCostDocumentByDocument1 As QUADALIN.findWoCostDocumentByDocument) As QUADALIN.AePProEType()
            Dim inValue As QUADALIN.findWoCostDocumentByDocumentRequest = New QUADALIN.findWoCostDocumentByDocumentRequest()
            inValue.findWoCostDocumentByDocument = findWoCostDocumentByDocument1
            ' The interface member is implemented under a longer public name, so casting Me to the
            ' contract is what reaches that implementation by the contract's own method name.
            Dim retVal As QUADALIN.findWorkOrderDocumentDTOByDocumentResponse = CType(Me,QUADALIN.findWoCostDocumentByDocumentPortType).findWoCostDocumentByDocument(inValue)
            ' If the channel returned Nothing, this member access would throw
            ' NullReferenceException rather than return Nothing.
            Return retVal.aePProEList
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart that returns the channel's task without awaiting it, so faults
        ''' surface only when the caller awaits the task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findWoCostDocumentByDocumentPortType_findWoCostDocumentByDocumentAsync(ByVal request As QUADALIN.findWoCostDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of QUADALIN.findWorkOrderDocumentDTOByDocumentResponse) Implements QUADALIN.findWoCostDocumentByDocumentPortType.findWoCostDocumentByDocumentAsync
            Return MyBase.Channel.findWoCostDocumentByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous helper, this returns the whole response message, so callers must
        ''' read aePProEList from the task's result themselves.
        ''' </summary>
        Public Function findWoCostDocumentByDocumentAsync(ByVal findWoCostDocumentByDocument As QUADALIN.findWoCostDocumentByDocument) As System.Threading.Tasks.Task(Of QUADALIN.findWorkOrderDocumentDTOByDocumentResponse)
            Dim inValue As QUADALIN.findWoCostDocumentByDocumentRequest = New QUADALIN.findWoCostDocumentByDocumentRequest()
            inValue.findWoCostDocumentByDocument = findWoCostDocumentByDocument
            Return CType(Me,QUADALIN.findWoCostDocumentByDocumentPortType).findWoCostDocumentByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Anonymous XML type for a request body that holds one AeRGenEType element plus a facade
    ''' attribute on the enclosing element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class generatePM
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until set; while it is Nothing, XmlSerializer leaves the aeRGenE element out of
        ''' the output.
        ''' </summary>
        Private aeRGenEField As AeRGenEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows the XmlSerializer Specified convention. It is false by default, and while it is
        ''' false the facade attribute is left out of the XML even though facade holds a value. On
        ''' deserialization the serializer sets it to true when the attribute is present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Seeds facade with FacadeType.PM by writing the field directly, so no PropertyChanged
        ''' event fires. For example, a new generatePM serialized without touching facadeSpecified
        ''' produces no facade attribute; after facadeSpecified is set to True, the attribute is
        ''' written as PM.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.PM
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeRGenE() As AeRGenEType
            Get
                Return Me.aeRGenEField
            End Get
            Set
                Me.aeRGenEField = value
                Me.RaisePropertyChanged("aeRGenE")
            End Set
        End Property
        
        ''' <summary>
        ''' Mapped to an XML attribute rather than a child element. Assigning facade does not set
        ''' facadeSpecified, so both must be set for the value to be sent.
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
        ''' XmlIgnore keeps the flag itself out of the XML; it only controls whether facade is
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes Me as the sender, so a handler subscribed to several objects can tell which one
        ''' changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the anonymous types above, this is a named XML type in the service namespace, so
    ''' other schema types can refer to it by name. It pairs an attributes part with a details part.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRGenEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeRGenETypeAttributes
        
        Private detailsField As AeRGenETypeDetails
        
        ''' <summary>
        ''' The Order values fix the element sequence, so attributes is always written before
        ''' details. Once one element member of a class uses Order, XmlSerializer requires every
        ''' element member of that class to carry one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeRGenETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Either part may be Nothing, in which case its element is omitted from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeRGenETypeDetails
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
        ''' Each class declares its own event and raiser because none of them derives from a shared
        ''' base other than Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
