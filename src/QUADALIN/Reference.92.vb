' These classes are client proxies and message types for four SOAP service operations in one XML
' namespace. Each client class calls its operation in the same way. A public convenience method
' wraps its argument in a request message object. It then calls itself through the service
' contract interface, which reaches the explicit implementation that forwards to the ClientBase
' channel. Synchronous methods return only one member of the response message, while asynchronous
' ones return the whole response. Payload classes store values in private fields, raise
' PropertyChanged on every set, and give facade a default that goes on the wire only when
' facadeSpecified is set to True.
Namespace QUADALIN
    
    ''' <summary>
    ''' Proxy for the findAeSBldCUdfByDocument operation. Each instance owns one channel, created by
    ''' ClientBase from the endpoint that the chosen constructor selects, so each constructor only
    ''' decides where binding and address come from.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSBldCUdfByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSBldCUdfByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeSBldCUdfByDocumentPortType
        
        ''' <summary>
        ''' Takes binding and address from the application configuration's single client endpoint
        ''' for this contract; ClientBase fails if none or several match.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the named client endpoint element from configuration, which is needed when several
        ''' endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration entry but replaces its address with the
        ''' given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address object can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all, because binding and address both come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation, hidden from normal IntelliSense. It is the only
        ''' synchronous path to the channel, so every synchronous call from the convenience method
        ''' ends here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSBldCUdfByDocumentPortType_findAeSBldCUdfByDocument(ByVal request As OnlineForms.QUADALIN.findAeSBldCUdfByDocumentRequest) As OnlineForms.QUADALIN.findAeSBldCUdfByDocumentResponse Implements OnlineForms.QUADALIN.findAeSBldCUdfByDocumentPortType.findAeSBldCUdfByDocument
            Return MyBase.Channel.findAeSBldCUdfByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the caller's payload in a request message, sends it synchronously and unwraps the
        ''' result. A faulted or unreachable service surfaces as an exception from the channel, and
        ''' nothing here catches it.
        ''' </summary>
        Public Function findAeSBldCUdfByDocument(ByVal findAeSBldCUdfByDocument1 As OnlineForms.QUADALIN.findAeSBldCUdfByDocument) As OnlineForms.QUADALIN.AeSBldCUdfType()
            Dim inValue As OnlineForms.QUADALIN.findAeSBldCUdfByDocumentRequest = New OnlineForms.QUADALIN.findAeSBldCUdfByDocumentRequest()
            inValue.findAeSBldCUdfByDocument = findAeSBldCUdfByDocument1
            ' The cast is needed because the contract method is implemented under a different
            ' public name. Calling through the interface reaches the forwarding method above
            ' instead of recursing into this one.
            Dim retVal As OnlineForms.QUADALIN.findAeSBldCUdfByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSBldCUdfByDocumentPortType).findAeSBldCUdfByDocument(inValue)
            ' Passes the deserialized array through unchanged; if the reply holds no list
            ' elements, the caller can get Nothing rather than an empty array.
            Return retVal.aeSBldCUdfList
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the explicit implementation; it returns the channel's task
        ''' directly without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSBldCUdfByDocumentPortType_findAeSBldCUdfByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSBldCUdfByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSBldCUdfByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSBldCUdfByDocumentPortType.findAeSBldCUdfByDocumentAsync
            Return MyBase.Channel.findAeSBldCUdfByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous version, this returns the whole response message, so callers must
        ''' read aeSBldCUdfList from the completed task themselves.
        ''' </summary>
        Public Function findAeSBldCUdfByDocumentAsync(ByVal findAeSBldCUdfByDocument As OnlineForms.QUADALIN.findAeSBldCUdfByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSBldCUdfByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeSBldCUdfByDocumentRequest = New OnlineForms.QUADALIN.findAeSBldCUdfByDocumentRequest()
            inValue.findAeSBldCUdfByDocument = findAeSBldCUdfByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeSBldCUdfByDocumentPortType).findAeSBldCUdfByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeSOciE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload for insertAeSOciE, serialized as an anonymous type in the service
        ''' namespace. This field holds the record to insert and is written as the first child
        ''' element.
        ''' </summary>
        Private aeSOciEField As AeSOciEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified; it starts as False, so the facade attribute is left out of the
        ''' XML until a caller sets it to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Gives facade the SPACE default for this payload. Because facadeSpecified is still
            ' False, the serializer does not send this default unless the caller also marks it as
            ' specified.
            Me.facadeField = FacadeType.SPACE
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSOciE() As AeSOciEType
            Get
                ' Returns the stored reference as is, so changes made to the returned object are
                ' not reported through PropertyChanged.
                Return Me.aeSOciEField
            End Get
            Set
                Me.aeSOciEField = value
                ' Notifies after storing, with no equality check, so assigning the same value
                ' again still raises the event.
                Me.RaisePropertyChanged("aeSOciE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' Serialized as an XML attribute on the payload element, not as a child element.
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not set facadeSpecified, so a new facade value still stays
                ' off the wire until facadeSpecified is True.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' The serializer reads this flag to decide whether to emit facade; the flag itself
                ' is never serialized.
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Raises its own change notification, separate from facade's.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each property setter raises this event with the property's own name as the argument.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new event argument is created on every call; if no handler is attached, RaiseEvent
            ' does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeSOciERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSOciE As OnlineForms.QUADALIN.insertAeSOciE
        
        ''' <summary>
        ''' The message contract is unwrapped, so the insertAeSOciE payload becomes the SOAP body
        ''' element itself, with no extra operation wrapper around it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the payload reference without copying it, so later changes to the payload before
        ''' sending are included in the message.
        ''' </summary>
        Public Sub New(ByVal insertAeSOciE As OnlineForms.QUADALIN.insertAeSOciE)
            MyBase.New
            Me.insertAeSOciE = insertAeSOciE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the insertAeSOciE operation; its constructors choose binding and address exactly
    ''' as the first client's do.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeSOciEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeSOciEPortType)
        Implements OnlineForms.QUADALIN.insertAeSOciEPortType
        
        ''' <summary>
        ''' Needs exactly one configured client endpoint for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Named configuration entry, with its address replaced by the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Named configuration entry, with its address replaced by an endpoint address object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address supplied entirely in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The contract declares updateAePPhsPredResponse as this operation's reply type, so the
        ''' reply is deserialized into that class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeSOciEPortType_insertAeSOciE(ByVal request As OnlineForms.QUADALIN.insertAeSOciERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeSOciEPortType.insertAeSOciE
            ' Forwards the request unchanged to the channel, the sole synchronous route to the
            ' service.
            Return MyBase.Channel.insertAeSOciE(request)
        End Function
        
        ''' <summary>
        ''' Synchronous call that returns only the success member of the reply and discards the rest
        ''' of the response message.
        ''' </summary>
        Public Function insertAeSOciE(ByVal insertAeSOciE1 As OnlineForms.QUADALIN.insertAeSOciE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeSOciERequest = New OnlineForms.QUADALIN.insertAeSOciERequest()
            inValue.insertAeSOciE = insertAeSOciE1
            ' Goes through the interface so that control reaches the forwarding method above and
            ' not this overload.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeSOciEPortType).insertAeSOciE(inValue)
            ' If the reply has no success element, this returns Nothing.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeSOciEPortType_insertAeSOciEAsync(ByVal request As OnlineForms.QUADALIN.insertAeSOciERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeSOciEPortType.insertAeSOciEAsync
            ' Returns the channel's task directly; faults appear when that task is awaited.
            Return MyBase.Channel.insertAeSOciEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full reply message, so callers read success themselves after the task
        ''' completes.
        ''' </summary>
        Public Function insertAeSOciEAsync(ByVal insertAeSOciE As OnlineForms.QUADALIN.insertAeSOciE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeSOciERequest = New OnlineForms.QUADALIN.insertAeSOciERequest()
            inValue.insertAeSOciE = insertAeSOciE
            Return CType(Me,OnlineForms.QUADALIN.insertAeSOciEPortType).insertAeSOciEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeHEmpE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload for insertAeHEmpE. The field holds the record to insert and is written
        ''' as the first child element.
        ''' </summary>
        Private aeHEmpEField As AeHEmpEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' False by default, so facade is not serialized until a caller sets it to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default facade for this payload is HR. As with the other payloads, it is only
            ' sent once facadeSpecified is True.
            Me.facadeField = FacadeType.HR
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeHEmpE() As AeHEmpEType
            Get
                Return Me.aeHEmpEField
            End Get
            Set
                ' Stores and then notifies, raising the event even when the value is unchanged.
                Me.aeHEmpEField = value
                Me.RaisePropertyChanged("aeHEmpE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Written as an XML attribute; it has no effect on the output while
                ' facadeSpecified is False.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Serializer-only switch for the facade attribute; marked to be ignored by XML
                ' serialization itself.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Called by each setter after the new value is stored, so handlers that read the
            ' property see the new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeHEmpERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeHEmpE As OnlineForms.QUADALIN.insertAeHEmpE
        
        ''' <summary>
        ''' Empty message; its payload field stays Nothing until assigned, and the convenience
        ''' methods assign it before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the payload reference without copying it.
        ''' </summary>
        Public Sub New(ByVal insertAeHEmpE As OnlineForms.QUADALIN.insertAeHEmpE)
            MyBase.New
            Me.insertAeHEmpE = insertAeHEmpE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the insertAeHEmpE operation, with the same constructor choices for binding and
    ''' address.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeHEmpEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeHEmpEPortType)
        Implements OnlineForms.QUADALIN.insertAeHEmpEPortType
        
        ''' <summary>
        ''' Uses the only configured endpoint for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses a named endpoint from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named entry with its address replaced by the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses the named entry with its address replaced by the given address object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses binding and address from code, without configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeHEmpEPortType_insertAeHEmpE(ByVal request As OnlineForms.QUADALIN.insertAeHEmpERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeHEmpEPortType.insertAeHEmpE
            ' Explicit contract member; it forwards to the channel, whose reply type here is
            ' updateAePPhsPredResponse.
            Return MyBase.Channel.insertAeHEmpE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, calls synchronously and returns only success; exceptions from the
        ''' channel propagate to the caller.
        ''' </summary>
        Public Function insertAeHEmpE(ByVal insertAeHEmpE1 As OnlineForms.QUADALIN.insertAeHEmpE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeHEmpERequest = New OnlineForms.QUADALIN.insertAeHEmpERequest()
            inValue.insertAeHEmpE = insertAeHEmpE1
            ' The interface cast sends control to the forwarding method above instead of
            ' recursing.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeHEmpEPortType).insertAeHEmpE(inValue)
            ' Returns Nothing if the reply lacks a success element.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeHEmpEPortType_insertAeHEmpEAsync(ByVal request As OnlineForms.QUADALIN.insertAeHEmpERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeHEmpEPortType.insertAeHEmpEAsync
            ' Task taken straight from the channel, not awaited here.
            Return MyBase.Channel.insertAeHEmpEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole reply, unlike the synchronous overload, which unwraps success.
        ''' </summary>
        Public Function insertAeHEmpEAsync(ByVal insertAeHEmpE As OnlineForms.QUADALIN.insertAeHEmpE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeHEmpERequest = New OnlineForms.QUADALIN.insertAeHEmpERequest()
            inValue.insertAeHEmpE = insertAeHEmpE
            Return CType(Me,OnlineForms.QUADALIN.insertAeHEmpEPortType).insertAeHEmpEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeMoEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Query payload for findAeMoEByKey; the key object is serialized as its first child
        ''' element.
        ''' </summary>
        Private aeMoEKeyField As AeMoEKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, which keeps the facade attribute out of the request by default.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default facade here is SPACEMGT, sent only when facadeSpecified is True.
            Me.facadeField = FacadeType.SPACEMGT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeMoEKey() As AeMoEKeyType
            Get
                Return Me.aeMoEKeyField
            End Get
            Set
                ' Replacing the key raises PropertyChanged, but changing moveId on the existing
                ' key object raises that object's own event, not this one.
                Me.aeMoEKeyField = value
                Me.RaisePropertyChanged("aeMoEKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Serialized as an attribute; it only takes effect once facadeSpecified is True.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Tells the XML serializer whether to emit facade; it is never written itself.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' One event argument per setter call, named after the changed property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeMoEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the move identifier, written as an XML attribute of the key element; a Nothing
        ''' value leaves the attribute out.
        ''' </summary>
        Private moveIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property moveId() As String
            Get
                ' Returned without validation, so it may be Nothing or empty.
                Return Me.moveIdField
            End Get
            Set
                ' No format check is made, so whatever string is stored here is sent to the
                ' service.
                Me.moveIdField = value
                Me.RaisePropertyChanged("moveId")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised by the moveId setter; the containing findAeMoEByKey object does not forward
            ' this event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeMoEByKeyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeMoEByKey As OnlineForms.QUADALIN.findAeMoEByKey
        
        ''' <summary>
        ''' The message is unwrapped, so the findAeMoEByKey payload itself forms the body element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the caller's payload.
        ''' </summary>
        Public Sub New(ByVal findAeMoEByKey As OnlineForms.QUADALIN.findAeMoEByKey)
            MyBase.New
            Me.findAeMoEByKey = findAeMoEByKey
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeMoEByKeyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeMoE As OnlineForms.QUADALIN.AeMoEType
        
        ''' <summary>
        ''' The reply carries one aeMoE body element; it stays Nothing if the service returns no
        ''' such element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets the reply be built with the record already set.
        ''' </summary>
        Public Sub New(ByVal aeMoE As OnlineForms.QUADALIN.AeMoEType)
            MyBase.New
            Me.aeMoE = aeMoE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the findAeMoEByKey lookup; it chooses binding and address in the same ways as the
    ''' other clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeMoEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeMoEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeMoEByKeyPortType
        
        ''' <summary>
        ''' Relies on a single configured endpoint for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Named configuration, with the address replaced by the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Named configuration, with the address replaced by an endpoint address object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' No configuration needed; binding and address come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeMoEByKeyPortType_findAeMoEByKey(ByVal request As OnlineForms.QUADALIN.findAeMoEByKeyRequest) As OnlineForms.QUADALIN.findAeMoEByKeyResponse Implements OnlineForms.QUADALIN.findAeMoEByKeyPortType.findAeMoEByKey
            ' Sole synchronous route to the channel for this lookup.
            Return MyBase.Channel.findAeMoEByKey(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from the key payload, calls synchronously and unwraps the single
        ''' record.
        ''' </summary>
        Public Function findAeMoEByKey(ByVal findAeMoEByKey1 As OnlineForms.QUADALIN.findAeMoEByKey) As OnlineForms.QUADALIN.AeMoEType
            Dim inValue As OnlineForms.QUADALIN.findAeMoEByKeyRequest = New OnlineForms.QUADALIN.findAeMoEByKeyRequest()
            inValue.findAeMoEByKey = findAeMoEByKey1
            ' Calls through the interface so that the explicit forwarding method runs.
            Dim retVal As OnlineForms.QUADALIN.findAeMoEByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeMoEByKeyPortType).findAeMoEByKey(inValue)
            ' Returns the record or Nothing; this code does not tell a missing record apart from
            ' an empty reply.
            Return retVal.aeMoE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeMoEByKeyPortType_findAeMoEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeMoEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeMoEByKeyResponse) Implements OnlineForms.QUADALIN.findAeMoEByKeyPortType.findAeMoEByKeyAsync
            ' Returns the channel's task without awaiting it.
            Return MyBase.Channel.findAeMoEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response, so after completion callers read aeMoE from it, which may be
        ''' Nothing.
        ''' </summary>
        Public Function findAeMoEByKeyAsync(ByVal findAeMoEByKey As OnlineForms.QUADALIN.findAeMoEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeMoEByKeyResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeMoEByKeyRequest = New OnlineForms.QUADALIN.findAeMoEByKeyRequest()
            inValue.findAeMoEByKey = findAeMoEByKey
            Return CType(Me,OnlineForms.QUADALIN.findAeMoEByKeyPortType).findAeMoEByKeyAsync(inValue)
        End Function
    End Class
End Namespace
