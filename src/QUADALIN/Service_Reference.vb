' Defines the XML message payloads and WCF channel clients for a SOAP service with four
' operations: inserting an AeIExtE record, updating an AePReqE record, inserting an AeIRecE
' record, and looking up an AeHEmpE record by key. Each payload class holds one typed body element
' plus a facade attribute whose value is preset in its constructor, and a hidden facadeSpecified
' flag decides whether that attribute is written at all. A caller fills a payload and passes it to
' a client's convenience method. That method wraps the payload in the matching unwrapped request
' message, sends it through the ClientBase channel via the port-type interface, and in the
' synchronous form returns only the success part of the reply. Every payload setter raises
' PropertyChanged, so listeners are notified on each assignment.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.Threading.Tasks


Namespace QUADALIN
    
    ''' <summary>
    ''' Body of the insertAeIExtE request: one AeIExtEType element plus a facade XML attribute.
    ''' AnonymousType:=true gives it no named schema type of its own, so it is serialized only as
    ''' the content of its message element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeIExtE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record to insert, serialized as the only child element. It stays Nothing until a caller
        ''' sets it, and while it is Nothing XmlSerializer writes no element for it.
        ''' </summary>
        Private aeIExtEField As AeIExtEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows XmlSerializer's Specified convention: while this stays False, the facade
        ''' attribute is left out of the XML, even though facadeField already holds FINANCE from the
        ''' constructor.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to FINANCE. For example, New insertAeIExtE() followed by facadeSpecified
        ''' = True serializes facade as FINANCE, but without that second step no facade attribute is
        ''' sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        ''' <summary>
        ''' Order:=0 fixes the element's position in the XML sequence. Once one member uses Order,
        ''' XmlSerializer requires Order on every element member, so any element added later needs
        ''' its own higher Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIExtE() As AeIExtEType
            Get
                Return Me.aeIExtEField
            End Get
            Set
                Me.aeIExtEField = value
                ' Raised on every assignment, including when the same reference is assigned again,
                ' so listeners can receive notifications that reflect no actual change.
                Me.RaisePropertyChanged("aeIExtE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the payload element rather than as a child element, and only
        ''' when facadeSpecified is True.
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
        ''' XmlIgnore keeps the flag itself out of the XML. Its name pairs it with facade, so
        ''' XmlSerializer reads it to decide whether to emit facade, and on deserialization sets it
        ''' to True when the attribute was present.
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
        ''' Single path for the change notifications of all setters in this class. RaiseEvent does
        ''' nothing when no handler is attached, so a new object with no listeners needs no null
        ''' check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the insert operation. IsWrapped:=false adds no operation wrapper
    ''' element, so the insertAeIExtE payload itself becomes the element inside the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeIExtERequest
        
        ''' <summary>
        ''' The sole body part. Order:=0 places it first, and it uses the same XML namespace as the
        ''' payload's XmlType.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeIExtE As OnlineForms.QUADALIN.insertAeIExtE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Equivalent to the parameterless constructor followed by assigning the body field.
        ''' </summary>
        Public Sub New(ByVal insertAeIExtE As OnlineForms.QUADALIN.insertAeIExtE)
            MyBase.New
            Me.insertAeIExtE = insertAeIExtE
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the insertAeIExtE port type. ClientBase opens the channel behind
    ''' MyBase.Channel on first use, and the instance owns that channel, so callers should Close it,
    ''' or Abort it after a fault, when finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeIExtEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeIExtEPortType)
        Implements OnlineForms.QUADALIN.insertAeIExtEPortType
        
        ''' <summary>
        ''' Uses the endpoint configured for this contract in the application configuration.
        ''' Construction throws if no matching endpoint exists or if several match.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint by its name, which matters when the configuration holds
        ''' several endpoints for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviors from the named configuration but overrides the address
        ''' with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, without reading configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation under a separate name and hidden from IntelliSense. It
        ''' forwards the raw request message to the channel unchanged and returns the whole reply
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeIExtEPortType_insertAeIExtE(ByVal request As OnlineForms.QUADALIN.insertAeIExtERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeIExtEPortType.insertAeIExtE
            Return MyBase.Channel.insertAeIExtE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the bare payload in a new request message, sends it, and returns only the success
        ''' member of the reply. The CType to the interface is needed because the interface method
        ''' is exposed on this class under another name, so only an interface-typed call reaches the
        ''' implementation above.
        ''' </summary>
        Public Function insertAeIExtE(ByVal insertAeIExtE1 As OnlineForms.QUADALIN.insertAeIExtE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeIExtERequest = New OnlineForms.QUADALIN.insertAeIExtERequest()
            inValue.insertAeIExtE = insertAeIExtE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeIExtEPortType).insertAeIExtE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the forwarder above, again passing the request message
        ''' straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeIExtEPortType_insertAeIExtEAsync(ByVal request As OnlineForms.QUADALIN.insertAeIExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeIExtEPortType.insertAeIExtEAsync
            Return MyBase.Channel.insertAeIExtEAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request message as the synchronous method, but it returns the task of
        ''' the whole reply instead of unwrapping success. Callers therefore read success from the
        ''' awaited result themselves.
        ''' </summary>
        Public Function insertAeIExtEAsync(ByVal insertAeIExtE As OnlineForms.QUADALIN.insertAeIExtE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeIExtERequest = New OnlineForms.QUADALIN.insertAeIExtERequest()
            inValue.insertAeIExtE = insertAeIExtE
            Return CType(Me,OnlineForms.QUADALIN.insertAeIExtEPortType).insertAeIExtEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Same shape as insertAeIExtE, but it carries an AePReqEType record for the update operation,
    ''' and facade is preset to WORKMGT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAePReqE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record sent for update, serialized as the only child element and omitted while Nothing.
        ''' </summary>
        Private aePReqEField As AePReqEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Stays False until set, so by default the WORKMGT facade never reaches the XML.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to WORKMGT. The value is sent only after facadeSpecified is set to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqE() As AePReqEType
            Get
                Return Me.aePReqEField
            End Get
            Set
                Me.aePReqEField = value
                Me.RaisePropertyChanged("aePReqE")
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
        ''' Excluded from the XML, but XmlSerializer consults it to decide whether to write facade
        ''' and sets it when reading a message that contains the attribute.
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
        ''' Shared notification helper for every setter of this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract: the updateAePReqE payload is placed directly in the SOAP body
    ''' with no operation wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAePReqERequest
        
        ''' <summary>
        ''' Only body part, first in order and in the same XML namespace as the payload type.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePReqE As OnlineForms.QUADALIN.updateAePReqE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAePReqE As OnlineForms.QUADALIN.updateAePReqE)
            MyBase.New
            Me.updateAePReqE = updateAePReqE
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the update port type, built like the insert client: each call runs through
    ''' MyBase.Channel, and the reply is also typed updateAePPhsPredResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePReqEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAePReqEPortType)
        Implements OnlineForms.QUADALIN.updateAePReqEPortType
        
        ''' <summary>
        ''' Relies on exactly one configured endpoint for this contract.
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
        ''' Code-only endpoint setup, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden explicit implementation that passes the request message straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAePReqEPortType_updateAePReqE(ByVal request As OnlineForms.QUADALIN.updateAePReqERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAePReqEPortType.updateAePReqE
            Return MyBase.Channel.updateAePReqE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, calls through the interface cast so the implementation above runs,
        ''' and returns only the success member of the reply.
        ''' </summary>
        Public Function updateAePReqE(ByVal updateAePReqE1 As OnlineForms.QUADALIN.updateAePReqE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAePReqERequest = New OnlineForms.QUADALIN.updateAePReqERequest()
            inValue.updateAePReqE = updateAePReqE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAePReqEPortType).updateAePReqE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAePReqEPortType_updateAePReqEAsync(ByVal request As OnlineForms.QUADALIN.updateAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAePReqEPortType.updateAePReqEAsync
            Return MyBase.Channel.updateAePReqEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the whole reply, not just success, unlike the synchronous method.
        ''' </summary>
        Public Function updateAePReqEAsync(ByVal updateAePReqE As OnlineForms.QUADALIN.updateAePReqE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAePReqERequest = New OnlineForms.QUADALIN.updateAePReqERequest()
            inValue.updateAePReqE = updateAePReqE
            Return CType(Me,OnlineForms.QUADALIN.updateAePReqEPortType).updateAePReqEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for inserting an AeIRecEType record, with the same facade and facadeSpecified
    ''' handling as the other payloads and facade preset to PURCHASING.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeIRecE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record to insert. While it is Nothing, no element is written for it.
        ''' </summary>
        Private aeIRecEField As AeIRecEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' The PURCHASING default is omitted from the XML until this is set to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to PURCHASING.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIRecE() As AeIRecEType
            Get
                Return Me.aeIRecEField
            End Get
            Set
                Me.aeIRecEField = value
                Me.RaisePropertyChanged("aeIRecE")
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
        ''' Ignored by the serializer as data, but used by it as the switch for emitting facade.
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
        ''' Raises PropertyChanged with the given property name. Each setter passes its own
        ''' property's name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract, so the insertAeIRecE payload is the body element itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeIRecERequest
        
        ''' <summary>
        ''' Only body part, in the payload's XML namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeIRecE As OnlineForms.QUADALIN.insertAeIRecE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeIRecE As OnlineForms.QUADALIN.insertAeIRecE)
            MyBase.New
            Me.insertAeIRecE = insertAeIRecE
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the insertAeIRecE port type. Its reply type is again updateAePPhsPredResponse,
    ''' and the synchronous method unwraps its success member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeIRecEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeIRecEPortType)
        Implements OnlineForms.QUADALIN.insertAeIRecEPortType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Named configuration supplies the binding, while the string argument replaces the
        ''' address.
        ''' </summary>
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
        ''' Hidden explicit implementation that forwards the request message to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeIRecEPortType_insertAeIRecE(ByVal request As OnlineForms.QUADALIN.insertAeIRecERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeIRecEPortType.insertAeIRecE
            Return MyBase.Channel.insertAeIRecE(request)
        End Function
        
        ''' <summary>
        ''' Builds the request message, calls through the interface so the forwarder runs, and hands
        ''' back only success.
        ''' </summary>
        Public Function insertAeIRecE(ByVal insertAeIRecE1 As OnlineForms.QUADALIN.insertAeIRecE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeIRecERequest = New OnlineForms.QUADALIN.insertAeIRecERequest()
            inValue.insertAeIRecE = insertAeIRecE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeIRecEPortType).insertAeIRecE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeIRecEPortType_insertAeIRecEAsync(ByVal request As OnlineForms.QUADALIN.insertAeIRecERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeIRecEPortType.insertAeIRecEAsync
            Return MyBase.Channel.insertAeIRecEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full reply task, so callers extract success after awaiting it.
        ''' </summary>
        Public Function insertAeIRecEAsync(ByVal insertAeIRecE As OnlineForms.QUADALIN.insertAeIRecE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeIRecERequest = New OnlineForms.QUADALIN.insertAeIRecERequest()
            inValue.insertAeIRecE = insertAeIRecE
            Return CType(Me,OnlineForms.QUADALIN.insertAeIRecEPortType).insertAeIRecEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Lookup payload: it carries an AeHEmpEKeyType key instead of a full record, and facade is
    ''' preset to HR.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeHEmpEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key to look up, serialized as the only child element and omitted while Nothing.
        ''' </summary>
        Private aeHEmpEKeyField As AeHEmpEKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Until this is True, the HR default is not written as an attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to HR.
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
        ''' Serializer switch for facade, excluded from the XML itself.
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Key type for the lookup. Unlike the anonymous payload types, it is a named XML type in the
    ''' service namespace, and it serializes shopPerson as an attribute of the key element.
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
        ''' While this is Nothing, XmlSerializer omits the shopPerson attribute entirely instead of
        ''' writing an empty value.
        ''' </summary>
        Private shopPersonField As String
        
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
        
        ''' <summary>
        ''' Lets listeners observe changes to shopPerson.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract for the lookup, with the findAeHEmpEByKey payload as the body
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeHEmpEByKeyRequest
        
        ''' <summary>
        ''' Only body part, in the payload's XML namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeHEmpEByKey As OnlineForms.QUADALIN.findAeHEmpEByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeHEmpEByKey As OnlineForms.QUADALIN.findAeHEmpEByKey)
            MyBase.New
            Me.findAeHEmpEByKey = findAeHEmpEByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped reply for the lookup: the returned AeHEmpEType record is read directly as the body
    ''' element, without a response wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeHEmpEByKeyResponse
        
        ''' <summary>
        ''' The looked-up record, taken from the first body element in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeHEmpE As OnlineForms.QUADALIN.AeHEmpEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Equivalent to the parameterless constructor followed by assigning the record.
        ''' </summary>
        Public Sub New(ByVal aeHEmpE As OnlineForms.QUADALIN.AeHEmpEType)
            MyBase.New
            Me.aeHEmpE = aeHEmpE
        End Sub
    End Class
    
End Namespace
