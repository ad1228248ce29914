' Defines SOAP client proxies and their XML payload classes for operations named update, template
' notes, find by key and insert against one web service namespace. Every client operation takes
' the same path: the caller fills a payload object, and a convenience method wraps it in an
' unwrapped message contract. It then casts the client to the service contract interface so the
' call lands in the explicit implementation, which passes the message to the WCF channel. On the
' synchronous path, the convenience method then pulls one member out of the response message.
' Payload classes share one shape: private backing fields, a change notification on every set, and
' a facade XML attribute that is only written when its companion Specified flag is True. Option
' Strict Off allows implicit narrowing conversions and late binding throughout this file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel

Namespace FServicesPROD
    
    ''' <summary>
    ''' Payload for the update call: one record element plus a facade attribute, which the
    ''' constructor presets to WORKMGT. AnonymousType means the schema describes this shape inline
    ''' under its element, so no named complex type exists to reuse elsewhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAePReqE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record to send; when left Nothing, XmlSerializer omits the element because it
        ''' is not marked nullable.
        ''' </summary>
        Private aePReqEField As AePReqEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so a freshly built instance sends no facade attribute even though the
        ''' constructor assigned one.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default only reaches the wire if the caller also sets facadeSpecified to True.
            ' Otherwise the server sees no facade attribute and applies whatever default it has.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        ''' <summary>
        ''' Order 0 fixes this element's position in the sequence; it must stay in step with the
        ''' schema if more elements are added.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqE() As AePReqEType
            Get
                Return Me.aePReqEField
            End Get
            Set
                Me.aePReqEField = value
                ' The event is raised after the field changes, so handlers reading the property
                ' see the new value. It fires even when the value is unchanged.
                Me.RaisePropertyChanged("aePReqE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute on the payload element rather than as a child element.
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
        ''' XmlIgnore keeps this flag off the wire. XmlSerializer pairs a property named
        ''' facadeSpecified with facade: it writes facade only when this is True, and sets it True
        ''' when facade is read from incoming XML.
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
        ''' Raised by every property setter in this class; a setter that skipped
        ''' RaisePropertyChanged would leave bound views stale.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no Nothing
            ' check is needed here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the update call. IsWrapped False puts the single body member directly
    ''' under the SOAP body, with no operation wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAePReqERequest
        
        ''' <summary>
        ''' The body member's namespace must match the payload's XmlType namespace, or the service
        ''' will not recognise the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePReqE As updateAePReqE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller build the message in one step; the parameterless constructor leaves the
        ''' member Nothing until it is assigned.
        ''' </summary>
        Public Sub New(ByVal updateAePReqE As updateAePReqE)
            MyBase.New
            Me.updateAePReqE = updateAePReqE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for the update operation. ClientBase owns the channel, and the public methods
    ''' here only reshape arguments and results around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePReqEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAePReqEPortType)
        Implements OnlineForms.FServicesPROD.updateAePReqEPortType
        
        ''' <summary>
        ''' Uses the single endpoint configured for this contract; ClientBase throws if the
        ''' configuration has none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration, which is needed when several endpoints
        ''' share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding and behaviors but sends requests to the given address
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation under a distinct name, so the public updateAePReqE
        ''' method can keep the operation's name with a simpler signature. Hidden from IntelliSense
        ''' by EditorBrowsable Advanced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAePReqEPortType_updateAePReqE(ByVal request As OnlineForms.FServicesPROD.updateAePReqERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAePReqEPortType.updateAePReqE
            ' The channel is created on first access; transport or fault errors surface here as
            ' WCF exceptions.
            Return MyBase.Channel.updateAePReqE(request)
        End Function
        
        ''' <summary>
        ''' Takes the bare payload and returns only the success member, so callers never handle
        ''' message contracts.
        ''' </summary>
        Public Function updateAePReqE(ByVal updateAePReqE1 As OnlineForms.FServicesPROD.updateAePReqE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAePReqERequest = New OnlineForms.FServicesPROD.updateAePReqERequest()
            inValue.updateAePReqE = updateAePReqE1
            ' The cast to the interface is required: calling updateAePReqE on Me would bind to
            ' this same public overload instead of the channel-forwarding implementation.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAePReqEPortType).updateAePReqE(inValue)
            ' Reads success from the response message; any other members of that response are
            ' discarded on this path.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the explicit implementation; it returns the channel's task
        ''' without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAePReqEPortType_updateAePReqEAsync(ByVal request As OnlineForms.FServicesPROD.updateAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAePReqEPortType.updateAePReqEAsync
            Return MyBase.Channel.updateAePReqEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this returns the whole response message, so callers must
        ''' read success from the task result themselves.
        ''' </summary>
        Public Function updateAePReqEAsync(ByVal updateAePReqE As OnlineForms.FServicesPROD.updateAePReqE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAePReqERequest = New OnlineForms.FServicesPROD.updateAePReqERequest()
            inValue.updateAePReqE = updateAePReqE
            ' As in the synchronous path, the interface cast routes the call to the
            ' channel-forwarding implementation.
            Return CType(Me,OnlineForms.FServicesPROD.updateAePReqEPortType).updateAePReqEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the notes template call, shaped like the update payload but with the facade
    ''' preset to NOTES.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAePReqENotesAePReqE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record the notes template is requested for; it is serialized as element order 0.
        ''' </summary>
        Private aePReqEField As AePReqEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' As with the other payloads, this default is only sent when facadeSpecified is set to
            ' True.
            Me.facadeField = FacadeType.NOTES
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqE() As AePReqEType
            Get
                Return Me.aePReqEField
            End Get
            Set
                Me.aePReqEField = value
                Me.RaisePropertyChanged("aePReqE")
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
        ''' Serializer-only presence flag for facade; it defaults to False.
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
        ''' Every setter raises this with its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the notes template call; unwrapped, so the payload element sits directly
    ''' in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAePReqENotesAePReqERequest
        
        ''' <summary>
        ''' Namespace and order must agree with the payload's schema type, or deserialization on the
        ''' service side will miss it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAePReqENotesAePReqE As templateAePReqENotesAePReqE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAePReqENotesAePReqE As templateAePReqENotesAePReqE)
            MyBase.New
            Me.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for the notes template call. Being unwrapped, it binds the first body
    ''' element straight to aePReqENotes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAePReqENotesAePReqEResponse
        
        ''' <summary>
        ''' Ends up Nothing if the reply body lacks an element matching this name and namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aePReqENotes As AePReqENotesType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller fill the response message in one step from a notes value.
        ''' </summary>
        Public Sub New(ByVal aePReqENotes As AePReqENotesType)
            MyBase.New
            Me.aePReqENotes = aePReqENotes
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for the notes template operation, following the same constructor and forwarding
    ''' pattern as the update client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePReqENotesAePReqEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAePReqENotesAePReqEPortType)
        Implements OnlineForms.FServicesPROD.templateAePReqENotesAePReqEPortType
        
        ''' <summary>
        ''' Relies on exactly one configured endpoint for this contract.
        ''' </summary>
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
        ''' Code-only construction from an explicit binding and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation that forwards the message contract unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAePReqENotesAePReqEPortType_templateAePReqENotesAePReqE(ByVal request As OnlineForms.FServicesPROD.templateAePReqENotesAePReqERequest) As OnlineForms.FServicesPROD.templateAePReqENotesAePReqEResponse Implements OnlineForms.FServicesPROD.templateAePReqENotesAePReqEPortType.templateAePReqENotesAePReqE
            Return MyBase.Channel.templateAePReqENotesAePReqE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, calls through the interface, and returns only the notes member of the
        ''' reply.
        ''' </summary>
        Public Function templateAePReqENotesAePReqE(ByVal templateAePReqENotesAePReqE1 As OnlineForms.FServicesPROD.templateAePReqENotesAePReqE) As OnlineForms.FServicesPROD.AePReqENotesType
            Dim inValue As OnlineForms.FServicesPROD.templateAePReqENotesAePReqERequest = New OnlineForms.FServicesPROD.templateAePReqENotesAePReqERequest()
            inValue.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE1
            ' Casting Me to the interface reaches the explicit implementation above, and through
            ' it the channel.
            Dim retVal As OnlineForms.FServicesPROD.templateAePReqENotesAePReqEResponse = CType(Me,OnlineForms.FServicesPROD.templateAePReqENotesAePReqEPortType).templateAePReqENotesAePReqE(inValue)
            ' Returns Nothing if the response carried no notes element.
            Return retVal.aePReqENotes
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAePReqENotesAePReqEPortType_templateAePReqENotesAePReqEAsync(ByVal request As OnlineForms.FServicesPROD.templateAePReqENotesAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAePReqENotesAePReqEResponse) Implements OnlineForms.FServicesPROD.templateAePReqENotesAePReqEPortType.templateAePReqENotesAePReqEAsync
            Return MyBase.Channel.templateAePReqENotesAePReqEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task; the caller reads aePReqENotes after awaiting it.
        ''' </summary>
        Public Function templateAePReqENotesAePReqEAsync(ByVal templateAePReqENotesAePReqE As OnlineForms.FServicesPROD.templateAePReqENotesAePReqE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAePReqENotesAePReqEResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAePReqENotesAePReqERequest = New OnlineForms.FServicesPROD.templateAePReqENotesAePReqERequest()
            inValue.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE
            Return CType(Me,OnlineForms.FServicesPROD.templateAePReqENotesAePReqEPortType).templateAePReqENotesAePReqEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the find by key call; it carries a key object and a facade preset to PURCHASING.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeIDisbEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The lookup key; its docNo attribute identifies the record to find.
        ''' </summary>
        Private aeIDisbEKeyField As AeIDisbEKeyType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Sent only if facadeSpecified is True; otherwise the attribute is left out of the
            ' XML.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIDisbEKey() As AeIDisbEKeyType
            Get
                Return Me.aeIDisbEKeyField
            End Get
            Set
                Me.aeIDisbEKeyField = value
                Me.RaisePropertyChanged("aeIDisbEKey")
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
        ''' Companion flag that XmlSerializer consults before writing facade, and sets when reading
        ''' it.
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
    ''' Key type for the find call. It has no AnonymousType flag, so it maps to a named schema type
    ''' that other elements can reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIDisbEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stored as a string even though the schema type is integer, so large document numbers are
        ''' not limited by a .NET numeric range.
        ''' </summary>
        Private docNoField As String
        
        ''' <summary>
        ''' The DataType integer mapping labels the attribute with the XML Schema integer type while
        ''' the value is kept as a String here.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property docNo() As String
            Get
                Return Me.docNoField
            End Get
            Set
                Me.docNoField = value
                Me.RaisePropertyChanged("docNo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised only by the docNo setter, the one property this type has.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the find by key call; unwrapped, with the payload as the sole body
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIDisbEByKeyRequest
        
        ''' <summary>
        ''' The payload's namespace must match this one for the service to bind it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIDisbEByKey As findAeIDisbEByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeIDisbEByKey As findAeIDisbEByKey)
            MyBase.New
            Me.findAeIDisbEByKey = findAeIDisbEByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for the find by key operation; its explicit and public methods split in the
    ''' same way as the other clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIDisbEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeIDisbEByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAeIDisbEByKeyPortType
        
        ''' <summary>
        ''' Parameterless form: ClientBase reads the single endpoint configured for this contract.
        ''' </summary>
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
        ''' Explicit implementation that hands the request to the channel and returns its response
        ''' message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIDisbEByKeyPortType_findAeIDisbEByKey(ByVal request As OnlineForms.FServicesPROD.findAeIDisbEByKeyRequest) As OnlineForms.FServicesPROD.templateAeIDisbEResponse Implements OnlineForms.FServicesPROD.findAeIDisbEByKeyPortType.findAeIDisbEByKey
            Return MyBase.Channel.findAeIDisbEByKey(request)
        End Function
        
        ''' <summary>
        ''' Returns only the aeIDisbE member of the response, or Nothing if the reply had no such
        ''' element.
        ''' </summary>
        Public Function findAeIDisbEByKey(ByVal findAeIDisbEByKey1 As OnlineForms.FServicesPROD.findAeIDisbEByKey) As OnlineForms.FServicesPROD.AeIDisbEType
            Dim inValue As OnlineForms.FServicesPROD.findAeIDisbEByKeyRequest = New OnlineForms.FServicesPROD.findAeIDisbEByKeyRequest()
            inValue.findAeIDisbEByKey = findAeIDisbEByKey1
            ' The interface cast avoids re-entering this public overload and sends the call to the
            ' channel.
            Dim retVal As OnlineForms.FServicesPROD.templateAeIDisbEResponse = CType(Me,OnlineForms.FServicesPROD.findAeIDisbEByKeyPortType).findAeIDisbEByKey(inValue)
            Return retVal.aeIDisbE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIDisbEByKeyPortType_findAeIDisbEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeIDisbEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeIDisbEResponse) Implements OnlineForms.FServicesPROD.findAeIDisbEByKeyPortType.findAeIDisbEByKeyAsync
            Return MyBase.Channel.findAeIDisbEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' The async form returns the full response task; read aeIDisbE from its result.
        ''' </summary>
        Public Function findAeIDisbEByKeyAsync(ByVal findAeIDisbEByKey As OnlineForms.FServicesPROD.findAeIDisbEByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeIDisbEResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeIDisbEByKeyRequest = New OnlineForms.FServicesPROD.findAeIDisbEByKeyRequest()
            inValue.findAeIDisbEByKey = findAeIDisbEByKey
            ' Same interface routing as the synchronous path, but the task is returned without
            ' being awaited.
            Return CType(Me,OnlineForms.FServicesPROD.findAeIDisbEByKeyPortType).findAeIDisbEByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the insert call: an asset record plus a facade preset to ASSETMGT. No client or
    ''' message contract for it appears in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeAAssetE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The asset to insert; a Nothing value means the element is omitted from the XML.
        ''' </summary>
        Private aeAAssetEField As AeAAssetEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' As with every payload here, the default facade is written only when facadeSpecified
            ' becomes True.
            Me.facadeField = FacadeType.ASSETMGT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeAAssetE() As AeAAssetEType
            Get
                Return Me.aeAAssetEField
            End Get
            Set
                Me.aeAAssetEField = value
                Me.RaisePropertyChanged("aeAAssetE")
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
        ''' XmlIgnore hides this flag from the wire, while XmlSerializer still uses it to decide
        ''' whether to emit facade.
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
        ''' RaiseEvent is a no-op when there are no subscribers, so setters can call this
        ''' unconditionally.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
