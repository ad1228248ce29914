' Declares XML-serializable data classes, SOAP message contracts and two WCF client proxies for a
' web service whose types all share one XML namespace. Each data class keeps values in private
' fields behind properties; each setter stores the value and then raises PropertyChanged with the
' property's name. A request class wraps exactly one body object, and a client's public method
' builds that request and sends it through its own interface implementation to the ClientBase
' channel. The synchronous wrappers then return one member of the response, while the async
' wrappers return the whole response task. The update wrappers carry a facade attribute, and a
' separate Specified flag decides whether that attribute is written.
Option Strict On
Option Explicit On

Imports System.ServiceModel

Namespace QUADALIN
    
    ''' <summary>
    ''' Has no data members, so an instance serializes as an empty element of an anonymous schema
    ''' type. Its only behavior is the change-notification plumbing that every data class here
    ''' repeats.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeAuthzPrincipalTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is subscribed, so setters can call this without
        ''' checking for listeners first.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A named schema type made of an attributes part and a details part. The Order values fix the
    ''' element sequence, so attributes must come before details in the XML, and renumbering them
    ''' changes the wire format.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeSSecAimIqType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeSSecAimIqTypeAttributes
        
        Private detailsField As AeSSecAimIqTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSSecAimIqTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Raised after the assignment, so a handler that reads the property sees the new
                ' value. No old and new comparison is made, so assigning the same value again
                ' still fires the event.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSSecAimIqTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds five AttributeType values. Unlike AeSSecAimIqType, these properties carry no explicit
    ''' XmlElement Order, so no attribute pins their element sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeSSecAimIqTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private loginField As AttributeType
        
        Private moduleField As AttributeType
        
        Private aimIqUrlField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                Me.RaisePropertyChanged("login")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Module, so the property and its element are
        ''' still named module. The notification string uses the unbracketed name.
        ''' </summary>
        Public Property [module]() As AttributeType
            Get
                Return Me.moduleField
            End Get
            Set
                Me.moduleField = value
                Me.RaisePropertyChanged("module")
            End Set
        End Property
        
        Public Property aimIqUrl() As AttributeType
            Get
                Return Me.aimIqUrlField
            End Get
            Set
                Me.aimIqUrlField = value
                Me.RaisePropertyChanged("aimIqUrl")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Like AeAuthzPrincipalTypeDetails, this has no properties. It serializes as an empty details
    ''' element inside AeSSecAimIqType and contributes only change notification.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeSSecAimIqTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' An unwrapped message contract: with IsWrapped false, the findAeSSecCByKey body member is
    ''' written directly as the SOAP body child, with no operation-named wrapper around it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSSecCByKeyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSSecCByKey As findAeSSecCByKey
        
        ''' <summary>
        ''' Leaves the body member Nothing. The client wrappers use this constructor and then assign
        ''' the field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSSecCByKey As findAeSSecCByKey)
            MyBase.New
            Me.findAeSSecCByKey = findAeSSecCByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Response side of the lookup. The single body member aeSSecC is read from the SOAP body under
    ''' the service namespace, and it is the only part the synchronous client method hands back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSSecCByKeyResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSSecC As AeSSecCType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSSecC As AeSSecCType)
            MyBase.New
            Me.aeSSecC = aeSSecC
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for the lookup operation. ClientBase creates and owns the channel, so the
    ''' methods here only shape arguments and results, and each call goes out over that one channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeSSecCByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSSecCByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeSSecCByKeyPortType
        
        ''' <summary>
        ''' Uses the endpoint configured for this contract in the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address replaces the address of the named endpoint configuration, while that
        ''' configuration's binding and behaviors still apply.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Skips configuration entirely: both binding and address come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation that forwards the already built request message over
        ''' the channel unchanged. Faults and communication errors from the channel propagate to the
        ''' caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeSSecCByKeyPortType_findAeSSecCByKey(ByVal request As OnlineForms.QUADALIN.findAeSSecCByKeyRequest) As OnlineForms.QUADALIN.findAeSSecCByKeyResponse Implements OnlineForms.QUADALIN.findAeSSecCByKeyPortType.findAeSSecCByKey
            Return MyBase.Channel.findAeSSecCByKey(request)
        End Function
        
        ''' <summary>
        ''' Hides the message contract from callers. It wraps the argument in a new request,
        ''' dispatches through the implementation above and returns just the aeSSecC member. If the
        ''' call throws, no value is returned.
        ''' </summary>
        Public Function findAeSSecCByKey(ByVal findAeSSecCByKey1 As OnlineForms.QUADALIN.findAeSSecCByKey) As OnlineForms.QUADALIN.AeSSecCType
            Dim inValue As OnlineForms.QUADALIN.findAeSSecCByKeyRequest = New OnlineForms.QUADALIN.findAeSSecCByKeyRequest()
            inValue.findAeSSecCByKey = findAeSSecCByKey1
            ' The call goes through the interface because the implementing function has a
            ' different member name from the contract operation, and the cast is how this method
            ' reaches it.
            Dim retVal As OnlineForms.QUADALIN.findAeSSecCByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeSSecCByKeyPortType).findAeSSecCByKey(inValue)
            Return retVal.aeSSecC
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeSSecCByKeyPortType_findAeSSecCByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeSSecCByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSSecCByKeyResponse) Implements OnlineForms.QUADALIN.findAeSSecCByKeyPortType.findAeSSecCByKeyAsync
            Return MyBase.Channel.findAeSSecCByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, returns the whole response task, so callers read aeSSecC
        ''' from the awaited response themselves.
        ''' </summary>
        Public Function findAeSSecCByKeyAsync(ByVal findAeSSecCByKey As OnlineForms.QUADALIN.findAeSSecCByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSSecCByKeyResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeSSecCByKeyRequest = New OnlineForms.QUADALIN.findAeSSecCByKeyRequest()
            inValue.findAeSSecCByKey = findAeSSecCByKey
            Return CType(Me,OnlineForms.QUADALIN.findAeSSecCByKeyPortType).findAeSSecCByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Anonymous-type wrapper element for the pay-app update: the AeCpPayAppType payload travels as
    ''' a child element and facade as an XML attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updateAeCpPayApp
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCpPayAppField As AeCpPayAppType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with facade by the Specified naming convention. While it
        ''' is False, the facade attribute is left out of the output.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults facade to PURCHASING, but facadeFieldSpecified stays False. A fresh
            ' instance therefore serializes with no facade attribute; to send one, the caller must
            ' also set facadeSpecified to True. Changing facade alone changes nothing on the wire.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpPayApp() As AeCpPayAppType
            Get
                Return Me.aeCpPayAppField
            End Get
            Set
                Me.aeCpPayAppField = value
                Me.RaisePropertyChanged("aeCpPayApp")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute of the wrapper element rather than as a child element, and
        ''' only when facadeSpecified is True.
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
        ''' XmlIgnore keeps the flag itself out of the XML. On output it only decides whether facade
        ''' is written; on input the serializer sets it to report whether the attribute was present.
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
    ''' Unwrapped request message whose single body member is the updateAeCpPayApp wrapper, written
    ''' directly as the SOAP body child.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class updateAeCpPayAppRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCpPayApp As updateAeCpPayApp
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeCpPayApp As updateAeCpPayApp)
            MyBase.New
            Me.updateAeCpPayApp = updateAeCpPayApp
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the lookup client. Here the contract's response message type is
    ''' updateAePPhsPredResponse, and the synchronous wrapper unwraps its success member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeCpPayAppPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeCpPayAppPortType)
        Implements OnlineForms.QUADALIN.updateAeCpPayAppPortType
        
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
        ''' Passes the built request to the channel and returns the response message unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeCpPayAppPortType_updateAeCpPayApp(ByVal request As OnlineForms.QUADALIN.updateAeCpPayAppRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeCpPayAppPortType.updateAeCpPayApp
            Return MyBase.Channel.updateAeCpPayApp(request)
        End Function
        
        ''' <summary>
        ''' Wraps the argument in a new request, sends it through the interface implementation and
        ''' returns only retVal.success. Callers that need the rest of the response must use the
        ''' async form, which yields the full message.
        ''' </summary>
        Public Function updateAeCpPayApp(ByVal updateAeCpPayApp1 As OnlineForms.QUADALIN.updateAeCpPayApp) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeCpPayAppRequest = New OnlineForms.QUADALIN.updateAeCpPayAppRequest()
            inValue.updateAeCpPayApp = updateAeCpPayApp1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeCpPayAppPortType).updateAeCpPayApp(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeCpPayAppPortType_updateAeCpPayAppAsync(ByVal request As OnlineForms.QUADALIN.updateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeCpPayAppPortType.updateAeCpPayAppAsync
            Return MyBase.Channel.updateAeCpPayAppAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task without unwrapping success. This differs from the
        ''' synchronous method's return type, so switching a caller between the two also changes
        ''' what it receives.
        ''' </summary>
        Public Function updateAeCpPayAppAsync(ByVal updateAeCpPayApp As OnlineForms.QUADALIN.updateAeCpPayApp) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeCpPayAppRequest = New OnlineForms.QUADALIN.updateAeCpPayAppRequest()
            inValue.updateAeCpPayApp = updateAeCpPayApp
            Return CType(Me,OnlineForms.QUADALIN.updateAeCpPayAppPortType).updateAeCpPayAppAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Same structure and facade defaulting as updateAeCpPayApp, but wrapping an AeCApiConEType
    ''' payload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updateAeCApiConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCApiConEField As AeCApiConEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Controls whether facade is serialized, through the same Specified convention described
        ''' for updateAeCpPayApp. It starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' PURCHASING is only the in-memory default. It reaches the XML only after
            ' facadeSpecified is set to True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiConE() As AeCApiConEType
            Get
                Return Me.aeCApiConEField
            End Get
            Set
                Me.aeCApiConEField = value
                Me.RaisePropertyChanged("aeCApiConE")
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
    ''' Unwrapped request message whose single body member is the updateAeCApiConE wrapper, placed
    ''' directly in the SOAP body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class updateAeCApiConERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCApiConE As updateAeCApiConE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given wrapper as the body member as is; passing Nothing leaves the message
        ''' with an empty body member.
        ''' </summary>
        Public Sub New(ByVal updateAeCApiConE As updateAeCApiConE)
            MyBase.New
            Me.updateAeCApiConE = updateAeCApiConE
        End Sub
    End Class
End Namespace
