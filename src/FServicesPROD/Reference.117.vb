' Provides client proxies and XML payload classes for four remote SOAP operations: updating
' AeAstLeaseInv and AePProE records, running msProjectImport, and querying for an
' AeSBldCZoneCodeType array. Every call takes the same path. The caller fills a payload object,
' and the matching PortTypeClient wraps it in an unwrapped message-contract Request. The client
' then casts itself to its port-type interface, whose explicit implementation passes the request
' to the ClientBase channel. The three update-style operations share the updateAePPhsPredResponse
' reply type, and their synchronous wrappers return only its success member; the find operation
' returns the array carried in its own Response class. Payload classes raise PropertyChanged on
' every property set and carry a facade attribute whose default differs per class.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace FServicesPROD
    
    ''' <summary>
    ''' Proxy for the updateAeAstLeaseInv operation. ClientBase owns one channel per instance, so an
    ''' instance is closed or aborted after use, and it cannot make further calls once that channel
    ''' has faulted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeAstLeaseInvPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeAstLeaseInvPortType)
        Implements OnlineForms.FServicesPROD.updateAeAstLeaseInvPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint for this contract in the application
        ''' configuration and fails if it finds none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, taking both the binding and the
        ''' address from it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding but replaces the configured address with this URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry identity and headers
        ''' along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the channel entirely from code, so no configuration entry is read at all.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation that passes the already wrapped request straight to
        ''' the channel. The channel serializes it, sends it and blocks until the reply is
        ''' deserialized. Nothing here catches exceptions, so communication errors and SOAP faults
        ''' propagate to the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeAstLeaseInvPortType_updateAeAstLeaseInv(ByVal request As updateAeAstLeaseInvRequest) As updateAePPhsPredResponse Implements updateAeAstLeaseInvPortType.updateAeAstLeaseInv
            Return MyBase.Channel.updateAeAstLeaseInv(request)
        End Function
        
        ''' <summary>
        ''' Convenience form that takes the bare payload. It wraps the payload in a request, calls
        ''' through the interface, and unwraps the reply, so callers never handle the
        ''' message-contract classes.
        ''' </summary>
        Public Function updateAeAstLeaseInv(ByVal updateAeAstLeaseInv1 As updateAeAstLeaseInv) As success
            Dim inValue As updateAeAstLeaseInvRequest = New updateAeAstLeaseInvRequest()
            inValue.updateAeAstLeaseInv = updateAeAstLeaseInv1
            ' Casting Me to the interface reaches the explicitly implemented method above, whose
            ' public name differs from the operation name.
            Dim retVal As updateAePPhsPredResponse = CType(Me, updateAeAstLeaseInvPortType).updateAeAstLeaseInv(inValue)
            ' Only the success member of the shared reply type reaches the caller.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart: it returns the channel's Task unchanged, without awaiting or
        ''' unwrapping it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeAstLeaseInvPortType_updateAeAstLeaseInvAsync(ByVal request As updateAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeAstLeaseInvPortType.updateAeAstLeaseInvAsync
            Return MyBase.Channel.updateAeAstLeaseInvAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this one returns the whole response Task, so an awaiting
        ''' caller reads success from the result itself.
        ''' </summary>
        Public Function updateAeAstLeaseInvAsync(ByVal updateAeAstLeaseInv As updateAeAstLeaseInv) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As updateAeAstLeaseInvRequest = New updateAeAstLeaseInvRequest()
            inValue.updateAeAstLeaseInv = updateAeAstLeaseInv
            ' The request object is built on the calling thread before the channel starts the
            ' send.
            Return CType(Me, updateAeAstLeaseInvPortType).updateAeAstLeaseInvAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query payload for findAeSBldCZoneCodeByDocument. It is declared as an anonymous XML type, so
    ''' it appears only as the element named by the request's body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSBldCZoneCodeByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSBldCZoneCodeField As AeSBldCZoneCodeType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified. It starts False, so the facade attribute is left out of the XML
        ''' until a caller sets it True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default facade is PROPERTY. It is written only when facadeSpecified is True,
            ' because XmlSerializer checks a member named facadeSpecified to decide whether to
            ' emit facade.
            Me.facadeField = FacadeType.PROPERTY
        End Sub
        
        ''' <summary>
        ''' Written as the first child element (Order 0); a value of Nothing leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSBldCZoneCode() As AeSBldCZoneCodeType
            Get
                Return Me.aeSBldCZoneCodeField
            End Get
            Set
                Me.aeSBldCZoneCodeField = value
                Me.RaisePropertyChanged("aeSBldCZoneCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized second as a list element with one sortOrder child per entry. A list of
        ''' Nothing omits the list element entirely, and IsNullable False keeps Nothing entries from
        ''' being written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute on the payload element rather than as a child element.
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
        ''' Excluded from the XML itself. XmlSerializer reads this flag when writing and sets it
        ''' True when it reads a document that carries facade.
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
        ''' Raised by every setter in this class, whatever the old value was.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when there are no subscribers. No setter compares the old and
        ''' new values, so handlers must tolerate repeated notifications for the same value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract with IsWrapped False, so the payload element becomes a direct child of the
    ''' SOAP body instead of sitting inside an operation wrapper element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSBldCZoneCodeByDocumentRequest
        
        ''' <summary>
        ''' The only body part, placed in the service's XML namespace, which is why Order is 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSBldCZoneCodeByDocument As findAeSBldCZoneCodeByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets callers build the contract in one step when they invoke the Advanced interface
        ''' method directly.
        ''' </summary>
        Public Sub New(ByVal findAeSBldCZoneCodeByDocument As findAeSBldCZoneCodeByDocument)
            MyBase.New
            Me.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract for the find operation. It is also unwrapped, so the body holds the list
    ''' element directly.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSBldCZoneCodeByDocumentResponse
        
        ''' <summary>
        ''' Read from an aeSBldCZoneCodeList element with one aeSBldCZoneCode child per result. An
        ''' empty list element and a missing one can deserialize differently, as an empty array or
        ''' as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCZoneCode", IsNullable:=false),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSBldCZoneCodeList() As AeSBldCZoneCodeType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSBldCZoneCodeList() As AeSBldCZoneCodeType)
            MyBase.New
            Me.aeSBldCZoneCodeList = aeSBldCZoneCodeList
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the find operation. Its constructor overloads choose the endpoint the same way as
    ''' the other clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSBldCZoneCodeByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSBldCZoneCodeByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeSBldCZoneCodeByDocumentPortType
        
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
        ''' Returns the full response contract from the channel, not just the array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSBldCZoneCodeByDocumentPortType_findAeSBldCZoneCodeByDocument(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As findAeSBldCZoneCodeByDocumentResponse Implements findAeSBldCZoneCodeByDocumentPortType.findAeSBldCZoneCodeByDocument
            Return MyBase.Channel.findAeSBldCZoneCodeByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns only the result array. A caller testing for no matches should allow for both an
        ''' empty array and Nothing.
        ''' </summary>
        Public Function findAeSBldCZoneCodeByDocument(ByVal findAeSBldCZoneCodeByDocument1 As findAeSBldCZoneCodeByDocument) As AeSBldCZoneCodeType()
            Dim inValue As findAeSBldCZoneCodeByDocumentRequest = New findAeSBldCZoneCodeByDocumentRequest()
            inValue.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument1
            ' The cast routes the call through the explicit interface implementation, which is the
            ' only path to the channel.
            Dim retVal As findAeSBldCZoneCodeByDocumentResponse = CType(Me, findAeSBldCZoneCodeByDocumentPortType).findAeSBldCZoneCodeByDocument(inValue)
            Return retVal.aeSBldCZoneCodeList
        End Function
        
        ''' <summary>
        ''' The asynchronous interface method hands back the channel's Task of the Response contract
        ''' as it is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSBldCZoneCodeByDocumentPortType_findAeSBldCZoneCodeByDocumentAsync(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCZoneCodeByDocumentResponse) Implements findAeSBldCZoneCodeByDocumentPortType.findAeSBldCZoneCodeByDocumentAsync
            Return MyBase.Channel.findAeSBldCZoneCodeByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Only wraps the payload, so awaiting the result yields the Response contract, and the
        ''' caller reads aeSBldCZoneCodeList from it.
        ''' </summary>
        Public Function findAeSBldCZoneCodeByDocumentAsync(ByVal findAeSBldCZoneCodeByDocument As findAeSBldCZoneCodeByDocument) As System.Threading.Tasks.Task(Of findAeSBldCZoneCodeByDocumentResponse)
            Dim inValue As findAeSBldCZoneCodeByDocumentRequest = New findAeSBldCZoneCodeByDocumentRequest()
            inValue.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument
            Return CType(Me, findAeSBldCZoneCodeByDocumentPortType).findAeSBldCZoneCodeByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Update payload for AePProE records. It follows the same change-notification and facade
    ''' pattern as the query payload, but its default facade is WORKMGT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAePProE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single record, sent as the first child element.
        ''' </summary>
        Private aePProEField As AePProEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' WORKMGT reaches the wire only after facadeSpecified has been set True; until then
            ' the attribute is omitted.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePProE() As AePProEType
            Get
                Return Me.aePProEField
            End Get
            Set
                Me.aePProEField = value
                Me.RaisePropertyChanged("aePProE")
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
        ''' Must be set True alongside facade for a non-default or default facade value to be sent.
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
        ''' Sends the property name as it appears in the setter, so a renamed property needs its
        ''' string changed too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request contract for updateAePProE; the reply reuses updateAePPhsPredResponse, as
    ''' the other update operations do.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class updateAePProERequest
        
        ''' <summary>
        ''' The payload element sits directly under the SOAP body in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePProE As updateAePProE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAePProE As updateAePProE)
            MyBase.New
            Me.updateAePProE = updateAePProE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for updateAePProE. One instance reuses one channel for successive calls until the
    ''' channel is closed or faults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePProEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAePProEPortType)
        Implements OnlineForms.FServicesPROD.updateAePProEPortType
        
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
        ''' Hands the prepared request to the channel and returns the shared reply type without
        ''' changing it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAePProEPortType_updateAePProE(ByVal request As updateAePProERequest) As updateAePPhsPredResponse Implements updateAePProEPortType.updateAePProE
            Return MyBase.Channel.updateAePProE(request)
        End Function
        
        ''' <summary>
        ''' Example: a payload with aePProE set and facadeSpecified True produces a body whose
        ''' updateAePProE element carries the facade attribute and one aePProE child. The method
        ''' then returns the reply's success member.
        ''' </summary>
        Public Function updateAePProE(ByVal updateAePProE1 As updateAePProE) As success
            Dim inValue As updateAePProERequest = New updateAePProERequest()
            inValue.updateAePProE = updateAePProE1
            Dim retVal As updateAePPhsPredResponse = CType(Me, updateAePProEPortType).updateAePProE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous interface method that returns the channel's pending Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAePProEPortType_updateAePProEAsync(ByVal request As updateAePProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAePProEPortType.updateAePProEAsync
            Return MyBase.Channel.updateAePProEAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload and returns the whole reply Task, leaving the success member for the
        ''' caller to read.
        ''' </summary>
        Public Function updateAePProEAsync(ByVal updateAePProE As updateAePProE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As updateAePProERequest = New updateAePProERequest()
            inValue.updateAePProE = updateAePProE
            Return CType(Me, updateAePProEPortType).updateAePProEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Import payload holding a task list and a facade attribute that defaults to WS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class msProjectImport
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backs msProjectTaskList; it stays Nothing until assigned, so a new instance sends no
        ''' task list element.
        ''' </summary>
        Private msProjectTaskListField() As MsProjectTaskType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sets only the default facade; the task list is left for the caller to fill.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WS
        End Sub
        
        ''' <summary>
        ''' Written as msProjectTaskList with one msProjectTask child per array entry, in array
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("msProjectTask", IsNullable:=false)>  _
        Public Property msProjectTaskList() As MsProjectTaskType()
            Get
                Return Me.msProjectTaskListField
            End Get
            Set
                Me.msProjectTaskListField = value
                Me.RaisePropertyChanged("msProjectTaskList")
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
        ''' The same Specified convention as the other payloads: facade is serialized only while
        ''' this is True.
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
        ''' Shared by every setter of this payload.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request that carries the import payload as the only element in the SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class msProjectImportRequest
        
        ''' <summary>
        ''' Order 0 because the payload is the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public msProjectImport As msProjectImport
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal msProjectImport As msProjectImport)
            MyBase.New
            Me.msProjectImport = msProjectImport
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for msProjectImport, built and configured through the same ClientBase overloads as the
    ''' other clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class msProjectImportPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.msProjectImportPortType)
        Implements OnlineForms.FServicesPROD.msProjectImportPortType
        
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
        ''' Sends the wrapped import request over the channel and blocks until the shared reply type
        ''' comes back.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_msProjectImportPortType_msProjectImport(ByVal request As msProjectImportRequest) As updateAePPhsPredResponse Implements msProjectImportPortType.msProjectImport
            Return MyBase.Channel.msProjectImport(request)
        End Function
        
        ''' <summary>
        ''' The synchronous import returns only the success member of the reply, like the update
        ''' wrappers.
        ''' </summary>
        Public Function msProjectImport(ByVal msProjectImport1 As msProjectImport) As success
            Dim inValue As msProjectImportRequest = New msProjectImportRequest()
            inValue.msProjectImport = msProjectImport1
            ' Calling through the interface reaches the explicit implementation above, which is
            ' the path to the channel.
            Dim retVal As updateAePPhsPredResponse = CType(Me, msProjectImportPortType).msProjectImport(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_msProjectImportPortType_msProjectImportAsync(ByVal request As msProjectImportRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements msProjectImportPortType.msProjectImportAsync
            ' Returns the channel's Task without awaiting it.
            Return MyBase.Channel.msProjectImportAsync(request)
        End Function
        
        ''' <summary>
        ''' Wraps the task-list payload and returns the full reply Task for the caller to await.
        ''' </summary>
        Public Function msProjectImportAsync(ByVal msProjectImport As msProjectImport) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As msProjectImportRequest = New msProjectImportRequest()
            inValue.msProjectImport = msProjectImport
            Return CType(Me, msProjectImportPortType).msProjectImportAsync(inValue)
        End Function
    End Class
End Namespace
