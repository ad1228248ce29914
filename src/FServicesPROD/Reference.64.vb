' Holds XML-serializable data classes, SOAP message wrappers and two WCF clients for a find
' operation and an update operation of one web service. Data classes keep each value in a private
' field behind a property whose setter stores the value and then raises PropertyChanged, so
' observers see every assignment. A caller fills a payload object and passes it to a client's
' public method. That method wraps the payload in a request message class, sends it over the
' ClientBase channel, and hands back the response body member. The namespace strings on every type
' and body member must match the service's schema, or the serializer will not map the XML elements
' onto these members.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml
Imports System.Xml.Serialization


Namespace FServicesPROD
    
    ''' <summary>
    ''' Has no data members, so it serializes as an empty element. AnonymousType means the schema
    ''' describes it inline inside its parent element rather than as a named type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeAuthzPrincipalTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Observers attach here, and each property setter of the class triggers it through
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent in VB does nothing when no handler is attached, so setters can call this
            ' before any observer subscribes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Not anonymous, so it maps to a named schema type. Its two child elements are written in the
    ''' fixed order set by the Order values below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSSecAimIqType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeSSecAimIqTypeAttributes
        
        Private detailsField As AeSSecAimIqTypeDetails
        
        ''' <summary>
        ''' Order 0 here and Order 1 on details make attributes come before details in the XML. Once
        ''' any element member carries Order, XmlSerializer requires it on all element members, so a
        ''' new element property needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSSecAimIqTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is stored before notifying, so a handler that reads the property sees
                ' the new value. The event fires even when the new value equals the old one.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSSecAimIqTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Same store-then-notify pattern as attributes, with the notification name
                ' matching the property name exactly.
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
    ''' Five AttributeType-valued properties, none with an Order value. Adding Order to one of them
    ''' would require adding it to all of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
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
        ''' The brackets escape the VB keyword Module. The serialized element name and the
        ''' notification string are both plain "module".
        ''' </summary>
        Public Property [module]() As AttributeType
            Get
                Return Me.moduleField
            End Get
            Set
                Me.moduleField = value
                ' The notification string has no brackets, because binding and change observers
                ' match on the property name as the runtime reports it.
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
    ''' Empty, like the principal details type. It only gives the details element of the parent type
    ''' something to deserialize into.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSSecAimIqTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped false puts the single body member directly in the SOAP body, with no extra wrapper
    ''' element named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSSecCByKeyRequest
        
        ''' <summary>
        ''' A public field with no change notification. The body element takes its name from this
        ''' member and its namespace from the attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSSecCByKey As findAeSSecCByKey
        
        ''' <summary>
        ''' The client's wrapping step uses this parameterless constructor and then assigns the
        ''' field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSSecCByKey As findAeSSecCByKey)
            MyBase.New
            Me.findAeSSecCByKey = findAeSSecCByKey
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSSecCByKeyResponse
        
        ''' <summary>
        ''' Receives the one body element of the reply. The public client method returns this field
        ''' and discards the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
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
    ''' Derives from ClientBase, which owns the channel to the service. It implements the port-type
    ''' interface so the typed calls below can forward to that channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeSSecCByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSSecCByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAeSSecCByKeyPortType
        
        Public Sub New()
            ' With no arguments, ClientBase takes the endpoint for this contract from the
            ' application configuration file.
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The named configuration supplies binding and behavior, while the given string replaces
        ''' its address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address both come from code, so no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member by forwarding the whole request message. It carries no
        ''' access modifier, so VB treats it as Public, but EditorBrowsable Advanced keeps it out of
        ''' ordinary IntelliSense listings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeSSecCByKeyPortType_findAeSSecCByKey(ByVal request As OnlineForms.FServicesPROD.findAeSSecCByKeyRequest) As OnlineForms.FServicesPROD.findAeSSecCByKeyResponse Implements OnlineForms.FServicesPROD.findAeSSecCByKeyPortType.findAeSSecCByKey
            ' MyBase.Channel is the proxy ClientBase builds for the contract. Transport errors and
            ' SOAP faults raised by the call propagate to the caller, because nothing here catches
            ' them.
            Return MyBase.Channel.findAeSSecCByKey(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload: it takes the bare payload, so callers never build
        ''' findAeSSecCByKeyRequest themselves.
        ''' </summary>
        Public Function findAeSSecCByKey(ByVal findAeSSecCByKey1 As findAeSSecCByKey) As AeSSecCType
            Dim inValue As OnlineForms.FServicesPROD.findAeSSecCByKeyRequest = New OnlineForms.FServicesPROD.findAeSSecCByKeyRequest()
            inValue.findAeSSecCByKey = findAeSSecCByKey1
            ' The cast sends the call through the interface implementation above. Calling
            ' findAeSSecCByKey on Me would instead resolve to this public overload, whose
            ' parameter type does not match the request.
            Dim retVal As OnlineForms.FServicesPROD.findAeSSecCByKeyResponse = CType(Me,OnlineForms.FServicesPROD.findAeSSecCByKeyPortType).findAeSSecCByKey(inValue)
            ' Only the body member is returned. Anything else on the response wrapper is dropped.
            Return retVal.aeSSecC
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeSSecCByKeyPortType_findAeSSecCByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeSSecCByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSSecCByKeyResponse) Implements OnlineForms.FServicesPROD.findAeSSecCByKeyPortType.findAeSSecCByKeyAsync
            ' Returns the channel's task directly. No continuation is attached, so faults surface
            ' when the caller awaits it.
            Return MyBase.Channel.findAeSSecCByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this returns a task of the full response wrapper, so
        ''' after awaiting, the caller reads aeSSecC itself.
        ''' </summary>
        Public Function findAeSSecCByKeyAsync(ByVal findAeSSecCByKey As findAeSSecCByKey) As System.Threading.Tasks.Task(Of findAeSSecCByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeSSecCByKeyRequest = New OnlineForms.FServicesPROD.findAeSSecCByKeyRequest()
            inValue.findAeSSecCByKey = findAeSSecCByKey
            Return CType(Me,OnlineForms.FServicesPROD.findAeSSecCByKeyPortType).findAeSSecCByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the update call: one child element plus an optional facade XML attribute, whose
    ''' presence is controlled by facadeSpecified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeCApiConE
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCApiConEField As AeCApiConEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Defaults to False, which decides whether facade is written at all.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' For example, a new instance has facade = PURCHASING and facadeSpecified = False.
            ' XmlSerializer therefore omits the facade attribute until facadeSpecified is set to
            ' True, and only then is the PURCHASING value sent.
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
        
        ''' <summary>
        ''' XmlAttribute writes facade as an attribute of the element, not as a child element, which
        ''' is why it needs no Order value.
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
        ''' XmlSerializer links this property to facade by the name pattern memberSpecified. It
        ''' reads the flag when writing, and sets it to True when the facade attribute appears in
        ''' incoming XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Assigning the flag raises its own notification, separate from any facade change.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCApiConERequest
        
        ''' <summary>
        ''' The payload object is placed directly in the SOAP body under this namespace, with no
        ''' operation wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCApiConE As updateAeCApiConE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeCApiConE As updateAeCApiConE)
            MyBase.New
            Me.updateAeCApiConE = updateAeCApiConE
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeCApiConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeCApiConEPortType)
        Implements OnlineForms.FServicesPROD.updateAeCApiConEPortType
        
        ''' <summary>
        ''' Reads the endpoint for updateAeCApiConEPortType from the application configuration file,
        ''' just as the find client does for its contract.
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
        ''' The interface declares updateAePPhsPredResponse as this operation's reply type, so the
        ''' channel deserializes the reply into that class.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeCApiConEPortType_updateAeCApiConE(ByVal request As OnlineForms.FServicesPROD.updateAeCApiConERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeCApiConEPortType.updateAeCApiConE
            ' Forwards the wrapped request unchanged. Any fault or communication exception reaches
            ' the caller.
            Return MyBase.Channel.updateAeCApiConE(request)
        End Function
        
        ''' <summary>
        ''' The caller passes the payload and gets back only the success member of the reply.
        ''' </summary>
        Public Function updateAeCApiConE(ByVal updateAeCApiConE1 As updateAeCApiConE) As success
            Dim inValue As OnlineForms.FServicesPROD.updateAeCApiConERequest = New OnlineForms.FServicesPROD.updateAeCApiConERequest()
            inValue.updateAeCApiConE = updateAeCApiConE1
            ' The interface cast routes the call to the forwarding implementation above, not to
            ' this overload.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeCApiConEPortType).updateAeCApiConE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeCApiConEPortType_updateAeCApiConEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeCApiConERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeCApiConEPortType.updateAeCApiConEAsync
            Return MyBase.Channel.updateAeCApiConEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the whole reply wrapper, so the caller reads success after awaiting.
        ''' </summary>
        Public Function updateAeCApiConEAsync(ByVal updateAeCApiConE As updateAeCApiConE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeCApiConERequest = New OnlineForms.FServicesPROD.updateAeCApiConERequest()
            inValue.updateAeCApiConE = updateAeCApiConE
            Return CType(Me,OnlineForms.FServicesPROD.updateAeCApiConEPortType).updateAeCApiConEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Same shape as the update payload: one child element plus an optional facade attribute
    ''' governed by facadeSpecified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeAstLeaseInv
        Inherits System.Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeAstLeaseInvField As AeAstLeaseInvType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default here is MP. As with the update payload, this value is serialized only
            ' after facadeSpecified is set to True.
            Me.facadeField = FacadeType.MP
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeAstLeaseInv() As AeAstLeaseInvType
            Get
                Return Me.aeAstLeaseInvField
            End Get
            Set
                Me.aeAstLeaseInvField = value
                Me.RaisePropertyChanged("aeAstLeaseInv")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute, and left out of the output while facadeSpecified is False.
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
        ''' XmlSerializer finds this flag by the facadeSpecified naming pattern and sets it to True
        ''' when it reads a facade attribute from XML.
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
            ' Sends the property name given by the setter. A handler that needs the new value
            ' reads it from the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
