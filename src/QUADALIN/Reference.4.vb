' Defines the data and message types and the client proxy for a SOAP lookup service: plain
' property-bag classes that the XML serializer maps to schema elements and attributes, message
' wrappers that form the SOAP body, and a client that sends a key and returns a record. Every
' property setter stores its value and then raises PropertyChanged through a per-class
' RaisePropertyChanged helper. A keyed lookup follows one path: the caller's key object goes into
' a request wrapper, travels through the channel, and the record is taken out of the response
' wrapper. The classes keep no shared state apart from the channel held by the client base class.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePReqOffsetTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for the nine record attributes, each an AttributeType. None of them is
        ''' initialised, so each stays Nothing until its property is assigned or the deserializer
        ''' fills it in.
        ''' </summary>
        Private docNoField As AttributeType
        
        Private offsetfundingCodeField As AttributeType
        
        Private offsetsubCodeField As AttributeType
        
        Private seqField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property docNo() As AttributeType
            Get
                ' A plain read of the backing field. Reading never raises an event.
                Return Me.docNoField
            End Get
            Set
                Me.docNoField = value
                ' Raised after the field is stored, so handlers that read the property see the new
                ' value. The event fires on every assignment, even when the new value is the same
                ' as the old one.
                Me.RaisePropertyChanged("docNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property offsetfundingCode() As AttributeType
            Get
                Return Me.offsetfundingCodeField
            End Get
            Set
                Me.offsetfundingCodeField = value
                Me.RaisePropertyChanged("offsetfundingCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property offsetsubCode() As AttributeType
            Get
                Return Me.offsetsubCodeField
            End Get
            Set
                Me.offsetsubCodeField = value
                Me.RaisePropertyChanged("offsetsubCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                Me.subLedgerField = value
                Me.RaisePropertyChanged("subLedger")
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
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
        
        ''' <summary>
        ''' Handlers added to this event are stored in the implicit PropertyChangedEvent backing
        ''' field that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the backing delegate into a local first. A handler removed on another thread
            ' between the null test and the call then cannot leave the invocation pointing at
            ' Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the backing field is Nothing, so a setter only stores its value
            ' and raises nothing.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes the property name exactly as the setter wrote it. A listener that filters
                ' by name must use the same casing, for example "offsetfundingCode".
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
    Public Class AePReqOffsetTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares no data members, so an instance carries only the change-notification
        ''' plumbing. Its helper below is never called from inside the class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Has the same copy-then-test pattern as the attributes class, but no setter here calls
        ''' it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePReqEByKeyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePReqEByKey As OnlineForms.QUADALIN.findAePReqEByKey
        
        '''<remarks/>
        Public Sub New()
            ' Leaves the body member Nothing. A caller using this constructor must assign the
            ' public field before the message is sent.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAePReqEByKey As OnlineForms.QUADALIN.findAePReqEByKey)
            MyBase.New
            ' With IsWrapped false, this single member is the whole SOAP body, written directly in
            ' the service namespace with no operation wrapper element.
            Me.findAePReqEByKey = findAePReqEByKey
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePReqEByKeyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aePReqE As OnlineForms.QUADALIN.AePReqEType
        
        '''<remarks/>
        Public Sub New()
            ' Leaves aePReqE Nothing. The channel fills it from the reply body when it builds the
            ' response.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aePReqE As OnlineForms.QUADALIN.AePReqEType)
            MyBase.New
            ' The record is the only body member, so the response exposes nothing else from the
            ' reply.
            Me.aePReqE = aePReqE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAePReqEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePReqEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAePReqEByKeyPortType
        
        '''<remarks/>
        Public Sub New()
            ' Uses the endpoint configured for this contract in the application configuration.
            ' ClientBase throws if it finds none, or more than one, that it cannot choose between.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Picks a named endpoint element from configuration, for when the contract has several
            ' endpoints.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Keeps the binding from the named configuration but replaces its address with the
            ' given string, for example to point the same binding at a test host.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The same as the string overload, but takes a ready-made EndpointAddress, which can
            ' carry an identity or headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client from code alone. No configuration file is read, so the binding and
            ' address must be complete.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAePReqEByKeyPortType_findAePReqEByKey(ByVal request As OnlineForms.QUADALIN.findAePReqEByKeyRequest) As OnlineForms.QUADALIN.findAePReqEByKeyResponse Implements OnlineForms.QUADALIN.findAePReqEByKeyPortType.findAePReqEByKey
            ' The channel is the proxy that ClientBase builds for the port type. The real SOAP
            ' exchange happens here, and any transport or fault exception reaches the caller
            ' unchanged.
            Return MyBase.Channel.findAePReqEByKey(request)
        End Function
        
        '''<remarks/>
        Public Function findAePReqEByKey(ByVal findAePReqEByKey1 As OnlineForms.QUADALIN.findAePReqEByKey) As OnlineForms.QUADALIN.AePReqEType
            ' Lets callers pass only the key object, without building the message contract
            ' themselves.
            Dim inValue As OnlineForms.QUADALIN.findAePReqEByKeyRequest = New OnlineForms.QUADALIN.findAePReqEByKeyRequest()
            inValue.findAePReqEByKey = findAePReqEByKey1
            ' Casting to the port type sends the call to the explicit implementation above, not
            ' back into this same-named public method, which would otherwise recurse.
            Dim retVal As OnlineForms.QUADALIN.findAePReqEByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAePReqEByKeyPortType).findAePReqEByKey(inValue)
            ' Returns only the record from the reply. If the reply body has no record element, the
            ' result is Nothing.
            Return retVal.aePReqE
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAePReqEByKeyPortType_findAePReqEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAePReqEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByKeyResponse) Implements OnlineForms.QUADALIN.findAePReqEByKeyPortType.findAePReqEByKeyAsync
            ' Returns the channel's task directly. It completes with the response wrapper, or
            ' faults with the exception raised by the call.
            Return MyBase.Channel.findAePReqEByKeyAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAePReqEByKeyAsync(ByVal findAePReqEByKey As OnlineForms.QUADALIN.findAePReqEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByKeyResponse)
            ' Unlike the synchronous overload, this one does not unwrap the result. The awaited
            ' value is the whole response, and the caller reads its aePReqE field.
            Dim inValue As OnlineForms.QUADALIN.findAePReqEByKeyRequest = New OnlineForms.QUADALIN.findAePReqEByKeyRequest()
            inValue.findAePReqEByKey = findAePReqEByKey
            ' Goes through the interface cast for the same reason as the synchronous path, so both
            ' routes reach the channel through the explicit implementations.
            Return CType(Me,OnlineForms.QUADALIN.findAePReqEByKeyPortType).findAePReqEByKeyAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSOciEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The key sent to the service. Order 0 on its property places it as the first child
        ''' element of the request.
        ''' </summary>
        Private aeSOciEKeyField As AeSOciEKeyType
        
        ''' <summary>
        ''' The value for the facade XML attribute. The constructor sets it to SPACE, so a fresh
        ''' instance never holds the enum's zero default unless a caller assigns it.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' By the XmlSerializer convention for a "Specified" companion, the facade attribute is
        ''' written only while this is True, and it is set True on reading when the attribute was
        ''' present. It starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning facade does not change facadeSpecified. A caller must set both, or the
            ' chosen value is dropped. For example, facade = SPACE with facadeSpecified = False
            ' produces a request with no facade attribute at all.
            Me.facadeField = FacadeType.SPACE
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSOciEKey() As AeSOciEKeyType
            Get
                ' Returns Nothing until a key is assigned. The serializer then writes no key
                ' element.
                Return Me.aeSOciEKeyField
            End Get
            Set
                Me.aeSOciEKeyField = value
                Me.RaisePropertyChanged("aeSOciEKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' Returns the stored enum even when facadeSpecified is False. That value is only
                ' what will be sent if the flag is turned on.
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. It only controls whether facade
                ' appears.
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Raises its own notification, separate from the one raised for facade, so
                ' listeners see two events when both properties are set.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is stored in the same way as in the other classes, and only this class's
        ''' setters raise it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class routes through this helper after storing its field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this request object. Handlers can therefore tell changes to the
                ' key apart from changes to the facade flag.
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
    Public Class AeSOciEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The three key parts are serialized as XML attributes of the key element, not as child
        ''' elements. A part left as Nothing is left out of the element.
        ''' </summary>
        Private ocCodeField As String
        
        Private companyIdField As String
        
        Private deptIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ocCode() As String
            Get
                ' Returns the stored string unchanged. No trimming or validation happens here, so
                ' the service sees exactly what was assigned.
                Return Me.ocCodeField
            End Get
            Set
                Me.ocCodeField = value
                Me.RaisePropertyChanged("ocCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property companyId() As String
            Get
                Return Me.companyIdField
            End Get
            Set
                ' Any string is accepted, including an empty one, which is still written as an
                ' attribute, unlike Nothing.
                Me.companyIdField = value
                Me.RaisePropertyChanged("companyId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property deptId() As String
            Get
                Return Me.deptIdField
            End Get
            Set
                Me.deptIdField = value
                Me.RaisePropertyChanged("deptId")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the key's own notification event. A change to a key part is not reported by the
        ''' request object that holds the key.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses the same copy-then-test pattern as the other helpers.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSOciEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record's attribute section. Order 0 on its property writes it before details.
        ''' </summary>
        Private attributesField As AeSOciETypeAttributes
        
        ''' <summary>
        ''' Holds the record's detail section, written second. Once any element of the class has an
        ''' Order, each of its elements needs one, so both carry it.
        ''' </summary>
        Private detailsField As AeSOciETypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSOciETypeAttributes
            Get
                ' Returns Nothing when the reply had no attributes element. Callers should test
                ' for that before reading any fields.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSOciETypeDetails
            Get
                ' As with attributes, this is Nothing when the section was absent from the XML.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Replacing the whole details object raises this notification. A change inside the
                ' details object raises only that object's own event.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is backed by the implicit PropertyChangedEvent field read below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps the null test and the call working on the same delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Raised with either "attributes" or "details", the only names this class's
                ' setters pass.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
