' Builds and sends SOAP lookup and insert requests for the QUADALIN service through WCF. Each find
' operation follows the same path. A body object such as findAeCConInvoiceCByDocument is filled in
' by the caller, wrapped in a matching Request message contract, and passed by the PortTypeClient
' through its ClientBase channel. The caller gets back either the unwrapped result array or, on
' the async path, the whole Response object. The body classes serialize through XmlSerializer and
' raise PropertyChanged on every property set. Their facade attribute is written only when the
' paired facadeSpecified flag is True.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace QUADALIN
    
    ''' <summary>
    ''' WCF client for the findAeCConInvoiceCByDocument operation; instances hold a channel from
    ''' ClientBase, so a caller should Close or Abort the client when done with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCConInvoiceCByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType
        
        ''' <summary>
        ''' With no arguments ClientBase reads the client endpoint for this contract from
        ''' configuration, and throws if config has none or more than one such endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configuration endpoint element whose name matches endpointConfigurationName.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named endpoint but replaces its address with
        ''' remoteAddress, given here as a URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, with the override address given as an EndpointAddress so
        ''' identity and headers can also be supplied.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Skips configuration entirely; the caller supplies both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation hidden from IntelliSense; this is the one place the
        ''' synchronous call reaches the channel, which sends the request message and blocks until
        ''' the reply is read.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeCConInvoiceCByDocumentPortType_findAeCConInvoiceCByDocument(ByVal request As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest) As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentResponse Implements OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType.findAeCConInvoiceCByDocument
            Return MyBase.Channel.findAeCConInvoiceCByDocument(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload: takes only the body object, builds the unwrapped Request contract
        ''' around it, and hands back just the result array instead of the Response wrapper.
        ''' </summary>
        Public Function findAeCConInvoiceCByDocument(ByVal findAeCConInvoiceCByDocument1 As OnlineForms.QUADALIN.findAeCConInvoiceCByDocument) As OnlineForms.QUADALIN.AeCConInvoiceCType()
            Dim inValue As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest = New OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest()
            inValue.findAeCConInvoiceCByDocument = findAeCConInvoiceCByDocument1
            Dim retVal As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType).findAeCConInvoiceCByDocument(inValue)
            ' The array is returned as it came off the wire, so the caller must handle whatever
            ' the Response carries, including Nothing.
            Return retVal.aeCConInvoiceCList
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the channel call; the returned Task completes when the reply
        ''' arrives or faults if the call fails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeCConInvoiceCByDocumentPortType_findAeCConInvoiceCByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType.findAeCConInvoiceCByDocumentAsync
            Return MyBase.Channel.findAeCConInvoiceCByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole Response Task, so after awaiting
        ''' it the caller reads aeCConInvoiceCList from the result.
        ''' </summary>
        Public Function findAeCConInvoiceCByDocumentAsync(ByVal findAeCConInvoiceCByDocument As OnlineForms.QUADALIN.findAeCConInvoiceCByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest = New OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest()
            inValue.findAeCConInvoiceCByDocument = findAeCConInvoiceCByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType).findAeCConInvoiceCByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCApiConEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Search criteria element, serialized first (Order 0); left Nothing unless the caller sets
        ''' it.
        ''' </summary>
        Private aeCApiConEField As AeCApiConEType
        
        ''' <summary>
        ''' Optional sort entries, serialized second inside a list element with one sortOrder child
        ''' per entry.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Value for the facade XML attribute; PURCHASING is set in the constructor.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified; while False, XmlSerializer leaves the facade attribute out, even
        ''' though facadeField holds a default.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Example: a new instance has facade = PURCHASING but facadeSpecified = False, so no
            ' facade attribute is sent until the caller sets facadeSpecified to True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiConE() As AeCApiConEType
            Get
                Return Me.aeCApiConEField
            End Get
            Set
                ' Each setter stores the value and then notifies, with no equality check, so
                ' assigning the same value again still raises PropertyChanged.
                Me.aeCApiConEField = value
                Me.RaisePropertyChanged("aeCApiConE")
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
                ' Stores the array reference as given; later edits to the caller's array elements
                ' are seen here but raise no event.
                Me.listField = value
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
                ' Setting facade does not set facadeSpecified; both must be set for the chosen
                ' value to reach the wire.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Marked XmlIgnore so it is never serialized itself; XmlSerializer reads it by
                ' name to decide whether to emit facade.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every property setter in this class with the property's name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work without
        ''' subscribers.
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
    Public Class findAeCApiConEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCApiConEByDocument As OnlineForms.QUADALIN.findAeCApiConEByDocument
        
        ''' <summary>
        ''' Message contract with IsWrapped false: the body member becomes the top-level element of
        ''' the SOAP body, with no extra operation wrapper around it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets the request be built in one step instead of assigning the public field afterwards.
        ''' </summary>
        Public Sub New(ByVal findAeCApiConEByDocument As OnlineForms.QUADALIN.findAeCApiConEByDocument)
            MyBase.New
            Me.findAeCApiConEByDocument = findAeCApiConEByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCApiConEByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConE", IsNullable:=false)>  _
        Public aeCApiConEList() As AeCApiConEType
        
        ''' <summary>
        ''' Receives the reply body; the list field maps to an element holding one aeCApiConE child
        ''' per result.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the result array directly, which is useful when building a reply by hand in tests.
        ''' </summary>
        Public Sub New(ByVal aeCApiConEList() As AeCApiConEType)
            MyBase.New
            Me.aeCApiConEList = aeCApiConEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCApiConEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType
        
        ''' <summary>
        ''' Client for findAeCApiConEByDocument; its constructors, channel call and async path
        ''' mirror the invoice client above.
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
        Function QUADALIN_findAeCApiConEByDocumentPortType_findAeCApiConEByDocument(ByVal request As OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest) As OnlineForms.QUADALIN.findAeCApiConEByDocumentResponse Implements OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType.findAeCApiConEByDocument
            Return MyBase.Channel.findAeCApiConEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the body in a Request, calls through the interface to reach the channel, and
        ''' returns only aeCApiConEList.
        ''' </summary>
        Public Function findAeCApiConEByDocument(ByVal findAeCApiConEByDocument1 As OnlineForms.QUADALIN.findAeCApiConEByDocument) As OnlineForms.QUADALIN.AeCApiConEType()
            Dim inValue As OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest = New OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest()
            inValue.findAeCApiConEByDocument = findAeCApiConEByDocument1
            ' Blocks until the service replies; a SOAP fault or transport error comes out of this
            ' call as an exception.
            Dim retVal As OnlineForms.QUADALIN.findAeCApiConEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType).findAeCApiConEByDocument(inValue)
            Return retVal.aeCApiConEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeCApiConEByDocumentPortType_findAeCApiConEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType.findAeCApiConEByDocumentAsync
            Return MyBase.Channel.findAeCApiConEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Response Task rather than the array; await it and read aeCApiConEList.
        ''' </summary>
        Public Function findAeCApiConEByDocumentAsync(ByVal findAeCApiConEByDocument As OnlineForms.QUADALIN.findAeCApiConEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest = New OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest()
            inValue.findAeCApiConEByDocument = findAeCApiConEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType).findAeCApiConEByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSFlrDByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Criteria element for the floor lookup, serialized first; list and facade follow the same
        ''' rules as the other find bodies.
        ''' </summary>
        Private aeSFlrDField As AeSFlrDType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults facade to PROPERTY rather than PURCHASING, but as elsewhere it is only sent
            ' when facadeSpecified is True.
            Me.facadeField = FacadeType.PROPERTY
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFlrD() As AeSFlrDType
            Get
                Return Me.aeSFlrDField
            End Get
            Set
                Me.aeSFlrDField = value
                Me.RaisePropertyChanged("aeSFlrD")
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
                ' No check ties the facade value to the criteria type; any FacadeType member is
                ' accepted and sent as set.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSFlrDByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSFlrDByDocument As OnlineForms.QUADALIN.findAeSFlrDByDocument
        
        ''' <summary>
        ''' Unwrapped message contract: findAeSFlrDByDocument is placed directly in the SOAP body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSFlrDByDocument As OnlineForms.QUADALIN.findAeSFlrDByDocument)
            MyBase.New
            Me.findAeSFlrDByDocument = findAeSFlrDByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSFlrDByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSFlrD", IsNullable:=false)>  _
        Public aeSFlrDList() As AeSFlrDType
        
        ''' <summary>
        ''' Holds the reply array of AeSFlrDType items, each read from an aeSFlrD element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSFlrDList() As AeSFlrDType)
            MyBase.New
            Me.aeSFlrDList = aeSFlrDList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSFlrDByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSFlrDByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeSFlrDByDocumentPortType
        
        ''' <summary>
        ''' Client for findAeSFlrDByDocument, with the same constructor choices and call pattern as
        ''' the two clients above.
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
        Function QUADALIN_findAeSFlrDByDocumentPortType_findAeSFlrDByDocument(ByVal request As OnlineForms.QUADALIN.findAeSFlrDByDocumentRequest) As OnlineForms.QUADALIN.findAeSFlrDByDocumentResponse Implements OnlineForms.QUADALIN.findAeSFlrDByDocumentPortType.findAeSFlrDByDocument
            Return MyBase.Channel.findAeSFlrDByDocument(request)
        End Function
        
        ''' <summary>
        ''' Synchronous lookup: wrap, call through the interface, then return aeSFlrDList.
        ''' </summary>
        Public Function findAeSFlrDByDocument(ByVal findAeSFlrDByDocument1 As OnlineForms.QUADALIN.findAeSFlrDByDocument) As OnlineForms.QUADALIN.AeSFlrDType()
            Dim inValue As OnlineForms.QUADALIN.findAeSFlrDByDocumentRequest = New OnlineForms.QUADALIN.findAeSFlrDByDocumentRequest()
            inValue.findAeSFlrDByDocument = findAeSFlrDByDocument1
            Dim retVal As OnlineForms.QUADALIN.findAeSFlrDByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSFlrDByDocumentPortType).findAeSFlrDByDocument(inValue)
            Return retVal.aeSFlrDList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeSFlrDByDocumentPortType_findAeSFlrDByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSFlrDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSFlrDByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSFlrDByDocumentPortType.findAeSFlrDByDocumentAsync
            Return MyBase.Channel.findAeSFlrDByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Async form returning the full Response Task; the result array is read from aeSFlrDList
        ''' after awaiting.
        ''' </summary>
        Public Function findAeSFlrDByDocumentAsync(ByVal findAeSFlrDByDocument As OnlineForms.QUADALIN.findAeSFlrDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSFlrDByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeSFlrDByDocumentRequest = New OnlineForms.QUADALIN.findAeSFlrDByDocumentRequest()
            inValue.findAeSFlrDByDocument = findAeSFlrDByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeSFlrDByDocumentPortType).findAeSFlrDByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeCpExtE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record to insert; unlike the find bodies this body carries no sort list, only the record
        ''' and the facade attribute.
        ''' </summary>
        Private aeCpExtEField As AeCpExtEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Controls whether the facade attribute is serialized; False by default, so the CP default
        ''' set below is not sent on its own.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' CP is the default facade value for inserts; set facadeSpecified to True to include
            ' it in the request.
            Me.facadeField = FacadeType.CP
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpExtE() As AeCpExtEType
            Get
                Return Me.aeCpExtEField
            End Get
            Set
                ' Replaces the whole record reference; edits made inside the record afterwards do
                ' not raise this class's event.
                Me.aeCpExtEField = value
                Me.RaisePropertyChanged("aeCpExtE")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Attribute part of the record, serialized before details because of the Order values.
        ''' </summary>
        Private attributesField As AeCpExtETypeAttributes
        
        ''' <summary>
        ''' Detail part of the record, serialized second; both parts start as Nothing because the
        ''' class has no constructor that fills them.
        ''' </summary>
        Private detailsField As AeCpExtETypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpExtETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Raises PropertyChanged on every assignment, whether or not the value changed.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpExtETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Notifies listeners when attributes or details is reassigned; changes inside those
        ''' objects are not reported here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
