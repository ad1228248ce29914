' Defines the payload, message and client types used to call several remote SOAP operations
' through WCF, with the types grouped by operation. A payload class holds one record and a facade
' attribute, and raises PropertyChanged from each setter. A request class puts that payload into
' the message body with no wrapper element, and a client derived from ClientBase sends the request
' over its channel. Control runs from a convenience method, which builds the request, through the
' explicit interface implementation, to MyBase.Channel. The reply comes back either as the whole
' response object or reduced to one member. The groups share no state, and each client instance
' owns its own channel.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace FServicesPROD
    
    ''' <summary>
    ''' Reply message for templateAeIDisbE. Because IsWrapped is False, the single body member below
    ''' is read directly from the SOAP body instead of from inside an element named after the
    ''' operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeIDisbEResponse
        
        ''' <summary>
        ''' Only body part of the reply; Order 0 places it first in the body, and the namespace must
        ''' match the one the service uses on the element for the part to be matched when reading.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeIDisbE As OnlineForms.FServicesPROD.AeIDisbEType
        
        ''' <summary>
        ''' Leaves aeIDisbE as Nothing; the body part is assigned after construction when a reply is
        ''' read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a reply with its body part already set, for example when constructing one by hand
        ''' in tests or in a fake channel.
        ''' </summary>
        Public Sub New(ByVal aeIDisbE As OnlineForms.FServicesPROD.AeIDisbEType)
            MyBase.New
            Me.aeIDisbE = aeIDisbE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for templateAeIDisbE; ClientBase supplies the channel, its lifetime and its
    ''' configuration, and this class only adapts payloads to the request and response messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeIDisbEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeIDisbEPortType)
        Implements OnlineForms.FServicesPROD.templateAeIDisbEPortType
        
        ''' <summary>
        ''' Uses the one client endpoint in configuration whose contract is
        ''' templateAeIDisbEPortType; ClientBase throws if there is none, or more than one, to
        ''' choose from.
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
        ''' Takes binding and behaviors from the named endpoint but sends to the given address
        ''' string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address is an EndpointAddress, so identity and
        ''' headers can travel with it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration file lookup, from the given
        ''' binding and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation that forwards an already built request to the channel
        ''' proxy; any communication error or SOAP fault from the channel reaches the caller
        ''' unchanged, because nothing is caught here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeIDisbEPortType_templateAeIDisbE(ByVal request As OnlineForms.FServicesPROD.templateAeIDisbERequest) As OnlineForms.FServicesPROD.templateAeIDisbEResponse Implements OnlineForms.FServicesPROD.templateAeIDisbEPortType.templateAeIDisbE
            Return MyBase.Channel.templateAeIDisbE(request)
        End Function
        
        ''' <summary>
        ''' Blocking convenience call: wraps the payload in a request, sends it, and unwraps the
        ''' reply, so callers never handle the message classes.
        ''' </summary>
        Public Function templateAeIDisbE(ByVal templateAeIDisbE1 As OnlineForms.FServicesPROD.templateAeIDisbE) As OnlineForms.FServicesPROD.AeIDisbEType
            Dim inValue As OnlineForms.FServicesPROD.templateAeIDisbERequest = New OnlineForms.FServicesPROD.templateAeIDisbERequest()
            inValue.templateAeIDisbE = templateAeIDisbE1
            ' Casting Me to the port interface dispatches to the implementation above, so this
            ' path and the message-level path both make the same single call on Channel.
            Dim retVal As OnlineForms.FServicesPROD.templateAeIDisbEResponse = CType(Me,OnlineForms.FServicesPROD.templateAeIDisbEPortType).templateAeIDisbE(inValue)
            ' Only the aeIDisbE body part is returned and the response wrapper is discarded.
            Return retVal.aeIDisbE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeIDisbEPortType_templateAeIDisbEAsync(ByVal request As OnlineForms.FServicesPROD.templateAeIDisbERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeIDisbEResponse) Implements OnlineForms.FServicesPROD.templateAeIDisbEPortType.templateAeIDisbEAsync
            Return MyBase.Channel.templateAeIDisbEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the blocking version, this returns a task of the whole response, so after
        ''' awaiting it the caller must read aeIDisbE from the result. Inside the body, the name
        ''' templateAeIDisbE refers to the parameter, not the type.
        ''' </summary>
        Public Function templateAeIDisbEAsync(ByVal templateAeIDisbE As OnlineForms.FServicesPROD.templateAeIDisbE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeIDisbEResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeIDisbERequest = New OnlineForms.FServicesPROD.templateAeIDisbERequest()
            inValue.templateAeIDisbE = templateAeIDisbE
            Return CType(Me,OnlineForms.FServicesPROD.templateAeIDisbEPortType).templateAeIDisbEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload of the insertAeSAdjE operation, written by XmlSerializer as an anonymous type in the
    ''' service namespace: one aeSAdjE child element plus an optional facade attribute.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class insertAeSAdjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the record being inserted; Nothing until a caller sets it.
        ''' </summary>
        Private aeSAdjEField As OnlineForms.FServicesPROD.AeSAdjEType
        
        Private facadeField As OnlineForms.FServicesPROD.FacadeType
        
        ''' <summary>
        ''' Starts False, so by default the facade attribute is left out of the XML.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Sets FINANCE as the default facade value. The value is written only when
            ' facadeSpecified is True: a fresh instance serializes with just its aeSAdjE child,
            ' and after setting facadeSpecified to True the element also carries a facade
            ' attribute holding FINANCE.
            Me.facadeField = OnlineForms.FServicesPROD.FacadeType.FINANCE
        End Sub
        
        ''' <summary>
        ''' First, and only, child element of the payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSAdjE() As OnlineForms.FServicesPROD.AeSAdjEType
            Get
                Return Me.aeSAdjEField
            End Get
            Set
                Me.aeSAdjEField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("aeSAdjE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML attribute on the payload element rather than as a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As OnlineForms.FServicesPROD.FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs any property named X
        ''' plus Specified with X, uses it to decide whether facade is written, and sets it True on
        ''' reading when the attribute was present.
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
        ''' Lets bound UI or other listeners track edits to the payload before it is sent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no Nothing
            ' check is needed. The string passed must match the public property name exactly, or
            ' listeners will not refresh that property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for insertAeSAdjE; with IsWrapped False, the payload element becomes the
    ''' SOAP body content directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeSAdjERequest
        
        ''' <summary>
        ''' Sole body part. If it is left Nothing, the payload element is not sent with the record.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSAdjE As OnlineForms.FServicesPROD.insertAeSAdjE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that sets the body part in one step.
        ''' </summary>
        Public Sub New(ByVal insertAeSAdjE As OnlineForms.FServicesPROD.insertAeSAdjE)
            MyBase.New
            Me.insertAeSAdjE = insertAeSAdjE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for insertAeSAdjE; its constructors select configuration, address or binding in
    ''' the same ways as the templateAeIDisbE client above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeSAdjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeSAdjEPortType)
        Implements OnlineForms.FServicesPROD.insertAeSAdjEPortType
        
        ''' <summary>
        ''' Requires exactly one configured client endpoint for insertAeSAdjEPortType.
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
        ''' Builds the client in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level call; the reply is typed as updateAePPhsPredResponse, the same response
        ''' class the other insert and update clients in this file return.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeSAdjEPortType_insertAeSAdjE(ByVal request As OnlineForms.FServicesPROD.insertAeSAdjERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeSAdjEPortType.insertAeSAdjE
            Return MyBase.Channel.insertAeSAdjE(request)
        End Function
        
        ''' <summary>
        ''' Blocking convenience call that returns only the success member of the shared reply type.
        ''' </summary>
        Public Function insertAeSAdjE(ByVal insertAeSAdjE1 As OnlineForms.FServicesPROD.insertAeSAdjE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeSAdjERequest = New OnlineForms.FServicesPROD.insertAeSAdjERequest()
            inValue.insertAeSAdjE = insertAeSAdjE1
            ' Goes through the interface implementation above, so the blocking and message-level
            ' paths send the request identically.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeSAdjEPortType).insertAeSAdjE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeSAdjEPortType_insertAeSAdjEAsync(ByVal request As OnlineForms.FServicesPROD.insertAeSAdjERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeSAdjEPortType.insertAeSAdjEAsync
            Return MyBase.Channel.insertAeSAdjEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full reply task; after awaiting it, read success from the result.
        ''' </summary>
        Public Function insertAeSAdjEAsync(ByVal insertAeSAdjE As OnlineForms.FServicesPROD.insertAeSAdjE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeSAdjERequest = New OnlineForms.FServicesPROD.insertAeSAdjERequest()
            inValue.insertAeSAdjE = insertAeSAdjE
            Return CType(Me,OnlineForms.FServicesPROD.insertAeSAdjEPortType).insertAeSAdjEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload of insertAeCPrjConE, with the same structure and facade rules as insertAeSAdjE but
    ''' carrying an aeCPrjConE record.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class insertAeCPrjConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCPrjConEField As OnlineForms.FServicesPROD.AeCPrjConEType
        
        Private facadeField As OnlineForms.FServicesPROD.FacadeType
        
        ''' <summary>
        ''' False by default, so the facade attribute is omitted until a caller sets
        ''' facadeSpecified.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' CONTRACT is the default facade here; it is sent only when facadeSpecified is True.
            Me.facadeField = OnlineForms.FServicesPROD.FacadeType.CONTRACT
        End Sub
        
        ''' <summary>
        ''' First child element; holds the project record to insert.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCPrjConE() As OnlineForms.FServicesPROD.AeCPrjConEType
            Get
                Return Me.aeCPrjConEField
            End Get
            Set
                Me.aeCPrjConEField = value
                Me.RaisePropertyChanged("aeCPrjConE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As OnlineForms.FServicesPROD.FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored by the serializer itself, but it controls whether facade is written and records
        ''' whether facade was present when reading.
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
        ''' Fires PropertyChanged for the named property; with no subscribers this is a no-op.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for insertAeCPrjConE, unwrapped so the payload element is the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeCPrjConERequest
        
        ''' <summary>
        ''' Sole body part; Order 0 places it first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCPrjConE As OnlineForms.FServicesPROD.insertAeCPrjConE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeCPrjConE As OnlineForms.FServicesPROD.insertAeCPrjConE)
            MyBase.New
            Me.insertAeCPrjConE = insertAeCPrjConE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for insertAeCPrjConE, with the same constructor choices as the clients above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeCPrjConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeCPrjConEPortType)
        Implements OnlineForms.FServicesPROD.insertAeCPrjConEPortType
        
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
        ''' Message-level call; faults and transport errors from the channel propagate unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCPrjConEPortType_insertAeCPrjConE(ByVal request As OnlineForms.FServicesPROD.insertAeCPrjConERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeCPrjConEPortType.insertAeCPrjConE
            Return MyBase.Channel.insertAeCPrjConE(request)
        End Function
        
        ''' <summary>
        ''' Blocking call that builds the request, sends it, and returns only the success member of
        ''' the reply.
        ''' </summary>
        Public Function insertAeCPrjConE(ByVal insertAeCPrjConE1 As OnlineForms.FServicesPROD.insertAeCPrjConE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeCPrjConERequest = New OnlineForms.FServicesPROD.insertAeCPrjConERequest()
            inValue.insertAeCPrjConE = insertAeCPrjConE1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeCPrjConEPortType).insertAeCPrjConE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCPrjConEPortType_insertAeCPrjConEAsync(ByVal request As OnlineForms.FServicesPROD.insertAeCPrjConERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeCPrjConEPortType.insertAeCPrjConEAsync
            Return MyBase.Channel.insertAeCPrjConEAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous variant; it returns the whole reply, so success must be read after
        ''' awaiting.
        ''' </summary>
        Public Function insertAeCPrjConEAsync(ByVal insertAeCPrjConE As OnlineForms.FServicesPROD.insertAeCPrjConE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeCPrjConERequest = New OnlineForms.FServicesPROD.insertAeCPrjConERequest()
            inValue.insertAeCPrjConE = insertAeCPrjConE
            Return CType(Me,OnlineForms.FServicesPROD.insertAeCPrjConEPortType).insertAeCPrjConEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload of updateAePReqENotes: one aePReqENotes record element and the optional facade
    ''' attribute.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class updateAePReqENotes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aePReqENotesField As OnlineForms.FServicesPROD.AePReqENotesType
        
        Private facadeField As OnlineForms.FServicesPROD.FacadeType
        
        ''' <summary>
        ''' Starts False; facade stays out of the XML until this is set.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' NOTES is the default facade, and like the other payloads it is sent only when
            ' facadeSpecified is True.
            Me.facadeField = OnlineForms.FServicesPROD.FacadeType.NOTES
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqENotes() As OnlineForms.FServicesPROD.AePReqENotesType
            Get
                Return Me.aePReqENotesField
            End Get
            Set
                ' The event is raised after the field is stored, so a handler reading the property
                ' sees the new value.
                Me.aePReqENotesField = value
                Me.RaisePropertyChanged("aePReqENotes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As OnlineForms.FServicesPROD.FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with facade by name; the serializer reads this flag to decide whether to emit the
        ''' attribute.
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
    ''' Request message for updateAePReqENotes, unwrapped like the other requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePReqENotesRequest
        
        ''' <summary>
        ''' Sole body part carrying the notes payload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePReqENotes As OnlineForms.FServicesPROD.updateAePReqENotes
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAePReqENotes As OnlineForms.FServicesPROD.updateAePReqENotes)
            MyBase.New
            Me.updateAePReqENotes = updateAePReqENotes
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for updateAePReqENotes; each instance owns one channel created by ClientBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePReqENotesPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAePReqENotesPortType)
        Implements OnlineForms.FServicesPROD.updateAePReqENotesPortType
        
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
        ''' Message-level call forwarded straight to the channel; it returns the shared
        ''' updateAePPhsPredResponse type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAePReqENotesPortType_updateAePReqENotes(ByVal request As OnlineForms.FServicesPROD.updateAePReqENotesRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAePReqENotesPortType.updateAePReqENotes
            Return MyBase.Channel.updateAePReqENotes(request)
        End Function
        
        ''' <summary>
        ''' Blocking call that wraps the payload and returns just the success member of the reply.
        ''' </summary>
        Public Function updateAePReqENotes(ByVal updateAePReqENotes1 As OnlineForms.FServicesPROD.updateAePReqENotes) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAePReqENotesRequest = New OnlineForms.FServicesPROD.updateAePReqENotesRequest()
            inValue.updateAePReqENotes = updateAePReqENotes1
            ' Dispatching through the interface keeps a single call on Channel for both the
            ' blocking and message-level paths.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAePReqENotesPortType).updateAePReqENotes(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAePReqENotesPortType_updateAePReqENotesAsync(ByVal request As OnlineForms.FServicesPROD.updateAePReqENotesRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAePReqENotesPortType.updateAePReqENotesAsync
            Return MyBase.Channel.updateAePReqENotesAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous variant; it returns the full reply task instead of unwrapping success.
        ''' </summary>
        Public Function updateAePReqENotesAsync(ByVal updateAePReqENotes As OnlineForms.FServicesPROD.updateAePReqENotes) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAePReqENotesRequest = New OnlineForms.FServicesPROD.updateAePReqENotesRequest()
            inValue.updateAePReqENotes = updateAePReqENotes
            Return CType(Me,OnlineForms.FServicesPROD.updateAePReqENotesPortType).updateAePReqENotesAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload of updateAeCApiPrjE: one aeCApiPrjE record element and the optional facade
    ''' attribute, raising PropertyChanged from each setter.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class updateAeCApiPrjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCApiPrjEField As OnlineForms.FServicesPROD.AeCApiPrjEType
        
        Private facadeField As OnlineForms.FServicesPROD.FacadeType
        
        ''' <summary>
        ''' False by default, so no facade attribute is written.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' PURCHASING is the default facade, written only when facadeSpecified is True; for
            ' example, a fresh instance with only aeCApiPrjE set serializes with no facade
            ' attribute.
            Me.facadeField = OnlineForms.FServicesPROD.FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' First and only child element of the payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiPrjE() As OnlineForms.FServicesPROD.AeCApiPrjEType
            Get
                Return Me.aeCApiPrjEField
            End Get
            Set
                Me.aeCApiPrjEField = value
                Me.RaisePropertyChanged("aeCApiPrjE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the payload element, and only when facadeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As OnlineForms.FServicesPROD.FacadeType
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
        
        ''' <summary>
        ''' Shared by all three setters; the name passed must match the property name for bindings
        ''' to update.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for updateAeCApiPrjE; with IsWrapped False, the payload element is placed
    ''' directly in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCApiPrjERequest
        
        ''' <summary>
        ''' Sole body part; Order 0 and the service namespace decide where and how it is written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCApiPrjE As OnlineForms.FServicesPROD.updateAeCApiPrjE
        
        ''' <summary>
        ''' Leaves the body part as Nothing, so it must be assigned before the request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that sets the body part in one step.
        ''' </summary>
        Public Sub New(ByVal updateAeCApiPrjE As OnlineForms.FServicesPROD.updateAeCApiPrjE)
            MyBase.New
            Me.updateAeCApiPrjE = updateAeCApiPrjE
        End Sub
    End Class
    
End Namespace
