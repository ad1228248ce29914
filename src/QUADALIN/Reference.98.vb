' Holds typed SOAP client types for several operations of one remote web service, built on WCF
' ClientBase and XmlSerializer. The types for one operation form a chain: a payload class with the
' data, a message-contract request class that puts that payload straight into the SOAP body, and a
' port-type client that sends the request and gives back the reply. A caller fills a payload,
' passes it to the client's plain method, and gets back the success value taken from the shared
' updateAePPhsPredResponse reply type. Each payload constructor presets facade, but the facade
' attribute is written only after facadeSpecified is set True.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' Client for the insertAeCPrjConE operation. Every operation here takes the same path: the
    ''' public wrapper builds a request object and calls itself through the interface cast, which
    ''' reaches the explicit interface implementation, which forwards to the channel that ClientBase
    ''' creates. The reply comes back as updateAePPhsPredResponse, the reply type used by every
    ''' operation in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeCPrjConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeCPrjConEPortType)
        Implements OnlineForms.QUADALIN.insertAeCPrjConEPortType
        
        ''' <summary>
        ''' Uses the endpoint that application configuration declares for this contract, so that
        ''' configuration must contain exactly one matching client endpoint or construction fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named client endpoint from configuration, which helps when several endpoints
        ''' share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configuration but sends to remoteAddress
        ''' instead of the configured address; the string must be a valid absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, which can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, with no configuration file needed, which suits
        ''' hosts where the binding is chosen at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation, hidden from IntelliSense so callers
        ''' use the plain wrapper below; it takes and returns the full message contracts.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeCPrjConEPortType_insertAeCPrjConE(ByVal request As OnlineForms.QUADALIN.insertAeCPrjConERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeCPrjConEPortType.insertAeCPrjConE
            ' Channel is created on first use and opens the client implicitly; a faulted channel
            ' makes this and every later call on the same client throw, so a new client is needed
            ' after a fault.
            Return MyBase.Channel.insertAeCPrjConE(request)
        End Function
        
        ''' <summary>
        ''' Convenience form that hides the message contracts: the payload goes in and only the
        ''' success part of the reply comes out.
        ''' </summary>
        Public Function insertAeCPrjConE(ByVal insertAeCPrjConE1 As OnlineForms.QUADALIN.insertAeCPrjConE) As OnlineForms.QUADALIN.success
            ' Wraps the payload in the unwrapped message contract so it becomes the direct child
            ' of the SOAP body.
            Dim inValue As OnlineForms.QUADALIN.insertAeCPrjConERequest = New OnlineForms.QUADALIN.insertAeCPrjConERequest()
            inValue.insertAeCPrjConE = insertAeCPrjConE1
            ' Casting to the interface is the only way to reach the explicit implementation, whose
            ' member name differs from the contract name; the call blocks until the reply arrives
            ' or a fault or timeout throws.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeCPrjConEPortType).insertAeCPrjConE(inValue)
            ' Returns just the success member and drops the rest of the reply; if the reply body
            ' had no success element this returns Nothing.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeCPrjConEPortType_insertAeCPrjConEAsync(ByVal request As OnlineForms.QUADALIN.insertAeCPrjConERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeCPrjConEPortType.insertAeCPrjConEAsync
            ' Starts the call without blocking; faults and timeouts surface when the returned Task
            ' is awaited, not here.
            Return MyBase.Channel.insertAeCPrjConEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole reply Task, so callers must read
        ''' success themselves after awaiting.
        ''' </summary>
        Public Function insertAeCPrjConEAsync(ByVal insertAeCPrjConE As OnlineForms.QUADALIN.insertAeCPrjConE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeCPrjConERequest = New OnlineForms.QUADALIN.insertAeCPrjConERequest()
            inValue.insertAeCPrjConE = insertAeCPrjConE
            ' Goes through the interface for the same reason as the synchronous wrapper, reaching
            ' the explicit Async implementation.
            Return CType(Me,OnlineForms.QUADALIN.insertAeCPrjConEPortType).insertAeCPrjConEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class updateAeAAssetE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload body for the asset update; serialized as the first child element because of
        ''' Order 0.
        ''' </summary>
        Private aeAAssetEField As AeAAssetEType
        
        ''' <summary>
        ''' Backing value for the facade XML attribute; its meaningful value is set in the
        ''' constructor rather than by a field initializer.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Companion flag under the XmlSerializer Specified pattern; while False the facade
        ''' attribute is left out of the XML whatever facadeField holds.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets the facade, but with facadeSpecified still False the attribute is not sent.
            ' For example, a new instance serializes with no facade attribute until the caller
            ' sets facadeSpecified = True, after which it carries the ASSETMGT value.
            Me.facadeField = FacadeType.ASSETMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeAAssetE() As AeAAssetEType
            Get
                Return Me.aeAAssetEField
            End Get
            Set
                Me.aeAAssetEField = value
                ' Raises change notification on every assignment, even when the new value equals
                ' the old one.
                Me.RaisePropertyChanged("aeAAssetE")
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
                ' Setting facade does not also set facadeSpecified; both must be set for the value
                ' to reach the wire.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Marked XmlIgnore so the flag itself never appears in the XML; the serializer
                ' only reads it to decide whether facade is emitted.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets bound UI or observers react to edits; handlers run synchronously on the thread that
        ''' sets the property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work with no
            ' subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeAAssetERequest
        
        ''' <summary>
        ''' Because the contract is unwrapped, this element goes directly into the SOAP body in the
        ''' given namespace with no operation wrapper element, so its name and namespace must match
        ''' the service schema exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeAAssetE As OnlineForms.QUADALIN.updateAeAAssetE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Shortcut that fills the body member at construction; the plain wrappers in the clients
        ''' use the parameterless form and then assign the field.
        ''' </summary>
        Public Sub New(ByVal updateAeAAssetE As OnlineForms.QUADALIN.updateAeAAssetE)
            MyBase.New
            Me.updateAeAAssetE = updateAeAAssetE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for the asset update operation; works like the other port-type clients here,
    ''' differing only in the contract and payload types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeAAssetEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeAAssetEPortType)
        Implements OnlineForms.QUADALIN.updateAeAAssetEPortType
        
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeAAssetEPortType_updateAeAAssetE(ByVal request As OnlineForms.QUADALIN.updateAeAAssetERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeAAssetEPortType.updateAeAAssetE
            ' Forwards the full request through the ClientBase channel; a transport or SOAP fault
            ' surfaces here as an exception.
            Return MyBase.Channel.updateAeAAssetE(request)
        End Function
        
        Public Function updateAeAAssetE(ByVal updateAeAAssetE1 As OnlineForms.QUADALIN.updateAeAAssetE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeAAssetERequest = New OnlineForms.QUADALIN.updateAeAAssetERequest()
            inValue.updateAeAAssetE = updateAeAAssetE1
            ' The interface cast routes to the explicit implementation above, which keeps the
            ' channel call in one place for both entry points.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeAAssetEPortType).updateAeAAssetE(inValue)
            ' Only success is handed back; a caller needing other reply data must use the explicit
            ' interface member instead.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeAAssetEPortType_updateAeAAssetEAsync(ByVal request As OnlineForms.QUADALIN.updateAeAAssetERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeAAssetEPortType.updateAeAAssetEAsync
            Return MyBase.Channel.updateAeAAssetEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the full reply, not of success, so its result differs from the
        ''' synchronous wrapper.
        ''' </summary>
        Public Function updateAeAAssetEAsync(ByVal updateAeAAssetE As OnlineForms.QUADALIN.updateAeAAssetE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeAAssetERequest = New OnlineForms.QUADALIN.updateAeAAssetERequest()
            inValue.updateAeAAssetE = updateAeAAssetE
            Return CType(Me,OnlineForms.QUADALIN.updateAeAAssetEPortType).updateAeAAssetEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class updateAePReqENotes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Notes payload, serialized as the first child element through Order 0.
        ''' </summary>
        Private aePReqENotesField As AePReqENotesType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' While False, the facade attribute is omitted from the request even though the
        ''' constructor gave facadeField a value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets facade to NOTES; the value reaches the wire only after facadeSpecified is
            ' set True.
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
        
        ''' <summary>
        ''' Same notification contract as the other payload classes; subscribers see every set,
        ''' including repeats of the same value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes the property name as a literal, so renaming a property needs the matching
            ' string changed too, or listeners will watch the wrong name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAePReqENotesRequest
        
        ''' <summary>
        ''' Unwrapped body member: the notes payload element sits directly in the SOAP body under
        ''' the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePReqENotes As OnlineForms.QUADALIN.updateAePReqENotes
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Optional shortcut constructor that stores the given payload in the body member.
        ''' </summary>
        Public Sub New(ByVal updateAePReqENotes As OnlineForms.QUADALIN.updateAePReqENotes)
            MyBase.New
            Me.updateAePReqENotes = updateAePReqENotes
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for the notes update operation, following the same wrapper, interface and channel
    ''' chain as the other clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePReqENotesPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAePReqENotesPortType)
        Implements OnlineForms.QUADALIN.updateAePReqENotesPortType
        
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAePReqENotesPortType_updateAePReqENotes(ByVal request As OnlineForms.QUADALIN.updateAePReqENotesRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAePReqENotesPortType.updateAePReqENotes
            ' Sends the request and blocks until the reply or a fault; a fault leaves this client
            ' unusable for later calls.
            Return MyBase.Channel.updateAePReqENotes(request)
        End Function
        
        Public Function updateAePReqENotes(ByVal updateAePReqENotes1 As OnlineForms.QUADALIN.updateAePReqENotes) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAePReqENotesRequest = New OnlineForms.QUADALIN.updateAePReqENotesRequest()
            inValue.updateAePReqENotes = updateAePReqENotes1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAePReqENotesPortType).updateAePReqENotes(inValue)
            ' Reduces the reply to its success member.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAePReqENotesPortType_updateAePReqENotesAsync(ByVal request As OnlineForms.QUADALIN.updateAePReqENotesRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAePReqENotesPortType.updateAePReqENotesAsync
            Return MyBase.Channel.updateAePReqENotesAsync(request)
        End Function
        
        Public Function updateAePReqENotesAsync(ByVal updateAePReqENotes As OnlineForms.QUADALIN.updateAePReqENotes) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAePReqENotesRequest = New OnlineForms.QUADALIN.updateAePReqENotesRequest()
            inValue.updateAePReqENotes = updateAePReqENotes
            ' Reaches the explicit Async implementation through the interface; the returned Task
            ' carries the whole reply.
            Return CType(Me,OnlineForms.QUADALIN.updateAePReqENotesPortType).updateAePReqENotesAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class insertUMMeterReading
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Meter reading payload, written as the first child element because of Order 0.
        ''' </summary>
        Private aeRMtrHField As AeRMtrHType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Specified flag for facade; defaults to False, so by default no facade attribute is sent.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets facade to PM; with facadeSpecified left False the request goes out with no
            ' facade attribute.
            Me.facadeField = FacadeType.PM
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeRMtrH() As AeRMtrHType
            Get
                Return Me.aeRMtrHField
            End Get
            Set
                Me.aeRMtrHField = value
                Me.RaisePropertyChanged("aeRMtrH")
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
        
        ''' <summary>
        ''' Raised by every property setter through RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise notifications for members they add.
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
    Public Class insertUMMeterReadingRequest
        
        ''' <summary>
        ''' Unwrapped body member for the meter reading; this element becomes the direct child of
        ''' the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertUMMeterReading As OnlineForms.QUADALIN.insertUMMeterReading
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload; passing Nothing yields a request whose body element is missing
        ''' or empty.
        ''' </summary>
        Public Sub New(ByVal insertUMMeterReading As OnlineForms.QUADALIN.insertUMMeterReading)
            MyBase.New
            Me.insertUMMeterReading = insertUMMeterReading
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for the meter reading insert operation, with the same constructor choices and call
    ''' chain as the other clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertUMMeterReadingPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertUMMeterReadingPortType)
        Implements OnlineForms.QUADALIN.insertUMMeterReadingPortType
        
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertUMMeterReadingPortType_insertUMMeterReading(ByVal request As OnlineForms.QUADALIN.insertUMMeterReadingRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertUMMeterReadingPortType.insertUMMeterReading
            ' Channel call for the full message; opening, sending and waiting all happen inside
            ' this call.
            Return MyBase.Channel.insertUMMeterReading(request)
        End Function
        
        ''' <summary>
        ''' Plain wrapper: payload in, success out, with the message contracts handled inside.
        ''' </summary>
        Public Function insertUMMeterReading(ByVal insertUMMeterReading1 As OnlineForms.QUADALIN.insertUMMeterReading) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertUMMeterReadingRequest = New OnlineForms.QUADALIN.insertUMMeterReadingRequest()
            inValue.insertUMMeterReading = insertUMMeterReading1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertUMMeterReadingPortType).insertUMMeterReading(inValue)
            ' Any other reply content is dropped here; only success reaches the caller.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertUMMeterReadingPortType_insertUMMeterReadingAsync(ByVal request As OnlineForms.QUADALIN.insertUMMeterReadingRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertUMMeterReadingPortType.insertUMMeterReadingAsync
            Return MyBase.Channel.insertUMMeterReadingAsync(request)
        End Function
        
        ''' <summary>
        ''' Non-blocking form; the caller awaits the Task and reads success from the full reply.
        ''' </summary>
        Public Function insertUMMeterReadingAsync(ByVal insertUMMeterReading As OnlineForms.QUADALIN.insertUMMeterReading) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertUMMeterReadingRequest = New OnlineForms.QUADALIN.insertUMMeterReadingRequest()
            inValue.insertUMMeterReading = insertUMMeterReading
            Return CType(Me,OnlineForms.QUADALIN.insertUMMeterReadingPortType).insertUMMeterReadingAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class updateAeCApiPrjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Purchasing-side project payload, emitted as the first child element through Order 0.
        ''' </summary>
        Private aeCApiPrjEField As AeCApiPrjEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Controls whether facade is serialized; False by default, which suppresses the attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets facade to PURCHASING, which is sent only once facadeSpecified is True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiPrjE() As AeCApiPrjEType
            Get
                Return Me.aeCApiPrjEField
            End Get
            Set
                Me.aeCApiPrjEField = value
                Me.RaisePropertyChanged("aeCApiPrjE")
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
                ' As in the other payloads, assigning facade alone does not flip facadeSpecified,
                ' so set both when the attribute must be sent.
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
            ' The event args carry only the property name, not the old or new value; listeners
            ' read the current value back from the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCApiPrjERequest
        
        ''' <summary>
        ''' Unwrapped body member for this payload, placed straight into the SOAP body in the
        ''' service namespace; the element name comes from the field name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCApiPrjE As OnlineForms.QUADALIN.updateAeCApiPrjE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the payload at construction; it is the same object that is serialized, so changes
        ''' made to the payload before sending still take effect.
        ''' </summary>
        Public Sub New(ByVal updateAeCApiPrjE As OnlineForms.QUADALIN.updateAeCApiPrjE)
            MyBase.New
            Me.updateAeCApiPrjE = updateAeCApiPrjE
        End Sub
    End Class
    
End Namespace
