' Defines the payloads, message wrappers and channel clients for three SOAP operations:
' findAeSPriCByDocument, findAeCApiPrjEByKey and updateAePWkaE. Every operation takes the same
' path: a payload object goes into a request message, a ClientBase-derived client passes that
' message to the WCF channel, and a public convenience method returns one member of the response
' message. Payload classes keep their values in private fields, and every setter raises
' PropertyChanged, so instances can be data-bound or watched for edits. A payload's facade
' attribute is written only when its companion Specified flag is True, a naming convention the
' XmlSerializer applies on its own.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Threading.Tasks
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds seven AttributeType values in the service namespace. AnonymousType means the schema
    ''' declares this shape inline inside its parent element rather than as a named type, so it is
    ''' reached only through that parent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSPrsDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields are touched only through their properties, which keeps every change
        ''' flowing through RaisePropertyChanged.
        ''' </summary>
        Private priCodeField As AttributeType
        
        Private statusCodeField As AttributeType
        
        Private categoryField As AttributeType
        
        Private noDaysField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private orderTypeField As AttributeType
        
        Public Property priCode() As AttributeType
            Get
                Return Me.priCodeField
            End Get
            Set
                Me.priCodeField = value
                ' The event fires on each assignment, even when the new value equals the old one,
                ' so listeners can receive repeated notifications for the same value.
                Me.RaisePropertyChanged("priCode")
            End Set
        End Property
        
        Public Property statusCode() As AttributeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        Public Property category() As AttributeType
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
                Me.RaisePropertyChanged("category")
            End Set
        End Property
        
        Public Property noDays() As AttributeType
            Get
                Return Me.noDaysField
            End Get
            Set
                Me.noDaysField = value
                Me.RaisePropertyChanged("noDays")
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
        
        Public Property orderType() As AttributeType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                Me.RaisePropertyChanged("orderType")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds no handlers until a listener subscribes. RaiseEvent in Visual Basic does nothing
        ''' when there are no handlers, so setters also work on instances nobody observes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The string passed must match the property name exactly; binding engines compare it
        ''' against property names to decide what to refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no data members, so it serializes as an empty element in the service namespace. It
    ''' keeps the same change-notification plumbing as the other payload types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSPrsDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped false places the single body member directly in the SOAP body as its own element,
    ''' with no operation-named wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSPriCByDocumentRequest
        
        ''' <summary>
        ''' Order 0 sets this member's position in the body. It is the only member, so the body
        ''' carries exactly one element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSPriCByDocument As findAeSPriCByDocument
        
        ''' <summary>
        ''' Leaves the payload field Nothing. This lets the message layer create an instance first
        ''' and fill the field afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSPriCByDocument As findAeSPriCByDocument)
            MyBase.New
            Me.findAeSPriCByDocument = findAeSPriCByDocument
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSPriCByDocumentResponse
        
        ''' <summary>
        ''' Each array entry is read and written as an aeSPriC element. IsNullable false means a
        ''' Nothing entry is left out instead of being written with xsi:nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSPriC", IsNullable:=false)>  _
        Public aeSPriCList() As AeSPriCType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSPriCList() As AeSPriCType)
            MyBase.New
            Me.aeSPriCList = aeSPriCList
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed proxy for the findAeSPriCByDocument port. ClientBase creates and owns the channel from
    ''' the endpoint configuration or binding given to the constructor, and every call below goes
    ''' through that channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSPriCByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.findAeSPriCByDocumentPortType)
        Implements FServicesPROD.findAeSPriCByDocumentPortType
        
        ''' <summary>
        ''' Uses the one endpoint configured for this contract. ClientBase throws when configuration
        ''' holds none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is needed when several
        ''' endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding and behaviors but sends to remoteAddress instead of the
        ''' configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from the given binding and address, without reading
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeSPriCByDocumentPortType_findAeSPriCByDocument(ByVal request As findAeSPriCByDocumentRequest) As findAeSPriCByDocumentResponse Implements FServicesPROD.findAeSPriCByDocumentPortType.findAeSPriCByDocument
            Return MyBase.Channel.findAeSPriCByDocument(request)
        End Function
        
        ''' <summary>
        ''' Takes the bare payload and returns only the result array. A service fault or transport
        ''' error comes back as an exception from the channel call, not as a return value.
        ''' </summary>
        Public Function findAeSPriCByDocument(ByVal findAeSPriCByDocument1 As findAeSPriCByDocument) As AeSPriCType()
            Dim inValue As findAeSPriCByDocumentRequest = New findAeSPriCByDocumentRequest()
            inValue.findAeSPriCByDocument = findAeSPriCByDocument1
            ' The cast to the interface is needed because the member that does the call is
            ' reachable only under its interface name, not as a public method of this class.
            Dim retVal As findAeSPriCByDocumentResponse = CType(Me,FServicesPROD.findAeSPriCByDocumentPortType).findAeSPriCByDocument(inValue)
            Return retVal.aeSPriCList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeSPriCByDocumentPortType_findAeSPriCByDocumentAsync(ByVal request As findAeSPriCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSPriCByDocumentResponse) Implements FServicesPROD.findAeSPriCByDocumentPortType.findAeSPriCByDocumentAsync
            Return MyBase.Channel.findAeSPriCByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response message, so the caller
        ''' reads aeSPriCList after the task completes.
        ''' </summary>
        Public Function findAeSPriCByDocumentAsync(ByVal findAeSPriCByDocument As findAeSPriCByDocument) As System.Threading.Tasks.Task(Of findAeSPriCByDocumentResponse)
            Dim inValue As findAeSPriCByDocumentRequest = New findAeSPriCByDocumentRequest()
            inValue.findAeSPriCByDocument = findAeSPriCByDocument
            Return CType(Me,FServicesPROD.findAeSPriCByDocumentPortType).findAeSPriCByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Request payload for looking up one record by key. The key travels as a child element, and
    ''' facade travels as an XML attribute on the payload element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCApiPrjEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCApiPrjEKeyField As AeCApiPrjEKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Companion flag for facade. The XmlSerializer writes the facade attribute only when this
        ''' is True, and sets it True when the attribute is present on read. It starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults facade to PURCHASING. Because facadeSpecified still starts False, that
            ' default is not sent; set facadeSpecified to True to put it on the wire. Assigning
            ' facade does not change the flag.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' Order 0 makes the key the first child element of the payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiPrjEKey() As AeCApiPrjEKeyType
            Get
                Return Me.aeCApiPrjEKeyField
            End Get
            Set
                Me.aeCApiPrjEKeyField = value
                Me.RaisePropertyChanged("aeCApiPrjEKey")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute, so its value must be one of the FacadeType enumeration names
        ''' recognized by the serializer.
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
        ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether facade is
        ''' emitted.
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
    
    ''' <summary>
    ''' Unlike the payload classes, this is a named schema type (no AnonymousType), so other
    ''' elements in the service namespace can refer to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiPrjEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tranxNoField As String
        
        ''' <summary>
        ''' The schema types this attribute as xs:integer, which has no fixed range, so it is
        ''' carried as text. The string should hold only an integer literal, for example "1024".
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request message whose body is exactly the findAeCApiPrjEByKey payload element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCApiPrjEByKeyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCApiPrjEByKey As findAeCApiPrjEByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload reference as is; Nothing here produces a request with no body
        ''' element.
        ''' </summary>
        Public Sub New(ByVal findAeCApiPrjEByKey As findAeCApiPrjEByKey)
            MyBase.New
            Me.findAeCApiPrjEByKey = findAeCApiPrjEByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed proxy for the findAeCApiPrjEByKey port, with the same constructor choices and channel
    ''' routing as the other clients in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCApiPrjEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.findAeCApiPrjEByKeyPortType)
        Implements FServicesPROD.findAeCApiPrjEByKeyPortType
        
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
        Function FServicesPROD_findAeCApiPrjEByKeyPortType_findAeCApiPrjEByKey(ByVal request As findAeCApiPrjEByKeyRequest) As templateAeCApiPrjEResponse Implements FServicesPROD.findAeCApiPrjEByKeyPortType.findAeCApiPrjEByKey
            Return MyBase.Channel.findAeCApiPrjEByKey(request)
        End Function
        
        ''' <summary>
        ''' Wraps the key payload in a request, sends it through the interface member, and returns
        ''' only the aeCApiPrjE record from the response message.
        ''' </summary>
        Public Function findAeCApiPrjEByKey(ByVal findAeCApiPrjEByKey1 As findAeCApiPrjEByKey) As AeCApiPrjEType
            Dim inValue As findAeCApiPrjEByKeyRequest = New findAeCApiPrjEByKeyRequest()
            inValue.findAeCApiPrjEByKey = findAeCApiPrjEByKey1
            ' Casting Me to the port interface reaches the explicit member that owns the channel
            ' call.
            Dim retVal As templateAeCApiPrjEResponse = CType(Me,FServicesPROD.findAeCApiPrjEByKeyPortType).findAeCApiPrjEByKey(inValue)
            Return retVal.aeCApiPrjE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeCApiPrjEByKeyPortType_findAeCApiPrjEByKeyAsync(ByVal request As findAeCApiPrjEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeCApiPrjEResponse) Implements FServicesPROD.findAeCApiPrjEByKeyPortType.findAeCApiPrjEByKeyAsync
            Return MyBase.Channel.findAeCApiPrjEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole templateAeCApiPrjEResponse task, so the caller reads aeCApiPrjE after
        ''' it completes.
        ''' </summary>
        Public Function findAeCApiPrjEByKeyAsync(ByVal findAeCApiPrjEByKey As findAeCApiPrjEByKey) As System.Threading.Tasks.Task(Of templateAeCApiPrjEResponse)
            Dim inValue As findAeCApiPrjEByKeyRequest = New findAeCApiPrjEByKeyRequest()
            inValue.findAeCApiPrjEByKey = findAeCApiPrjEByKey
            Return CType(Me,FServicesPROD.findAeCApiPrjEByKeyPortType).findAeCApiPrjEByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Update payload carrying one AePWkaEType record, with facade as an XML attribute guarded by
    ''' its Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAePWkaE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aePWkaEField As AePWkaEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Same Specified convention as in the lookup payload: facade is written only while this is
        ''' True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults facade to WORKMGT. As with PURCHASING above, the default stays off the wire
            ' until facadeSpecified is set to True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        ''' <summary>
        ''' Order 0 makes the record the first child element of the update payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePWkaE() As AePWkaEType
            Get
                Return Me.aePWkaEField
            End Get
            Set
                Me.aePWkaEField = value
                Me.RaisePropertyChanged("aePWkaE")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request message whose body is exactly the updateAePWkaE payload element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAePWkaERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePWkaE As updateAePWkaE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAePWkaE As updateAePWkaE)
            MyBase.New
            Me.updateAePWkaE = updateAePWkaE
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed proxy for the updateAePWkaE port. Its constructors pick configuration or an explicit
    ''' binding the same way as the other clients here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePWkaEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.updateAePWkaEPortType)
        Implements FServicesPROD.updateAePWkaEPortType
        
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
        Function FServicesPROD_updateAePWkaEPortType_updateAePWkaE(ByVal request As updateAePWkaERequest) As updateAePPhsPredResponse Implements FServicesPROD.updateAePWkaEPortType.updateAePWkaE
            Return MyBase.Channel.updateAePWkaE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the record in a request, sends it, and returns only the success member of the
        ''' reply. Failures reported by the service arrive as exceptions from the channel call.
        ''' </summary>
        Public Function updateAePWkaE(ByVal updateAePWkaE1 As updateAePWkaE) As success
            Dim inValue As updateAePWkaERequest = New updateAePWkaERequest()
            inValue.updateAePWkaE = updateAePWkaE1
            ' The call reaches the explicit interface member through the cast, which keeps the raw
            ' message types off the public surface.
            Dim retVal As updateAePPhsPredResponse = CType(Me,FServicesPROD.updateAePWkaEPortType).updateAePWkaE(inValue)

            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAePWkaEPortType_updateAePWkaEAsync(ByVal request As updateAePWkaERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements FServicesPROD.updateAePWkaEPortType.updateAePWkaEAsync
            Return MyBase.Channel.updateAePWkaEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the raw updateAePPhsPredResponse task instead of the success value, so callers
        ''' read success after the task completes.
        ''' </summary>
        Public Function updateAePWkaEAsync(ByVal updateAePWkaE As updateAePWkaE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As updateAePWkaERequest = New updateAePWkaERequest()
            inValue.updateAePWkaE = updateAePWkaE
            Return CType(Me,FServicesPROD.updateAePWkaEPortType).updateAePWkaEAsync(inValue)
        End Function
    End Class
    
End Namespace
