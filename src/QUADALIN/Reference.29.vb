' Client-side plumbing for three SOAP operations (insertAeSFndApi, updateAeJPrjE and
' updateAeCInvD), plus the XML-serializable payload objects they carry. A caller fills a payload
' object and passes it to the matching PortTypeClient. The client wraps it in a fresh unwrapped
' message-contract request and sends it over the WCF channel held by ClientBase; the synchronous
' path returns only the success member of the reply. Payload classes keep data in private backing
' fields and raise PropertyChanged from every setter, so bound views see each assignment. Each
' payload sets a default facade in its constructor, but that attribute is written only once
' facadeSpecified is True.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' Payload type with no data members of its own, so XmlSerializer writes it as an empty
    ''' element; its only behaviour is the change-notification event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSFndApiTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so callers can
        ''' raise the event unconditionally without a null check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeSFndApiRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSFndApi As insertAeSFndApi
        
        '''<remarks/>
        Public Sub New()
            ' The client's convenience methods use this constructor and assign the body member
            ' immediately afterwards; until then it is Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal insertAeSFndApi As insertAeSFndApi)
            MyBase.New
            ' Because the contract is unwrapped (IsWrapped false), this single body member is
            ' written directly as the SOAP body's child element in the service namespace, with no
            ' extra wrapper element around it.
            Me.insertAeSFndApi = insertAeSFndApi
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeSFndApiPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeSFndApiPortType)
        Implements OnlineForms.QUADALIN.insertAeSFndApiPortType
        
        '''<remarks/>
        Public Sub New()
            ' Uses the client endpoint configured for the insertAeSFndApiPortType contract in the
            ' application configuration.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects a named endpoint element from configuration, which is needed when more than
            ' one endpoint is configured for this contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Takes binding and behaviours from the named configuration entry but replaces its
            ' address with the given URI string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string overload, but the EndpointAddress object can also carry identity
            ' and address headers along with the URI.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client entirely in code from the binding and address, without reading any
            ' endpoint configuration.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation. It hands the request to the channel
        ''' created by ClientBase, which serializes it, sends it and deserializes the reply as
        ''' updateAePPhsPredResponse. The Advanced browsable state hides this member from
        ''' IntelliSense, steering callers to the shorter overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeSFndApiPortType_insertAeSFndApi(ByVal request As OnlineForms.QUADALIN.insertAeSFndApiRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeSFndApiPortType.insertAeSFndApi
            Return MyBase.Channel.insertAeSFndApi(request)
        End Function
        
        '''<remarks/>
        Public Function insertAeSFndApi(ByVal insertAeSFndApi1 As insertAeSFndApi) As OnlineForms.QUADALIN.success
            ' Convenience overload: it wraps the payload in a new request message and calls the
            ' contract method through an interface cast, so the call runs through the explicit
            ' implementation above.
            Dim inValue As OnlineForms.QUADALIN.insertAeSFndApiRequest = New OnlineForms.QUADALIN.insertAeSFndApiRequest()
            inValue.insertAeSFndApi = insertAeSFndApi1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, OnlineForms.QUADALIN.insertAeSFndApiPortType).insertAeSFndApi(inValue)
            ' Only the success member goes back to the caller; the rest of the reply object is
            ' discarded here.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the contract call. The channel returns a Task that completes when
        ''' the reply arrives and faults if the call fails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeSFndApiPortType_insertAeSFndApiAsync(ByVal request As OnlineForms.QUADALIN.insertAeSFndApiRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeSFndApiPortType.insertAeSFndApiAsync
            Return MyBase.Channel.insertAeSFndApiAsync(request)
        End Function
        
        '''<remarks/>
        Public Function insertAeSFndApiAsync(ByVal insertAeSFndApi As insertAeSFndApi) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            ' Unlike the synchronous overload, this returns the task of the whole reply rather
            ' than extracting success, so callers read success themselves after awaiting.
            Dim inValue As OnlineForms.QUADALIN.insertAeSFndApiRequest = New OnlineForms.QUADALIN.insertAeSFndApiRequest()
            inValue.insertAeSFndApi = insertAeSFndApi
            Return CType(Me, OnlineForms.QUADALIN.insertAeSFndApiPortType).insertAeSFndApiAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeJPrjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Inner record serialized as the first child element; leaving it Nothing omits the element
        ''' from the XML.
        ''' </summary>
        Private aeJPrjEField As AeJPrjEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Companion flag under XmlSerializer's Specified convention: while False, the facade
        ''' attribute is not written, whatever facadeField holds. On reading, the serializer sets it
        ''' True when the attribute was present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Default facade is WORKMGT, but because facadeFieldSpecified starts False the default
            ' is not sent until the caller sets facadeSpecified to True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeJPrjE() As AeJPrjEType
            Get
                Return Me.aeJPrjEField
            End Get
            Set
                Me.aeJPrjEField = value
                ' The setter stores and then notifies without comparing old and new values, so
                ' assigning the same value again still raises PropertyChanged.
                Me.RaisePropertyChanged("aeJPrjE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                ' The notification name is a string literal, so renaming the property requires
                ' updating it, or listeners will hear the old name.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML; it only controls whether facade
                ' is emitted.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Notification is synchronous: handlers run on the setter's thread before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePReqENotesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as the first child element, before details. Every serialized member here carries
        ''' an Order, which XmlSerializer requires once any member of a class uses one. Unlike the
        ''' payload wrappers, this is a named schema type rather than an anonymous one.
        ''' </summary>
        Private attributesField As AePReqENotesTypeAttributes
        
        ''' <summary>
        ''' Second child element (Order 1); reading XML where details comes before attributes does
        ''' not match this declared sequence.
        ''' </summary>
        Private detailsField As AePReqENotesTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePReqENotesTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePReqENotesTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' As in the other setters, notification follows the store, so handlers already see
                ' the new value when they read the property.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeJPrjERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeJPrjE As updateAeJPrjE
        
        '''<remarks/>
        Public Sub New()
            ' Parameterless form used by updateAeJPrjE and updateAeJPrjEAsync, which set the body
            ' member right after construction.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal updateAeJPrjE As updateAeJPrjE)
            MyBase.New
            ' Same unwrapped shape as the insert request: the updateAeJPrjE payload becomes the
            ' body element directly.
            Me.updateAeJPrjE = updateAeJPrjE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeJPrjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeJPrjEPortType)
        Implements OnlineForms.QUADALIN.updateAeJPrjEPortType
        
        '''<remarks/>
        Public Sub New()
            ' Configuration-driven construction as in the insert client, but keyed to the
            ' updateAeJPrjEPortType contract.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Replies for this operation are typed as updateAePPhsPredResponse, the same reply type
        ''' the other two clients declare, so success is read from the same member on all three.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeJPrjEPortType_updateAeJPrjE(ByVal request As OnlineForms.QUADALIN.updateAeJPrjERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeJPrjEPortType.updateAeJPrjE
            Return MyBase.Channel.updateAeJPrjE(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeJPrjE(ByVal updateAeJPrjE1 As updateAeJPrjE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeJPrjERequest = New OnlineForms.QUADALIN.updateAeJPrjERequest()
            inValue.updateAeJPrjE = updateAeJPrjE1
            ' Calling through the interface rather than Channel keeps every synchronous call
            ' routed through the explicit implementation, which is the single member here that
            ' touches the channel.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, OnlineForms.QUADALIN.updateAeJPrjEPortType).updateAeJPrjE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeJPrjEPortType_updateAeJPrjEAsync(ByVal request As OnlineForms.QUADALIN.updateAeJPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeJPrjEPortType.updateAeJPrjEAsync
            Return MyBase.Channel.updateAeJPrjEAsync(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeJPrjEAsync(ByVal updateAeJPrjE As updateAeJPrjE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            ' A fresh request object is built on each call, so request messages are never shared
            ' between calls.
            Dim inValue As OnlineForms.QUADALIN.updateAeJPrjERequest = New OnlineForms.QUADALIN.updateAeJPrjERequest()
            inValue.updateAeJPrjE = updateAeJPrjE
            Return CType(Me, OnlineForms.QUADALIN.updateAeJPrjEPortType).updateAeJPrjEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAePReqENotes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Notes record carried as the only element child; none of the clients shown takes this
        ''' payload type.
        ''' </summary>
        Private aePReqENotesField As AePReqENotesType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Same Specified convention as the other payloads: the facade attribute stays out of the
        ''' XML while this is False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Defaults facade to NOTES. As with the other payloads, the value is sent only once
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.NOTES
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqENotes() As AePReqENotesType
            Get
                Return Me.aePReqENotesField
            End Get
            Set
                Me.aePReqENotesField = value
                ' Replacing the notes record raises one notification for the whole property;
                ' changes inside the record raise only that record's own events.
                Me.RaisePropertyChanged("aePReqENotes")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCInvD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Inner record written as the first child element; Nothing omits it from the XML.
        ''' </summary>
        Private aeCInvDField As AeCInvDType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Specified flag for facade, defaulting to False, so the attribute is left out unless the
        ''' caller opts in.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Default facade for this payload is CONTRACT, sent only after facadeSpecified is set
            ' to True.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCInvD() As AeCInvDType
            Get
                Return Me.aeCInvDField
            End Get
            Set
                Me.aeCInvDField = value
                ' Store then notify, with no equality check, as in the other payload setters.
                Me.RaisePropertyChanged("aeCInvD")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Setting this True is what makes the CONTRACT default, or any assigned facade,
                ' appear in the request.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no subscribers the raise is a no-op, so the payload can be built and sent
            ' without any binding attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCInvDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCInvD As updateAeCInvD
        
        '''<remarks/>
        Public Sub New()
            ' Parameterless form used by the client convenience methods, which assign the body
            ' member right after construction.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal updateAeCInvD As updateAeCInvD)
            MyBase.New
            ' Unwrapped message contract: the updateAeCInvD payload is written directly as the
            ' SOAP body element.
            Me.updateAeCInvD = updateAeCInvD
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCInvDPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeCInvDPortType)
        Implements OnlineForms.QUADALIN.updateAeCInvDPortType
        
        '''<remarks/>
        Public Sub New()
            ' Reads the endpoint configured for the updateAeCInvDPortType contract; the other
            ' overloads select a named endpoint, override the address, or bypass configuration
            ' entirely.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends the request over the channel ClientBase creates for this contract and returns the
        ''' deserialized reply unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeCInvDPortType_updateAeCInvD(ByVal request As OnlineForms.QUADALIN.updateAeCInvDRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeCInvDPortType.updateAeCInvD
            Return MyBase.Channel.updateAeCInvD(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeCInvD(ByVal updateAeCInvD1 As updateAeCInvD) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeCInvDRequest = New OnlineForms.QUADALIN.updateAeCInvDRequest()
            inValue.updateAeCInvD = updateAeCInvD1
            ' The interface cast routes the call through the explicit implementation above,
            ' matching the other two clients.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, OnlineForms.QUADALIN.updateAeCInvDPortType).updateAeCInvD(inValue)
            ' Returns only the reply's success member, as the other synchronous overloads do.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' The channel's task completes with the full reply or faults if the call fails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeCInvDPortType_updateAeCInvDAsync(ByVal request As OnlineForms.QUADALIN.updateAeCInvDRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeCInvDPortType.updateAeCInvDAsync
            Return MyBase.Channel.updateAeCInvDAsync(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeCInvDAsync(ByVal updateAeCInvD As updateAeCInvD) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            ' Returns the reply task without unwrapping it, so async callers read success from the
            ' awaited reply rather than receiving it directly.
            Dim inValue As OnlineForms.QUADALIN.updateAeCInvDRequest = New OnlineForms.QUADALIN.updateAeCInvDRequest()
            inValue.updateAeCInvD = updateAeCInvD
            Return CType(Me, OnlineForms.QUADALIN.updateAeCInvDPortType).updateAeCInvDAsync(inValue)
        End Function
    End Class
    
End Namespace
