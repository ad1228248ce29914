' Holds the request payloads and SOAP client proxies for the updateAeSBldCUdf, isPhaseOpen and
' templateAeIExtE operations, plus a findAeSOciEByKey payload. Each payload class carries its body
' data and a facade XML attribute whose default is preset in its constructor, and it raises
' PropertyChanged from every setter. A port-type client takes a payload and wraps it in an
' unwrapped message-contract request. It then sends that request through the WCF channel that
' ClientBase supplies. The synchronous calls hand back a single member of the response, while the
' Async calls return a task for the whole response object.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class updateAeSBldCUdf
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Body element written as the first (Order 0) child of the updateAeSBldCUdf element. The
        ''' constructor leaves it Nothing, and while it is Nothing XmlSerializer writes no element
        ''' for it.
        ''' </summary>
        Private aeSBldCUdfField As AeSBldCUdfType
        
        ''' <summary>
        ''' Backing value for the facade XML attribute. The constructor presets it to
        ''' FacadeType.UDF, so a caller who only opts in through facadeSpecified gets that value.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows the XmlSerializer Specified pattern: while this is False, the facade attribute
        ''' is left out of the XML even though facadeField holds a value. A Boolean field starts as
        ''' False, so a freshly built object sends no facade attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets the facade so that no further setup is needed once the attribute is switched on.
        ''' For example, New updateAeSBldCUdf() with facadeSpecified set True serializes
        ''' facade="UDF". With facadeSpecified left False, the attribute is absent even though
        ''' facade still reads UDF.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.UDF
        End Sub
        
        ''' <summary>
        ''' The setter stores the value and then raises PropertyChanged without comparing it to the
        ''' old value, so assigning the same object again still notifies listeners.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSBldCUdf() As AeSBldCUdfType
            Get
                Return Me.aeSBldCUdfField
            End Get
            Set
                Me.aeSBldCUdfField = value
                Me.RaisePropertyChanged("aeSBldCUdf")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML attribute on the payload element rather than as a child element,
        ''' and written only while facadeSpecified is True.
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
        ''' XmlIgnore keeps this flag itself out of the XML. XmlSerializer finds it by its name to
        ''' decide whether facade is written, and sets it True when it reads a facade attribute back
        ''' in.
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
        ''' VB backs this event with an implicit PropertyChangedEvent field, and
        ''' RaisePropertyChanged reads that field directly to reach the subscribed handlers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the handler delegate into a local before testing it, so a handler removed on
        ''' another thread between the test and the call cannot cause a null reference. When nobody
        ''' has subscribed, the method does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class updateAeSBldCUdfRequest
        
        ''' <summary>
        ''' Because the contract has IsWrapped set to false, this member is written directly as the
        ''' SOAP body element, with no extra request wrapper element around it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSBldCUdf As OnlineForms.FServicesPROD.updateAeSBldCUdf
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference it receives without validating it, so a Nothing argument leaves the
        ''' body member as Nothing.
        ''' </summary>
        Public Sub New(ByVal updateAeSBldCUdf As OnlineForms.FServicesPROD.updateAeSBldCUdf)
            MyBase.New
            Me.updateAeSBldCUdf = updateAeSBldCUdf
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class updateAeSBldCUdfPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeSBldCUdfPortType)
        Implements OnlineForms.FServicesPROD.updateAeSBldCUdfPortType
        
        ''' <summary>
        ''' Each constructor hands its arguments straight to ClientBase, which resolves the binding
        ''' and address. The parameterless form depends on the application configuration defining an
        ''' endpoint for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects an endpoint from configuration by its name and uses both its binding and its
        ''' address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' remoteAddress replaces the address of the named endpoint configuration, while that
        ''' endpoint's binding is kept.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code objects, so no endpoint configuration is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation that passes the request to the channel unchanged. It
        ''' returns the whole updateAePPhsPredResponse, which the public wrapper below then reduces
        ''' to one member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSBldCUdfPortType_updateAeSBldCUdf(ByVal request As OnlineForms.FServicesPROD.updateAeSBldCUdfRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeSBldCUdfPortType.updateAeSBldCUdf
            Return MyBase.Channel.updateAeSBldCUdf(request)
        End Function
        
        ''' <summary>
        ''' Convenience call that builds a new request, places the payload in it, and invokes the
        ''' interface method through a cast of Me. It returns only the success member of the reply.
        ''' The call blocks until the reply arrives, and any fault or communication exception from
        ''' the channel propagates to the caller because nothing here catches it.
        ''' </summary>
        Public Function updateAeSBldCUdf(ByVal updateAeSBldCUdf1 As OnlineForms.FServicesPROD.updateAeSBldCUdf) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeSBldCUdfRequest = New OnlineForms.FServicesPROD.updateAeSBldCUdfRequest()
            inValue.updateAeSBldCUdf = updateAeSBldCUdf1
            ' The cast is required because the interface method is implemented under a different
            ' public name, so it can only be reached through the interface type.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeSBldCUdfPortType).updateAeSBldCUdf(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async counterpart of the forwarding method, whose task completes with the full response
        ''' object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSBldCUdfPortType_updateAeSBldCUdfAsync(ByVal request As OnlineForms.FServicesPROD.updateAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeSBldCUdfPortType.updateAeSBldCUdfAsync
            Return MyBase.Channel.updateAeSBldCUdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the task for the whole response, so the
        ''' caller must read success from the result once the task completes.
        ''' </summary>
        Public Function updateAeSBldCUdfAsync(ByVal updateAeSBldCUdf As OnlineForms.FServicesPROD.updateAeSBldCUdf) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeSBldCUdfRequest = New OnlineForms.FServicesPROD.updateAeSBldCUdfRequest()
            inValue.updateAeSBldCUdf = updateAeSBldCUdf
            Return CType(Me,OnlineForms.FServicesPROD.updateAeSBldCUdfPortType).updateAeSBldCUdfAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class isPhaseOpen
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Sent as the first child element. PhaseBeanType carries proposal and sortCode as XML
        ''' attributes, and Nothing here omits the element entirely.
        ''' </summary>
        Private phaseBeanField As PhaseBeanType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to WS rather than UDF. As in the other payloads, that value is written
        ''' only once facadeSpecified is True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WS
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property phaseBean() As PhaseBeanType
            Get
                Return Me.phaseBeanField
            End Get
            Set
                Me.phaseBeanField = value
                Me.RaisePropertyChanged("phaseBean")
            End Set
        End Property
        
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
        ''' Defaults to False, so an isPhaseOpen request carries no facade attribute unless a caller
        ''' sets this flag.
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
        ''' Uses the same raise as the other payload classes: take a local copy of the delegate,
        ''' then invoke it only when at least one handler exists.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class PhaseBeanType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the payload classes, this XmlType is not anonymous and has no facade attribute
        ''' and no constructor defaults, so both of its strings start as Nothing.
        ''' </summary>
        Private proposalField As String
        
        Private sortCodeField As String
        
        ''' <summary>
        ''' Written as an attribute of the phaseBean element. XmlSerializer does not write an
        ''' attribute whose string value is Nothing, so an unset proposal simply does not appear.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property proposal() As String
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same rule as proposal: if sortCode is left as Nothing, no sortCode attribute
        ''' is written.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property sortCode() As String
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class isPhaseOpenRequest
        
        ''' <summary>
        ''' Body member for isPhaseOpen, written directly into the SOAP body because the contract is
        ''' unwrapped.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public isPhaseOpen As OnlineForms.FServicesPROD.isPhaseOpen
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal isPhaseOpen As OnlineForms.FServicesPROD.isPhaseOpen)
            MyBase.New
            Me.isPhaseOpen = isPhaseOpen
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class isPhaseOpenPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.isPhaseOpenPortType)
        Implements OnlineForms.FServicesPROD.isPhaseOpenPortType
        
        ''' <summary>
        ''' These constructors match those of the updateAeSBldCUdf client and pass straight through
        ''' to ClientBase for binding and address resolution.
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
        ''' Returns the same updateAePPhsPredResponse type as the updateAeSBldCUdf operation, so
        ''' both operations share one response shape.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_isPhaseOpenPortType_isPhaseOpen(ByVal request As OnlineForms.FServicesPROD.isPhaseOpenRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.isPhaseOpenPortType.isPhaseOpen
            Return MyBase.Channel.isPhaseOpen(request)
        End Function
        
        ''' <summary>
        ''' Wraps isPhaseOpen1 in a new request, calls through the interface, and returns just the
        ''' success member. Exceptions from the channel reach the caller unchanged.
        ''' </summary>
        Public Function isPhaseOpen(ByVal isPhaseOpen1 As OnlineForms.FServicesPROD.isPhaseOpen) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.isPhaseOpenRequest = New OnlineForms.FServicesPROD.isPhaseOpenRequest()
            inValue.isPhaseOpen = isPhaseOpen1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.isPhaseOpenPortType).isPhaseOpen(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Forwards to the channel's Async operation and gives back its task without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_isPhaseOpenPortType_isPhaseOpenAsync(ByVal request As OnlineForms.FServicesPROD.isPhaseOpenRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.isPhaseOpenPortType.isPhaseOpenAsync
            Return MyBase.Channel.isPhaseOpenAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the raw response task, so success has to be read from its result after the task
        ''' finishes.
        ''' </summary>
        Public Function isPhaseOpenAsync(ByVal isPhaseOpen As OnlineForms.FServicesPROD.isPhaseOpen) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.isPhaseOpenRequest = New OnlineForms.FServicesPROD.isPhaseOpenRequest()
            inValue.isPhaseOpen = isPhaseOpen
            Return CType(Me,OnlineForms.FServicesPROD.isPhaseOpenPortType).isPhaseOpenAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class templateAeIExtE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' templateAeIExtE has no body element, only the facade attribute. With facadeSpecified
        ''' False, it therefore serializes as an empty element.
        ''' </summary>
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to FINANCE. Together with UDF, WS and SPACE in the other payloads, each
        ''' of the four payload classes here starts with a different facade.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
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
        ''' Must be set True for the FINANCE default to reach the service. Otherwise the request
        ''' element carries neither attributes nor children.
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class templateAeIExtERequest
        
        ''' <summary>
        ''' Request member for templateAeIExtE, written directly into the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeIExtE As OnlineForms.FServicesPROD.templateAeIExtE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeIExtE As OnlineForms.FServicesPROD.templateAeIExtE)
            MyBase.New
            Me.templateAeIExtE = templateAeIExtE
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class templateAeIExtEResponse
        
        ''' <summary>
        ''' Response member read from the SOAP body. The synchronous client returns this field
        ''' alone, and the Async path leaves it to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeIExtE As OnlineForms.FServicesPROD.AeIExtEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeIExtE As OnlineForms.FServicesPROD.AeIExtEType)
            MyBase.New
            Me.aeIExtE = aeIExtE
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class templateAeIExtEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeIExtEPortType)
        Implements OnlineForms.FServicesPROD.templateAeIExtEPortType
        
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
        ''' Forwards to the channel and returns the templateAeIExtEResponse object unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeIExtEPortType_templateAeIExtE(ByVal request As OnlineForms.FServicesPROD.templateAeIExtERequest) As OnlineForms.FServicesPROD.templateAeIExtEResponse Implements OnlineForms.FServicesPROD.templateAeIExtEPortType.templateAeIExtE
            Return MyBase.Channel.templateAeIExtE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload in a new request, calls through the interface, and returns only
        ''' aeIExtE, discarding the response wrapper.
        ''' </summary>
        Public Function templateAeIExtE(ByVal templateAeIExtE1 As OnlineForms.FServicesPROD.templateAeIExtE) As OnlineForms.FServicesPROD.AeIExtEType
            Dim inValue As OnlineForms.FServicesPROD.templateAeIExtERequest = New OnlineForms.FServicesPROD.templateAeIExtERequest()
            inValue.templateAeIExtE = templateAeIExtE1
            Dim retVal As OnlineForms.FServicesPROD.templateAeIExtEResponse = CType(Me,OnlineForms.FServicesPROD.templateAeIExtEPortType).templateAeIExtE(inValue)
            Return retVal.aeIExtE
        End Function
        
        ''' <summary>
        ''' Async counterpart of the forwarding method. Its task yields a templateAeIExtEResponse,
        ''' not the inner AeIExtEType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeIExtEPortType_templateAeIExtEAsync(ByVal request As OnlineForms.FServicesPROD.templateAeIExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeIExtEResponse) Implements OnlineForms.FServicesPROD.templateAeIExtEPortType.templateAeIExtEAsync
            Return MyBase.Channel.templateAeIExtEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task for the full templateAeIExtEResponse, so the caller reads aeIExtE from
        ''' it once the task completes.
        ''' </summary>
        Public Function templateAeIExtEAsync(ByVal templateAeIExtE As OnlineForms.FServicesPROD.templateAeIExtE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeIExtEResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeIExtERequest = New OnlineForms.FServicesPROD.templateAeIExtERequest()
            inValue.templateAeIExtE = templateAeIExtE
            Return CType(Me,OnlineForms.FServicesPROD.templateAeIExtEPortType).templateAeIExtEAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findAeSOciEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key object sent as the first child element of findAeSOciEByKey. While it is Nothing, no
        ''' key element is written.
        ''' </summary>
        Private aeSOciEKeyField As AeSOciEKeyType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to SPACE, which is sent only when facadeSpecified is True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.SPACE
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSOciEKey() As AeSOciEKeyType
            Get
                Return Me.aeSOciEKeyField
            End Get
            Set
                Me.aeSOciEKeyField = value
                Me.RaisePropertyChanged("aeSOciEKey")
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute value for the facade, serialized only under the Specified rule that
        ''' facadeSpecified controls.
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
        ''' Defaults to False, so findAeSOciEByKey payloads omit facade unless a caller opts in.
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
        ''' Raises PropertyChanged only when at least one handler is attached. It reads the delegate
        ''' once into a local, so removing a handler at the same moment cannot fail the call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
