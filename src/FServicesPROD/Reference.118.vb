' Defines the XML-serializable data objects and message contracts for three SOAP operations, and
' the WCF client proxies that call them. Each data class keeps its values in private fields behind
' properties whose setters notify PropertyChanged listeners after every assignment. A synchronous
' call starts in a client's public convenience method, which wraps the caller's query object in a
' request message contract. It then routes the message through the client's own interface
' implementation to the ClientBase channel and unwraps the result from the response message. Async
' methods stop at the response message. XmlSerializer attributes fix element order, array item
' names, attribute placement and the optional facade attribute.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds five AttributeType values that serialize as child elements named after the properties.
    ''' AnonymousType:=true tells XmlSerializer that the schema type is declared inline inside its
    ''' parent element, so the class name never appears in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCConInvoiceDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private statusCodeField As AttributeType
        
        Private roleIdField As AttributeType
        
        Private dollarAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Setters never compare the old and new values, so assigning the same value again still
        ''' raises PropertyChanged, and listeners must tolerate repeated notifications.
        ''' </summary>
        Public Property statusCode() As AttributeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                ' The field is written before the event fires, so a handler that reads statusCode
                ' during the notification already sees the new value.
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        Public Property roleId() As AttributeType
            Get
                Return Me.roleIdField
            End Get
            Set
                Me.roleIdField = value
                Me.RaisePropertyChanged("roleId")
            End Set
        End Property
        
        Public Property dollarAmt() As AttributeType
            Get
                Return Me.dollarAmtField
            End Get
            Set
                Me.dollarAmtField = value
                Me.RaisePropertyChanged("dollarAmt")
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
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly; that field is Nothing while no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local before the check. If a handler detaches on another
            ' thread between the test and the call, the code still never invokes Nothing, because
            ' delegates are immutable and the local keeps the invocation list as it was.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Listeners match on this string, so each setter must pass its property's exact
                ' name, or bound consumers will not refresh that property.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no data members, so XmlSerializer writes it as an empty element. It carries the
    ''' same change-notification plumbing as the other data classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCConInvoiceDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Protected, so derived classes can raise notifications through the same
            ' snapshot-then-invoke path used elsewhere in this namespace.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the invoice document query. IsWrapped:=false makes WCF put the single
    ''' body member directly in the SOAP body with no extra operation wrapper, so the body element's
    ''' name and namespace come from the member below. EditorBrowsable Advanced hides the type from
    ''' default IntelliSense lists, since the client's convenience methods build it internally.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeCConInvoiceCByDocumentRequest
        
        ''' <summary>
        ''' Order:=0 makes this the first and only body part; any added body member needs its own
        ''' Order value to keep the wire layout fixed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCConInvoiceCByDocument As findAeCConInvoiceCByDocument
        
        ''' <summary>
        ''' Lets code create an empty message and assign the body member afterwards, which is how
        ''' the client's convenience methods build their requests.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeCConInvoiceCByDocument As findAeCConInvoiceCByDocument)
            MyBase.New
            Me.findAeCConInvoiceCByDocument = findAeCConInvoiceCByDocument
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeCConInvoiceCByDocumentResponse
        
        ''' <summary>
        ''' The array travels as a wrapper element named after the field, with one aeCConInvoiceC
        ''' child per entry. IsNullable:=false means entries are not written with an xsi:nil marker.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCConInvoiceC", IsNullable:=false)>  _
        Public aeCConInvoiceCList() As AeCConInvoiceCType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference as is; the constructor makes no copy.
        ''' </summary>
        Public Sub New(ByVal aeCConInvoiceCList() As AeCConInvoiceCType)
            MyBase.New
            Me.aeCConInvoiceCList = aeCConInvoiceCList
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the invoice document query. ClientBase creates and owns the channel. The class
    ''' also implements the contract itself, so the convenience methods go through the same typed
    ''' interface a raw channel exposes. As with any ClientBase, callers should Close it when done,
    ''' or Abort it after a communication failure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCConInvoiceCByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentPortType
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration. ClientBase
        ''' throws InvalidOperationException when the configuration holds no endpoint, or more than
        ''' one, for the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address replaces the address of the named configured endpoint, while that
        ''' endpoint's binding and behaviours still apply.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses configuration entirely, so code must supply both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation that hands the request message to the channel. The channel
        ''' serializes the message, sends it and blocks until a reply or a fault arrives. Accessing
        ''' MyBase.Channel creates the channel when needed, so the first call may also pay for
        ''' opening the client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeCConInvoiceCByDocumentPortType_findAeCConInvoiceCByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentRequest) As OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentResponse Implements OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentPortType.findAeCConInvoiceCByDocument
            Return MyBase.Channel.findAeCConInvoiceCByDocument(request)
        End Function
        
        ''' <summary>
        ''' The parameter ends in 1 because, inside a VB Function, the function's own name stands
        ''' for its return value. The method wraps the query object into a request, sends it through
        ''' the contract interface, and returns only aeCConInvoiceCList. That array comes back
        ''' exactly as deserialized and is Nothing when the reply carries no list element.
        ''' </summary>
        Public Function findAeCConInvoiceCByDocument(ByVal findAeCConInvoiceCByDocument1 As OnlineForms.FServicesPROD.findAeCConInvoiceCByDocument) As OnlineForms.FServicesPROD.AeCConInvoiceCType()
            Dim inValue As OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentRequest = New OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentRequest
            inValue.findAeCConInvoiceCByDocument = findAeCConInvoiceCByDocument1
            ' The cast to the contract interface sends the call through the implementation above.
            ' A service fault or transport error is raised here as an exception, so retVal is
            ' never read in that case.
            Dim retVal As OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentPortType).findAeCConInvoiceCByDocument(inValue)
            Return retVal.aeCConInvoiceCList
        End Function
        
        ''' <summary>
        ''' Returns the channel's Task unchanged; service faults surface when the task is awaited,
        ''' not when this method returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeCConInvoiceCByDocumentPortType_findAeCConInvoiceCByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentPortType.findAeCConInvoiceCByDocumentAsync
            Return MyBase.Channel.findAeCConInvoiceCByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response message, so callers read
        ''' aeCConInvoiceCList from the task's result themselves.
        ''' </summary>
        Public Function findAeCConInvoiceCByDocumentAsync(ByVal findAeCConInvoiceCByDocument As OnlineForms.FServicesPROD.findAeCConInvoiceCByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentRequest = New OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentRequest
            inValue.findAeCConInvoiceCByDocument = findAeCConInvoiceCByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentPortType).findAeCConInvoiceCByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query payload for the second document lookup. It carries an AeSFlrDType value, an array of
    ''' SortObjectType entries and a facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSFlrDByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSFlrDField As AeSFlrDType
        
        ''' <summary>
        ''' Holds the sort entries; it stays Nothing until a caller assigns an array.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Defaults to FacadeType.PROPERTY, but XmlSerializer writes the facade attribute only when
        ''' facadeSpecified is True. This default therefore never reaches the wire unless a caller
        ''' sets that flag. On reading, the serializer sets the flag to True only if the attribute
        ''' was present.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.PROPERTY
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Order values fix the element sequence: aeSFlrD first, then list. Once any element
        ''' member of a type uses Order, XmlSerializer requires every element member of that type to
        ''' carry one.
        ''' </summary>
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
        
        ''' <summary>
        ''' Serialized as a list wrapper holding one sortOrder child per entry. A Nothing array
        ''' omits the wrapper entirely, while an empty array writes an empty wrapper.
        ''' </summary>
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
        
        ''' <summary>
        ''' Written as an XML attribute on the enclosing element rather than as a child, and only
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
        ''' XmlIgnore keeps the flag itself off the wire. Assigning facade does not set this flag,
        ''' so a caller who wants a facade sent must set both properties.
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
    
    ''' <summary>
    ''' Same unwrapped layout as the invoice request: the findAeSFlrDByDocument object becomes the
    ''' SOAP body element directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSFlrDByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSFlrDByDocument As findAeSFlrDByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSFlrDByDocument As findAeSFlrDByDocument)
            MyBase.New
            Me.findAeSFlrDByDocument = findAeSFlrDByDocument
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSFlrDByDocumentResponse
        
        ''' <summary>
        ''' Each result is read from an aeSFlrD child of the aeSFlrDList wrapper. If the wrapper is
        ''' absent, the field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSFlrD", IsNullable:=false)>  _
        Public aeSFlrDList() As AeSFlrDType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSFlrDList() As AeSFlrDType)
            MyBase.New
            Me.aeSFlrDList = aeSFlrDList
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the second document lookup, built the same way as the invoice client:
    ''' ClientBase owns the channel, and this class implements the contract so its wrappers can
    ''' route through it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSFlrDByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSFlrDByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeSFlrDByDocumentPortType
        
        ''' <summary>
        ''' Uses the single configured endpoint for this contract and fails the same way as the
        ''' invoice client when none or several are configured.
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
        ''' Forwards the request message to the channel and blocks until the reply is deserialized
        ''' or an exception is raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeSFlrDByDocumentPortType_findAeSFlrDByDocument(ByVal request As OnlineForms.FServicesPROD.findAeSFlrDByDocumentRequest) As OnlineForms.FServicesPROD.findAeSFlrDByDocumentResponse Implements OnlineForms.FServicesPROD.findAeSFlrDByDocumentPortType.findAeSFlrDByDocument
            Return MyBase.Channel.findAeSFlrDByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the query object, sends it through the contract interface, and returns aeSFlrDList
        ''' unchanged. The result is Nothing when the reply has no list element, so callers should
        ''' test for that before iterating.
        ''' </summary>
        Public Function findAeSFlrDByDocument(ByVal findAeSFlrDByDocument1 As OnlineForms.FServicesPROD.findAeSFlrDByDocument) As OnlineForms.FServicesPROD.AeSFlrDType()
            Dim inValue As OnlineForms.FServicesPROD.findAeSFlrDByDocumentRequest = New OnlineForms.FServicesPROD.findAeSFlrDByDocumentRequest
            inValue.findAeSFlrDByDocument = findAeSFlrDByDocument1
            Dim retVal As OnlineForms.FServicesPROD.findAeSFlrDByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeSFlrDByDocumentPortType).findAeSFlrDByDocument(inValue)
            Return retVal.aeSFlrDList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeSFlrDByDocumentPortType_findAeSFlrDByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeSFlrDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSFlrDByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeSFlrDByDocumentPortType.findAeSFlrDByDocumentAsync
            Return MyBase.Channel.findAeSFlrDByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response message task rather than the array, so the caller unwraps
        ''' aeSFlrDList after awaiting.
        ''' </summary>
        Public Function findAeSFlrDByDocumentAsync(ByVal findAeSFlrDByDocument As OnlineForms.FServicesPROD.findAeSFlrDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSFlrDByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeSFlrDByDocumentRequest = New OnlineForms.FServicesPROD.findAeSFlrDByDocumentRequest
            inValue.findAeSFlrDByDocument = findAeSFlrDByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeSFlrDByDocumentPortType).findAeSFlrDByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Request payload that holds only a facade attribute and no child elements. Its serialized
    ''' element is empty unless facadeSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeAstLeaseInv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The default here is FacadeType.MP, unlike the PROPERTY default of the query class.
        ''' Either default is sent only when facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.MP
        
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
    
    ''' <summary>
    ''' Unwrapped request message: the templateAeAstLeaseInv object is placed directly in the SOAP
    ''' body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeAstLeaseInvRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeAstLeaseInv As templateAeAstLeaseInv
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeAstLeaseInv As templateAeAstLeaseInv)
            MyBase.New
            Me.templateAeAstLeaseInv = templateAeAstLeaseInv
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy for the template operation. This operation replies with the
    ''' findAeAstLeaseInvByKeyResponse message type rather than a response class of its own, so any
    ''' change to that class also changes how this reply is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeAstLeaseInvPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeAstLeaseInvPortType)
        Implements OnlineForms.FServicesPROD.templateAeAstLeaseInvPortType
        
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
        ''' Hands the template request to the channel and returns the reply typed as
        ''' findAeAstLeaseInvByKeyResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAeAstLeaseInvPortType_templateAeAstLeaseInv(ByVal request As OnlineForms.FServicesPROD.templateAeAstLeaseInvRequest) As OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyResponse Implements OnlineForms.FServicesPROD.templateAeAstLeaseInvPortType.templateAeAstLeaseInv
            Return MyBase.Channel.templateAeAstLeaseInv(request)
        End Function
        
        ''' <summary>
        ''' Returns the single aeAstLeaseInv member of the reply rather than an array; it is Nothing
        ''' when the reply lacks that element. The caller's object supplies only the facade
        ''' attribute, so set facadeSpecified to send a non-default request.
        ''' </summary>
        Public Function templateAeAstLeaseInv(ByVal templateAeAstLeaseInv1 As OnlineForms.FServicesPROD.templateAeAstLeaseInv) As OnlineForms.FServicesPROD.AeAstLeaseInvType
            Dim inValue As OnlineForms.FServicesPROD.templateAeAstLeaseInvRequest = New OnlineForms.FServicesPROD.templateAeAstLeaseInvRequest
            inValue.templateAeAstLeaseInv = templateAeAstLeaseInv1
            Dim retVal As OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyResponse = CType(Me,OnlineForms.FServicesPROD.templateAeAstLeaseInvPortType).templateAeAstLeaseInv(inValue)
            Return retVal.aeAstLeaseInv
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAeAstLeaseInvPortType_templateAeAstLeaseInvAsync(ByVal request As OnlineForms.FServicesPROD.templateAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyResponse) Implements OnlineForms.FServicesPROD.templateAeAstLeaseInvPortType.templateAeAstLeaseInvAsync
            Return MyBase.Channel.templateAeAstLeaseInvAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full findAeAstLeaseInvByKeyResponse task, so the caller reads aeAstLeaseInv
        ''' from the result after awaiting.
        ''' </summary>
        Public Function templateAeAstLeaseInvAsync(ByVal templateAeAstLeaseInv As OnlineForms.FServicesPROD.templateAeAstLeaseInv) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeAstLeaseInvRequest = New OnlineForms.FServicesPROD.templateAeAstLeaseInvRequest
            inValue.templateAeAstLeaseInv = templateAeAstLeaseInv
            Return CType(Me,OnlineForms.FServicesPROD.templateAeAstLeaseInvPortType).templateAeAstLeaseInvAsync(inValue)
        End Function
    End Class
    
End Namespace
