' Holds WCF client proxies and XML message types for four service operations: updateAeSAdjE,
' findAeIRecEByKey, insertAeCInvD and insertAeIReleaseE. A caller builds a payload object, such as
' findAeIRecEByKey with its AeIRecEKeyType key, and passes it to the matching PortTypeClient
' wrapper. The wrapper puts the payload into a Request message contract and calls the client's own
' explicit interface implementation, which hands it to the channel that ClientBase manages.
' Synchronous wrappers return one member of the reply (success or aeIRecE), while async wrappers
' return the whole reply message. Payload classes raise PropertyChanged on every setter, and each
' client instance holds only its own channel; no other state is shared.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Each instance holds the one channel that ClientBase creates for updateAeSAdjEPortType. Every
    ''' call on this client, sync or async, goes through that channel, so one instance is opened,
    ''' used and then closed or aborted as a unit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeSAdjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeSAdjEPortType)
        Implements OnlineForms.FServicesPROD.updateAeSAdjEPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint for this contract in the application
        ''' configuration, so configuration must define exactly one matching endpoint or
        ''' construction fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name selects one endpoint element from configuration, which supplies both the
        ''' binding and the address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration endpoint but replaces its address with
        ''' this string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress, which can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely; binding and address are both supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation. It takes and returns whole
        ''' message-contract objects and forwards them unchanged to Channel, which WCF opens on
        ''' first use if the caller has not opened it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSAdjEPortType_updateAeSAdjE(ByVal request As OnlineForms.FServicesPROD.updateAeSAdjERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeSAdjEPortType.updateAeSAdjE
            Return MyBase.Channel.updateAeSAdjE(request)
        End Function
        
        ''' <summary>
        ''' Convenience wrapper: wraps the payload in an updateAeSAdjERequest, sends it through the
        ''' interface member above and hands back only the success part of the reply. Faults and
        ''' communication errors from the channel reach the caller as exceptions.
        ''' </summary>
        Public Function updateAeSAdjE(ByVal updateAeSAdjE1 As OnlineForms.FServicesPROD.updateAeSAdjE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeSAdjERequest = New OnlineForms.FServicesPROD.updateAeSAdjERequest()
            inValue.updateAeSAdjE = updateAeSAdjE1
            ' The cast to the interface is what routes this call to the explicitly implemented
            ' member above. The reply arrives as updateAePPhsPredResponse, the same reply type
            ' that the insertAeCInvD and insertAeIReleaseE operations use.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeSAdjEPortType).updateAeSAdjE(inValue)
            ' The rest of the reply message is discarded; the caller sees only this member.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async form of the explicit implementation; it returns the channel's task as is, with no
        ''' wrapping or continuation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeSAdjEPortType_updateAeSAdjEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeSAdjERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeSAdjEPortType.updateAeSAdjEAsync
            Return MyBase.Channel.updateAeSAdjEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns a task of the whole
        ''' updateAePPhsPredResponse, so callers read success themselves after awaiting it.
        ''' </summary>
        Public Function updateAeSAdjEAsync(ByVal updateAeSAdjE As OnlineForms.FServicesPROD.updateAeSAdjE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeSAdjERequest = New OnlineForms.FServicesPROD.updateAeSAdjERequest()
            inValue.updateAeSAdjE = updateAeSAdjE
            Return CType(Me,OnlineForms.FServicesPROD.updateAeSAdjEPortType).updateAeSAdjEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Request payload for findAeIRecEByKey. AnonymousType means it has no named schema type and is
    ''' serialized directly as the body element of findAeIRecEByKeyRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeIRecEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key sent as the first child element; stays Nothing until the caller assigns it.
        ''' </summary>
        Private aeIRecEKeyField As AeIRecEKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backing flag for facadeSpecified. It starts False, so a new instance does not send the
        ''' facade attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Gives facade the PURCHASING default, but facadeSpecified stays False. The attribute
            ' is therefore written only if the caller also sets facadeSpecified to True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' Order 0 fixes this element's position among child elements in the serialized payload.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIRecEKey() As AeIRecEKeyType
            Get
                Return Me.aeIRecEKeyField
            End Get
            Set
                Me.aeIRecEKeyField = value
                ' Setters raise PropertyChanged on every assignment, even when the new value
                ' equals the old one.
                Me.RaisePropertyChanged("aeIRecEKey")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML attribute on the payload element rather than as a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not touch facadeSpecified; the two are set independently.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer convention: a Boolean named after a member plus Specified decides whether
        ''' that member is written, and XmlIgnore keeps the flag itself out of the XML. On
        ''' deserialization the serializer sets it True when the attribute was present.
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
        ''' Raised synchronously on the thread that runs the setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes its own property name here; with no handlers attached, RaiseEvent
        ''' does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Key type for the lookup, made of a single docNum attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIRecEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private docNumField As String
        
        ''' <summary>
        ''' The schema type is xs:integer, which XmlSerializer maps to String so values of any size
        ''' fit. The number is kept and sent as text, and no numeric parsing happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property docNum() As String
            Get
                Return Me.docNumField
            End Get
            Set
                Me.docNumField = value
                ' Raises PropertyChanged just as the payload classes do.
                Me.RaisePropertyChanged("docNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped false places the findAeIRecEByKey payload directly in the SOAP body, with no extra
    ''' operation wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIRecEByKeyRequest
        
        ''' <summary>
        ''' This field is the only body member; its namespace and Order 0 fix the qualified name and
        ''' position of the body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIRecEByKey As OnlineForms.FServicesPROD.findAeIRecEByKey
        
        ''' <summary>
        ''' Used by the client wrappers, which assign the field after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the payload in one step; the client code here uses the parameterless form instead.
        ''' </summary>
        Public Sub New(ByVal findAeIRecEByKey As OnlineForms.FServicesPROD.findAeIRecEByKey)
            MyBase.New
            Me.findAeIRecEByKey = findAeIRecEByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the findAeIRecEByKey operation. Its constructors resolve bindings and addresses
    ''' the same way as those of updateAeSAdjEPortTypeClient.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIRecEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeIRecEByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAeIRecEByKeyPortType
        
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
        ''' Forwards the request message to Channel and returns the templateAeIRecEResponse message
        ''' whole.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIRecEByKeyPortType_findAeIRecEByKey(ByVal request As OnlineForms.FServicesPROD.findAeIRecEByKeyRequest) As OnlineForms.FServicesPROD.templateAeIRecEResponse Implements OnlineForms.FServicesPROD.findAeIRecEByKeyPortType.findAeIRecEByKey
            Return MyBase.Channel.findAeIRecEByKey(request)
        End Function
        
        ''' <summary>
        ''' Lookup wrapper: wraps the key payload in a request, calls through the interface and
        ''' returns whatever aeIRecE the reply carries. Errors from the channel surface as
        ''' exceptions instead.
        ''' </summary>
        Public Function findAeIRecEByKey(ByVal findAeIRecEByKey1 As OnlineForms.FServicesPROD.findAeIRecEByKey) As OnlineForms.FServicesPROD.AeIRecEType
            Dim inValue As OnlineForms.FServicesPROD.findAeIRecEByKeyRequest = New OnlineForms.FServicesPROD.findAeIRecEByKeyRequest()
            inValue.findAeIRecEByKey = findAeIRecEByKey1
            ' The interface cast selects the explicit implementation above, not this overload of
            ' the same name.
            Dim retVal As OnlineForms.FServicesPROD.templateAeIRecEResponse = CType(Me,OnlineForms.FServicesPROD.findAeIRecEByKeyPortType).findAeIRecEByKey(inValue)
            Return retVal.aeIRecE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIRecEByKeyPortType_findAeIRecEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeIRecEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeIRecEResponse) Implements OnlineForms.FServicesPROD.findAeIRecEByKeyPortType.findAeIRecEByKeyAsync
            ' The task comes straight from the channel; awaiting it yields the full reply message.
            Return MyBase.Channel.findAeIRecEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full templateAeIRecEResponse task, so callers unwrap aeIRecE themselves
        ''' after awaiting.
        ''' </summary>
        Public Function findAeIRecEByKeyAsync(ByVal findAeIRecEByKey As OnlineForms.FServicesPROD.findAeIRecEByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeIRecEResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeIRecEByKeyRequest = New OnlineForms.FServicesPROD.findAeIRecEByKeyRequest()
            inValue.findAeIRecEByKey = findAeIRecEByKey
            Return CType(Me,OnlineForms.FServicesPROD.findAeIRecEByKeyPortType).findAeIRecEByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for insertAeCInvD. It has the same shape as findAeIRecEByKey but carries an
    ''' AeCInvDType element and defaults facade to CONTRACT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeCInvD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCInvDField As AeCInvDType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The CONTRACT default is written only once facadeSpecified is True; until then the
            ' attribute is omitted.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCInvD() As AeCInvDType
            Get
                Return Me.aeCInvDField
            End Get
            Set
                Me.aeCInvDField = value
                Me.RaisePropertyChanged("aeCInvD")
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
        ''' Controls whether facade is serialized, following the same Specified convention as in
        ''' findAeIRecEByKey.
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
    ''' Unwrapped message contract whose body holds only the insertAeCInvD payload element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeCInvDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCInvD As OnlineForms.FServicesPROD.insertAeCInvD
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeCInvD As OnlineForms.FServicesPROD.insertAeCInvD)
            MyBase.New
            ' Holds the caller's object itself as the body member.
            Me.insertAeCInvD = insertAeCInvD
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for insertAeCInvD. Its constructors and channel handling match
    ''' updateAeSAdjEPortTypeClient.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeCInvDPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeCInvDPortType)
        Implements OnlineForms.FServicesPROD.insertAeCInvDPortType
        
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
        ''' Explicit implementation. The reply type is updateAePPhsPredResponse, shared with the
        ''' update and release operations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCInvDPortType_insertAeCInvD(ByVal request As OnlineForms.FServicesPROD.insertAeCInvDRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeCInvDPortType.insertAeCInvD
            Return MyBase.Channel.insertAeCInvD(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, sends it through the interface member above and returns only success
        ''' from the shared reply type.
        ''' </summary>
        Public Function insertAeCInvD(ByVal insertAeCInvD1 As OnlineForms.FServicesPROD.insertAeCInvD) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeCInvDRequest = New OnlineForms.FServicesPROD.insertAeCInvDRequest()
            inValue.insertAeCInvD = insertAeCInvD1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeCInvDPortType).insertAeCInvD(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCInvDPortType_insertAeCInvDAsync(ByVal request As OnlineForms.FServicesPROD.insertAeCInvDRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeCInvDPortType.insertAeCInvDAsync
            Return MyBase.Channel.insertAeCInvDAsync(request)
        End Function
        
        ''' <summary>
        ''' Async wrapper; it returns the whole reply task rather than the success member.
        ''' </summary>
        Public Function insertAeCInvDAsync(ByVal insertAeCInvD As OnlineForms.FServicesPROD.insertAeCInvD) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeCInvDRequest = New OnlineForms.FServicesPROD.insertAeCInvDRequest()
            inValue.insertAeCInvD = insertAeCInvD
            Return CType(Me,OnlineForms.FServicesPROD.insertAeCInvDPortType).insertAeCInvDAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for insertAeIReleaseE, with the same layout as the other payloads: one element plus
    ''' a facade attribute that defaults to INVENTORY.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeIReleaseE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeIReleaseEField As AeIReleaseEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' INVENTORY is sent only if facadeSpecified is set True; otherwise the attribute is
            ' left out.
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIReleaseE() As AeIReleaseEType
            Get
                Return Me.aeIReleaseEField
            End Get
            Set
                Me.aeIReleaseEField = value
                Me.RaisePropertyChanged("aeIReleaseE")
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
        ''' Same Specified switch as the other payloads; XmlIgnore keeps it out of the XML.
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
    ''' Unwrapped message contract, so the insertAeIReleaseE element sits directly in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeIReleaseERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeIReleaseE As OnlineForms.FServicesPROD.insertAeIReleaseE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the caller's payload as the single body member.
        ''' </summary>
        Public Sub New(ByVal insertAeIReleaseE As OnlineForms.FServicesPROD.insertAeIReleaseE)
            MyBase.New
            Me.insertAeIReleaseE = insertAeIReleaseE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for insertAeIReleaseE. Its constructor overloads resolve bindings and addresses as in
    ''' the other clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeIReleaseEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeIReleaseEPortType)
        Implements OnlineForms.FServicesPROD.insertAeIReleaseEPortType
        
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
        ''' Sends the request message unchanged through Channel and returns the
        ''' updateAePPhsPredResponse message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeIReleaseEPortType_insertAeIReleaseE(ByVal request As OnlineForms.FServicesPROD.insertAeIReleaseERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeIReleaseEPortType.insertAeIReleaseE
            Return MyBase.Channel.insertAeIReleaseE(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, send and unwrap sequence as insertAeCInvD, returning only success.
        ''' </summary>
        Public Function insertAeIReleaseE(ByVal insertAeIReleaseE1 As OnlineForms.FServicesPROD.insertAeIReleaseE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeIReleaseERequest = New OnlineForms.FServicesPROD.insertAeIReleaseERequest()
            inValue.insertAeIReleaseE = insertAeIReleaseE1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeIReleaseEPortType).insertAeIReleaseE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeIReleaseEPortType_insertAeIReleaseEAsync(ByVal request As OnlineForms.FServicesPROD.insertAeIReleaseERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeIReleaseEPortType.insertAeIReleaseEAsync
            Return MyBase.Channel.insertAeIReleaseEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the channel's task for the full reply; callers read success after awaiting.
        ''' </summary>
        Public Function insertAeIReleaseEAsync(ByVal insertAeIReleaseE As OnlineForms.FServicesPROD.insertAeIReleaseE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeIReleaseERequest = New OnlineForms.FServicesPROD.insertAeIReleaseERequest()
            inValue.insertAeIReleaseE = insertAeIReleaseE
            Return CType(Me,OnlineForms.FServicesPROD.insertAeIReleaseEPortType).insertAeIReleaseEAsync(inValue)
        End Function
    End Class
End Namespace
