' Defines XML-serializable request payloads, unwrapped message contracts and channel-based clients
' for two remote operations, plus payload, result and message types for a third lookup. A caller
' fills a payload object such as findAeIExtEByDocument and passes it to the matching client's
' convenience method. That method wraps the payload in a Request message and sends it over the
' ClientBase channel through the explicitly implemented port-type method, then unwraps the
' Response field. Every payload class raises PropertyChanged from each setter, and each
' constructor presets a facade value. That preset is only written once facadeSpecified is True,
' because the XmlSerializer reads the Specified companion to decide whether to emit the attribute.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findAeIExtEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first (Order 0) as an element named aeIExtE; while the field is Nothing the
        ''' serializer leaves the element out. Because Order is used on one element here, the
        ''' XmlSerializer requires it on every element member of this class, so a new element
        ''' property needs its own Order value.
        ''' </summary>
        Private aeIExtEField As AeIExtEType
        
        ''' <summary>
        ''' A Nothing array leaves out the whole list wrapper element, while an empty array writes
        ''' an empty wrapper; each entry becomes a sortOrder child, in array order.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Sent as an XML attribute rather than an element, which is why it carries no Order; its
        ''' value reaches the wire only while facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so a freshly built payload omits facade even though the constructor set
        ''' FINANCE; when reading XML the deserializer sets this to True if the attribute was
        ''' present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets the value so that setting only facadeSpecified to True sends FINANCE without
            ' assigning facade explicitly.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIExtE() As AeIExtEType
            Get
                Return Me.aeIExtEField
            End Get
            Set
                Me.aeIExtEField = value
                ' Raised on every assignment, even when the same reference is assigned again, so
                ' listeners can receive repeated notifications for an unchanged value.
                Me.RaisePropertyChanged("aeIExtE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' Hands back the stored array reference itself, so a caller writing into its
                ' elements changes what will be serialized without any notification.
                Return Me.listField
            End Get
            Set
                Me.listField = value
                ' Only replacing the whole array raises PropertyChanged; editing an element of the
                ' existing array does not.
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
                ' Assigning facade does not set facadeSpecified; both must be set for a new value
                ' such as WORKMGT to be serialized.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML; the serializer instead matches it by
                ' name (facade plus Specified) and treats False as "attribute absent".
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously inside the setter that raised the change, before that setter
        ''' returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent checks for attached handlers itself, so setters work even when nobody has
            ' subscribed; the argument carries the property name exactly as each setter spells it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class findAeIExtEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIExtEByDocument As findAeIExtEByDocument
        
        '''<remarks/>
        Public Sub New()
            ' IsWrapped False places this single body member directly as the root of the SOAP
            ' body, so its element name and namespace are what the service sees first.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeIExtEByDocument As findAeIExtEByDocument)
            MyBase.New
            ' Stores the payload reference as given, so edits made to that object before the call
            ' is sent are still included.
            Me.findAeIExtEByDocument = findAeIExtEByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class findAeIExtEByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeIExtE", IsNullable:=false)>  _
        Public aeIExtEList() As AeIExtEType
        
        '''<remarks/>
        Public Sub New()
            ' With an unwrapped body, the reply's aeIExtEList element fills this array, each
            ' aeIExtE child becoming one entry in document order.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeIExtEList() As AeIExtEType)
            MyBase.New
            ' Keeps the caller's array reference rather than a copy.
            Me.aeIExtEList = aeIExtEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class findAeIExtEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of findAeIExtEByDocumentPortType)
        Implements findAeIExtEByDocumentPortType
        
        '''<remarks/>
        Public Sub New()
            ' Reads the client endpoint for this contract from configuration; ClientBase throws
            ' when configuration holds none or more than one such endpoint.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects a named endpoint element, needed when several configured endpoints share
            ' this contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Takes binding and behaviors from the named endpoint but sends to remoteAddress, a
            ' URI string turned into an EndpointAddress.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string form, but the EndpointAddress can also carry identity and
            ' headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client entirely in code, without reading configuration.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeIExtEByDocumentPortType_findAeIExtEByDocument(ByVal request As findAeIExtEByDocumentRequest) As findAeIExtEByDocumentResponse Implements findAeIExtEByDocumentPortType.findAeIExtEByDocument
            ' The explicit implementation of the port-type operation; MyBase.Channel creates the
            ' channel on first use, and the call blocks until the reply arrives, letting faults
            ' and timeouts surface as exceptions.
            Return MyBase.Channel.findAeIExtEByDocument(request)
        End Function
        
        '''<remarks/>
        Public Function findAeIExtEByDocument(ByVal findAeIExtEByDocument1 As findAeIExtEByDocument) As AeIExtEType()
            ' VB does not let a parameter share its function's name, hence the 1 suffix on the
            ' payload argument.
            Dim inValue As findAeIExtEByDocumentRequest = New findAeIExtEByDocumentRequest
            inValue.findAeIExtEByDocument = findAeIExtEByDocument1
            ' Casting Me to the port-type interface routes the call to the explicit implementation
            ' above, the only path that reaches the channel.
            Dim retVal As findAeIExtEByDocumentResponse = CType(Me,findAeIExtEByDocumentPortType).findAeIExtEByDocument(inValue)
            ' Returns only the unwrapped array; it is Nothing when the reply carried no list
            ' element, so callers must test before iterating.
            Return retVal.aeIExtEList
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeIExtEByDocumentPortType_findAeIExtEByDocumentAsync(ByVal request As findAeIExtEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIExtEByDocumentResponse) Implements findAeIExtEByDocumentPortType.findAeIExtEByDocumentAsync
            ' Returns at once with a Task that completes when the reply arrives, or faults with
            ' the communication error.
            Return MyBase.Channel.findAeIExtEByDocumentAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAeIExtEByDocumentAsync(ByVal findAeIExtEByDocument As findAeIExtEByDocument) As System.Threading.Tasks.Task(Of findAeIExtEByDocumentResponse)
            ' Unlike the synchronous form, this returns a Task of the whole Response message, so
            ' the awaiting caller reads aeIExtEList itself; the parameter may keep the payload's
            ' name because the method name ends in Async.
            Dim inValue As findAeIExtEByDocumentRequest = New findAeIExtEByDocumentRequest
            inValue.findAeIExtEByDocument = findAeIExtEByDocument
            Return CType(Me,findAeIExtEByDocumentPortType).findAeIExtEByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class templateAeCpPayApp
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This payload's only content is the facade attribute, so with facadeSpecified left False
        ''' the request element is sent with no attributes and no children.
        ''' </summary>
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Preset to PURCHASING, which is sent only after facadeSpecified is set to True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                ' As in the other payloads, assigning facade leaves facadeSpecified unchanged.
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
                ' Setting this True is what makes the serializer emit facade at all.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same event helper as the other payload classes; handlers run before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class templateAeCpPayAppRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCpPayApp As templateAeCpPayApp
        
        '''<remarks/>
        Public Sub New()
            ' Unwrapped contract: the templateAeCpPayApp element becomes the SOAP body root.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal templateAeCpPayApp As templateAeCpPayApp)
            MyBase.New
            ' Keeps the caller's payload reference, not a copy.
            Me.templateAeCpPayApp = templateAeCpPayApp
        End Sub
    End Class
    
    '''<remarks/>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class templateAeCpPayAppResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCpPayApp As AeCpPayAppType
        
        '''<remarks/>
        Public Sub New()
            ' The reply body holds one aeCpPayApp element rather than a list, so this field holds
            ' a single object.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeCpPayApp As AeCpPayAppType)
            MyBase.New
            ' Stores the given object reference unchanged.
            Me.aeCpPayApp = aeCpPayApp
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class templateAeCpPayAppPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of templateAeCpPayAppPortType)
        Implements templateAeCpPayAppPortType
        
        '''<remarks/>
        Public Sub New()
            ' Constructor overloads behave as in the first client: configuration lookup, named
            ' endpoint, address override, or binding built in code.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Named endpoint selection for when several endpoints share this contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Address string overrides the configured endpoint address.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' EndpointAddress form can also carry identity and headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' No configuration is read when binding and address are supplied.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAeCpPayAppPortType_templateAeCpPayApp(ByVal request As templateAeCpPayAppRequest) As templateAeCpPayAppResponse Implements templateAeCpPayAppPortType.templateAeCpPayApp
            ' Explicit interface implementation; the channel is created on first use and the call
            ' blocks until the reply or an exception.
            Return MyBase.Channel.templateAeCpPayApp(request)
        End Function
        
        '''<remarks/>
        Public Function templateAeCpPayApp(ByVal templateAeCpPayApp1 As templateAeCpPayApp) As AeCpPayAppType
            ' The 1 suffix avoids a parameter sharing the function's name.
            Dim inValue As templateAeCpPayAppRequest = New templateAeCpPayAppRequest
            inValue.templateAeCpPayApp = templateAeCpPayApp1
            ' Dispatches through the interface cast so the explicit implementation above sends the
            ' message.
            Dim retVal As templateAeCpPayAppResponse = CType(Me,templateAeCpPayAppPortType).templateAeCpPayApp(inValue)
            ' Returns Nothing when the reply body has no aeCpPayApp element.
            Return retVal.aeCpPayApp
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAeCpPayAppPortType_templateAeCpPayAppAsync(ByVal request As templateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of templateAeCpPayAppResponse) Implements templateAeCpPayAppPortType.templateAeCpPayAppAsync
            ' Asynchronous channel call; the Task faults on communication errors instead of
            ' throwing here.
            Return MyBase.Channel.templateAeCpPayAppAsync(request)
        End Function
        
        '''<remarks/>
        Public Function templateAeCpPayAppAsync(ByVal templateAeCpPayApp As templateAeCpPayApp) As System.Threading.Tasks.Task(Of templateAeCpPayAppResponse)
            ' Returns the Response message Task rather than the unwrapped AeCpPayAppType, unlike
            ' the synchronous method.
            Dim inValue As templateAeCpPayAppRequest = New templateAeCpPayAppRequest
            inValue.templateAeCpPayApp = templateAeCpPayApp
            ' Same interface cast as the synchronous path, reaching the explicit async
            ' implementation.
            Return CType(Me,templateAeCpPayAppPortType).templateAeCpPayAppAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findTimeCardDocumentDTOByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first (Order 0) as timeCardDocumentDTO; a Nothing value omits the element.
        ''' </summary>
        Private timeCardDocumentDTOField As TimeCardDocumentDTOType
        
        ''' <summary>
        ''' Serialized after timeCardDocumentDTO as a list wrapper of sortOrder elements; Nothing
        ''' omits the wrapper, an empty array writes it empty.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' XML attribute, written only while facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so WORKMGT from the constructor is not sent until this is set.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets WORKMGT, which reaches the wire only after facadeSpecified becomes True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property timeCardDocumentDTO() As TimeCardDocumentDTOType
            Get
                Return Me.timeCardDocumentDTOField
            End Get
            Set
                Me.timeCardDocumentDTOField = value
                ' Raised on every assignment, including reassigning the same object.
                Me.RaisePropertyChanged("timeCardDocumentDTO")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' Returns the stored array reference, so element edits bypass notification.
                Return Me.listField
            End Get
            Set
                Me.listField = value
                ' Only replacing the whole array raises a notification.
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
                ' Does not touch facadeSpecified; set both to send a new value.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Ignored by XML; matched by name to gate the facade attribute.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                ' Raised like the other properties.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously within the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class TimeCardDocumentDTOType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A named schema type, unlike the anonymous payload types, so the same class serves both
        ''' as this request's element and as each timeCardDocumentDTO item in the response list;
        ''' components is its only content.
        ''' </summary>
        Private componentsField As TimeCardDocumentDTOTypeComponents
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property components() As TimeCardDocumentDTOTypeComponents
            Get
                Return Me.componentsField
            End Get
            Set
                Me.componentsField = value
                ' Replacing components raises the notification here; changes inside the components
                ' object raise their own notifications on that object only.
                Me.RaisePropertyChanged("components")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers attached here see only the components replacement, not inner changes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class TimeCardDocumentDTOTypeComponents
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Neither member declares an XmlElement Order, which is allowed because the Order
        ''' requirement applies only once some member of a class uses it.
        ''' </summary>
        Private aePWkaEField As AePWkaEType
        
        ''' <summary>
        ''' Like aePWkaE, left Nothing unless set, in which case its element is omitted.
        ''' </summary>
        Private aePWkaDField As AePWkaDType
        
        '''<remarks/>
        Public Property aePWkaE() As AePWkaEType
            Get
                Return Me.aePWkaEField
            End Get
            Set
                Me.aePWkaEField = value
                ' Raised on every assignment, even an unchanged one.
                Me.RaisePropertyChanged("aePWkaE")
            End Set
        End Property
        
        '''<remarks/>
        Public Property aePWkaD() As AePWkaDType
            Get
                Return Me.aePWkaDField
            End Get
            Set
                Me.aePWkaDField = value
                ' Same notification rule as aePWkaE.
                Me.RaisePropertyChanged("aePWkaD")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class findTimeCardDocumentDTOByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findTimeCardDocumentDTOByDocument As findTimeCardDocumentDTOByDocument
        
        '''<remarks/>
        Public Sub New()
            ' Unwrapped contract: the findTimeCardDocumentDTOByDocument element is the SOAP body
            ' root.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findTimeCardDocumentDTOByDocument As findTimeCardDocumentDTOByDocument)
            MyBase.New
            ' Keeps the caller's payload reference, so later edits are still sent.
            Me.findTimeCardDocumentDTOByDocument = findTimeCardDocumentDTOByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class findTimeCardDocumentDTOByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("timeCardDocumentDTO", IsNullable:=false)>  _
        Public timeCardDocumentDTOList() As TimeCardDocumentDTOType
        
        '''<remarks/>
        Public Sub New()
            ' The reply's timeCardDocumentDTOList element fills this array, one entry per
            ' timeCardDocumentDTO child.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal timeCardDocumentDTOList() As TimeCardDocumentDTOType)
            MyBase.New
            ' Stores the caller's array reference rather than a copy.
            Me.timeCardDocumentDTOList = timeCardDocumentDTOList
        End Sub
    End Class
End Namespace
