' Holds a service client proxy and XML-serializable message classes. The client wraps a caller's
' findAePReqEByDocument object in a request message and sends it over the inherited ClientBase
' channel, either blocking or as a Task. The blocking path unwraps the list from the response,
' while the async path returns the whole response. insertAeSFndApi and AeSFndApiType are payload
' shapes for XmlSerializer, with fixed element order. Every property setter stores the value and
' then raises PropertyChanged with the property's name.
Namespace QUADALIN
    
    ''' <summary>
    ''' The constructors pick the endpoint from configuration, from a configuration name plus an
    ''' address, or from an explicit binding and address, and pass that choice to ClientBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAePReqEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePReqEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAePReqEByDocumentPortType
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration.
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
        ''' This explicit interface implementation is hidden from IntelliSense and forwards the
        ''' already wrapped request message unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAePReqEByDocumentPortType_findAePReqEByDocument(ByVal request As OnlineForms.QUADALIN.findAePReqEByDocumentRequest) As OnlineForms.QUADALIN.findAePReqEByDocumentResponse Implements OnlineForms.QUADALIN.findAePReqEByDocumentPortType.findAePReqEByDocument
            Return MyBase.Channel.findAePReqEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Builds the request wrapper, sends it, and returns only aePReqEList, so callers never
        ''' handle the message envelope.
        ''' </summary>
        Public Function findAePReqEByDocument(ByVal findAePReqEByDocument1 As OnlineForms.QUADALIN.findAePReqEByDocument) As OnlineForms.QUADALIN.AePReqEType()
            Dim inValue As OnlineForms.QUADALIN.findAePReqEByDocumentRequest = New OnlineForms.QUADALIN.findAePReqEByDocumentRequest()
            inValue.findAePReqEByDocument = findAePReqEByDocument1
            ' Casting Me to the port type routes the call into the interface implementation above,
            ' which passes it on to the channel.
            Dim retVal As OnlineForms.QUADALIN.findAePReqEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAePReqEByDocumentPortType).findAePReqEByDocument(inValue)
            Return retVal.aePReqEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAePReqEByDocumentPortType_findAePReqEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePReqEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByDocumentResponse) Implements OnlineForms.QUADALIN.findAePReqEByDocumentPortType.findAePReqEByDocumentAsync
            Return MyBase.Channel.findAePReqEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the blocking version, the Task result is the full response message, so callers
        ''' read aePReqEList themselves after awaiting.
        ''' </summary>
        Public Function findAePReqEByDocumentAsync(ByVal findAePReqEByDocument As OnlineForms.QUADALIN.findAePReqEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAePReqEByDocumentRequest = New OnlineForms.QUADALIN.findAePReqEByDocumentRequest()
            inValue.findAePReqEByDocument = findAePReqEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAePReqEByDocumentPortType).findAePReqEByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' The type is anonymous in XML, so it appears as an inline element body rather than a named
    ''' schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeSFndApi
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSFndApiField As AeSFndApiType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer emits the facade attribute only while this is True; it starts False, so
        ''' the FINANCE default is not written unless the flag is set.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Deserialized XML without a facade attribute leaves this default of FINANCE in place.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        ''' <summary>
        ''' Order 0 makes aeSFndApi the first child element when serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFndApi() As AeSFndApiType
            Get
                Return Me.aeSFndApiField
            End Get
            Set
                Me.aeSFndApiField = value
                Me.RaisePropertyChanged("aeSFndApi")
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
        ''' XmlIgnore keeps this flag out of the XML, and the serializer reads it only to decide
        ''' whether to write facade.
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
        ''' Copying the delegate into a local means a handler removed between the null check and the
        ''' call cannot cause a call on Nothing; with no subscribers nothing is raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups an attributes element and a details element, written in that order by the explicit
    ''' Order values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSFndApiType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeSFndApiTypeAttributes
        
        Private detailsField As AeSFndApiTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSFndApiTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places details after attributes; both may be left as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSFndApiTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Uses the same local copy of the delegate as insertAeSFndApi, so a setter raises nothing
        ''' when no handlers are attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
