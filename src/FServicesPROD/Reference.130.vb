' Defines the client side of several SOAP operations: XML-serializable payload classes,
' message-contract wrappers that place one payload directly in the SOAP body, and ClientBase
' proxies that send them. A call starts at a convenience method on a PortTypeClient, which wraps
' its argument in a new Request object. It then goes through the explicitly implemented port-type
' method to the WCF channel, and the convenience method unwraps the returned Response into an
' array or a success value. Payload setters raise PropertyChanged so bound views refresh, and each
' facade attribute is written only when its facadeSpecified flag is True.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Anonymous XML type in the service namespace: its two members carry no Order, so
    ''' XmlSerializer writes them as child elements in declaration order. Serializable and
    ''' DesignerCategory affect binary serialization and designer handling, not the SOAP wire
    ''' format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class TimeCardDocumentDTOTypeComponents
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for aePWkaE; Nothing until assigned, and XmlSerializer leaves a Nothing
        ''' element out of the XML.
        ''' </summary>
        Private aePWkaEField As AePWkaEType
        
        Private aePWkaDField As AePWkaDType
        
        ''' <summary>
        ''' Raised by RaisePropertyChanged; with no subscribers RaiseEvent does nothing, so the
        ''' setters behave the same whether or not anything is bound.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The setter stores the value before notifying, so a handler that reads aePWkaE inside
        ''' PropertyChanged sees the new value; the event fires even when the same instance is
        ''' assigned again.
        ''' </summary>
        Public Property aePWkaE() As AePWkaEType
            Get
                Return Me.aePWkaEField
            End Get
            Set
                Me.aePWkaEField = value
                ' The string must match the property name exactly, because listeners compare it
                ' against property names; a mismatch would silently stop updates.
                Me.RaisePropertyChanged("aePWkaE")
            End Set
        End Property
        
        ''' <summary>
        ''' Same store-then-notify order as aePWkaE.
        ''' </summary>
        Public Property aePWkaD() As AePWkaDType
            Get
                Return Me.aePWkaDField
            End Get
            Set
                Me.aePWkaDField = value
                Me.RaisePropertyChanged("aePWkaD")
            End Set
        End Property
        
        ''' <summary>
        ''' Shared by every setter in the class. It is Protected, so a subclass can raise
        ''' notifications for its own properties; the sender is always Me.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped false: the single body member becomes the SOAP body element itself, with no extra
    ''' wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findTimeCardDocumentDTOByDocumentRequest
        
        ''' <summary>
        ''' Order 0 and a single member mean the request body is exactly the serialized
        ''' findTimeCardDocumentDTOByDocument payload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findTimeCardDocumentDTOByDocument As findTimeCardDocumentDTOByDocument
        
        ''' <summary>
        ''' Parameterless constructor the serializer needs to create the object before filling it;
        ''' the payload field stays Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the payload in one step; the client's convenience methods instead assign the field
        ''' after using the parameterless constructor.
        ''' </summary>
        Public Sub New(ByVal findTimeCardDocumentDTOByDocument As findTimeCardDocumentDTOByDocument)
            MyBase.New
            Me.findTimeCardDocumentDTOByDocument = findTimeCardDocumentDTOByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response body: timeCardDocumentDTOList is read as an array element whose items are
    ''' named timeCardDocumentDTO.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findTimeCardDocumentDTOByDocumentResponse
        
        ''' <summary>
        ''' Callers should handle both Nothing, when no array element arrives, and a zero-length
        ''' array, when it arrives with no items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("timeCardDocumentDTO", IsNullable:=false)>  _
        Public timeCardDocumentDTOList() As TimeCardDocumentDTOType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal timeCardDocumentDTOList() As TimeCardDocumentDTOType)
            MyBase.New
            Me.timeCardDocumentDTOList = timeCardDocumentDTOList
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the findTimeCardDocumentDTOByDocument operation. ClientBase creates the
    ''' channel on first use of Channel; the instance owner should close it, or abort it after a
    ''' fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findTimeCardDocumentDTOByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of findTimeCardDocumentDTOByDocumentPortType)
        Implements findTimeCardDocumentDTOByDocumentPortType
        
        ''' <summary>
        ''' Uses the single client endpoint configured for this contract; ClientBase throws if there
        ''' is none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named client endpoint from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding but replaces its address with remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the proxy without any configuration file, for example from a BasicHttpBinding and
        ''' the service URL.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the port-type operation, hidden from IntelliSense. It passes
        ''' the request unchanged to the channel, which serializes and sends it; a service fault
        ''' comes back as a FaultException instead of a response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findTimeCardDocumentDTOByDocumentPortType_findTimeCardDocumentDTOByDocument(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As findTimeCardDocumentDTOByDocumentResponse Implements findTimeCardDocumentDTOByDocumentPortType.findTimeCardDocumentDTOByDocument
            Return MyBase.Channel.findTimeCardDocumentDTOByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload in a fresh request, calls the operation through the interface and
        ''' keeps only the list. Example: a reply holding two timeCardDocumentDTO items yields a
        ''' two-element TimeCardDocumentDTOType array, and the response wrapper is discarded.
        ''' </summary>
        Public Function findTimeCardDocumentDTOByDocument(ByVal findTimeCardDocumentDTOByDocument1 As findTimeCardDocumentDTOByDocument) As TimeCardDocumentDTOType()
            Dim inValue As findTimeCardDocumentDTOByDocumentRequest = New findTimeCardDocumentDTOByDocumentRequest()
            inValue.findTimeCardDocumentDTOByDocument = findTimeCardDocumentDTOByDocument1
            ' The cast is needed to reach the explicitly implemented method above, whose public
            ' name differs from the interface member.
            Dim retVal As findTimeCardDocumentDTOByDocumentResponse = CType(Me,findTimeCardDocumentDTOByDocumentPortType).findTimeCardDocumentDTOByDocument(inValue)
            ' Returned as is, so this can be Nothing when the reply carried no list.
            Return retVal.timeCardDocumentDTOList
        End Function
        
        ''' <summary>
        ''' Async counterpart of the explicit implementation; the channel returns a task that
        ''' completes, or faults, when the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findTimeCardDocumentDTOByDocumentPortType_findTimeCardDocumentDTOByDocumentAsync(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findTimeCardDocumentDTOByDocumentResponse) Implements findTimeCardDocumentDTOByDocumentPortType.findTimeCardDocumentDTOByDocumentAsync
            Return MyBase.Channel.findTimeCardDocumentDTOByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, the task yields the whole response, so callers read
        ''' timeCardDocumentDTOList themselves after awaiting.
        ''' </summary>
        Public Function findTimeCardDocumentDTOByDocumentAsync(ByVal findTimeCardDocumentDTOByDocument As findTimeCardDocumentDTOByDocument) As System.Threading.Tasks.Task(Of findTimeCardDocumentDTOByDocumentResponse)
            Dim inValue As findTimeCardDocumentDTOByDocumentRequest = New findTimeCardDocumentDTOByDocumentRequest()
            inValue.findTimeCardDocumentDTOByDocument = findTimeCardDocumentDTOByDocument
            Return CType(Me,findTimeCardDocumentDTOByDocumentPortType).findTimeCardDocumentDTOByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query payload with an aeIAqrR element, a list of sort entries and a facade XML attribute;
    ''' the Order values put aeIAqrR before list on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeIAqrRByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeIAqrRField As AeIAqrRType
        
        ''' <summary>
        ''' Sort entries; omitted from the XML when Nothing.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Defaults to INVENTORY, but even this default is sent only when facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.INVENTORY
        
        ''' <summary>
        ''' Follows XmlSerializer's Specified pattern and is False on a new instance, so no facade
        ''' attribute is written. Example: setting facade to PURCHASING without setting this to True
        ''' still sends no attribute, because the facade setter does not change this flag.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Once one member uses Order, XmlSerializer requires Order on every serialized element
        ''' member of the class, so a new element must be given one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIAqrR() As AeIAqrRType
            Get
                Return Me.aeIAqrRField
            End Get
            Set
                Me.aeIAqrRField = value
                Me.RaisePropertyChanged("aeIAqrR")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list element wrapping one sortOrder element per entry; because
        ''' IsNullable is false, no item is written with a nil marker.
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
        ''' Written as an attribute on the payload element, not as a child element, and only when
        ''' facadeSpecified is True.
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
        ''' XmlIgnore keeps the flag itself off the wire; when reading XML, XmlSerializer sets it
        ''' True if the facade attribute is present.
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
        ''' Declared after the properties here, but it works the same way as in the other payload
        ''' classes.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Bare request body for findAeIAqrRByDocument, with the same unwrapped layout as the other
    ''' requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeIAqrRByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIAqrRByDocument As findAeIAqrRByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeIAqrRByDocument As findAeIAqrRByDocument)
            MyBase.New
            Me.findAeIAqrRByDocument = findAeIAqrRByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' aeIAqrRList items are named aeIAqrR; the list is Nothing when the response has no list
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeIAqrRByDocumentResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeIAqrR", IsNullable:=false)>  _
        Public aeIAqrRList() As AeIAqrRType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeIAqrRList() As AeIAqrRType)
            MyBase.New
            Me.aeIAqrRList = aeIAqrRList
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for findAeIAqrRByDocument; its constructors choose the endpoint the same way as
    ''' the other clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIAqrRByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of findAeIAqrRByDocumentPortType)
        Implements findAeIAqrRByDocumentPortType
        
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
        ''' Passes the request to the channel unchanged; faults and transport errors surface here as
        ''' exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIAqrRByDocumentPortType_findAeIAqrRByDocument(ByVal request As findAeIAqrRByDocumentRequest) As findAeIAqrRByDocumentResponse Implements findAeIAqrRByDocumentPortType.findAeIAqrRByDocument
            Return MyBase.Channel.findAeIAqrRByDocument(request)
        End Function
        
        ''' <summary>
        ''' Builds a new request on every call, so nothing from one call carries into the next, and
        ''' returns only aeIAqrRList, which may be Nothing.
        ''' </summary>
        Public Function findAeIAqrRByDocument(ByVal findAeIAqrRByDocument1 As findAeIAqrRByDocument) As AeIAqrRType()
            Dim inValue As findAeIAqrRByDocumentRequest = New findAeIAqrRByDocumentRequest()
            inValue.findAeIAqrRByDocument = findAeIAqrRByDocument1
            ' The cast to the port type is needed to reach the explicitly implemented method.
            Dim retVal As findAeIAqrRByDocumentResponse = CType(Me,findAeIAqrRByDocumentPortType).findAeIAqrRByDocument(inValue)
            Return retVal.aeIAqrRList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIAqrRByDocumentPortType_findAeIAqrRByDocumentAsync(ByVal request As findAeIAqrRByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIAqrRByDocumentResponse) Implements findAeIAqrRByDocumentPortType.findAeIAqrRByDocumentAsync
            Return MyBase.Channel.findAeIAqrRByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task; the caller unwraps aeIAqrRList after awaiting.
        ''' </summary>
        Public Function findAeIAqrRByDocumentAsync(ByVal findAeIAqrRByDocument As findAeIAqrRByDocument) As System.Threading.Tasks.Task(Of findAeIAqrRByDocumentResponse)
            Dim inValue As findAeIAqrRByDocumentRequest = New findAeIAqrRByDocumentRequest()
            inValue.findAeIAqrRByDocument = findAeIAqrRByDocument
            Return CType(Me,findAeIAqrRByDocumentPortType).findAeIAqrRByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Update payload: one aeIDisbE element plus a facade attribute that defaults to PURCHASING and
    ''' follows the same facadeSpecified rule.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeIDisbE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeIDisbEField As AeIDisbEType
        
        ''' <summary>
        ''' The default value is sent only when facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.PURCHASING
        
        ''' <summary>
        ''' False on a new instance, so the facade attribute is omitted until a caller sets this.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIDisbE() As AeIDisbEType
            Get
                Return Me.aeIDisbEField
            End Get
            Set
                Me.aeIDisbEField = value
                Me.RaisePropertyChanged("aeIDisbE")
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
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Bare request body carrying the updateAeIDisbE payload as its only body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class updateAeIDisbERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIDisbE As updateAeIDisbE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeIDisbE As updateAeIDisbE)
            MyBase.New
            Me.updateAeIDisbE = updateAeIDisbE
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the updateAeIDisbE operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeIDisbEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of updateAeIDisbEPortType)
        Implements updateAeIDisbEPortType
        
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
        ''' The operation's declared response type is updateAePPhsPredResponse; the convenience
        ''' method below reads its success member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeIDisbEPortType_updateAeIDisbE(ByVal request As updateAeIDisbERequest) As updateAePPhsPredResponse Implements updateAeIDisbEPortType.updateAeIDisbE
            Return MyBase.Channel.updateAeIDisbE(request)
        End Function
        
        ''' <summary>
        ''' Returns only the success value from the response; a service fault raises an exception
        ''' instead.
        ''' </summary>
        Public Function updateAeIDisbE(ByVal updateAeIDisbE1 As updateAeIDisbE) As success
            Dim inValue As updateAeIDisbERequest = New updateAeIDisbERequest()
            inValue.updateAeIDisbE = updateAeIDisbE1
            Dim retVal As updateAePPhsPredResponse = CType(Me,updateAeIDisbEPortType).updateAeIDisbE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeIDisbEPortType_updateAeIDisbEAsync(ByVal request As updateAeIDisbERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeIDisbEPortType.updateAeIDisbEAsync
            Return MyBase.Channel.updateAeIDisbEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole updateAePPhsPredResponse task; callers read success after awaiting.
        ''' </summary>
        Public Function updateAeIDisbEAsync(ByVal updateAeIDisbE As updateAeIDisbE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As updateAeIDisbERequest = New updateAeIDisbERequest()
            inValue.updateAeIDisbE = updateAeIDisbE
            Return CType(Me,updateAeIDisbEPortType).updateAeIDisbEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload with no child elements: on the wire it is an empty element whose only possible
    ''' content is the facade attribute. Example: a new instance with facadeSpecified set to True
    ''' serializes with facade PURCHASING, and with the flag left False it serializes with no
    ''' attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeIPoeE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType = FacadeType.PURCHASING
        
        ''' <summary>
        ''' Same Specified pattern as the other payloads: False means facade is not written.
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
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper that places the templateAeIPoeE payload directly in the SOAP body, as the
    ''' other requests do.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeIPoeERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeIPoeE As templateAeIPoeE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the payload in one step, the same way as the other request constructors.
        ''' </summary>
        Public Sub New(ByVal templateAeIPoeE As templateAeIPoeE)
            MyBase.New
            Me.templateAeIPoeE = templateAeIPoeE
        End Sub
    End Class
End Namespace
