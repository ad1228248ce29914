' Holds SOAP client types for a few remote operations: XML-serialized data classes, message
' contracts that carry them, and client classes built on ClientBase. Each operation follows the
' same path: a caller passes a payload object to a public client method. That method wraps the
' payload in a Request message contract, sends it through the port-type interface to the
' underlying channel, and unwraps the member it needs from the Response. The data classes keep
' each value in a private backing field and raise PropertyChanged from every setter, so bound
' listeners see each assignment. XML element names come from the property names unless an
' attribute supplies one, so renaming a property changes the XML it reads and writes.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Pairs an attributes block with a details block. XmlType places the type in the service's
    ''' schema namespace, so the serializer matches incoming elements by that namespace as well as
    ''' by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompBudFyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned. XmlSerializer leaves out a null element that is not marked
        ''' nullable, so an unset attributes block is simply absent from the XML.
        ''' </summary>
        Private attributesField As AeCpPrjCompBudFyTypeAttributes
        
        Private detailsField As AeCpPrjCompBudFyTypeDetails
        
        ''' <summary>
        ''' Order 0 and Order 1 put attributes before details in the XML. Once any member of a class
        ''' carries an Order, XmlSerializer requires every serialized member of that class to carry
        ''' one, so any new property here needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPrjCompBudFyTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Raised on every assignment, even when the new value equals the old one, because
                ' the setter does not compare them.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPrjCompBudFyTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. A handler removed on another thread between
            ' the Nothing check and the call therefore cannot turn the call into a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the raise is skipped, so setters
            ' work whether or not anything is listening.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType means the schema defines this type inline inside its parent attributes
    ''' element, so it has no global type name of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompBudFyTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every member is an AttributeType wrapper rather than a raw value. Each one stays
        ''' Nothing, and so is omitted from the XML, until it is assigned.
        ''' </summary>
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private fiscalYearField As AttributeType
        
        Private planBudgetField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Each setter stores the value, then raises PropertyChanged with the property's exact
        ''' name. Any listener that filters on names must match these strings, including their
        ''' lower-case first letter.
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
        
        Public Property fiscalYear() As AttributeType
            Get
                Return Me.fiscalYearField
            End Get
            Set
                Me.fiscalYearField = value
                Me.RaisePropertyChanged("fiscalYear")
            End Set
        End Property
        
        Public Property planBudget() As AttributeType
            Get
                Return Me.planBudgetField
            End Get
            Set
                Me.planBudgetField = value
                Me.RaisePropertyChanged("planBudget")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no serialized members, so an instance serializes as an empty details element. It still
    ''' implements INotifyPropertyChanged, but no setter exists to raise the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompBudFyTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped false sends the single body member as a direct child of the SOAP body, with no
    ''' extra wrapper element named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeCpPrjCompByDocumentRequest
        
        ''' <summary>
        ''' The only body member, so it is the entire request body. If left Nothing through the
        ''' parameterless constructor, the body carries no payload element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCpPrjCompByDocument As findAeCpPrjCompByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets the client build a complete request in one step. The parameterless form leaves the
        ''' body member Nothing until it is set.
        ''' </summary>
        Public Sub New(ByVal findAeCpPrjCompByDocument As findAeCpPrjCompByDocument)
            MyBase.New
            Me.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeCpPrjCompByDocumentResponse
        
        ''' <summary>
        ''' XmlArrayItem names each entry aeCpPrjComp inside the list element, and IsNullable false
        ''' means null entries are not written as nil. On deserialization the field stays Nothing
        ''' when the list element is absent and becomes an empty array when it is present but empty,
        ''' so callers should handle both cases.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjComp", IsNullable:=false)>  _
        Public aeCpPrjCompList() As AeCpPrjCompType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeCpPrjCompList() As AeCpPrjCompType)
            MyBase.New
            Me.aeCpPrjCompList = aeCpPrjCompList
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase supplies the channel and its open/close lifecycle. This class adds two layers for
    ''' each operation: an explicit interface member that passes the request message straight to
    ''' Channel, and a public method that builds that message from a bare payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCpPrjCompByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentPortType
        
        ''' <summary>
        ''' Reads its endpoint from the application configuration. It fails if the configuration
        ''' holds no endpoint for this contract, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element with this name from configuration, which is needed when
        ''' several endpoints share the contract.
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
        ''' Needs no configuration file, because the caller supplies both the binding and the
        ''' address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeCpPrjCompByDocumentPortType_findAeCpPrjCompByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentRequest) As OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentResponse Implements OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentPortType.findAeCpPrjCompByDocument
            ' Sends the request unchanged over the channel. Being an explicit interface member, it
            ' stays out of the class's normal surface.
            Return MyBase.Channel.findAeCpPrjCompByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload in a fresh request message, sends it through the interface member, and
        ''' returns only the result list.
        ''' </summary>
        Public Function findAeCpPrjCompByDocument(ByVal findAeCpPrjCompByDocument1 As OnlineForms.FServicesPROD.findAeCpPrjCompByDocument) As OnlineForms.FServicesPROD.AeCpPrjCompType()
            Dim inValue As OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentRequest = New OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentRequest()
            inValue.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument1
            ' The cast is required because the interface method is implemented under a different
            ' name, so it can only be reached through the interface type.
            Dim retVal As OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentPortType).findAeCpPrjCompByDocument(inValue)
            ' Returned exactly as deserialized, so it may be Nothing or empty, as described at
            ' aeCpPrjCompList.
            Return retVal.aeCpPrjCompList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeCpPrjCompByDocumentPortType_findAeCpPrjCompByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentPortType.findAeCpPrjCompByDocumentAsync
            Return MyBase.Channel.findAeCpPrjCompByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, the task yields the whole response message, so callers must
        ''' read aeCpPrjCompList from its result themselves.
        ''' </summary>
        Public Function findAeCpPrjCompByDocumentAsync(ByVal findAeCpPrjCompByDocument As OnlineForms.FServicesPROD.findAeCpPrjCompByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentRequest = New OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentRequest()
            inValue.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument
            ' Goes through the same interface cast as the synchronous form, so both paths reach
            ' Channel by one route.
            Return CType(Me,OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentPortType).findAeCpPrjCompByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the insert operation. It carries the record as the aeCConE child element and
    ''' facade as an XML attribute on the same element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeCConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCConEField As AeCConEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with facade by name. facade is written only while the flag
        ''' is True, and deserialization sets the flag True when the incoming element carries the
        ''' attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' CONTRACT is the in-memory default, but facadeSpecified starts False. For example, a
            ' new insertAeCConE with only aeCConE assigned serializes with no facade attribute at
            ' all.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCConE() As AeCConEType
            Get
                Return Me.aeCConEField
            End Get
            Set
                Me.aeCConEField = value
                Me.RaisePropertyChanged("aeCConE")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute makes facade an attribute of the insertAeCConE element rather than a child
        ''' element.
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
        ''' XmlIgnore keeps the flag itself out of the XML. Assigning facade does not set this flag,
        ''' so set it True as well to actually send the value.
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Same unwrapped single-member body as the find request, so the insertAeCConE element sits
    ''' directly under the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class insertAeCConERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCConE As insertAeCConE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeCConE As insertAeCConE)
            MyBase.New
            Me.insertAeCConE = insertAeCConE
        End Sub
    End Class
    
    ''' <summary>
    ''' Same two-layer pattern as the find client. Here the reply message type is
    ''' updateAePPhsPredResponse, and the public method returns its success member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeCConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeCConEPortType)
        Implements OnlineForms.FServicesPROD.insertAeCConEPortType
        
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
        Function FServicesPROD_insertAeCConEPortType_insertAeCConE(ByVal request As OnlineForms.FServicesPROD.insertAeCConERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeCConEPortType.insertAeCConE
            ' Passes the request straight to the channel and returns the reply message without
            ' inspecting it.
            Return MyBase.Channel.insertAeCConE(request)
        End Function
        
        ''' <summary>
        ''' Unwraps the reply to its success member, so callers never handle the message contracts
        ''' directly.
        ''' </summary>
        Public Function insertAeCConE(ByVal insertAeCConE1 As OnlineForms.FServicesPROD.insertAeCConE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeCConERequest = New OnlineForms.FServicesPROD.insertAeCConERequest()
            inValue.insertAeCConE = insertAeCConE1
            ' Uses the same interface cast as the find client to reach the explicitly implemented
            ' member.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeCConEPortType).insertAeCConE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeCConEPortType_insertAeCConEAsync(ByVal request As OnlineForms.FServicesPROD.insertAeCConERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeCConEPortType.insertAeCConEAsync
            Return MyBase.Channel.insertAeCConEAsync(request)
        End Function
        
        ''' <summary>
        ''' As in the find client, the async form returns the whole reply message rather than the
        ''' unwrapped success value.
        ''' </summary>
        Public Function insertAeCConEAsync(ByVal insertAeCConE As OnlineForms.FServicesPROD.insertAeCConE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeCConERequest = New OnlineForms.FServicesPROD.insertAeCConERequest()
            inValue.insertAeCConE = insertAeCConE
            Return CType(Me,OnlineForms.FServicesPROD.insertAeCConEPortType).insertAeCConEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Carries nothing but the facade attribute. The template request sends this element, and the
    ''' matching response returns an AeCPrjConEType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeCPrjConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Follows the same default rule as insertAeCConE: CONTRACT is stored but left out of the
        ''' XML until facadeSpecified is True. An instance sent untouched therefore serializes as an
        ''' empty element.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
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
        ''' Must be set True for the facade value above to reach the service. Assigning facade alone
        ''' leaves it False.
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps templateAeCPrjConE as the sole unwrapped body member, matching the other request
    ''' contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeCPrjConERequest
        
        ''' <summary>
        ''' Order 0 is its position in the body, and as the only member it forms the entire body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCPrjConE As templateAeCPrjConE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeCPrjConE As templateAeCPrjConE)
            MyBase.New
            Me.templateAeCPrjConE = templateAeCPrjConE
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract for the template operation. Its single member is read directly from the SOAP
    ''' body, with no wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeCPrjConEResponse
        
        ''' <summary>
        ''' Stays Nothing if the reply body lacks this element, so readers of the response should
        ''' check it before use.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCPrjConE As AeCPrjConEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeCPrjConE As AeCPrjConEType)
            MyBase.New
            Me.aeCPrjConE = aeCPrjConE
        End Sub
    End Class
    
End Namespace
