' Wraps remote SOAP operations for WCF callers: each client class holds a ClientBase channel, and
' each request class carries one payload object as the message body. A caller builds a payload,
' passes it to a client's public method, and the method places it in a new request message. The
' method then sends the message through the client's own interface implementation to
' MyBase.Channel and returns one member of the reply. Payload classes hold a facade attribute
' whose default is set in each constructor, plus a facadeSpecified flag that decides whether that
' attribute is written. Every property set raises PropertyChanged. No call order is required
' beyond constructing a client before calling it.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN

    ''' <summary>
    ''' Proxy for the insertAeIDisbE operation. It implements its own port type interface so that
    ''' the public convenience methods can route through that interface and reach the channel held
    ''' by ClientBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    <System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class insertAeIDisbEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeIDisbEPortType)
        Implements OnlineForms.QUADALIN.insertAeIDisbEPortType

        ''' <summary>
        ''' Reads the client endpoint for this contract from the application's configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the named endpoint element from configuration, so the name must match an
        ''' endpoint configured for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes binding and behaviors from the named configuration endpoint but sends to the given
        ''' address string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but the EndpointAddress object can also carry an identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client from a binding and address supplied in code, without reading endpoint
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit interface implementation, hidden from IntelliSense by EditorBrowsable Advanced;
        ''' it sends the whole request message over the channel and returns the whole reply
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function QUADALIN_insertAeIDisbEPortType_insertAeIDisbE(ByVal request As OnlineForms.QUADALIN.insertAeIDisbERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeIDisbEPortType.insertAeIDisbE
            Return MyBase.Channel.insertAeIDisbE(request)
        End Function

        ''' <summary>
        ''' Convenience call that wraps the payload in a new insertAeIDisbERequest, sends it
        ''' synchronously and returns only the success member of the reply.
        ''' </summary>
        Public Function insertAeIDisbE(ByVal insertAeIDisbE1 As OnlineForms.QUADALIN.insertAeIDisbE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeIDisbERequest = New OnlineForms.QUADALIN.insertAeIDisbERequest()
            inValue.insertAeIDisbE = insertAeIDisbE1
            ' The cast to the interface is what reaches the method above, because the implementing
            ' function has a different name and the contract name is visible only through the
            ' interface. Faults and communication errors from the channel propagate out of this
            ' call.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, OnlineForms.QUADALIN.insertAeIDisbEPortType).insertAeIDisbE(inValue)
            ' The reply type for this operation is updateAePPhsPredResponse, and only its success
            ' member is returned; a Nothing reply would raise NullReferenceException here.
            Return retVal.success
        End Function

        ''' <summary>
        ''' Asynchronous counterpart, also hidden from IntelliSense; it returns the channel's Task
        ''' without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function QUADALIN_insertAeIDisbEPortType_insertAeIDisbEAsync(ByVal request As OnlineForms.QUADALIN.insertAeIDisbERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeIDisbEPortType.insertAeIDisbEAsync
            Return MyBase.Channel.insertAeIDisbEAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous overload, this returns the Task of the full reply, so callers
        ''' read success from the awaited result themselves.
        ''' </summary>
        Public Function insertAeIDisbEAsync(ByVal insertAeIDisbE As OnlineForms.QUADALIN.insertAeIDisbE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeIDisbERequest = New OnlineForms.QUADALIN.insertAeIDisbERequest()
            inValue.insertAeIDisbE = insertAeIDisbE
            Return CType(Me, OnlineForms.QUADALIN.insertAeIDisbEPortType).insertAeIDisbEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for the templateAeMoE operation, mapped to an anonymous schema type whose definition
    ''' sits inline in its element. It carries only the facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Public Class templateAeMoE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for facade; the constructor sets it to SPACEMGT.
        ''' </summary>
        Private facadeField As FacadeType

        ''' <summary>
        ''' False by default, so the facade attribute is left out of serialized XML until
        ''' facadeSpecified is set to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' The default is assigned to the field, not the property, so construction raises no
            ' PropertyChanged.
            Me.facadeField = FacadeType.SPACEMGT
        End Sub

        ''' <summary>
        ''' Written as an XML attribute on the payload element rather than as a child element;
        ''' XmlSerializer pairs it by name with facadeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set(value As FacadeType)
                Me.facadeField = value
                ' Raised on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, while XmlSerializer reads it to decide whether
        ''' to emit facade. For example, a new templateAeMoE serializes without a facade attribute
        ''' despite its SPACEMGT default. After facadeSpecified = True, the attribute appears with
        ''' the SPACEMGT value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' INotifyPropertyChanged event; handlers receive the property name passed to
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by every setter with its own property name; RaiseEvent does nothing when no
        ''' handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message for templateAeMoE. IsWrapped:=False makes the payload element the SOAP body
    ''' directly, with no wrapper element named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class templateAeMoERequest

        ''' <summary>
        ''' The only body part, at Order 0, with its element namespace given explicitly on the
        ''' attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
        Public templateAeMoE As OnlineForms.QUADALIN.templateAeMoE

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Builds the message in one step; the client methods instead use the parameterless
        ''' constructor and assign the field.
        ''' </summary>
        Public Sub New(ByVal templateAeMoE As OnlineForms.QUADALIN.templateAeMoE)
            MyBase.New
            Me.templateAeMoE = templateAeMoE
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for templateAeMoE, routed to the channel the same way as the insertAeIDisbE client. It
    ''' returns an AeMoEType taken from a findAeMoEByKeyResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class templateAeMoEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeMoEPortType)
        Implements OnlineForms.QUADALIN.templateAeMoEPortType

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
        ''' Sends the request message as is; the reply type of this operation is
        ''' findAeMoEByKeyResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function QUADALIN_templateAeMoEPortType_templateAeMoE(ByVal request As OnlineForms.QUADALIN.templateAeMoERequest) As OnlineForms.QUADALIN.findAeMoEByKeyResponse Implements OnlineForms.QUADALIN.templateAeMoEPortType.templateAeMoE
            Return MyBase.Channel.templateAeMoE(request)
        End Function

        ''' <summary>
        ''' Wraps the template payload, sends it, and returns the aeMoE member of the reply; a
        ''' Nothing reply makes reading aeMoE throw NullReferenceException.
        ''' </summary>
        Public Function templateAeMoE(ByVal templateAeMoE1 As OnlineForms.QUADALIN.templateAeMoE) As OnlineForms.QUADALIN.AeMoEType
            Dim inValue As OnlineForms.QUADALIN.templateAeMoERequest = New OnlineForms.QUADALIN.templateAeMoERequest()
            inValue.templateAeMoE = templateAeMoE1
            Dim retVal As OnlineForms.QUADALIN.findAeMoEByKeyResponse = CType(Me, OnlineForms.QUADALIN.templateAeMoEPortType).templateAeMoE(inValue)
            Return retVal.aeMoE
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function QUADALIN_templateAeMoEPortType_templateAeMoEAsync(ByVal request As OnlineForms.QUADALIN.templateAeMoERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeMoEByKeyResponse) Implements OnlineForms.QUADALIN.templateAeMoEPortType.templateAeMoEAsync
            Return MyBase.Channel.templateAeMoEAsync(request)
        End Function

        ''' <summary>
        ''' Returns the Task of the whole findAeMoEByKeyResponse, so callers read aeMoE from the
        ''' awaited result.
        ''' </summary>
        Public Function templateAeMoEAsync(ByVal templateAeMoE As OnlineForms.QUADALIN.templateAeMoE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeMoEByKeyResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAeMoERequest = New OnlineForms.QUADALIN.templateAeMoERequest()
            inValue.templateAeMoE = templateAeMoE
            Return CType(Me, OnlineForms.QUADALIN.templateAeMoEPortType).templateAeMoEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for insertAeSAdjE, holding the record as a child element plus the facade attribute,
    ''' which defaults to FINANCE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Public Class insertAeSAdjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The record to insert; it stays Nothing until assigned, and XmlSerializer omits a Nothing
        ''' element that is not marked nullable.
        ''' </summary>
        Private aeSAdjEField As AeSAdjEType

        Private facadeField As FacadeType

        ''' <summary>
        ''' Same role as in templateAeMoE: the FINANCE default is not written until this is set
        ''' True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.FINANCE
        End Sub

        ''' <summary>
        ''' Order:=0 fixes this element's place in the sequence. Once any element member uses Order,
        ''' XmlSerializer requires an explicit Order on every element member of the type, so any new
        ''' element needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property aeSAdjE() As AeSAdjEType
            Get
                Return Me.aeSAdjEField
            End Get
            Set(value As AeSAdjEType)
                Me.aeSAdjEField = value
                Me.RaisePropertyChanged("aeSAdjE")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set(value As FacadeType)
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set(value As Boolean)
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
    ''' Unwrapped request message for insertAeSAdjE, whose body is the insertAeSAdjE payload element
    ''' alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class insertAeSAdjERequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
        Public insertAeSAdjE As OnlineForms.QUADALIN.insertAeSAdjE

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal insertAeSAdjE As OnlineForms.QUADALIN.insertAeSAdjE)
            MyBase.New
            Me.insertAeSAdjE = insertAeSAdjE
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for insertAeSAdjE. Like the insertAeIDisbE client, it receives an
    ''' updateAePPhsPredResponse, and its synchronous method returns only success.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class insertAeSAdjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeSAdjEPortType)
        Implements OnlineForms.QUADALIN.insertAeSAdjEPortType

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
        ''' Forwards the request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function QUADALIN_insertAeSAdjEPortType_insertAeSAdjE(ByVal request As OnlineForms.QUADALIN.insertAeSAdjERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeSAdjEPortType.insertAeSAdjE
            Return MyBase.Channel.insertAeSAdjE(request)
        End Function

        ''' <summary>
        ''' A payload with aeSAdjE set is wrapped into insertAeSAdjERequest and sent through the
        ''' interface cast below, and the caller receives retVal.success. A channel fault propagates
        ''' as an exception instead of a return value.
        ''' </summary>
        Public Function insertAeSAdjE(ByVal insertAeSAdjE1 As OnlineForms.QUADALIN.insertAeSAdjE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeSAdjERequest = New OnlineForms.QUADALIN.insertAeSAdjERequest()
            inValue.insertAeSAdjE = insertAeSAdjE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, OnlineForms.QUADALIN.insertAeSAdjEPortType).insertAeSAdjE(inValue)
            Return retVal.success
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function QUADALIN_insertAeSAdjEPortType_insertAeSAdjEAsync(ByVal request As OnlineForms.QUADALIN.insertAeSAdjERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeSAdjEPortType.insertAeSAdjEAsync
            Return MyBase.Channel.insertAeSAdjEAsync(request)
        End Function

        ''' <summary>
        ''' Returns the Task of the full reply; success must be read from the awaited
        ''' updateAePPhsPredResponse.
        ''' </summary>
        Public Function insertAeSAdjEAsync(ByVal insertAeSAdjE As OnlineForms.QUADALIN.insertAeSAdjE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeSAdjERequest = New OnlineForms.QUADALIN.insertAeSAdjERequest()
            inValue.insertAeSAdjE = insertAeSAdjE
            Return CType(Me, OnlineForms.QUADALIN.insertAeSAdjEPortType).insertAeSAdjEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for templateAeIDisbE, carrying only the facade attribute, with PURCHASING as its
    ''' default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Public Class templateAeIDisbE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' The PURCHASING default is written only after facadeSpecified is set True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set(value As FacadeType)
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set(value As Boolean)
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
    ''' Unwrapped request message for templateAeIDisbE; its body is the template payload element
    ''' alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class templateAeIDisbERequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
        Public templateAeIDisbE As OnlineForms.QUADALIN.templateAeIDisbE

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal templateAeIDisbE As OnlineForms.QUADALIN.templateAeIDisbE)
            MyBase.New
            Me.templateAeIDisbE = templateAeIDisbE
        End Sub
    End Class

    ''' <summary>
    ''' Reply message for templateAeIDisbE. Because it is unwrapped, the aeIDisbE element is read
    ''' straight from the SOAP body into the field below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class templateAeIDisbEResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
        Public aeIDisbE As OnlineForms.QUADALIN.AeIDisbEType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aeIDisbE As OnlineForms.QUADALIN.AeIDisbEType)
            MyBase.New
            Me.aeIDisbE = aeIDisbE
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for templateAeIDisbE. Unlike the other clients in this namespace, its reply type is
    ''' the templateAeIDisbEResponse class declared just above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class templateAeIDisbEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeIDisbEPortType)
        Implements OnlineForms.QUADALIN.templateAeIDisbEPortType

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
        ''' Sends the request message and returns the channel's templateAeIDisbEResponse unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function QUADALIN_templateAeIDisbEPortType_templateAeIDisbE(ByVal request As OnlineForms.QUADALIN.templateAeIDisbERequest) As OnlineForms.QUADALIN.templateAeIDisbEResponse Implements OnlineForms.QUADALIN.templateAeIDisbEPortType.templateAeIDisbE
            Return MyBase.Channel.templateAeIDisbE(request)
        End Function

        ''' <summary>
        ''' Sends the template payload and returns the aeIDisbE member of the reply; a Nothing reply
        ''' throws NullReferenceException when aeIDisbE is read.
        ''' </summary>
        Public Function templateAeIDisbE(ByVal templateAeIDisbE1 As OnlineForms.QUADALIN.templateAeIDisbE) As OnlineForms.QUADALIN.AeIDisbEType
            Dim inValue As OnlineForms.QUADALIN.templateAeIDisbERequest = New OnlineForms.QUADALIN.templateAeIDisbERequest()
            inValue.templateAeIDisbE = templateAeIDisbE1
            Dim retVal As OnlineForms.QUADALIN.templateAeIDisbEResponse = CType(Me, OnlineForms.QUADALIN.templateAeIDisbEPortType).templateAeIDisbE(inValue)
            Return retVal.aeIDisbE
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Function QUADALIN_templateAeIDisbEPortType_templateAeIDisbEAsync(ByVal request As OnlineForms.QUADALIN.templateAeIDisbERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIDisbEResponse) Implements OnlineForms.QUADALIN.templateAeIDisbEPortType.templateAeIDisbEAsync
            Return MyBase.Channel.templateAeIDisbEAsync(request)
        End Function

        ''' <summary>
        ''' Returns the Task of the whole templateAeIDisbEResponse, so callers read aeIDisbE from
        ''' the awaited result.
        ''' </summary>
        Public Function templateAeIDisbEAsync(ByVal templateAeIDisbE As OnlineForms.QUADALIN.templateAeIDisbE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIDisbEResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAeIDisbERequest = New OnlineForms.QUADALIN.templateAeIDisbERequest()
            inValue.templateAeIDisbE = templateAeIDisbE
            Return CType(Me, OnlineForms.QUADALIN.templateAeIDisbEPortType).templateAeIDisbEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for insertAeCPrjConE: an AeCPrjConEType record as a child element plus the facade
    ''' attribute, which defaults to CONTRACT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Public Class insertAeCPrjConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private aeCPrjConEField As AeCPrjConEType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' The CONTRACT default is emitted only once facadeSpecified is True.
            Me.facadeField = FacadeType.CONTRACT
        End Sub

        ''' <summary>
        ''' Position 0 in the element sequence; any element added later must carry an Order of its
        ''' own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property aeCPrjConE() As AeCPrjConEType
            Get
                Return Me.aeCPrjConEField
            End Get
            Set(value As AeCPrjConEType)
                Me.aeCPrjConEField = value
                ' Notifies after the field is stored, so handlers reading aeCPrjConE see the new
                ' value.
                Me.RaisePropertyChanged("aeCPrjConE")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set(value As FacadeType)
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set(value As Boolean)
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
    ''' Unwrapped request message for insertAeCPrjConE, whose body is the insertAeCPrjConE payload
    ''' element alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class insertAeCPrjConERequest

        ''' <summary>
        ''' The only body part, at Order 0, carrying its namespace explicitly like the other request
        ''' messages here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
        Public insertAeCPrjConE As OnlineForms.QUADALIN.insertAeCPrjConE

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal insertAeCPrjConE As OnlineForms.QUADALIN.insertAeCPrjConE)
            MyBase.New
            Me.insertAeCPrjConE = insertAeCPrjConE
        End Sub
    End Class
End Namespace
