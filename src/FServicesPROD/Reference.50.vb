' Defines WCF client proxies and XML message types for SOAP operations that look records up by
' document, plus the payload for an insert call. Each lookup has three parts: a request message
' wrapping one body object, a response message carrying an array of results, and a
' ClientBase-derived client. A call starts in the client's convenience method, which wraps the
' argument in a request. It then passes through the explicitly implemented port-type method onto
' the channel, and the result array is unwrapped from the response. Payload classes serialize with
' XmlSerializer in a fixed element order and raise PropertyChanged on every property set. Each
' facade attribute is paired with a facadeSpecified flag that decides whether the attribute is
' written at all.
Namespace FServicesPROD
    
    ''' <summary>
    ''' Request message for the first lookup; because IsWrapped is false, the single body member
    ''' becomes the SOAP body content directly, with no extra operation wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCApiConDByDocumentRequest
        
        ''' <summary>
        ''' The only body member, so Order 0 has no sibling to be ordered against; the namespace
        ''' must match the service's schema or the server will not recognise the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCApiConDByDocument As findAeCApiConDByDocument
        
        ''' <summary>
        ''' Parameterless constructor leaves the body member Nothing; callers must assign it before
        ''' sending or the body goes out empty.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's object reference as the body; the object is not copied, so later
        ''' changes to it before the call are sent too.
        ''' </summary>
        Public Sub New(ByVal findAeCApiConDByDocument As findAeCApiConDByDocument)
            MyBase.New
            Me.findAeCApiConDByDocument = findAeCApiConDByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message; with IsWrapped false, the array below is read straight out of the SOAP
    ''' body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCApiConDByDocumentResponse
        
        ''' <summary>
        ''' Each array entry appears as an aeCApiConD element; IsNullable false means a Nothing
        ''' entry is written as no element rather than an xsi:nil one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConD", IsNullable:=false)>  _
        Public aeCApiConDList() As OnlineForms.FServicesPROD.AeCApiConDType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a response be built from an existing array, for example in a test double of the
        ''' port type.
        ''' </summary>
        Public Sub New(ByVal aeCApiConDList() As OnlineForms.FServicesPROD.AeCApiConDType)
            MyBase.New
            Me.aeCApiConDList = aeCApiConDList
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy: ClientBase supplies the channel and its lifetime (open, close, abort), and
    ''' this class only adapts the message types to simpler signatures.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCApiConDByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeCApiConDByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeCApiConDByDocumentPortType
        
        ''' <summary>
        ''' Takes binding and address from the application's configuration for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, which is useful when more than one
        ''' endpoint is configured for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration's binding but overrides its address with the given URI
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, without any configuration entry.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit port-type implementation; the convenience methods reach it by casting Me to the
        ''' interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeCApiConDByDocumentPortType_findAeCApiConDByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCApiConDByDocumentRequest) As OnlineForms.FServicesPROD.findAeCApiConDByDocumentResponse Implements OnlineForms.FServicesPROD.findAeCApiConDByDocumentPortType.findAeCApiConDByDocument
            ' Sends the request message synchronously over the channel; faults and communication
            ' errors surface here as exceptions.
            Return MyBase.Channel.findAeCApiConDByDocument(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload: callers pass the body object and get back the result array without
        ''' touching the message classes.
        ''' </summary>
        Public Function findAeCApiConDByDocument(ByVal findAeCApiConDByDocument1 As OnlineForms.FServicesPROD.findAeCApiConDByDocument) As OnlineForms.FServicesPROD.AeCApiConDType()
            Dim inValue As OnlineForms.FServicesPROD.findAeCApiConDByDocumentRequest = New OnlineForms.FServicesPROD.findAeCApiConDByDocumentRequest()
            inValue.findAeCApiConDByDocument = findAeCApiConDByDocument1
            ' The cast routes the call through the interface method above, so every synchronous
            ' call takes that single path to the channel.
            Dim retVal As OnlineForms.FServicesPROD.findAeCApiConDByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeCApiConDByDocumentPortType).findAeCApiConDByDocument(inValue)
            ' Returns the deserialized array as is; the response wrapper is discarded.
            Return retVal.aeCApiConDList
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the explicit implementation; the returned task completes when
        ''' the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeCApiConDByDocumentPortType_findAeCApiConDByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCApiConDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCApiConDByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeCApiConDByDocumentPortType.findAeCApiConDByDocumentAsync
            Return MyBase.Channel.findAeCApiConDByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole response message, so callers
        ''' read aeCApiConDList from the task's result themselves.
        ''' </summary>
        Public Function findAeCApiConDByDocumentAsync(ByVal findAeCApiConDByDocument As OnlineForms.FServicesPROD.findAeCApiConDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCApiConDByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeCApiConDByDocumentRequest = New OnlineForms.FServicesPROD.findAeCApiConDByDocumentRequest()
            inValue.findAeCApiConDByDocument = findAeCApiConDByDocument
            ' No await is used; the channel's task is handed straight back, so exceptions appear
            ' when the task is awaited.
            Return CType(Me,OnlineForms.FServicesPROD.findAeCApiConDByDocumentPortType).findAeCApiConDByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Body object for the second lookup; AnonymousType true means the schema defines it inline
    ''' under its element, not as a named type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class findAeIPoeEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Criteria record sent as the first child element.
        ''' </summary>
        Private aeIPoeEField As OnlineForms.FServicesPROD.AeIPoeEType
        
        ''' <summary>
        ''' Sort specification; it serializes as a list element holding one sortOrder child per
        ''' entry.
        ''' </summary>
        Private listField() As OnlineForms.FServicesPROD.SortObjectType
        
        Private facadeField As OnlineForms.FServicesPROD.FacadeType
        
        ''' <summary>
        ''' Backing flag for facadeSpecified; False by default, so a new instance does not send the
        ''' facade attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sets facade to PURCHASING, but facadeSpecified stays False, so this default is not
        ''' written unless the caller sets the flag.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = OnlineForms.FServicesPROD.FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' Order 0 and Order 1 fix the child sequence as aeIPoeE then list, matching the schema
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIPoeE() As OnlineForms.FServicesPROD.AeIPoeEType
            Get
                Return Me.aeIPoeEField
            End Get
            Set
                Me.aeIPoeEField = value
                Me.RaisePropertyChanged("aeIPoeE")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray names the container element list, and each item is written as sortOrder;
        ''' Nothing entries are skipped because IsNullable is false.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As OnlineForms.FServicesPROD.SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute on the request element; XmlSerializer writes it only when
        ''' facadeSpecified is True, because of the matching name pattern.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As OnlineForms.FServicesPROD.FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; set it to True whenever facade must
        ''' reach the server, even when facade holds its default value.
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
        ''' Raised by every setter in this class; a class with no subscribers pays only the check
        ''' inside RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Fires on each assignment, even when the new value equals the old one; the string must
        ''' match the property name for binding to work.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the second lookup, built the same unwrapped way as the first request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIPoeEByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIPoeEByDocument As findAeIPoeEByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeIPoeEByDocument As findAeIPoeEByDocument)
            MyBase.New
            Me.findAeIPoeEByDocument = findAeIPoeEByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Response for the second lookup; each result is an aeIPoeE element inside the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIPoeEByDocumentResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeE", IsNullable:=false)>  _
        Public aeIPoeEList() As OnlineForms.FServicesPROD.AeIPoeEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeIPoeEList() As OnlineForms.FServicesPROD.AeIPoeEType)
            MyBase.New
            Me.aeIPoeEList = aeIPoeEList
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for the second lookup, with the same constructor set and call path as the first
    ''' client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIPoeEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeIPoeEByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeIPoeEByDocumentPortType
        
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
        Public Function FServicesPROD_findAeIPoeEByDocumentPortType_findAeIPoeEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeIPoeEByDocumentRequest) As OnlineForms.FServicesPROD.findAeIPoeEByDocumentResponse Implements OnlineForms.FServicesPROD.findAeIPoeEByDocumentPortType.findAeIPoeEByDocument
            Return MyBase.Channel.findAeIPoeEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the argument in a request, sends it through the explicit interface method and
        ''' returns the aeIPoeEList array.
        ''' </summary>
        Public Function findAeIPoeEByDocument(ByVal findAeIPoeEByDocument1 As OnlineForms.FServicesPROD.findAeIPoeEByDocument) As OnlineForms.FServicesPROD.AeIPoeEType()
            Dim inValue As OnlineForms.FServicesPROD.findAeIPoeEByDocumentRequest = New OnlineForms.FServicesPROD.findAeIPoeEByDocumentRequest()
            inValue.findAeIPoeEByDocument = findAeIPoeEByDocument1
            Dim retVal As OnlineForms.FServicesPROD.findAeIPoeEByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeIPoeEByDocumentPortType).findAeIPoeEByDocument(inValue)
            Return retVal.aeIPoeEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIPoeEByDocumentPortType_findAeIPoeEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeIPoeEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIPoeEByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeIPoeEByDocumentPortType.findAeIPoeEByDocumentAsync
            Return MyBase.Channel.findAeIPoeEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task; the caller unwraps aeIPoeEList after awaiting.
        ''' </summary>
        Public Function findAeIPoeEByDocumentAsync(ByVal findAeIPoeEByDocument As OnlineForms.FServicesPROD.findAeIPoeEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIPoeEByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeIPoeEByDocumentRequest = New OnlineForms.FServicesPROD.findAeIPoeEByDocumentRequest()
            inValue.findAeIPoeEByDocument = findAeIPoeEByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeIPoeEByDocumentPortType).findAeIPoeEByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Body object for the insert operation, an anonymous schema type carrying one record and a
    ''' facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAePlanProE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record to insert, written as the single child element.
        ''' </summary>
        Private aePlanProEField As OnlineForms.FServicesPROD.AePlanProEType
        
        Private facadeField As OnlineForms.FServicesPROD.FacadeType
        
        ''' <summary>
        ''' Same opt-in rule as the lookup body: facade reaches the XML only after this flag is set
        ''' to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The default facade here is WORKMGT rather than PURCHASING, but it is still unsent until
        ''' facadeSpecified is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = OnlineForms.FServicesPROD.FacadeType.WORKMGT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePlanProE() As OnlineForms.FServicesPROD.AePlanProEType
            Get
                Return Me.aePlanProEField
            End Get
            Set
                Me.aePlanProEField = value
                Me.RaisePropertyChanged("aePlanProE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute, and written only when facadeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As OnlineForms.FServicesPROD.FacadeType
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
    ''' Named schema type, because AnonymousType is not set, unlike the insert wrapper; other
    ''' messages can therefore refer to it by type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes part, written first because of Order 0.
        ''' </summary>
        Private attributesField As OnlineForms.FServicesPROD.AePlanProETypeAttributes
        
        ''' <summary>
        ''' Holds the details part, written second because of Order 1; if the two orders were
        ''' swapped, the XML would no longer follow the schema sequence.
        ''' </summary>
        Private detailsField As OnlineForms.FServicesPROD.AePlanProETypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As OnlineForms.FServicesPROD.AePlanProETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As OnlineForms.FServicesPROD.AePlanProETypeDetails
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
        ''' Raises the change notification for the attributes and details setters in the same way as
        ''' the other payload classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
