' Defines the payload, message and client types used to send records to a remote SOAP service and
' to report back whether the service accepted them. Payload classes hold values behind properties
' that raise PropertyChanged on every set, and XmlSerializer turns them into XML. Each request
' class wraps one payload as the message body. Each client class builds that request, sends it
' through its WCF channel, and returns either the success part of the reply or a Task of the whole
' reply. Callers fill a payload first, including facadeSpecified if the facade attribute must be
' sent, then create a client and call its insert method.
Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePReqENotesTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for docNo. This field and the five below start as Nothing, and in this
        ''' class only their property setters write them.
        ''' </summary>
        Private docNoField As AttributeType
        
        Private seqField As AttributeType
        
        Private notesTypeField As AttributeType
        
        Private notesField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property docNo() As AttributeType
            Get
                ' The getter returns the stored reference as is and raises no event, so reading a
                ' property never notifies listeners.
                Return Me.docNoField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads docNo
                ' inside PropertyChanged already sees the new value.
                Me.docNoField = value
                ' The event fires on every assignment, even when the same value is assigned again,
                ' so listeners can get notices that change nothing.
                Me.RaisePropertyChanged("docNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                ' The literal must match the property name exactly, because binding listeners
                ' compare the name in the event args with their bound property. A property rename
                ' must also change this string.
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property notesType() As AttributeType
            Get
                Return Me.notesTypeField
            End Get
            Set
                Me.notesTypeField = value
                ' Same pattern as the other setters: store first, then notify with the property's
                ' own name.
                Me.RaisePropertyChanged("notesType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property notes() As AttributeType
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
                ' Notes content is only forwarded here; nothing in the setter checks its length or
                ' content.
                Me.RaisePropertyChanged("notes")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' The edit date is taken as given, with no check or conversion in the setter.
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
                ' The last of the six setters. Each one raises exactly one notice naming itself.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners such as data-binding code subscribe here. The sender passed is always this
        ''' instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed before raising.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePReqENotesTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The details type uses the same notification contract as the attributes type, so binding
        ''' code can handle both in the same way.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each raise, carrying only the name and no
            ' old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class insertAePReqENotesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAePReqENotes As insertAePReqENotes
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor leaves the payload as Nothing. A caller must assign
            ' insertAePReqENotes before sending, or the body goes out empty.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal insertAePReqENotes As insertAePReqENotes)
            MyBase.New
            ' IsWrapped:=false on the class means this single body member becomes the SOAP body
            ' element itself, in the namespace given on the field, with no extra wrapper element.
            Me.insertAePReqENotes = insertAePReqENotes
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class insertAePReqENotesPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAePReqENotesPortType)
        Implements OnlineForms.QUADALIN.insertAePReqENotesPortType
        
        '''<remarks/>
        Public Sub New()
            ' Without arguments, ClientBase reads the endpoint for this contract from the
            ' application's configuration file.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name selects one endpoint entry from configuration when several are declared for
            ' this contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The address string replaces the configured address but keeps the configured binding.
            ' The string must be a valid absolute URI.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string overload, but the address is passed already parsed, which lets
            ' headers or identity be set on it.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no configuration at all. The binding and address passed fully define the
            ' endpoint.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This explicit interface implementation is the only place in this client where the
        ''' synchronous call reaches the channel. It is hidden from editor lists so callers use the
        ''' friendlier overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAePReqENotesPortType_insertAePReqENotes(ByVal request As OnlineForms.QUADALIN.insertAePReqENotesRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAePReqENotesPortType.insertAePReqENotes
            ' Channel is the proxy ClientBase creates for the contract. This call blocks until the
            ' service replies or the binding times out, and faults surface as exceptions.
            Return MyBase.Channel.insertAePReqENotes(request)
        End Function
        
        '''<remarks/>
        Public Function insertAePReqENotes(ByVal insertAePReqENotes1 As OnlineForms.QUADALIN.insertAePReqENotes) As OnlineForms.QUADALIN.success
            ' A fresh request object is built on every call, so one request instance is never
            ' shared between calls.
            Dim inValue As OnlineForms.QUADALIN.insertAePReqENotesRequest = New OnlineForms.QUADALIN.insertAePReqENotesRequest()
            inValue.insertAePReqENotes = insertAePReqENotes1
            ' Casting Me to the interface sends the call through the explicit implementation
            ' above, and from there to the channel.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAePReqENotesPortType).insertAePReqENotes(inValue)
            ' Only the success member of the reply is returned. If the reply comes back as
            ' Nothing, reading success throws a NullReferenceException.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' The asynchronous counterpart of the explicit implementation. It returns the channel's
        ''' Task without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAePReqENotesPortType_insertAePReqENotesAsync(ByVal request As OnlineForms.QUADALIN.insertAePReqENotesRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAePReqENotesPortType.insertAePReqENotesAsync
            ' Exceptions from the service appear when the returned Task is awaited, not when this
            ' method returns.
            Return MyBase.Channel.insertAePReqENotesAsync(request)
        End Function
        
        '''<remarks/>
        Public Function insertAePReqENotesAsync(ByVal insertAePReqENotes As OnlineForms.QUADALIN.insertAePReqENotes) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            ' Unlike the synchronous overload, this returns the whole response Task, so callers
            ' read success themselves after awaiting.
            Dim inValue As OnlineForms.QUADALIN.insertAePReqENotesRequest = New OnlineForms.QUADALIN.insertAePReqENotesRequest()
            inValue.insertAePReqENotes = insertAePReqENotes
            ' The call goes through the interface cast, just as in the synchronous path.
            Return CType(Me,OnlineForms.QUADALIN.insertAePReqENotesPortType).insertAePReqENotesAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class insertAeIPoeE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record that is serialized as the first child element, because of Order:=0 on
        ''' its property.
        ''' </summary>
        Private aeIPoeEField As AeIPoeEType
        
        ''' <summary>
        ''' Serialized as an XML attribute on the wrapper element rather than as a child element.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' False by default. Under the XmlSerializer naming convention, the facade attribute is
        ''' left out of the XML while this is False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The constructor presets PURCHASING, but because facadeSpecified stays False, that
            ' value is not written unless a caller sets facadeSpecified to True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIPoeE() As AeIPoeEType
            Get
                Return Me.aeIPoeEField
            End Get
            Set
                Me.aeIPoeEField = value
                ' Raising through the shared helper keeps notice behaviour the same across all
                ' payload classes.
                Me.RaisePropertyChanged("aeIPoeE")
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
                ' Setting facade does not also set facadeSpecified. Both must be set for a changed
                ' facade to reach the wire.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML, while the serializer still reads it to
                ' decide whether to emit facade.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                ' This flag raises its own notice under the name facadeSpecified, separate from
                ' the notice for facade.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same raise helper as the other payload types. It is protected so subclasses can
            ' send notices for their own properties.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class insertAeIPoeERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeIPoeE As insertAeIPoeE
        
        '''<remarks/>
        Public Sub New()
            ' Leaves insertAeIPoeE as Nothing. Assign it before sending.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal insertAeIPoeE As insertAeIPoeE)
            MyBase.New
            ' As in the other request types, the payload becomes the SOAP body directly because
            ' the message is unwrapped.
            Me.insertAeIPoeE = insertAeIPoeE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class insertAeIPoeEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeIPoeEPortType)
        Implements OnlineForms.QUADALIN.insertAeIPoeEPortType
        
        '''<remarks/>
        Public Sub New()
            ' Reads this contract's endpoint from configuration, like the other clients.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' A configured binding combined with an address chosen at run time.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Endpoint defined entirely in code, with no configuration needed.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeIPoeEPortType_insertAeIPoeE(ByVal request As OnlineForms.QUADALIN.insertAeIPoeERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeIPoeEPortType.insertAeIPoeE
            ' Blocking call through the WCF channel. Communication or fault errors come back as
            ' exceptions.
            Return MyBase.Channel.insertAeIPoeE(request)
        End Function
        
        '''<remarks/>
        Public Function insertAeIPoeE(ByVal insertAeIPoeE1 As OnlineForms.QUADALIN.insertAeIPoeE) As OnlineForms.QUADALIN.success
            ' Builds a new request around the caller's payload.
            Dim inValue As OnlineForms.QUADALIN.insertAeIPoeERequest = New OnlineForms.QUADALIN.insertAeIPoeERequest()
            inValue.insertAeIPoeE = insertAeIPoeE1
            ' Goes through the explicit implementation via the interface cast.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeIPoeEPortType).insertAeIPoeE(inValue)
            ' Returns only the success member. A reply of Nothing would throw here.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeIPoeEPortType_insertAeIPoeEAsync(ByVal request As OnlineForms.QUADALIN.insertAeIPoeERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeIPoeEPortType.insertAeIPoeEAsync
            ' Returns the channel's Task unawaited. Errors appear when the caller awaits it.
            Return MyBase.Channel.insertAeIPoeEAsync(request)
        End Function
        
        '''<remarks/>
        Public Function insertAeIPoeEAsync(ByVal insertAeIPoeE As OnlineForms.QUADALIN.insertAeIPoeE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            ' Wraps the payload the same way as the synchronous overload.
            Dim inValue As OnlineForms.QUADALIN.insertAeIPoeERequest = New OnlineForms.QUADALIN.insertAeIPoeERequest()
            inValue.insertAeIPoeE = insertAeIPoeE
            ' Returns the whole response Task, not just success.
            Return CType(Me,OnlineForms.QUADALIN.insertAeIPoeEPortType).insertAeIPoeEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class insertAeKacRequestE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record serialized as the first child element, because of Order:=0.
        ''' </summary>
        Private aeKacRequestEField As AeKacRequestEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Defaults to False, so the facade attribute is not serialized until this is set to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default facade here is KEY rather than PURCHASING. It is still not sent unless
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.KEY
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeKacRequestE() As AeKacRequestEType
            Get
                Return Me.aeKacRequestEField
            End Get
            Set
                Me.aeKacRequestEField = value
                ' Store, then notify, as in every setter in these types.
                Me.RaisePropertyChanged("aeKacRequestE")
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
                ' Changing facade leaves facadeSpecified as it was. Set both if the new value must
                ' be serialized.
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
                ' Serialization reads this flag but never writes it, because of XmlIgnore.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raising with no subscribers is harmless in VB.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class insertAeKacRequestERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeKacRequestE As insertAeKacRequestE
        
        '''<remarks/>
        Public Sub New()
            ' Leaves the payload as Nothing until it is assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal insertAeKacRequestE As insertAeKacRequestE)
            MyBase.New
            ' Stores the payload, which becomes the unwrapped SOAP body.
            Me.insertAeKacRequestE = insertAeKacRequestE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class insertAeKacRequestEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeKacRequestEPortType)
        Implements OnlineForms.QUADALIN.insertAeKacRequestEPortType
        
        '''<remarks/>
        Public Sub New()
            ' Endpoint taken from configuration.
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
            ' Endpoint built from the binding and address passed in.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeKacRequestEPortType_insertAeKacRequestE(ByVal request As OnlineForms.QUADALIN.insertAeKacRequestERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeKacRequestEPortType.insertAeKacRequestE
            ' Synchronous send through the channel.
            Return MyBase.Channel.insertAeKacRequestE(request)
        End Function
        
        '''<remarks/>
        Public Function insertAeKacRequestE(ByVal insertAeKacRequestE1 As OnlineForms.QUADALIN.insertAeKacRequestE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeKacRequestERequest = New OnlineForms.QUADALIN.insertAeKacRequestERequest()
            inValue.insertAeKacRequestE = insertAeKacRequestE1
            ' Routed through the interface cast to the explicit implementation.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeKacRequestEPortType).insertAeKacRequestE(inValue)
            ' Returns only success. Throws if the reply is Nothing.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeKacRequestEPortType_insertAeKacRequestEAsync(ByVal request As OnlineForms.QUADALIN.insertAeKacRequestERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeKacRequestEPortType.insertAeKacRequestEAsync
            ' Asynchronous send. Faults surface when the Task is awaited.
            Return MyBase.Channel.insertAeKacRequestEAsync(request)
        End Function
        
        '''<remarks/>
        Public Function insertAeKacRequestEAsync(ByVal insertAeKacRequestE As OnlineForms.QUADALIN.insertAeKacRequestE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeKacRequestERequest = New OnlineForms.QUADALIN.insertAeKacRequestERequest()
            inValue.insertAeKacRequestE = insertAeKacRequestE
            ' Returns the full response Task.
            Return CType(Me,OnlineForms.QUADALIN.insertAeKacRequestEPortType).insertAeKacRequestEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class updateAeLShpE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record serialized as the first child element.
        ''' </summary>
        Private aeLShpEField As AeLShpEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' False by default, which keeps facade out of the XML.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default facade is SHOP. It is sent only if facadeSpecified is set to True.
            Me.facadeField = FacadeType.SHOP
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeLShpE() As AeLShpEType
            Get
                Return Me.aeLShpEField
            End Get
            Set
                Me.aeLShpEField = value
                ' Notifies after storing the value.
                Me.RaisePropertyChanged("aeLShpE")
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
                ' Does not change facadeSpecified. Set it as well if this value must be
                ' serialized.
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
                ' Separate notice for the flag, under its own property name.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same raise helper as the other payload types.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
