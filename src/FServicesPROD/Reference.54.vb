' Defines the SOAP message types and client proxies for several operations of a remote web
' service: inserting a plan record, fetching a project template, and looking up two record types
' from a sample document. A caller fills a document object such as findAeJPrjEByDocument and
' passes it to a PortTypeClient method. That method wraps it in the matching Request message
' contract and sends it through the ClientBase channel. It then hands back one member of the
' response, or for the Async forms the whole response. Document classes raise PropertyChanged from
' every setter, and each sets its own default facade that is only sent once facadeSpecified is
' True.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Has no data members, so it serializes as an element with no content; no code in the class
    ''' calls RaisePropertyChanged, so its event is never raised from here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed; the
        ''' name passed is a string literal, so renaming a property means updating that string by
        ''' hand.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped False makes the insertAePlanProE member itself the SOAP body element, with no
    ''' extra wrapper element named after the operation around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAePlanProERequest
        
        ''' <summary>
        ''' The field is public because a message contract serializes its members directly; Order 0
        ''' places it first, and it is the only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAePlanProE As insertAePlanProE
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create the instance before assigning
        ''' the field; the other constructor only saves a separate assignment.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAePlanProE As insertAePlanProE)
            MyBase.New
            Me.insertAePlanProE = insertAePlanProE
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase owns the channel that this proxy uses; each call runs from the public convenience
    ''' method to the interface implementation and then to MyBase.Channel, which serializes and
    ''' sends the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAePlanProEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of insertAePlanProEPortType)
        Implements insertAePlanProEPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase takes the binding and address from the endpoint configured
        ''' for this contract in the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name selects one endpoint element in configuration, which matters when several
        ''' endpoints are declared for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The endpoint's binding still comes from configuration; only its address is replaced by
        ''' the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address are both supplied in code, so this constructor needs no
        ''' configuration entry.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member under a prefixed name, and EditorBrowsable Advanced
        ''' hides it from normal IntelliSense; it passes the request to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAePlanProEPortType_insertAePlanProE(ByVal request As insertAePlanProERequest) As updateAePPhsPredResponse Implements insertAePlanProEPortType.insertAePlanProE
            Return MyBase.Channel.insertAePlanProE(request)
        End Function
        
        ''' <summary>
        ''' The parameter ends in 1 because, inside a VB function, the function's own name refers to
        ''' its return variable, so a parameter cannot share it. The method wraps the document,
        ''' makes the call, and returns just the success member.
        ''' </summary>
        Public Function insertAePlanProE(ByVal insertAePlanProE1 As insertAePlanProE) As success
            Dim inValue As insertAePlanProERequest = New insertAePlanProERequest()
            inValue.insertAePlanProE = insertAePlanProE1
            ' The cast is required: calling Me.insertAePlanProE would bind to this public method,
            ' which takes the document rather than the request, so only the interface reaches the
            ' prefixed implementation.
            Dim retVal As updateAePPhsPredResponse = CType(Me,insertAePlanProEPortType).insertAePlanProE(inValue)
            ' Only the success member of the response reaches the caller.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the prefixed implementation; the task comes straight from
        ''' the channel, and awaiting it surfaces any communication or fault exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAePlanProEPortType_insertAePlanProEAsync(ByVal request As insertAePlanProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements insertAePlanProEPortType.insertAePlanProEAsync
            Return MyBase.Channel.insertAePlanProEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this one does not unwrap: the task yields the whole
        ''' response and the caller reads success after awaiting. Because of the Async suffix, the
        ''' parameter can keep the type's name here.
        ''' </summary>
        Public Function insertAePlanProEAsync(ByVal insertAePlanProE As insertAePlanProE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As insertAePlanProERequest = New insertAePlanProERequest()
            inValue.insertAePlanProE = insertAePlanProE
            Return CType(Me,insertAePlanProEPortType).insertAePlanProEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' A request document that carries only the facade attribute; it is sent inside
    ''' templateAeJPrjERequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeJPrjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer treats a Boolean member named facadeSpecified as the switch for whether
        ''' facade is written or was read; it starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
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
        ''' XmlIgnore keeps the flag itself out of the XML. Example: a new instance has facade
        ''' WORKMGT and facadeSpecified False, so no facade attribute is sent. Setting facade to
        ''' CONTRACT still sends nothing, because the facade setter never touches this flag.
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
        
        ''' <summary>
        ''' When the document is deserialized without a facade attribute, facade keeps the WORKMGT
        ''' assigned here while facadeSpecified stays False.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract whose single body member is the template document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeJPrjERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeJPrjE As templateAeJPrjE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeJPrjE As templateAeJPrjE)
            MyBase.New
            Me.templateAeJPrjE = templateAeJPrjE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the template operation, built the same way as the insert client: a convenience
    ''' method, then the interface, then the channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAeJPrjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of templateAeJPrjEPortType)
        Implements templateAeJPrjEPortType
        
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
        Function FServicesPROD_templateAeJPrjEPortType_templateAeJPrjE(ByVal request As templateAeJPrjERequest) As findAeJPrjEByKeyResponse Implements templateAeJPrjEPortType.templateAeJPrjE
            Return MyBase.Channel.templateAeJPrjE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the document and returns only the aeJPrjE member of the response; the parameter
        ''' has a 1 suffix for the same VB naming rule as in the insert client.
        ''' </summary>
        Public Function templateAeJPrjE(ByVal templateAeJPrjE1 As templateAeJPrjE) As AeJPrjEType
            Dim inValue As templateAeJPrjERequest = New templateAeJPrjERequest()
            inValue.templateAeJPrjE = templateAeJPrjE1
            Dim retVal As findAeJPrjEByKeyResponse = CType(Me,templateAeJPrjEPortType).templateAeJPrjE(inValue)
            Return retVal.aeJPrjE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAeJPrjEPortType_templateAeJPrjEAsync(ByVal request As templateAeJPrjERequest) As System.Threading.Tasks.Task(Of findAeJPrjEByKeyResponse) Implements templateAeJPrjEPortType.templateAeJPrjEAsync
            Return MyBase.Channel.templateAeJPrjEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the full response; the caller reads aeJPrjE from it after awaiting.
        ''' </summary>
        Public Function templateAeJPrjEAsync(ByVal templateAeJPrjE As templateAeJPrjE) As System.Threading.Tasks.Task(Of findAeJPrjEByKeyResponse)
            Dim inValue As templateAeJPrjERequest = New templateAeJPrjERequest()
            inValue.templateAeJPrjE = templateAeJPrjE
            Return CType(Me,templateAeJPrjEPortType).templateAeJPrjEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' A request document that holds a sample AeJPrjEType record, a list of sort entries and a
    ''' facade attribute; its elements are written in Order 0 then Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeJPrjEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeJPrjEField As AeJPrjEType
        
        ''' <summary>
        ''' Holds the sort entries; Nothing and an empty array serialize differently, because the
        ''' list element is left out for Nothing but written empty for zero items.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires Order on every element member of the
        ''' type, so a new element here also needs an Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeJPrjE() As AeJPrjEType
            Get
                Return Me.aeJPrjEField
            End Get
            Set
                Me.aeJPrjEField = value
                Me.RaisePropertyChanged("aeJPrjE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a list wrapper element holding one sortOrder element per entry, and the items
        ''' are not marked nillable.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute of the document element rather than as a child element, and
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
        ''' Same Specified rule as in templateAeJPrjE: facade is emitted only while this flag is
        ''' True.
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
        
        ''' <summary>
        ''' Defaults facade to WORKMGT, which is only sent once facadeSpecified is also set.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped contract whose body is the findAeJPrjEByDocument element itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeJPrjEByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeJPrjEByDocument As findAeJPrjEByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeJPrjEByDocument As findAeJPrjEByDocument)
            MyBase.New
            Me.findAeJPrjEByDocument = findAeJPrjEByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Response body is a single array element whose items are each named aeJPrjE; IsNullable False
    ''' means the items are not marked nillable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeJPrjEByDocumentResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjE", IsNullable:=false)>  _
        Public aeJPrjEList() As AeJPrjEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that stores the given array reference as the response's list.
        ''' </summary>
        Public Sub New(ByVal aeJPrjEList() As AeJPrjEType)
            MyBase.New
            Me.aeJPrjEList = aeJPrjEList
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the document search operation, following the same call path as the other clients
    ''' in this namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeJPrjEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of findAeJPrjEByDocumentPortType)
        Implements findAeJPrjEByDocumentPortType
        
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
        Function FServicesPROD_findAeJPrjEByDocumentPortType_findAeJPrjEByDocument(ByVal request As findAeJPrjEByDocumentRequest) As findAeJPrjEByDocumentResponse Implements findAeJPrjEByDocumentPortType.findAeJPrjEByDocument
            Return MyBase.Channel.findAeJPrjEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns the aeJPrjEList array from the response as it is; the caller gets an array, not
        ''' the response object.
        ''' </summary>
        Public Function findAeJPrjEByDocument(ByVal findAeJPrjEByDocument1 As findAeJPrjEByDocument) As AeJPrjEType()
            Dim inValue As findAeJPrjEByDocumentRequest = New findAeJPrjEByDocumentRequest()
            inValue.findAeJPrjEByDocument = findAeJPrjEByDocument1
            Dim retVal As findAeJPrjEByDocumentResponse = CType(Me,findAeJPrjEByDocumentPortType).findAeJPrjEByDocument(inValue)
            Return retVal.aeJPrjEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeJPrjEByDocumentPortType_findAeJPrjEByDocumentAsync(ByVal request As findAeJPrjEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeJPrjEByDocumentResponse) Implements findAeJPrjEByDocumentPortType.findAeJPrjEByDocumentAsync
            Return MyBase.Channel.findAeJPrjEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task; the caller reads aeJPrjEList after awaiting.
        ''' </summary>
        Public Function findAeJPrjEByDocumentAsync(ByVal findAeJPrjEByDocument As findAeJPrjEByDocument) As System.Threading.Tasks.Task(Of findAeJPrjEByDocumentResponse)
            Dim inValue As findAeJPrjEByDocumentRequest = New findAeJPrjEByDocumentRequest()
            inValue.findAeJPrjEByDocument = findAeJPrjEByDocument
            Return CType(Me,findAeJPrjEByDocumentPortType).findAeJPrjEByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' The same shape as findAeJPrjEByDocument, but for AeCInvDType records, with the same Order,
    ''' sortOrder and facadeSpecified rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCInvDByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCInvDField As AeCInvDType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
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
        
        <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                Me.RaisePropertyChanged("list")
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
        ''' As in the other documents, facade is left out of the XML unless this flag is set to
        ''' True.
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
        
        ''' <summary>
        ''' The default facade here is CONTRACT, unlike the WORKMGT default of the two AeJPrjE
        ''' documents; it is still only sent once facadeSpecified is True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CONTRACT
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract whose body is the findAeCInvDByDocument element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCInvDByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCInvDByDocument As findAeCInvDByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeCInvDByDocument As findAeCInvDByDocument)
            MyBase.New
            Me.findAeCInvDByDocument = findAeCInvDByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Its body is an array of aeCInvD items, laid out like findAeJPrjEByDocumentResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCInvDByDocumentResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCInvD", IsNullable:=false)>  _
        Public aeCInvDList() As AeCInvDType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeCInvDList() As AeCInvDType)
            MyBase.New
            Me.aeCInvDList = aeCInvDList
        End Sub
    End Class
    
End Namespace
