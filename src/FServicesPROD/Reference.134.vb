' Defines SOAP client plumbing for four service operations, each built from the same three pieces:
' an XML-serialized payload class, an unwrapped message contract that carries it as the body, and
' a ClientBase-derived client. A call starts at the client's public payload method, which wraps
' the payload in its request object. It then passes through the explicit port-type implementation
' into the WCF channel and comes back as an updateAePPhsPredResponse, the response type all four
' operations share. Each payload holds one entity element plus a facade attribute whose default is
' set in its constructor, but that attribute reaches the XML only when facadeSpecified is True.
' Every property setter raises PropertyChanged so listeners can track edits.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Payload for the update operation: XmlSerializer writes aeCpPrjActivity as the single child
    ''' element and facade as an XML attribute, both in the namespace given on XmlType, and
    ''' AnonymousType means the type has no named schema type of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeCpPrjActivity
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the entity to send; it stays Nothing until the caller assigns aeCpPrjActivity,
        ''' because the constructor does not create one.
        ''' </summary>
        Private aeCpPrjActivityField As AeCpPrjActivityType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified; as a Boolean it starts False, so a fresh instance omits the
        ''' facade attribute even though facadeField already holds CP.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Seeds the facade with CP, the value that will be sent once facadeSpecified is turned
            ' on; reading facade on a new instance returns CP.
            Me.facadeField = FacadeType.CP
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpPrjActivity() As AeCpPrjActivityType
            Get
                Return Me.aeCpPrjActivityField
            End Get
            Set
                Me.aeCpPrjActivityField = value
                ' The event fires on every assignment, including when the new value equals the old
                ' one, because no comparison is made first.
                Me.RaisePropertyChanged("aeCpPrjActivity")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not flip facadeSpecified; for example, facade = CONTRACT
                ' with facadeSpecified left False still serializes no facade attribute.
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
                ' XmlSerializer pairs this flag with facade through the "Specified" name suffix to
                ' decide whether to emit the attribute, while XmlIgnore keeps the flag itself out
                ' of the XML.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised with the property name as a plain string, so renaming a property means changing
        ''' the matching string in its setter too.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work on instances nobody
        ''' listens to; being Protected, it is also available to derived classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the update call; IsWrapped:=false means the SOAP body holds the payload
    ''' element directly, with no operation wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCpPrjActivityRequest
        
        ''' <summary>
        ''' A public field rather than a property, serialized as the sole body part in the service
        ''' namespace; Order 0 fixes its position among body members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCpPrjActivity As updateAeCpPrjActivity
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request in one step; the parameterless constructor leaves the body member
        ''' Nothing until assigned.
        ''' </summary>
        Public Sub New(ByVal updateAeCpPrjActivity As updateAeCpPrjActivity)
            MyBase.New
            Me.updateAeCpPrjActivity = updateAeCpPrjActivity
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCpPrjActivityPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.updateAeCpPrjActivityPortType)
        Implements updateAeCpPrjActivityPortType
        
        ''' <summary>
        ''' Takes binding and address from the application configuration entry for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, for when more than one is defined for
        ''' the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding but replaces the address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a prebuilt EndpointAddress, which can also carry
        ''' identity and headers.
        ''' </summary>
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
        ''' Explicit implementation of the port-type operation; EditorBrowsable Advanced hides it
        ''' from normal IntelliSense, steering callers to the payload overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCpPrjActivityPortType_updateAeCpPrjActivity(ByVal request As updateAeCpPrjActivityRequest) As updateAePPhsPredResponse Implements updateAeCpPrjActivityPortType.updateAeCpPrjActivity
            ' Channel is the proxy that ClientBase creates on first use; the call blocks until the
            ' service replies, faults or times out.
            Return MyBase.Channel.updateAeCpPrjActivity(request)
        End Function
        
        ''' <summary>
        ''' Overload that takes only the payload and keeps the request and response envelopes out of
        ''' the caller's sight.
        ''' </summary>
        Public Function updateAeCpPrjActivity(ByVal updateAeCpPrjActivity1 As FServicesPROD.updateAeCpPrjActivity) As FServicesPROD.success
            Dim inValue As updateAeCpPrjActivityRequest = New updateAeCpPrjActivityRequest()
            inValue.updateAeCpPrjActivity = updateAeCpPrjActivity1
            ' Casting Me to the port type routes through the explicit implementation above, so
            ' both entry points share one path to the channel.
            Dim retVal As updateAePPhsPredResponse = CType(Me,updateAeCpPrjActivityPortType).updateAeCpPrjActivity(inValue)
            ' Only the success part of the response is handed back; a Nothing response would raise
            ' NullReferenceException here.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Task-based twin of the explicit synchronous method; the task completes when the reply
        ''' arrives or faults with the channel error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCpPrjActivityPortType_updateAeCpPrjActivityAsync(ByVal request As updateAeCpPrjActivityRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeCpPrjActivityPortType.updateAeCpPrjActivityAsync
            Return MyBase.Channel.updateAeCpPrjActivityAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole response task, so callers await
        ''' it and read success themselves.
        ''' </summary>
        Public Function updateAeCpPrjActivityAsync(ByVal updateAeCpPrjActivity As updateAeCpPrjActivity) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As updateAeCpPrjActivityRequest = New updateAeCpPrjActivityRequest()
            inValue.updateAeCpPrjActivity = updateAeCpPrjActivity
            ' Uses the same interface cast as the synchronous path, so both asynchronous entry
            ' points reach Channel through one method.
            Return CType(Me,updateAeCpPrjActivityPortType).updateAeCpPrjActivityAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the insert operation, laid out like the update payload above, with aeXSubE as
    ''' the element and facade as the attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeXSubE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing; the constructor fills in only the facade default.
        ''' </summary>
        Private aeXSubEField As AeXSubEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' False on construction, so the SYSADMIN default is not sent unless a caller sets
        ''' facadeSpecified to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default facade differs per payload: SYSADMIN here, CP for the project activity
            ' update.
            Me.facadeField = FacadeType.SYSADMIN
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeXSubE() As AeXSubEType
            Get
                Return Me.aeXSubEField
            End Get
            Set
                Me.aeXSubEField = value
                ' Notifies on each assignment, whether or not the value changed.
                Me.RaisePropertyChanged("aeXSubE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Changing facade alone leaves facadeSpecified as it was, so both must be set for
                ' the new value to appear on the wire.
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
                ' Read by XmlSerializer during serialization rather than sent; True makes the
                ' facade attribute appear.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all three setters; passing the wrong name string would notify listeners about
        ''' the wrong property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped contract, so the insertAeXSubE element is the SOAP body itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeXSubERequest
        
        ''' <summary>
        ''' The only body member; its namespace must match the payload's XmlType namespace for the
        ''' service to recognise the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeXSubE As insertAeXSubE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor; with the parameterless one the body stays Nothing until
        ''' insertAeXSubE is assigned.
        ''' </summary>
        Public Sub New(ByVal insertAeXSubE As insertAeXSubE)
            MyBase.New
            Me.insertAeXSubE = insertAeXSubE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeXSubEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.insertAeXSubEPortType)
        Implements insertAeXSubEPortType
        
        ''' <summary>
        ''' The five constructors mirror those of the update client: configuration only, named
        ''' endpoint, configuration plus string or EndpointAddress override, or binding and address
        ''' given in code.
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
        ''' Explicit port-type implementation, hidden from normal IntelliSense; it returns the same
        ''' response type used by the update operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeXSubEPortType_insertAeXSubE(ByVal request As insertAeXSubERequest) As updateAePPhsPredResponse Implements insertAeXSubEPortType.insertAeXSubE
            ' Sends through the ClientBase channel, which is opened on first use if the client has
            ' not been opened explicitly.
            Return MyBase.Channel.insertAeXSubE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload in a new insertAeXSubERequest so the caller never builds the message
        ''' contract by hand.
        ''' </summary>
        Public Function insertAeXSubE(ByVal insertAeXSubE1 As FServicesPROD.insertAeXSubE) As FServicesPROD.success
            Dim inValue As insertAeXSubERequest = New insertAeXSubERequest()
            inValue.insertAeXSubE = insertAeXSubE1
            ' Dispatches through the interface cast so the call goes via the explicit
            ' implementation.
            Dim retVal As updateAePPhsPredResponse = CType(Me,insertAeXSubEPortType).insertAeXSubE(inValue)
            ' Returns just the success member; the rest of the envelope is discarded.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous explicit implementation, passing the channel's task through unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeXSubEPortType_insertAeXSubEAsync(ByVal request As insertAeXSubERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements insertAeXSubEPortType.insertAeXSubEAsync
            Return MyBase.Channel.insertAeXSubEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task rather than success, unlike the synchronous
        ''' insertAeXSubE.
        ''' </summary>
        Public Function insertAeXSubEAsync(ByVal insertAeXSubE As insertAeXSubE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As insertAeXSubERequest = New insertAeXSubERequest()
            inValue.insertAeXSubE = insertAeXSubE
            ' The interface cast selects the explicit asynchronous member, since the public method
            ' of the same name takes a different parameter type.
            Return CType(Me,insertAeXSubEPortType).insertAeXSubEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the second insert operation; aeMoE is the element, facade is an optional
    ''' attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeMoE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Not created by the constructor, so callers must assign aeMoE before sending.
        ''' </summary>
        Private aeMoEField As AeMoEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, which keeps SPACEMGT off the wire until the flag is set.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Default facade for this payload is SPACEMGT, used only when facadeSpecified is True.
            Me.facadeField = FacadeType.SPACEMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeMoE() As AeMoEType
            Get
                Return Me.aeMoEField
            End Get
            Set
                Me.aeMoEField = value
                ' Fires even when the same entity is assigned again.
                Me.RaisePropertyChanged("aeMoE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' For example, setting facade to SYSADMIN while facadeSpecified stays False still
                ' produces XML with no facade attribute.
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
                ' XmlSerializer checks this flag before writing facade; XmlIgnore stops it being
                ' serialized as data.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs for each call and sends it to every subscribed
        ''' handler.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract; the body contains insertAeMoE with no enclosing operation
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeMoERequest
        
        ''' <summary>
        ''' Body member in the service namespace at Order 0, the only part of the message body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeMoE As insertAeMoE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the body in one step; the empty constructor leaves it Nothing.
        ''' </summary>
        Public Sub New(ByVal insertAeMoE As insertAeMoE)
            MyBase.New
            Me.insertAeMoE = insertAeMoE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeMoEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.insertAeMoEPortType)
        Implements insertAeMoEPortType
        
        ''' <summary>
        ''' Constructor overloads choose where binding and address come from, in the same five ways
        ''' as the other clients.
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
        ''' Explicit implementation of the insert operation, kept out of normal IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeMoEPortType_insertAeMoE(ByVal request As insertAeMoERequest) As updateAePPhsPredResponse Implements insertAeMoEPortType.insertAeMoE
            ' Blocks on the channel until the service replies or the call fails.
            Return MyBase.Channel.insertAeMoE(request)
        End Function
        
        ''' <summary>
        ''' Accepts the payload, builds the request and returns only success.
        ''' </summary>
        Public Function insertAeMoE(ByVal insertAeMoE1 As FServicesPROD.insertAeMoE) As FServicesPROD.success
            Dim inValue As insertAeMoERequest = New insertAeMoERequest()
            inValue.insertAeMoE = insertAeMoE1
            ' The cast to insertAeMoEPortType routes through the explicit member above.
            Dim retVal As updateAePPhsPredResponse = CType(Me,insertAeMoEPortType).insertAeMoE(inValue)
            ' Extracts success from the shared updateAePPhsPredResponse type; a Nothing response
            ' throws here.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Task-returning explicit member that forwards straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeMoEPortType_insertAeMoEAsync(ByVal request As insertAeMoERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements insertAeMoEPortType.insertAeMoEAsync
            Return MyBase.Channel.insertAeMoEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task, leaving success for the caller to read after awaiting.
        ''' </summary>
        Public Function insertAeMoEAsync(ByVal insertAeMoE As insertAeMoE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As insertAeMoERequest = New insertAeMoERequest()
            inValue.insertAeMoE = insertAeMoE
            ' Routes via the interface, so it lands on the explicit asynchronous member.
            Return CType(Me,insertAeMoEPortType).insertAeMoEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the contract entity update; aeCConE is the child element and facade the optional
    ''' attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeCConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned; the constructor sets only the facade.
        ''' </summary>
        Private aeCConEField As AeCConEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so CONTRACT is not serialized until a caller sets facadeSpecified to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Default facade here is CONTRACT, different from each of the other three payloads.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCConE() As AeCConEType
            Get
                Return Me.aeCConEField
            End Get
            Set
                Me.aeCConEField = value
                ' Raised after the field is stored, so handlers reading aeCConE see the new value.
                Me.RaisePropertyChanged("aeCConE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade alone does not make it serialize; facadeSpecified must also be
                ' True.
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
                ' Controls whether XmlSerializer writes facade; the flag itself is never
                ' serialized.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Sends the event with Me as the sender, so one handler can tell apart several payloads.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped contract; updateAeCConE becomes the whole SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCConERequest
        
        ''' <summary>
        ''' The only body part, serialized at Order 0 in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCConE As updateAeCConE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the body at construction; otherwise assign updateAeCConE before sending.
        ''' </summary>
        Public Sub New(ByVal updateAeCConE As updateAeCConE)
            MyBase.New
            Me.updateAeCConE = updateAeCConE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.updateAeCConEPortType)
        Implements updateAeCConEPortType
        
        ''' <summary>
        ''' The five constructors follow the same configuration, named-endpoint, address-override
        ''' and code-only pattern as the other clients.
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
        ''' Explicit operation implementation, hidden from normal IntelliSense, returning the shared
        ''' response type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCConEPortType_updateAeCConE(ByVal request As updateAeCConERequest) As updateAePPhsPredResponse Implements updateAeCConEPortType.updateAeCConE
            ' Forwards the request to the ClientBase channel and waits for the reply.
            Return MyBase.Channel.updateAeCConE(request)
        End Function
        
        ''' <summary>
        ''' Payload-only overload that hides the request and response envelopes.
        ''' </summary>
        Public Function updateAeCConE(ByVal updateAeCConE1 As FServicesPROD.updateAeCConE) As FServicesPROD.success
            Dim inValue As updateAeCConERequest = New updateAeCConERequest()
            inValue.updateAeCConE = updateAeCConE1
            ' The interface cast routes the call through the explicit implementation.
            Dim retVal As updateAePPhsPredResponse = CType(Me,updateAeCConEPortType).updateAeCConE(inValue)
            ' Returns only success, and throws NullReferenceException if the response is Nothing.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous explicit member that passes the channel's task through as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCConEPortType_updateAeCConEAsync(ByVal request As updateAeCConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeCConEPortType.updateAeCConEAsync
            Return MyBase.Channel.updateAeCConEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task, so the caller reads success after the await.
        ''' </summary>
        Public Function updateAeCConEAsync(ByVal updateAeCConE As updateAeCConE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As updateAeCConERequest = New updateAeCConERequest()
            inValue.updateAeCConE = updateAeCConE
            ' The interface cast picks the explicit asynchronous member over this overload of the
            ' same name.
            Return CType(Me,updateAeCConEPortType).updateAeCConEAsync(inValue)
        End Function
    End Class
    
End Namespace
