' Defines the SOAP payload classes and request message contracts for the updateAeIPoeENotes,
' insertAePPhsPred, findAePPhsEByDocument and updateAeJPrjE operations, and WCF client proxies for
' the first three. A call runs as follows: the caller fills a payload object, and the client's
' convenience method wraps it in the matching Request contract. It then sends the request through
' the port-type interface to the ClientBase channel and unwraps one member of the response. Every
' payload setter raises PropertyChanged, so bound views see each edit. Each payload carries a
' facade attribute whose constructor default differs by class, and it is serialized only when
' facadeSpecified is True.
Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class updateAeIPoeENotes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for the single child element of this payload; it stays Nothing until a
        ''' caller assigns it, and XmlSerializer then omits the element from the message.
        ''' </summary>
        Private aeIPoeENotesField As AeIPoeENotesType
        
        ''' <summary>
        ''' Backing store for the facade XML attribute. The constructor presets it, so it never
        ''' starts at the enum's first member by accident.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer reads this flag through facadeSpecified to decide whether the facade
        ''' attribute is emitted at all. It starts False, so the preset facade value is not sent
        ''' until a caller sets the flag.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to NOTES for this payload, unlike the other payloads here, which default
        ''' to WORKMGT.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.NOTES
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIPoeENotes() As AeIPoeENotesType
            Get
                Return Me.aeIPoeENotesField
            End Get
            Set
                Me.aeIPoeENotesField = value
                ' Raises the notification after the store, so handlers that read aeIPoeENotes see
                ' the new value; no equality check is made, so assigning the same value still
                ' fires.
                Me.RaisePropertyChanged("aeIPoeENotes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not touch facadeSpecified; a caller who wants the value on
                ' the wire must also set facadeSpecified to True.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself; the serializer pairs it with
                ' facade by the name-plus-Specified convention.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates a hidden PropertyChangedEvent field for this event, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared notification path for every setter in the class; propertyName must match the
        ''' public property name so that bindings can match it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local first, so a handler removed on another thread between
            ' the null test and the call cannot cause a null invocation.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method does nothing.
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class updateAeIPoeENotesRequest
        
        ''' <summary>
        ''' IsWrapped false on the contract means this payload becomes the SOAP body element
        ''' directly, in the service namespace, with no extra wrapper element around it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIPoeENotes As updateAeIPoeENotes
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a request be built in one step; the convenience methods on the client use the
        ''' parameterless form and assign the field instead.
        ''' </summary>
        Public Sub New(ByVal updateAeIPoeENotes As updateAeIPoeENotes)
            MyBase.New
            Me.updateAeIPoeENotes = updateAeIPoeENotes
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class updateAeIPoeENotesPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeIPoeENotesPortType)
        Implements OnlineForms.FServicesPROD.updateAeIPoeENotesPortType
        
        ''' <summary>
        ''' Uses ClientBase's default endpoint lookup from configuration; construction itself sends
        ''' nothing, and the channel is used only when an operation is called.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from the application's service configuration, for when more
        ''' than one endpoint for this contract is defined.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration but overrides its address with the given
        ''' URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client fully in code, with no configuration file lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the port-type operation; hidden from IntelliSense, it
        ''' forwards the already-wrapped request straight to the channel and returns the whole
        ''' response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeIPoeENotesPortType_updateAeIPoeENotes(ByVal request As OnlineForms.FServicesPROD.updateAeIPoeENotesRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeIPoeENotesPortType.updateAeIPoeENotes
            Return MyBase.Channel.updateAeIPoeENotes(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: callers pass only the payload and get back the success member of the
        ''' response rather than the message contract.
        ''' </summary>
        Public Function updateAeIPoeENotes(ByVal updateAeIPoeENotes1 As OnlineForms.FServicesPROD.updateAeIPoeENotes) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeIPoeENotesRequest = New OnlineForms.FServicesPROD.updateAeIPoeENotesRequest()
            inValue.updateAeIPoeENotes = updateAeIPoeENotes1
            ' Casting Me to the port-type interface routes the call through the explicit
            ' implementation above, which reaches the channel; calling Channel here directly would
            ' skip that single entry point.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeIPoeENotesPortType).updateAeIPoeENotes(inValue)
            ' Only the success member is handed back. Any other part of the response message is
            ' dropped, so callers who need it must use the explicit method or the Async form.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the explicit operation; the task completes with the full
        ''' response message once the channel's asynchronous call finishes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeIPoeENotesPortType_updateAeIPoeENotesAsync(ByVal request As OnlineForms.FServicesPROD.updateAeIPoeENotesRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeIPoeENotesPortType.updateAeIPoeENotesAsync
            Return MyBase.Channel.updateAeIPoeENotesAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response task, so the caller reads
        ''' success after awaiting.
        ''' </summary>
        Public Function updateAeIPoeENotesAsync(ByVal updateAeIPoeENotes As OnlineForms.FServicesPROD.updateAeIPoeENotes) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeIPoeENotesRequest = New OnlineForms.FServicesPROD.updateAeIPoeENotesRequest()
            inValue.updateAeIPoeENotes = updateAeIPoeENotes
            ' Same interface cast as the synchronous path, so both forms reach the channel through
            ' the explicit implementations.
            Return CType(Me,OnlineForms.FServicesPROD.updateAeIPoeENotesPortType).updateAeIPoeENotesAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class insertAePPhsPred
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Child element for this insert payload, written first by Order 0; it is left Nothing
        ''' until assigned.
        ''' </summary>
        Private aePPhsPredField As AePPhsPredType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' WORKMGT is the preset facade for this payload; as with the other payloads it is sent
            ' only if facadeSpecified becomes True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePPhsPred() As AePPhsPredType
            Get
                Return Me.aePPhsPredField
            End Get
            Set
                Me.aePPhsPredField = value
                ' Fires after every assignment, including Nothing or an unchanged reference.
                Me.RaisePropertyChanged("aePPhsPred")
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
                ' Setting this True is what makes the serializer write the facade attribute; False
                ' leaves it out whatever facade holds.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each payload class declares its own event, so subscribers must attach per instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local copy of the hidden event field guards against a concurrent unsubscribe between
            ' test and call.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class insertAePPhsPredRequest
        
        ''' <summary>
        ''' The insert payload travels as the bare body element, with no wrapper, because the
        ''' contract is unwrapped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAePPhsPred As insertAePPhsPred
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload reference as is; the contract adds nothing else to the body.
        ''' </summary>
        Public Sub New(ByVal insertAePPhsPred As insertAePPhsPred)
            MyBase.New
            Me.insertAePPhsPred = insertAePPhsPred
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class insertAePPhsPredPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAePPhsPredPortType)
        Implements OnlineForms.FServicesPROD.insertAePPhsPredPortType
        
        ''' <summary>
        ''' Default-configuration constructor; as with the other clients, the caller owns the
        ''' instance and its channel lifetime.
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
        ''' Code-only construction: the binding and address given here fully define the endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface member that sends the insert request over the channel and returns the
        ''' response contract unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAePPhsPredPortType_insertAePPhsPred(ByVal request As OnlineForms.FServicesPROD.insertAePPhsPredRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAePPhsPredPortType.insertAePPhsPred
            Return MyBase.Channel.insertAePPhsPred(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload into insertAePPhsPredRequest, sends it, and returns just the success
        ''' member.
        ''' </summary>
        Public Function insertAePPhsPred(ByVal insertAePPhsPred1 As OnlineForms.FServicesPROD.insertAePPhsPred) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAePPhsPredRequest = New OnlineForms.FServicesPROD.insertAePPhsPredRequest()
            inValue.insertAePPhsPred = insertAePPhsPred1
            ' Routed through the interface so the explicit implementation performs the actual
            ' channel call.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAePPhsPredPortType).insertAePPhsPred(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous explicit operation; the returned task carries the full response contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAePPhsPredPortType_insertAePPhsPredAsync(ByVal request As OnlineForms.FServicesPROD.insertAePPhsPredRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAePPhsPredPortType.insertAePPhsPredAsync
            Return MyBase.Channel.insertAePPhsPredAsync(request)
        End Function
        
        ''' <summary>
        ''' The parameter shadows the method name, which is legal in VB; inside the body it refers
        ''' to the payload.
        ''' </summary>
        Public Function insertAePPhsPredAsync(ByVal insertAePPhsPred As OnlineForms.FServicesPROD.insertAePPhsPred) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAePPhsPredRequest = New OnlineForms.FServicesPROD.insertAePPhsPredRequest()
            inValue.insertAePPhsPred = insertAePPhsPred
            Return CType(Me,OnlineForms.FServicesPROD.insertAePPhsPredPortType).insertAePPhsPredAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findAePPhsEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The query example element, written first (Order 0); it is Nothing unless the caller
        ''' fills it.
        ''' </summary>
        Private aePPhsEField As AePPhsEType
        
        ''' <summary>
        ''' Sort criteria array, written second (Order 1) as a list element whose items are named
        ''' sortOrder.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' This search payload also presets facade to WORKMGT, still subject to
            ' facadeSpecified.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePPhsE() As AePPhsEType
            Get
                Return Me.aePPhsEField
            End Get
            Set
                Me.aePPhsEField = value
                Me.RaisePropertyChanged("aePPhsE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' Returns the stored array reference itself, so changing its elements does not
                ' raise PropertyChanged; only assigning a new array does.
                Return Me.listField
            End Get
            Set
                ' Replacing the whole array is the only change this class reports.
                Me.listField = value
                Me.RaisePropertyChanged("list")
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
                ' Flag toggles emission of the facade attribute and raises its own notification.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same snapshot pattern as the other payloads, so handler removal during a call cannot
            ' cause a null invocation.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAePPhsEByDocumentRequest
        
        ''' <summary>
        ''' The search payload forms the request body directly, in the service namespace, with no
        ''' wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePPhsEByDocument As findAePPhsEByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAePPhsEByDocument As findAePPhsEByDocument)
            MyBase.New
            Me.findAePPhsEByDocument = findAePPhsEByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAePPhsEByDocumentResponse
        
        ''' <summary>
        ''' Response body is a list whose items are each named aePPhsE; a reply with no items can
        ''' leave this array Nothing rather than empty, so callers should test for both.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePPhsE", IsNullable:=false),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aePPhsEList() As AePPhsEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets the response be built from an existing array; the reference is stored as given.
        ''' </summary>
        Public Sub New(ByVal aePPhsEList() As AePPhsEType)
            MyBase.New
            Me.aePPhsEList = aePPhsEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class findAePPhsEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAePPhsEByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAePPhsEByDocumentPortType
        
        ''' <summary>
        ''' Parameterless constructor reading the default endpoint for the search contract from
        ''' configuration.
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
        ''' Explicit operation that passes the search request to the channel and returns the
        ''' complete response contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAePPhsEByDocumentPortType_findAePPhsEByDocument(ByVal request As OnlineForms.FServicesPROD.findAePPhsEByDocumentRequest) As OnlineForms.FServicesPROD.findAePPhsEByDocumentResponse Implements OnlineForms.FServicesPROD.findAePPhsEByDocumentPortType.findAePPhsEByDocument
            Return MyBase.Channel.findAePPhsEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Convenience search: wraps the payload, calls the service, and returns the result array
        ''' directly.
        ''' </summary>
        Public Function findAePPhsEByDocument(ByVal findAePPhsEByDocument1 As OnlineForms.FServicesPROD.findAePPhsEByDocument) As OnlineForms.FServicesPROD.AePPhsEType()
            Dim inValue As OnlineForms.FServicesPROD.findAePPhsEByDocumentRequest = New OnlineForms.FServicesPROD.findAePPhsEByDocumentRequest()
            inValue.findAePPhsEByDocument = findAePPhsEByDocument1
            Dim retVal As OnlineForms.FServicesPROD.findAePPhsEByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAePPhsEByDocumentPortType).findAePPhsEByDocument(inValue)
            ' Only the aePPhsEList array is returned; when the service sends no items it may be
            ' Nothing.
            Return retVal.aePPhsEList
        End Function
        
        ''' <summary>
        ''' Task-based search returning the full response, from which callers take aePPhsEList after
        ''' awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAePPhsEByDocumentPortType_findAePPhsEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAePPhsEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAePPhsEByDocumentResponse) Implements OnlineForms.FServicesPROD.findAePPhsEByDocumentPortType.findAePPhsEByDocumentAsync
            Return MyBase.Channel.findAePPhsEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the request the same way as the synchronous search, then returns the channel's
        ''' task without waiting on it.
        ''' </summary>
        Public Function findAePPhsEByDocumentAsync(ByVal findAePPhsEByDocument As OnlineForms.FServicesPROD.findAePPhsEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAePPhsEByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAePPhsEByDocumentRequest = New OnlineForms.FServicesPROD.findAePPhsEByDocumentRequest()
            inValue.findAePPhsEByDocument = findAePPhsEByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAePPhsEByDocumentPortType).findAePPhsEByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class updateAeJPrjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Child element for the updateAeJPrjE payload, written at Order 0.
        ''' </summary>
        Private aeJPrjEField As AeJPrjEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The preset is WORKMGT here as well; without setting facadeSpecified the attribute is
            ' not sent.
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
                ' Stores the flag that the serializer consults for the facade attribute, then
                ' notifies listeners.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden event field into a local before testing it, the same guard used by
            ' every payload here.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class updateAeJPrjERequest
        
        ''' <summary>
        ''' Message body member for the updateAeJPrjE operation; since the contract is unwrapped,
        ''' the payload becomes the body element itself.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeJPrjE As updateAeJPrjE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's payload reference, giving a one-step way to build the request.
        ''' </summary>
        Public Sub New(ByVal updateAeJPrjE As updateAeJPrjE)
            MyBase.New
            Me.updateAeJPrjE = updateAeJPrjE
        End Sub
    End Class
End Namespace
