' Provides WCF client proxies and SOAP message and XML data types for several remote operations
' that create a template, release a template, or look up a record by key. For each operation, a
' caller builds a body object and sets its key or facade fields, then passes it to the matching
' public method on a PortTypeClient. That method wraps the body in an unwrapped request message
' and sends it through the port-type interface to ClientBase's Channel. It then returns the single
' body member of the reply. The body and key classes follow XmlSerializer's layout rules and raise
' PropertyChanged from every setter, and each facade attribute is sent only when its Specified
' companion is True.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Inherits ClientBase for the templateAeCpExtE port type and also implements that interface
    ''' explicitly, so the public convenience methods can route through the interface. Each
    ''' constructor only chooses how ClientBase finds its endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeCpExtEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeCpExtEPortType)
        Implements OnlineForms.QUADALIN.templateAeCpExtEPortType
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application's configuration file, so that
        ''' configuration must define one the contract can use.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint element from configuration, with its binding and address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration endpoint but sends to the given address
        ''' string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because the caller supplies both the binding and the
        ''' address in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeCpExtEPortType_templateAeCpExtE(ByVal request As OnlineForms.QUADALIN.templateAeCpExtERequest) As OnlineForms.QUADALIN.templateAeCpExtEResponse Implements OnlineForms.QUADALIN.templateAeCpExtEPortType.templateAeCpExtE
            ' Reached only through a cast to the port-type interface, and passes the whole request
            ' message unchanged to the channel proxy that ClientBase builds for the contract.
            Return MyBase.Channel.templateAeCpExtE(request)
        End Function
        
        ''' <summary>
        ''' Sends the call synchronously and blocks until the reply arrives. A WCF fault or
        ''' communication failure surfaces here as an exception. The method returns only the
        ''' aeCpExtE body member, which is Nothing if the reply carried no such element.
        ''' </summary>
        Public Function templateAeCpExtE(ByVal templateAeCpExtE1 As OnlineForms.QUADALIN.templateAeCpExtE) As OnlineForms.QUADALIN.AeCpExtEType
            Dim inValue As OnlineForms.QUADALIN.templateAeCpExtERequest = New OnlineForms.QUADALIN.templateAeCpExtERequest()
            inValue.templateAeCpExtE = templateAeCpExtE1
            ' The cast is needed because the interface member is implemented under a different
            ' name. Without it, the call could not reach the channel forwarder.
            Dim retVal As OnlineForms.QUADALIN.templateAeCpExtEResponse = CType(Me,OnlineForms.QUADALIN.templateAeCpExtEPortType).templateAeCpExtE(inValue)
            Return retVal.aeCpExtE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeCpExtEPortType_templateAeCpExtEAsync(ByVal request As OnlineForms.QUADALIN.templateAeCpExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCpExtEResponse) Implements OnlineForms.QUADALIN.templateAeCpExtEPortType.templateAeCpExtEAsync
            Return MyBase.Channel.templateAeCpExtEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this returns the whole response message, so after
        ''' awaiting, the caller must read aeCpExtE itself.
        ''' </summary>
        Public Function templateAeCpExtEAsync(ByVal templateAeCpExtE As OnlineForms.QUADALIN.templateAeCpExtE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCpExtEResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAeCpExtERequest = New OnlineForms.QUADALIN.templateAeCpExtERequest()
            inValue.templateAeCpExtE = templateAeCpExtE
            Return CType(Me,OnlineForms.QUADALIN.templateAeCpExtEPortType).templateAeCpExtEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeIReleaseE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized as an XML attribute. The constructor presets it, but it only appears on the
        ''' wire when facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows XmlSerializer's Specified convention. While this is False, the facade attribute
        ''' is left out on write, and on read the serializer sets it True only when the attribute is
        ''' present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets INVENTORY, but because facadeFieldSpecified stays False, a new object sends
            ' no facade unless the caller also sets facadeSpecified to True.
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Stores the value before raising the event, so handlers read the new value. There
                ' is no equality check, so assigning the same value still raises PropertyChanged.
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
                ' Setting facade does not change this flag, so a caller that wants the attribute
                ' sent must set both properties.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the event's hidden backing delegate. Copying it to a local
            ' first means a handler removed between the test and the call cannot cause a
            ' NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeIReleaseERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeIReleaseE As OnlineForms.QUADALIN.templateAeIReleaseE
        
        ''' <summary>
        ''' With IsWrapped set to False, the templateAeIReleaseE element sits directly inside the
        ''' SOAP body with no wrapper element. The parameterless constructor leaves the member
        ''' Nothing, so it must be assigned before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference as given, without copying it, so later changes to the body object
        ''' before sending still show in the message.
        ''' </summary>
        Public Sub New(ByVal templateAeIReleaseE As OnlineForms.QUADALIN.templateAeIReleaseE)
            MyBase.New
            Me.templateAeIReleaseE = templateAeIReleaseE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeIReleaseEResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeIReleaseE As OnlineForms.QUADALIN.AeIReleaseEType
        
        ''' <summary>
        ''' Used when the reply is read back. The single aeIReleaseE body member stays Nothing if
        ''' the reply lacks that element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference as given, without copying it.
        ''' </summary>
        Public Sub New(ByVal aeIReleaseE As OnlineForms.QUADALIN.AeIReleaseEType)
            MyBase.New
            Me.aeIReleaseE = aeIReleaseE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeIReleaseEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeIReleaseEPortType)
        Implements OnlineForms.QUADALIN.templateAeIReleaseEPortType
        
        ''' <summary>
        ''' Uses the configured endpoint for the release port type, in the same pattern as the
        ''' template client above.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and replaces only its address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because both the binding and the address come from the
        ''' caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeIReleaseEPortType_templateAeIReleaseE(ByVal request As OnlineForms.QUADALIN.templateAeIReleaseERequest) As OnlineForms.QUADALIN.templateAeIReleaseEResponse Implements OnlineForms.QUADALIN.templateAeIReleaseEPortType.templateAeIReleaseE
            ' Passes the request message unchanged to ClientBase's channel proxy.
            Return MyBase.Channel.templateAeIReleaseE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the body, sends it synchronously, and returns only aeIReleaseE. WCF faults
        ''' propagate as exceptions to the caller.
        ''' </summary>
        Public Function templateAeIReleaseE(ByVal templateAeIReleaseE1 As OnlineForms.QUADALIN.templateAeIReleaseE) As OnlineForms.QUADALIN.AeIReleaseEType
            Dim inValue As OnlineForms.QUADALIN.templateAeIReleaseERequest = New OnlineForms.QUADALIN.templateAeIReleaseERequest()
            inValue.templateAeIReleaseE = templateAeIReleaseE1
            ' The cast to the port type is what selects the explicit forwarder above, rather than
            ' this public overload.
            Dim retVal As OnlineForms.QUADALIN.templateAeIReleaseEResponse = CType(Me,OnlineForms.QUADALIN.templateAeIReleaseEPortType).templateAeIReleaseE(inValue)
            Return retVal.aeIReleaseE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeIReleaseEPortType_templateAeIReleaseEAsync(ByVal request As OnlineForms.QUADALIN.templateAeIReleaseERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIReleaseEResponse) Implements OnlineForms.QUADALIN.templateAeIReleaseEPortType.templateAeIReleaseEAsync
            Return MyBase.Channel.templateAeIReleaseEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the unopened response message inside the Task, so the caller reads aeIReleaseE
        ''' after awaiting it.
        ''' </summary>
        Public Function templateAeIReleaseEAsync(ByVal templateAeIReleaseE As OnlineForms.QUADALIN.templateAeIReleaseE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIReleaseEResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAeIReleaseERequest = New OnlineForms.QUADALIN.templateAeIReleaseERequest()
            inValue.templateAeIReleaseE = templateAeIReleaseE
            Return CType(Me,OnlineForms.QUADALIN.templateAeIReleaseEPortType).templateAeIReleaseEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCConEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as the first child element. It has no default value, so while it is Nothing,
        ''' XmlSerializer leaves the key element out of the request.
        ''' </summary>
        Private aeCConEKeyField As AeCConEKeyType
        
        ''' <summary>
        ''' Preset to CONTRACT in the constructor, but only sent when facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' For example, a new findAeCConEByKey with aeCConEKey set but facadeSpecified left
            ' False sends the key element and no facade attribute.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCConEKey() As AeCConEKeyType
            Get
                Return Me.aeCConEKeyField
            End Get
            Set
                ' Raises PropertyChanged for replacing the key object only, not for changes to the
                ' key's own contractor value. Those are raised by the key object itself.
                Me.aeCConEKeyField = value
                Me.RaisePropertyChanged("aeCConEKey")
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
                ' Must be set True for the CONTRACT default, or any other facade, to be
                ' serialized.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes a local copy of the handler delegate so that unsubscription between the test
            ' and the call cannot raise a NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeCConEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as the contractor attribute of the key element. While it is Nothing,
        ''' XmlSerializer omits the attribute.
        ''' </summary>
        Private contractorField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property contractor() As String
            Get
                Return Me.contractorField
            End Get
            Set
                ' Stores the value before notifying, so handlers see the new contractor.
                Me.contractorField = value
                Me.RaisePropertyChanged("contractor")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses the same local-copy pattern as the other classes, so a handler removed mid-call
            ' does not fail the raise.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCConEByKeyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCConEByKey As OnlineForms.QUADALIN.findAeCConEByKey
        
        ''' <summary>
        ''' Like the other request contracts, this is unwrapped, and findAeCConEByKey stays Nothing
        ''' until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the caller's body object by reference, with no copy.
        ''' </summary>
        Public Sub New(ByVal findAeCConEByKey As OnlineForms.QUADALIN.findAeCConEByKey)
            MyBase.New
            Me.findAeCConEByKey = findAeCConEByKey
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCConEByKeyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCConE As OnlineForms.QUADALIN.AeCConEType
        
        ''' <summary>
        ''' The aeCConE member stays Nothing if the reply body has no matching element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeCConE As OnlineForms.QUADALIN.AeCConEType)
            MyBase.New
            Me.aeCConE = aeCConE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCConEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCConEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeCConEByKeyPortType
        
        ''' <summary>
        ''' Uses the configured endpoint for the findAeCConEByKey port type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named endpoint's binding and sends to the given address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from the binding and address passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeCConEByKeyPortType_findAeCConEByKey(ByVal request As OnlineForms.QUADALIN.findAeCConEByKeyRequest) As OnlineForms.QUADALIN.findAeCConEByKeyResponse Implements OnlineForms.QUADALIN.findAeCConEByKeyPortType.findAeCConEByKey
            ' Forwards the request message to the channel proxy unchanged.
            Return MyBase.Channel.findAeCConEByKey(request)
        End Function
        
        ''' <summary>
        ''' Blocks until the lookup reply arrives and returns just aeCConE, which is Nothing when
        ''' the reply holds no such element.
        ''' </summary>
        Public Function findAeCConEByKey(ByVal findAeCConEByKey1 As OnlineForms.QUADALIN.findAeCConEByKey) As OnlineForms.QUADALIN.AeCConEType
            Dim inValue As OnlineForms.QUADALIN.findAeCConEByKeyRequest = New OnlineForms.QUADALIN.findAeCConEByKeyRequest()
            inValue.findAeCConEByKey = findAeCConEByKey1
            ' The cast routes the call to the explicit interface forwarder at findAeCConEByKey's
            ' interface implementation.
            Dim retVal As OnlineForms.QUADALIN.findAeCConEByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeCConEByKeyPortType).findAeCConEByKey(inValue)
            Return retVal.aeCConE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeCConEByKeyPortType_findAeCConEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeCConEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConEByKeyResponse) Implements OnlineForms.QUADALIN.findAeCConEByKeyPortType.findAeCConEByKeyAsync
            Return MyBase.Channel.findAeCConEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response message Task, so the caller unwraps aeCConE after awaiting it.
        ''' </summary>
        Public Function findAeCConEByKeyAsync(ByVal findAeCConEByKey As OnlineForms.QUADALIN.findAeCConEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConEByKeyResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeCConEByKeyRequest = New OnlineForms.QUADALIN.findAeCConEByKeyRequest()
            inValue.findAeCConEByKey = findAeCConEByKey
            Return CType(Me,OnlineForms.QUADALIN.findAeCConEByKeyPortType).findAeCConEByKeyAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIDisbEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as the first child element and omitted while it is Nothing. It has no default.
        ''' </summary>
        Private aeIDisbEKeyField As AeIDisbEKeyType
        
        ''' <summary>
        ''' Preset to PURCHASING by the constructor and sent only when facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' As with the other bodies, a new instance omits this PURCHASING facade until
            ' facadeSpecified is set True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIDisbEKey() As AeIDisbEKeyType
            Get
                Return Me.aeIDisbEKeyField
            End Get
            Set
                ' Notifies only when the key object is replaced. The key raises its own event when
                ' docNo changes.
                Me.aeIDisbEKeyField = value
                Me.RaisePropertyChanged("aeIDisbEKey")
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
                ' Must be True for the facade attribute to appear on the request.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate before testing it, so a handler removed concurrently cannot
            ' cause a NullReferenceException on the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeIDisbEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds docNo as a String even though the attribute is typed xs:integer, which has no size
        ''' limit. This lets values beyond Long's range pass through without numeric overflow, as
        ''' long as the text is in integer form, for example "1042".
        ''' </summary>
        Private docNoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property docNo() As String
            Get
                Return Me.docNoField
            End Get
            Set
                ' Stores the text as given, with no numeric parsing here. Any integer-format
                ' checking happens in serialization, not in this setter.
                Me.docNoField = value
                Me.RaisePropertyChanged("docNo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses a local copy of the delegate, so unsubscription between the check and the call
            ' does not fault.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIDisbEByKeyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIDisbEByKey As OnlineForms.QUADALIN.findAeIDisbEByKey
        
        ''' <summary>
        ''' The findAeIDisbEByKey body stays Nothing until it is assigned. The contract is
        ''' unwrapped, so the body element goes directly in the SOAP body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference to the supplied body object rather than copying it.
        ''' </summary>
        Public Sub New(ByVal findAeIDisbEByKey As OnlineForms.QUADALIN.findAeIDisbEByKey)
            MyBase.New
            Me.findAeIDisbEByKey = findAeIDisbEByKey
        End Sub
    End Class
    
End Namespace
