' Defines client proxies for three SOAP operations and the XML-serialized objects they carry. A
' caller fills a payload object and passes it to a proxy's public method. That method wraps the
' payload in a request message contract and routes it through the port-type member that the proxy
' implements. That member forwards it to the ClientBase channel, and the reply comes back the same
' way. Synchronous wrappers return one member of the reply, while asynchronous wrappers return a
' task of the whole response object. Payload classes raise PropertyChanged from every setter, and
' the request payloads carry a facade attribute whose constructor default is only written when its
' Specified flag is set.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.ComponentModel
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace QUADALIN
    
    ''' <summary>
    ''' Proxy for the msProjectImport operation. Each instance holds one channel through ClientBase.
    ''' The two public methods are the intended entry points, and the members marked
    ''' EditorBrowsable(Advanced) only forward to that channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class msProjectImportPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.msProjectImportPortType)
        Implements OnlineForms.QUADALIN.msProjectImportPortType
        
        ''' <summary>
        ''' Takes binding and address from the client endpoint configured for the
        ''' msProjectImportPortType contract in the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the client endpoint entry in configuration whose name matches
        ''' endpointConfigurationName.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding of the named configuration entry but replaces its address with
        ''' remoteAddress, given here as a URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address arrives as an EndpointAddress object, which
        ''' can carry more than a bare URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code, so no configuration entry is read; binding and
        ''' address must both be supplied.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface's msProjectImport under another name. It sends the request
        ''' message contract unchanged over the channel and returns the raw response message object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_msProjectImportPortType_msProjectImport(ByVal request As OnlineForms.QUADALIN.msProjectImportRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.msProjectImportPortType.msProjectImport
            Return MyBase.Channel.msProjectImport(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload: the caller supplies only the body payload and gets back only the
        ''' success member of the reply, so the request wrapper never appears in calling code.
        ''' </summary>
        Public Overloads Function msProjectImport(ByVal msProjectImport1 As OnlineForms.QUADALIN.msProjectImport) As OnlineForms.QUADALIN.success
            ' Message contract that places the payload directly in the SOAP body.
            Dim inValue As OnlineForms.QUADALIN.msProjectImportRequest = New OnlineForms.QUADALIN.msProjectImportRequest()
            inValue.msProjectImport = msProjectImport1
            ' Calling through the interface reaches the member that implements msProjectImport. On
            ' the class, that member has a different name, and msProjectImport names this
            ' overload.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.msProjectImportPortType).msProjectImport(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_msProjectImportPortType_msProjectImportAsync(ByVal request As OnlineForms.QUADALIN.msProjectImportRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.msProjectImportPortType.msProjectImportAsync
            ' Returns the channel's task as is, without awaiting it, so faults surface when the
            ' caller awaits the task.
            Return MyBase.Channel.msProjectImportAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this hands back the whole response inside the task, so
        ''' callers read success themselves after awaiting.
        ''' </summary>
        Public Function msProjectImportAsync(ByVal msProjectImport As OnlineForms.QUADALIN.msProjectImport) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.msProjectImportRequest = New OnlineForms.QUADALIN.msProjectImportRequest()
            inValue.msProjectImport = msProjectImport
            ' Goes through the interface for the same reason as the synchronous overload: on the
            ' class, msProjectImportAsync names this wrapper.
            Return CType(Me,OnlineForms.QUADALIN.msProjectImportPortType).msProjectImportAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAePProE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Entity carried by the update request; written as the first child element because of
        ''' Order 0.
        ''' </summary>
        Private aePProEField As AePProEType
        
        ''' <summary>
        ''' Written as an XML attribute on the payload element, not as a child element.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Paired with facade by XmlSerializer's Specified convention: while this is False, the
        ''' facade attribute is left out of the XML even though facadeField holds a value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets facade to WORKMGT. Because facadeSpecified starts False, this preset is only
            ' sent once the caller also sets facadeSpecified to True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePProE() As AePProEType
            Get
                Return Me.aePProEField
            End Get
            Set
                Me.aePProEField = value
                ' Raised on every assignment, even when the new value equals the old one; with no
                ' subscribers, RaiseEvent does nothing.
                Me.RaisePropertyChanged("aePProE")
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
                ' Setting facade does not set facadeSpecified, so both must be assigned for a
                ' changed value to reach the XML.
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
                ' XmlIgnore keeps this flag out of the XML; it only decides whether facade is
                ' written.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets data-bound UI or other listeners react to edits of the payload before it is sent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so subclasses can raise the event for their own properties. The string passed
        ''' must match the property name for bindings to refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAePProERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePProE As OnlineForms.QUADALIN.updateAePProE
        
        ''' <summary>
        ''' The contract is unwrapped, so the updateAePProE element becomes the direct child of the
        ''' SOAP body, in the namespace given by MessageBodyMember. With this constructor, the body
        ''' stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets the request be built with its body in one step; the payload object is stored by
        ''' reference, not copied.
        ''' </summary>
        Public Sub New(ByVal updateAePProE As OnlineForms.QUADALIN.updateAePProE)
            MyBase.New
            Me.updateAePProE = updateAePProE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePProEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAePProEPortType)
        Implements OnlineForms.QUADALIN.updateAePProEPortType
        
        ''' <summary>
        ''' Proxy for the updateAePProE operation. Its construction options mirror the
        ''' msProjectImport client: configuration by default, a named entry, a named entry with an
        ''' overriding address, or binding and address from code.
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAePProEPortType_updateAePProE(ByVal request As OnlineForms.QUADALIN.updateAePProERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAePProEPortType.updateAePProE
            ' Implements the interface's updateAePProE under another name and forwards the request
            ' message to the channel unchanged.
            Return MyBase.Channel.updateAePProE(request)
        End Function
        
        ''' <summary>
        ''' Returns only success from updateAePPhsPredResponse, the same reply type the
        ''' msProjectImport client receives.
        ''' </summary>
        Public Overloads Function updateAePProE(ByVal updateAePProE1 As OnlineForms.QUADALIN.updateAePProE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAePProERequest = New OnlineForms.QUADALIN.updateAePProERequest()
            inValue.updateAePProE = updateAePProE1
            ' Routed through the interface because, on the class, updateAePProE names this
            ' overload, not the member that implements the contract.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAePProEPortType).updateAePProE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAePProEPortType_updateAePProEAsync(ByVal request As OnlineForms.QUADALIN.updateAePProERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAePProEPortType.updateAePProEAsync
            ' Returns the channel's task without awaiting it.
            Return MyBase.Channel.updateAePProEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the whole response, not just success, unlike the synchronous
        ''' overload.
        ''' </summary>
        Public Function updateAePProEAsync(ByVal updateAePProE As OnlineForms.QUADALIN.updateAePProE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAePProERequest = New OnlineForms.QUADALIN.updateAePProERequest()
            inValue.updateAePProE = updateAePProE
            Return CType(Me,OnlineForms.QUADALIN.updateAePProEPortType).updateAePProEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSBldCZoneCodeByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Query-by-example entity, written as the first child element (Order 0).
        ''' </summary>
        Private aeSBldCZoneCodeField As AeSBldCZoneCodeType
        
        ''' <summary>
        ''' Optional sort specification written after the entity (Order 1). It is a list element
        ''' wrapping one sortOrder element per entry, and no list element is written when this is
        ''' Nothing.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets facade to PROPERTY; the brackets are needed because Property is a Visual
            ' Basic keyword. As with the other payloads, the preset is only sent when
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.[PROPERTY]
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSBldCZoneCode() As AeSBldCZoneCodeType
            Get
                Return Me.aeSBldCZoneCodeField
            End Get
            Set
                Me.aeSBldCZoneCodeField = value
                ' Raised on each assignment, whether or not the value changed.
                Me.RaisePropertyChanged("aeSBldCZoneCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' Stores the caller's array reference, so later changes to that array's elements
                ' do not raise PropertyChanged.
                Me.listField = value
                ' Replacing the whole array is the only change this property reports.
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' facadeSpecified is not touched here, so it must be set separately for this value
                ' to be serialized.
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
                ' XmlIgnore keeps the flag itself out of the XML; it only gates the facade
                ' attribute.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The property name must match exactly for bound views to refresh the right value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSBldCZoneCodeByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSBldCZoneCodeByDocument As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocument
        
        ''' <summary>
        ''' The contract is unwrapped, so the find payload element sits directly in the SOAP body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSBldCZoneCodeByDocument As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocument)
            MyBase.New
            ' Stores the payload by reference.
            Me.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSBldCZoneCodeByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCZoneCode", IsNullable:=false)>  _
        Public aeSBldCZoneCodeList() As AeSBldCZoneCodeType
        
        ''' <summary>
        ''' Reply is unwrapped too: the body holds the array directly, and each item is read from an
        ''' aeSBldCZoneCode element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets the response be built around an existing array, which is kept by reference.
        ''' </summary>
        Public Sub New(ByVal aeSBldCZoneCodeList() As AeSBldCZoneCodeType)
            MyBase.New
            Me.aeSBldCZoneCodeList = aeSBldCZoneCodeList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSBldCZoneCodeByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType
        
        ''' <summary>
        ''' Proxy for the findAeSBldCZoneCodeByDocument operation. Its construction options match
        ''' the other two clients and differ only in the contract they bind to.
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeSBldCZoneCodeByDocumentPortType_findAeSBldCZoneCodeByDocument(ByVal request As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest) As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentResponse Implements OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType.findAeSBldCZoneCodeByDocument
            ' Implements the interface's find operation under another name and forwards the
            ' request message to the channel.
            Return MyBase.Channel.findAeSBldCZoneCodeByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns the matched records as a bare array taken from the response, so callers should
        ''' allow for Nothing as well as an empty array.
        ''' </summary>
        Public Overloads Function findAeSBldCZoneCodeByDocument(ByVal findAeSBldCZoneCodeByDocument1 As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocument) As OnlineForms.QUADALIN.AeSBldCZoneCodeType()
            Dim inValue As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest = New OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest()
            inValue.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument1
            ' Routed through the interface because, on the class, this name belongs to the
            ' overload being defined.
            Dim retVal As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType).findAeSBldCZoneCodeByDocument(inValue)
            Return retVal.aeSBldCZoneCodeList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeSBldCZoneCodeByDocumentPortType_findAeSBldCZoneCodeByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType.findAeSBldCZoneCodeByDocumentAsync
            ' Returns the channel's task without awaiting it.
            Return MyBase.Channel.findAeSBldCZoneCodeByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the response object, so callers read aeSBldCZoneCodeList from it after
        ''' awaiting.
        ''' </summary>
        Public Function findAeSBldCZoneCodeByDocumentAsync(ByVal findAeSBldCZoneCodeByDocument As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest = New OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest()
            inValue.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType).findAeSBldCZoneCodeByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCConEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Query-by-example contract entity, written as the first child element (Order 0).
        ''' </summary>
        Private aeCConEField As AeCConEType
        
        ''' <summary>
        ''' Optional sort list written after the entity. Each entry becomes a sortOrder element, and
        ''' Nothing entries are not written because IsNullable is False.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets facade to CONTRACT; as in the other payloads, it only reaches the XML when
            ' facadeSpecified is True.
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
                ' Raised on every assignment, even when the value is unchanged.
                Me.RaisePropertyChanged("aeCConE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                ' Only replacing the array is reported; changes inside it raise no event.
                Me.RaisePropertyChanged("list")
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
                ' facadeSpecified must also be set for this value to be written.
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
                ' XmlIgnore keeps this flag out of the XML; it only decides whether facade is
                ' emitted.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Bindings refresh only when the name passed matches the property exactly.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCConEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first (Order 0). Unlike the request payloads, this class has a named schema
        ''' type, not an anonymous one, so it can be nested inside other messages, as in
        ''' findAeCConEByDocument.
        ''' </summary>
        Private attributesField As AeCConETypeAttributes
        
        ''' <summary>
        ''' Written second (Order 1), after attributes, matching the element sequence the XML schema
        ''' expects.
        ''' </summary>
        Private detailsField As AeCConETypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCConETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Raised on each assignment; replacing attributes does not clear details.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCConETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Raised on each assignment, even when the same object is assigned again.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises with Me as sender, so a listener attached to several entities can tell which
            ' one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
