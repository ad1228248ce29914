' Holds XML-serializable data classes and WCF client proxies for two remote operations: one finds
' region documents from a findRegionDocumentByDocument value and one sends an updateAeCpConsultInv
' value. The caller fills a data object and passes it to a client's public method. That method
' wraps the object in an unwrapped request message contract, sends it through the explicit
' interface implementation to ClientBase's Channel, and either unwraps one field of the response
' or returns the whole response task. Each data class keeps its values in private fields and
' raises PropertyChanged from every setter through its own RaisePropertyChanged.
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
    ''' AnonymousType:=true means the XmlSerializer treats this class as an unnamed complex type
    ''' nested inside its parent element, not as a named schema type. DebuggerStepThrough makes the
    ''' debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class AeGisRegionTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the eight fields backs one public property of the same name without the Field
        ''' suffix, and each starts as Nothing until a setter or the deserializer assigns it.
        ''' </summary>
        Private gisId1Field As AttributeType
        
        Private seqField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private gisId2Field As AttributeType
        
        Private gisId3Field As AttributeType
        
        Private gisId4Field As AttributeType
        
        ''' <summary>
        ''' None of these properties carries an XmlElement attribute, so the XmlSerializer writes
        ''' each one as a child element named exactly as the property.
        ''' </summary>
        Public Property gisId1() As AttributeType
            Get
                Return Me.gisId1Field
            End Get
            Set
                ' The value is stored before the event is raised, so a PropertyChanged handler
                ' that reads gisId1 sees the new value.
                Me.gisId1Field = value
                ' PropertyChanged is raised on every assignment, even when the new value equals
                ' the old one, so listeners must tolerate repeated notifications.
                Me.RaisePropertyChanged("gisId1")
            End Set
        End Property
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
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
        
        Public Property gisId2() As AttributeType
            Get
                Return Me.gisId2Field
            End Get
            Set
                Me.gisId2Field = value
                Me.RaisePropertyChanged("gisId2")
            End Set
        End Property
        
        Public Property gisId3() As AttributeType
            Get
                Return Me.gisId3Field
            End Get
            Set
                Me.gisId3Field = value
                Me.RaisePropertyChanged("gisId3")
            End Set
        End Property
        
        Public Property gisId4() As AttributeType
            Get
                Return Me.gisId4Field
            End Get
            Set
                Me.gisId4Field = value
                Me.RaisePropertyChanged("gisId4")
            End Set
        End Property
        
        ''' <summary>
        ''' In VB, declaring this event creates a hidden backing delegate field named
        ''' PropertyChangedEvent, which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters in the class, this notifies subscribers with the property name
        ''' passed in as a string, so a renamed property must also have its string literal updated
        ''' or listeners will miss it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so a handler that unsubscribes on another
            ' thread between the Nothing check and the call cannot turn the invocation into a null
            ' dereference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the backing delegate is Nothing, and the call is skipped.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' This class declares no data members, so the XmlSerializer writes it as an empty element and
    ''' reads any element content into nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class AeGisRegionTypeDetails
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
    ''' IsWrapped:=false puts the single body member directly in the SOAP body instead of inside an
    ''' extra element named after this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findRegionDocumentByDocumentRequest
        
        ''' <summary>
        ''' Order:=0 makes this the first, and only, body part, and the namespace given here
        ''' qualifies its element in the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findRegionDocumentByDocument As findRegionDocumentByDocument
        
        ''' <summary>
        ''' The parameterless constructor leaves the body member Nothing and is needed so the
        ''' message formatter can create instances.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This stores the caller's object reference as the body, so later changes to that object
        ''' before sending still affect the message.
        ''' </summary>
        Public Sub New(ByVal findRegionDocumentByDocument As findRegionDocumentByDocument)
            MyBase.New
            Me.findRegionDocumentByDocument = findRegionDocumentByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Also unwrapped, so the response body's single part maps straight onto aeBRegEList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findRegionDocumentByDocumentResponse
        
        ''' <summary>
        ''' XmlArrayItem names each array entry aeBRegE, and IsNullable:=false means entries are not
        ''' written as nil elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeBRegE", IsNullable:=false)>  _
        Public aeBRegEList() As AeBRegEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This keeps the given array reference as is, without copying it.
        ''' </summary>
        Public Sub New(ByVal aeBRegEList() As AeBRegEType)
            MyBase.New
            Me.aeBRegEList = aeBRegEList
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase supplies channel creation and lifetime (Open, Close, Abort), and this class adds
    ''' typed entry points for the port type's two operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findRegionDocumentByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findRegionDocumentByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findRegionDocumentByDocumentPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase reads the single endpoint configured for this contract
        ''' from the application's configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This selects a named endpoint element from configuration when several endpoints use the
        ''' same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The endpoint's binding and settings come from configuration, while the address string
        ''' replaces the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This behaves like the string overload but takes an EndpointAddress, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This builds the client entirely in code, without reading configuration for the endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' An explicit interface implementation under a prefixed name: callers reach it only
        ''' through the port-type interface, and EditorBrowsable Advanced hides it from normal
        ''' IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findRegionDocumentByDocumentPortType_findRegionDocumentByDocument(ByVal request As findRegionDocumentByDocumentRequest) As findRegionDocumentByDocumentResponse Implements OnlineForms.FServicesPROD.findRegionDocumentByDocumentPortType.findRegionDocumentByDocument
            ' Channel is the proxy that ClientBase creates on first use; the call serializes the
            ' request, sends it, and blocks until the response or a fault arrives.
            Return MyBase.Channel.findRegionDocumentByDocument(request)
        End Function
        
        ''' <summary>
        ''' This is the convenience form: it takes the bare document value, wraps and sends it, and
        ''' returns only the array from the response.
        ''' </summary>
        Public Function findRegionDocumentByDocument(ByVal findRegionDocumentByDocument1 As findRegionDocumentByDocument) As AeBRegEType()
            ' A new request contract is built for each call, so no message state is shared between
            ' calls.
            Dim inValue As findRegionDocumentByDocumentRequest = New findRegionDocumentByDocumentRequest()
            inValue.findRegionDocumentByDocument = findRegionDocumentByDocument1
            ' The cast to the port-type interface is what routes the call into the explicit
            ' implementation above, because that method is not reachable by its interface name on
            ' Me.
            Dim retVal As findRegionDocumentByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findRegionDocumentByDocumentPortType).findRegionDocumentByDocument(inValue)
            ' Only the list leaves this method, and the rest of the response contract is dropped.
            ' For example, a response body with three aeBRegE entries comes back as a
            ' three-element array.
            Return retVal.aeBRegEList
        End Function
        
        ''' <summary>
        ''' This async counterpart is also explicit and hidden, and it forwards to the channel's
        ''' task-returning operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findRegionDocumentByDocumentPortType_findRegionDocumentByDocumentAsync(ByVal request As findRegionDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findRegionDocumentByDocumentResponse) Implements OnlineForms.FServicesPROD.findRegionDocumentByDocumentPortType.findRegionDocumentByDocumentAsync
            Return MyBase.Channel.findRegionDocumentByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response contract inside the Task,
        ''' so callers must read aeBRegEList themselves after awaiting.
        ''' </summary>
        Public Function findRegionDocumentByDocumentAsync(ByVal findRegionDocumentByDocument As findRegionDocumentByDocument) As System.Threading.Tasks.Task(Of findRegionDocumentByDocumentResponse)
            Dim inValue As findRegionDocumentByDocumentRequest = New findRegionDocumentByDocumentRequest()
            inValue.findRegionDocumentByDocument = findRegionDocumentByDocument
            ' The returned task is not awaited here, so faults surface when the caller awaits or
            ' reads the task's result.
            Return CType(Me,OnlineForms.FServicesPROD.findRegionDocumentByDocumentPortType).findRegionDocumentByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' This is the payload for the update operation: one AeCpConsultInvType element plus an
    ''' optional facade XML attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class updateAeCpConsultInv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field is serialized as the aeCpConsultInv child element at Order 0, and it is
        ''' Nothing until it is set.
        ''' </summary>
        Private aeCpConsultInvField As AeCpConsultInvType
        
        ''' <summary>
        ''' This field backs the facade XML attribute and is preset in the constructor.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' This flag follows the XmlSerializer naming convention for the facadeSpecified property,
        ''' which decides whether facade is written at all.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Only facade gets a default here, and facadeSpecified stays False.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Example: New updateAeCpConsultInv() has facade = PURCHASING but facadeSpecified =
            ' False, so the serialized element carries no facade attribute until the caller sets
            ' facadeSpecified = True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpConsultInv() As AeCpConsultInvType
            Get
                Return Me.aeCpConsultInvField
            End Get
            Set
                Me.aeCpConsultInvField = value
                Me.RaisePropertyChanged("aeCpConsultInv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute writes facade as an attribute of this element rather than as a child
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
        ''' XmlIgnore keeps this flag out of the XML, and the serializer uses it only to decide
        ''' whether to emit facade.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Setting facade does not set this flag for you, so both must be assigned for a
                ' non-default facade to be sent.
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
    ''' This is an unwrapped request contract whose only body part is the updateAeCpConsultInv
    ''' payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCpConsultInvRequest
        
        ''' <summary>
        ''' The payload object is placed in the SOAP body as is, in the namespace given here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCpConsultInv As updateAeCpConsultInv
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeCpConsultInv As updateAeCpConsultInv)
            MyBase.New
            Me.updateAeCpConsultInv = updateAeCpConsultInv
        End Sub
    End Class
    
    ''' <summary>
    ''' This proxy mirrors the find client's structure for the update operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCpConsultInvPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeCpConsultInvPortType)
        Implements OnlineForms.FServicesPROD.updateAeCpConsultInvPortType
        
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
        ''' The binding and address are supplied in code, and no endpoint configuration is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The interface declares updateAePPhsPredResponse as this operation's response type, so
        ''' this method forwards the request to the channel and returns that type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCpConsultInvPortType_updateAeCpConsultInv(ByVal request As updateAeCpConsultInvRequest) As updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeCpConsultInvPortType.updateAeCpConsultInv
            Return MyBase.Channel.updateAeCpConsultInv(request)
        End Function
        
        ''' <summary>
        ''' This takes the bare payload and returns only the success member of the response.
        ''' </summary>
        Public Function updateAeCpConsultInv(ByVal updateAeCpConsultInv1 As updateAeCpConsultInv) As success
            Dim inValue As updateAeCpConsultInvRequest = New updateAeCpConsultInvRequest()
            inValue.updateAeCpConsultInv = updateAeCpConsultInv1
            ' The cast routes the call through the explicit interface implementation, which
            ' performs the blocking channel call.
            Dim retVal As updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeCpConsultInvPortType).updateAeCpConsultInv(inValue)
            ' All other parts of the response are dropped, and callers get just the success value.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCpConsultInvPortType_updateAeCpConsultInvAsync(ByVal request As updateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeCpConsultInvPortType.updateAeCpConsultInvAsync
            Return MyBase.Channel.updateAeCpConsultInvAsync(request)
        End Function
        
        ''' <summary>
        ''' This wraps the payload like the synchronous form but hands back the full response inside
        ''' a Task, unlike updateAeCpConsultInv, which returns only success.
        ''' </summary>
        Public Function updateAeCpConsultInvAsync(ByVal updateAeCpConsultInv As updateAeCpConsultInv) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As updateAeCpConsultInvRequest = New updateAeCpConsultInvRequest()
            inValue.updateAeCpConsultInv = updateAeCpConsultInv
            Return CType(Me,OnlineForms.FServicesPROD.updateAeCpConsultInvPortType).updateAeCpConsultInvAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' This is the lookup payload: a key element plus the same facade and facadeSpecified pair used
    ''' by updateAeCpConsultInv.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class findAeCApiConEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCApiConEKeyField As AeCApiConEKeyType
        
        ''' <summary>
        ''' This field works the same as in updateAeCpConsultInv: it is serialized as an attribute
        ''' and is only emitted when facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The constructor presets facade to PURCHASING, but the attribute stays off the wire until
        ''' facadeSpecified is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiConEKey() As AeCApiConEKeyType
            Get
                Return Me.aeCApiConEKeyField
            End Get
            Set
                Me.aeCApiConEKeyField = value
                Me.RaisePropertyChanged("aeCApiConEKey")
            End Set
        End Property
        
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
        ''' This flag is ignored as XML itself and only gates whether facade is serialized, and it
        ''' defaults to False.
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
    ''' Without AnonymousType, the XmlSerializer treats this as a named schema type in the given
    ''' namespace, so other elements can reference it by type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class AeCApiConEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The value is held as text rather than a numeric type because it maps to xs:integer,
        ''' which has no fixed size limit.
        ''' </summary>
        Private tranxNoField As String
        
        ''' <summary>
        ''' DataType "integer" marks the attribute as xs:integer while the property stays a String.
        ''' For example, tranxNo = "1024" is written as tranxNo="1024", so the text should hold
        ''' whole-number digits.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property tranxNo() As String
            Get
                Return Me.tranxNoField
            End Get
            Set
                Me.tranxNoField = value
                Me.RaisePropertyChanged("tranxNo")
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
    ''' This class pairs an attributes block and a details block, both anonymous types, as ordered
    ''' child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class AeCApiConEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field starts as Nothing and is serialized first, at Order 0, as the attributes
        ''' element.
        ''' </summary>
        Private attributesField As AeCApiConETypeAttributes
        
        Private detailsField As AeCApiConETypeDetails
        
        ''' <summary>
        ''' Order:=0 puts attributes before details in the XML sequence, and the receiver expects
        ''' that order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApiConETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 makes details follow attributes, and swapping the Order values would change the
        ''' element order on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApiConETypeDetails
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
        ''' This uses the same copy-then-check pattern as the other classes, raising PropertyChanged
        ''' only when a handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
