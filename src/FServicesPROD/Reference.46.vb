' Defines XML-serializable data classes and WCF client proxies for two SOAP operations: fetching a
' report by key and fetching a consult-invoice template. Each data class keeps its values in
' private fields and raises PropertyChanged whenever a property is set. Each client puts the
' caller's argument into an unwrapped message-contract request and sends it through the channel
' that ClientBase supplies. The synchronous form then returns the single body member of the
' response. The asynchronous form returns the response task as it is, so its caller unwraps the
' result.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD

    ''' <summary>
    ''' Anonymous XML type: the serializer treats it as an inline type with no named schema type. It
    ''' holds four AttributeType values. None of its properties has an XmlElement attribute, so each
    ''' is written as an element named after the property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportAuthzTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each private field backs exactly one public property. The getter returns the field
        ''' unchanged and does no validation or defaulting, so an unset field reads as Nothing.
        ''' </summary>
        Private idField As AttributeType

        Private roleIdField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' The setter stores the value first and then raises PropertyChanged, so handlers that read
        ''' the property see the new value. There is no equality check, so assigning the same value
        ''' again still raises the event.
        ''' </summary>
        Public Property id() As AttributeType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        Public Property roleId() As AttributeType
            Get
                Return Me.roleIdField
            End Get
            Set
                Me.roleIdField = value
                Me.RaisePropertyChanged("roleId")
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

        ''' <summary>
        ''' With no subscribers, RaiseEvent in Visual Basic does nothing, so setters work without
        ''' any handler attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name passed in is a string literal in each setter. If a property is renamed without
        ''' updating its literal, listeners are notified under the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no data members, so it serializes as an empty element. Only the change-notification
    ''' plumbing is present, and nothing in this class ever raises the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportAuthzTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Named, not anonymous, XML type. It pairs an attributes block with a details block, and the
    ''' Order values fix that element sequence on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeReportScreenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private attributesField As AeReportScreenTypeAttributes

        Private detailsField As AeReportScreenTypeDetails

        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires it on every serialized member of the
        ''' type. Swapping 0 and 1 would emit details before attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeReportScreenTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeReportScreenTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Screen record holding ten AttributeType values: an id, a screen name, six numbered custom
    ''' slots, an edit date and an edit clerk. Like the authorization attributes class, it is an
    ''' anonymous inline type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportScreenTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private idField As AttributeType

        Private screenNameField As AttributeType

        ''' <summary>
        ''' The six custom fields are interchangeable in shape. Only the element name and the
        ''' notification string tell them apart.
        ''' </summary>
        Private custom001Field As AttributeType

        Private custom002Field As AttributeType

        Private custom003Field As AttributeType

        Private custom004Field As AttributeType

        Private custom005Field As AttributeType

        Private custom006Field As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Public Property id() As AttributeType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        Public Property screenName() As AttributeType
            Get
                Return Me.screenNameField
            End Get
            Set
                Me.screenNameField = value
                Me.RaisePropertyChanged("screenName")
            End Set
        End Property

        ''' <summary>
        ''' custom001 through custom006 repeat the same store-then-notify pattern, each passing its
        ''' own name. Copying one block to add a slot without changing the literal would report the
        ''' wrong property.
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property

        Public Property custom002() As AttributeType
            Get
                Return Me.custom002Field
            End Get
            Set
                Me.custom002Field = value
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property

        Public Property custom003() As AttributeType
            Get
                Return Me.custom003Field
            End Get
            Set
                Me.custom003Field = value
                Me.RaisePropertyChanged("custom003")
            End Set
        End Property

        Public Property custom004() As AttributeType
            Get
                Return Me.custom004Field
            End Get
            Set
                Me.custom004Field = value
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property

        Public Property custom005() As AttributeType
            Get
                Return Me.custom005Field
            End Get
            Set
                Me.custom005Field = value
                Me.RaisePropertyChanged("custom005")
            End Set
        End Property

        Public Property custom006() As AttributeType
            Get
                Return Me.custom006Field
            End Get
            Set
                Me.custom006Field = value
                Me.RaisePropertyChanged("custom006")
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Empty element type. The details side of the screen record carries no data in this model.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportScreenTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request message contract. IsWrapped:=false puts the single body member directly under the
    ''' SOAP body, with no extra operation-named wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeReportByKeyRequest

        ''' <summary>
        ''' The explicit namespace qualifies the body element. Order 0 marks it as the only part of
        ''' the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeReportByKey As findAeReportByKey

        ''' <summary>
        ''' The parameterless constructor leaves the body member Nothing. The client wrapper fills
        ''' it after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Convenience constructor that sets the body member in one step. It is equivalent to the
        ''' parameterless constructor followed by an assignment.
        ''' </summary>
        Public Sub New(ByVal findAeReportByKey As findAeReportByKey)
            MyBase.New
            Me.findAeReportByKey = findAeReportByKey
        End Sub
    End Class

    ''' <summary>
    ''' Response message contract, unwrapped like the request. Its one body member, aeReport, is the
    ''' whole result the synchronous client returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeReportByKeyResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeReport As AeReportType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aeReport As AeReportType)
            MyBase.New
            Me.aeReport = aeReport
        End Sub
    End Class

    ''' <summary>
    ''' Typed proxy for the report lookup. ClientBase owns the channel and its lifetime. The
    ''' interface is implemented through prefixed members that take message contracts, while the
    ''' unprefixed public members accept and return plain data objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeReportByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.findAeReportByKeyPortType)
        Implements FServicesPROD.findAeReportByKeyPortType

        ''' <summary>
        ''' Constructors only choose how ClientBase resolves the endpoint. The parameterless form
        ''' uses the configured endpoint for this contract, and a name picks a specific endpoint
        ''' configuration. Adding a remote address overrides the configured address. A binding with
        ''' an address needs no configuration at all.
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
        ''' Explicit interface implementation that forwards the request unchanged to the channel. It
        ''' is the single point where the synchronous call leaves this object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeReportByKeyPortType_findAeReportByKey(ByVal request As findAeReportByKeyRequest) As findAeReportByKeyResponse Implements findAeReportByKeyPortType.findAeReportByKey
            Return MyBase.Channel.findAeReportByKey(request)
        End Function

        ''' <summary>
        ''' Wraps the caller's key object k into a request (inValue.findAeReportByKey = k), sends
        ''' it, and returns response.aeReport. Exceptions from the channel, such as communication
        ''' errors or SOAP faults, propagate to the caller because nothing here catches them.
        ''' </summary>
        Public Function findAeReportByKey(ByVal findAeReportByKey1 As findAeReportByKey) As AeReportType
            Dim inValue As findAeReportByKeyRequest = New findAeReportByKeyRequest()
            inValue.findAeReportByKey = findAeReportByKey1
            ' The cast to the interface is needed because the implementing method has a different
            ' public name. Calling through the interface dispatches to the forwarding member
            ' above.
            Dim retVal As findAeReportByKeyResponse = CType(Me,findAeReportByKeyPortType).findAeReportByKey(inValue)
            Return retVal.aeReport
        End Function

        ''' <summary>
        ''' Asynchronous counterpart of the forwarding member. It hands back the channel's task
        ''' without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeReportByKeyPortType_findAeReportByKeyAsync(ByVal request As findAeReportByKeyRequest) As System.Threading.Tasks.Task(Of findAeReportByKeyResponse) Implements findAeReportByKeyPortType.findAeReportByKeyAsync
            Return MyBase.Channel.findAeReportByKeyAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the full response task. The caller must
        ''' read aeReport from the completed result and observe any fault on that task.
        ''' </summary>
        Public Function findAeReportByKeyAsync(ByVal findAeReportByKey As findAeReportByKey) As System.Threading.Tasks.Task(Of findAeReportByKeyResponse)
            Dim inValue As findAeReportByKeyRequest = New findAeReportByKeyRequest()
            inValue.findAeReportByKey = findAeReportByKey
            Return CType(Me,findAeReportByKeyPortType).findAeReportByKeyAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Body of the template request. Its only content is a facade value written as an XML
    ''' attribute, with a companion flag that decides whether that attribute is emitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeCpConsultInv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds PURCHASING from construction, but that value reaches the wire only when
        ''' facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType

        ''' <summary>
        ''' XmlSerializer treats a Boolean named after a member plus "Specified" as that member's
        ''' presence flag. It starts False, so a new instance sends no facade attribute until the
        ''' caller sets this flag to True. On deserialization the serializer sets the flag to True
        ''' when the attribute is present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' XmlAttribute makes facade an attribute on the element rather than a child element.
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
        ''' XmlIgnore keeps the presence flag itself out of the XML. Only its effect on facade is
        ''' visible there.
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
        ''' Writes the field directly rather than through the setter. No PropertyChanged is raised
        ''' during construction, and facadeSpecified stays False.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FServicesPROD.FacadeType.PURCHASING
        End Sub

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped request contract for the template operation, with the template object as its
    ''' single namespaced body member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeCpConsultInvRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCpConsultInv As templateAeCpConsultInv

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal templateAeCpConsultInv As templateAeCpConsultInv)
            MyBase.New
            Me.templateAeCpConsultInv = templateAeCpConsultInv
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped response contract whose single body member, aeCpConsultInv, is what the
    ''' synchronous template call returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeCpConsultInvResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCpConsultInv As AeCpConsultInvType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aeCpConsultInv As AeCpConsultInvType)
            MyBase.New
            Me.aeCpConsultInv = aeCpConsultInv
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for the template operation. It has the same constructor choices and the same
    ''' explicit-implementation layout as the report lookup client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeCpConsultInvPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.templateAeCpConsultInvPortType)
        Implements FServicesPROD.templateAeCpConsultInvPortType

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
        ''' Forwards the message-contract request straight to the ClientBase channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeCpConsultInvPortType_templateAeCpConsultInv(ByVal request As templateAeCpConsultInvRequest) As templateAeCpConsultInvResponse Implements templateAeCpConsultInvPortType.templateAeCpConsultInv
            Return MyBase.Channel.templateAeCpConsultInv(request)
        End Function

        ''' <summary>
        ''' For example, passing a template whose facadeSpecified is False sends an element with no
        ''' facade attribute. The call then returns the response's aeCpConsultInv, or Nothing if the
        ''' response carried no such element.
        ''' </summary>
        Public Function templateAeCpConsultInv(ByVal templateAeCpConsultInv1 As templateAeCpConsultInv) As AeCpConsultInvType
            Dim inValue As templateAeCpConsultInvRequest = New templateAeCpConsultInvRequest()
            inValue.templateAeCpConsultInv = templateAeCpConsultInv1
            ' The cast routes the call through the interface member, which is implemented by the
            ' prefixed forwarding function.
            Dim retVal As templateAeCpConsultInvResponse = CType(Me,templateAeCpConsultInvPortType).templateAeCpConsultInv(inValue)
            Return retVal.aeCpConsultInv
        End Function

        ''' <summary>
        ''' Asynchronous forwarding member. It returns the channel's task directly without awaiting
        ''' it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeCpConsultInvPortType_templateAeCpConsultInvAsync(ByVal request As templateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of templateAeCpConsultInvResponse) Implements templateAeCpConsultInvPortType.templateAeCpConsultInvAsync
            Return MyBase.Channel.templateAeCpConsultInvAsync(request)
        End Function

        ''' <summary>
        ''' Returns the whole response task rather than the unwrapped template result. Callers read
        ''' aeCpConsultInv themselves once the task completes.
        ''' </summary>
        Public Function templateAeCpConsultInvAsync(ByVal templateAeCpConsultInv As templateAeCpConsultInv) As System.Threading.Tasks.Task(Of templateAeCpConsultInvResponse)
            Dim inValue As templateAeCpConsultInvRequest = New templateAeCpConsultInvRequest()
            inValue.templateAeCpConsultInv = templateAeCpConsultInv
            Return CType(Me,templateAeCpConsultInvPortType).templateAeCpConsultInvAsync(inValue)
        End Function
    End Class
End Namespace
