' Holds client-side WCF proxies for three SOAP operations, together with the XML-serializable
' payload classes and message contracts they exchange. A caller fills a payload object such as
' insertAeSFndC or findAeHEmpEByKey and passes it to the matching PortTypeClient. The client wraps
' the payload in an unwrapped request message, sends it over ClientBase's channel and hands back
' the reply's single body member. Payload classes keep each value in a private backing field and
' raise PropertyChanged on every set. A payload's facade attribute is written only when its
' companion facadeSpecified flag is True, so setting facade alone sends nothing.
Namespace FServicesPROD

    ''' <summary>
    ''' Request message for insertAeIRecE. IsWrapped false means the single body member is written
    ''' directly under the SOAP body with no wrapper element, so the member's element namespace
    ''' below defines exactly what goes on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeIRecERequest

        ''' <summary>
        ''' Order 0 makes this payload the first and only body part of the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeIRecE As OnlineForms.FServicesPROD.insertAeIRecE

        ''' <summary>
        ''' WCF needs this parameterless constructor to build the message; the payload stays Nothing
        ''' until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Lets a caller build the message and set its payload in one step.
        ''' </summary>
        Public Sub New(ByVal insertAeIRecE As OnlineForms.FServicesPROD.insertAeIRecE)
            MyBase.New
            Me.insertAeIRecE = insertAeIRecE
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for insertAeIRecE. It implements the port-type contract explicitly, so the
    ''' message-level methods are hidden from casual use and the payload-level methods below are the
    ''' normal entry points.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeIRecEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeIRecEPortType)
        Implements OnlineForms.FServicesPROD.insertAeIRecEPortType

        ''' <summary>
        ''' Uses this contract's endpoint from application configuration; ClientBase throws if none,
        ''' or more than one, can be chosen.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding from the named configuration but replaces its address with
        ''' remoteAddress.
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
        ''' Explicit contract implementation that forwards the message to the channel ClientBase
        ''' opens on first use. Transport errors and SOAP faults propagate from here uncaught.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeIRecEPortType_insertAeIRecE(ByVal request As OnlineForms.FServicesPROD.insertAeIRecERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeIRecEPortType.insertAeIRecE
            Return MyBase.Channel.insertAeIRecE(request)
        End Function

        ''' <summary>
        ''' Wraps the payload in a request message and calls through the contract interface, which
        ''' lands in the explicit method above. It then unwraps the reply to its success member
        ''' only.
        ''' </summary>
        Public Function insertAeIRecE(ByVal insertAeIRecE1 As OnlineForms.FServicesPROD.insertAeIRecE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeIRecERequest = New OnlineForms.FServicesPROD.insertAeIRecERequest()
            inValue.insertAeIRecE = insertAeIRecE1
            ' This operation's contract declares updateAePPhsPredResponse as its reply type, so
            ' success is read from that message.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeIRecEPortType).insertAeIRecE(inValue)
            Return retVal.success
        End Function

        ''' <summary>
        ''' Async counterpart. It returns the channel's task without awaiting it, so a fault
        ''' surfaces only when the caller awaits the task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeIRecEPortType_insertAeIRecEAsync(ByVal request As OnlineForms.FServicesPROD.insertAeIRecERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeIRecEPortType.insertAeIRecEAsync
            Return MyBase.Channel.insertAeIRecEAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous method, this returns the whole response message, so callers read
        ''' success from the task's result themselves.
        ''' </summary>
        Public Function insertAeIRecEAsync(ByVal insertAeIRecE As OnlineForms.FServicesPROD.insertAeIRecE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeIRecERequest = New OnlineForms.FServicesPROD.insertAeIRecERequest()
            inValue.insertAeIRecE = insertAeIRecE
            Return CType(Me,OnlineForms.FServicesPROD.insertAeIRecEPortType).insertAeIRecEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for insertAeSFndC, serialized as an anonymous complex type with an AeSFndCType child
    ''' element and an optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class insertAeSFndC
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for the aeSFndC element; when it is Nothing the element is left out of the
        ''' serialized XML.
        ''' </summary>
        Private aeSFndCField As AeSFndCType

        Private facadeField As FacadeType

        ''' <summary>
        ''' The serializer pairs this with facadeField by the Specified naming rule. False
        ''' suppresses the facade attribute on output, and reading XML that carries the attribute
        ''' sets it True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' Defaults facade to FINANCE but leaves facadeSpecified False, so the attribute is not
        ''' sent until a caller also sets facadeSpecified. For example, New insertAeSFndC() with
        ''' only aeSFndC assigned serializes with no facade attribute at all.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.FINANCE
        End Sub

        ''' <summary>
        ''' Order 0 fixes this element's position as the first child in the type's sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFndC() As AeSFndCType
            Get
                Return Me.aeSFndCField
            End Get
            Set
                Me.aeSFndCField = value
                ' Raised on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("aeSFndC")
            End Set
        End Property

        ''' <summary>
        ''' Mapped to an XML attribute rather than a child element; it is emitted only while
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
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer only consults it to
        ''' decide whether facade is written.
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
        ''' Nothing in this class subscribes to the event; RaiseEvent with no handlers attached does
        ''' nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter calls this with its property name as a string literal, so renaming a
        ''' property means updating that literal too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped request message for insertAeSFndC, built the same way as the insertAeIRecE
    ''' request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeSFndCRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSFndC As OnlineForms.FServicesPROD.insertAeSFndC

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal insertAeSFndC As OnlineForms.FServicesPROD.insertAeSFndC)
            MyBase.New
            Me.insertAeSFndC = insertAeSFndC
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for insertAeSFndC. It follows the same call path as the insertAeIRecE client, and its
    ''' contract also declares updateAePPhsPredResponse as the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeSFndCPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeSFndCPortType)
        Implements OnlineForms.FServicesPROD.insertAeSFndCPortType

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
        ''' Forwards the raw request to the channel; any fault or communication error propagates to
        ''' the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeSFndCPortType_insertAeSFndC(ByVal request As OnlineForms.FServicesPROD.insertAeSFndCRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeSFndCPortType.insertAeSFndC
            Return MyBase.Channel.insertAeSFndC(request)
        End Function

        ''' <summary>
        ''' Returns only the reply's success member. The payload's facade goes out only if the
        ''' caller set its facadeSpecified to True.
        ''' </summary>
        Public Function insertAeSFndC(ByVal insertAeSFndC1 As OnlineForms.FServicesPROD.insertAeSFndC) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeSFndCRequest = New OnlineForms.FServicesPROD.insertAeSFndCRequest()
            inValue.insertAeSFndC = insertAeSFndC1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeSFndCPortType).insertAeSFndC(inValue)
            Return retVal.success
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeSFndCPortType_insertAeSFndCAsync(ByVal request As OnlineForms.FServicesPROD.insertAeSFndCRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeSFndCPortType.insertAeSFndCAsync
            Return MyBase.Channel.insertAeSFndCAsync(request)
        End Function

        ''' <summary>
        ''' Returns the full response task rather than the success value, so callers unwrap it after
        ''' awaiting.
        ''' </summary>
        Public Function insertAeSFndCAsync(ByVal insertAeSFndC As OnlineForms.FServicesPROD.insertAeSFndC) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeSFndCRequest = New OnlineForms.FServicesPROD.insertAeSFndCRequest()
            inValue.insertAeSFndC = insertAeSFndC
            Return CType(Me,OnlineForms.FServicesPROD.insertAeSFndCPortType).insertAeSFndCAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Lookup payload for findAeHEmpEByKey: an AeHEmpEKeyType child element identifies the record,
    ''' plus the same optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class findAeHEmpEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private aeHEmpEKeyField As AeHEmpEKeyType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' Defaults facade to HR. As with insertAeSFndC, the attribute is written only after
        ''' facadeSpecified is set True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.HR
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeHEmpEKey() As AeHEmpEKeyType
            Get
                Return Me.aeHEmpEKeyField
            End Get
            Set
                Me.aeHEmpEKeyField = value
                Me.RaisePropertyChanged("aeHEmpEKey")
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an attribute of the lookup element and gated by facadeSpecified.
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
    ''' Named schema type, not anonymous, for the lookup key. Its single value travels as the
    ''' shopPerson attribute rather than as a child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' When this is Nothing, the shopPerson attribute is omitted from the XML entirely.
        ''' </summary>
        Private shopPersonField As String

        ''' <summary>
        ''' XmlAttribute maps the property to an attribute named after it on the key element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property shopPerson() As String
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped request message carrying the findAeHEmpEByKey payload as its only body part.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeHEmpEByKeyRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeHEmpEByKey As OnlineForms.FServicesPROD.findAeHEmpEByKey

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal findAeHEmpEByKey As OnlineForms.FServicesPROD.findAeHEmpEByKey)
            MyBase.New
            Me.findAeHEmpEByKey = findAeHEmpEByKey
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped reply message for the lookup; the aeHEmpE body element is bound to the field below
    ''' when the response is read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeHEmpEByKeyResponse

        ''' <summary>
        ''' Stays Nothing if the reply body carries no aeHEmpE element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeHEmpE As OnlineForms.FServicesPROD.AeHEmpEType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aeHEmpE As OnlineForms.FServicesPROD.AeHEmpEType)
            MyBase.New
            Me.aeHEmpE = aeHEmpE
        End Sub
    End Class

    ''' <summary>
    ''' Proxy for findAeHEmpEByKey, with the same constructor choices and explicit-interface
    ''' forwarding as the other clients.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeHEmpEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeHEmpEByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAeHEmpEByKeyPortType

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
        ''' Sends the request message over the channel and returns the reply message as received.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeHEmpEByKeyPortType_findAeHEmpEByKey(ByVal request As OnlineForms.FServicesPROD.findAeHEmpEByKeyRequest) As OnlineForms.FServicesPROD.findAeHEmpEByKeyResponse Implements OnlineForms.FServicesPROD.findAeHEmpEByKeyPortType.findAeHEmpEByKey
            Return MyBase.Channel.findAeHEmpEByKey(request)
        End Function

        ''' <summary>
        ''' Synchronous lookup that unwraps the reply to just its aeHEmpE record. If the reply has
        ''' no such element, the caller gets Nothing.
        ''' </summary>
        Public Function findAeHEmpEByKey(ByVal findAeHEmpEByKey1 As OnlineForms.FServicesPROD.findAeHEmpEByKey) As OnlineForms.FServicesPROD.AeHEmpEType
            Dim inValue As OnlineForms.FServicesPROD.findAeHEmpEByKeyRequest = New OnlineForms.FServicesPROD.findAeHEmpEByKeyRequest()
            inValue.findAeHEmpEByKey = findAeHEmpEByKey1
            Dim retVal As OnlineForms.FServicesPROD.findAeHEmpEByKeyResponse = CType(Me,OnlineForms.FServicesPROD.findAeHEmpEByKeyPortType).findAeHEmpEByKey(inValue)
            Return retVal.aeHEmpE
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeHEmpEByKeyPortType_findAeHEmpEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeHEmpEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeHEmpEByKeyResponse) Implements OnlineForms.FServicesPROD.findAeHEmpEByKeyPortType.findAeHEmpEByKeyAsync
            Return MyBase.Channel.findAeHEmpEByKeyAsync(request)
        End Function

        ''' <summary>
        ''' Returns the whole response task, so callers read aeHEmpE from the result after awaiting.
        ''' </summary>
        Public Function findAeHEmpEByKeyAsync(ByVal findAeHEmpEByKey As OnlineForms.FServicesPROD.findAeHEmpEByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeHEmpEByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeHEmpEByKeyRequest = New OnlineForms.FServicesPROD.findAeHEmpEByKeyRequest()
            inValue.findAeHEmpEByKey = findAeHEmpEByKey
            Return CType(Me,OnlineForms.FServicesPROD.findAeHEmpEByKeyPortType).findAeHEmpEByKeyAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Anonymous type holding ten AttributeType values. None of its properties carries an XML
    ''' mapping attribute, so each serializes as a child element named after the property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeIPoeRTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each backing field starts as Nothing, and a Nothing field is left out of the XML.
        ''' </summary>
        Private docNumField As AttributeType

        Private docItemField As AttributeType

        Private rejDateField As AttributeType

        Private rejQtyField As AttributeType

        Private descriptionField As AttributeType

        Private seqField As AttributeType

        Private rejectCodeField As AttributeType

        Private loginField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' Every property in this class follows the same pattern: store the value in the field,
        ''' then raise PropertyChanged with the property's name.
        ''' </summary>
        Public Property docNum() As AttributeType
            Get
                Return Me.docNumField
            End Get
            Set
                Me.docNumField = value
                Me.RaisePropertyChanged("docNum")
            End Set
        End Property

        Public Property docItem() As AttributeType
            Get
                Return Me.docItemField
            End Get
            Set
                Me.docItemField = value
                Me.RaisePropertyChanged("docItem")
            End Set
        End Property

        Public Property rejDate() As AttributeType
            Get
                Return Me.rejDateField
            End Get
            Set
                Me.rejDateField = value
                Me.RaisePropertyChanged("rejDate")
            End Set
        End Property

        Public Property rejQty() As AttributeType
            Get
                Return Me.rejQtyField
            End Get
            Set
                Me.rejQtyField = value
                Me.RaisePropertyChanged("rejQty")
            End Set
        End Property

        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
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

        Public Property rejectCode() As AttributeType
            Get
                Return Me.rejectCodeField
            End Get
            Set
                Me.rejectCodeField = value
                Me.RaisePropertyChanged("rejectCode")
            End Set
        End Property

        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                Me.RaisePropertyChanged("login")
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
        ''' Raised by every setter in this class; subscribers receive the property name as a string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by every setter in this class; does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Declares no data members, only change notification, so an instance serializes as an element
    ''' with no content of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeIPoeRTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' No property here ever raises this event, because the class has no setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Kept for the same notification pattern as the other payload classes; nothing in this
        ''' class calls it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
