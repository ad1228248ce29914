' Defines the SOAP messages and typed client proxies for three web-service operations, plus the
' payload of a fourth, all in one XML namespace. For each operation a payload class with
' change-notifying properties is wrapped in an unwrapped request message contract. A
' ClientBase-derived client sends that message over its channel and unwraps the matching response
' contract. The synchronous client methods build the request, call through the service-contract
' interface and return only the response body member. The asynchronous ones return a task of the
' whole response object. Payload setters only store the value and raise PropertyChanged; they
' check nothing and have no other side effects.
Namespace QUADALIN
    
    ''' <summary>
    ''' Request message for the templateAeIAqrR operation; IsWrapped false puts the single body
    ''' member straight into the SOAP body with no extra wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeIAqrRRequest
        
        ''' <summary>
        ''' The only body part of the request; if it is left Nothing, the body element for it is not
        ''' written.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeIAqrR As OnlineForms.QUADALIN.templateAeIAqrR
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that only stores the payload; it is the same as the
        ''' parameterless one followed by setting the field.
        ''' </summary>
        Public Sub New(ByVal templateAeIAqrR As OnlineForms.QUADALIN.templateAeIAqrR)
            MyBase.New
            Me.templateAeIAqrR = templateAeIAqrR
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for templateAeIAqrR, also unwrapped, so the SOAP body's single element
    ''' deserializes directly into aeIAqrR.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeIAqrRResponse
        
        ''' <summary>
        ''' Holds the reply payload; it stays Nothing when the reply body has no matching element,
        ''' and callers of the synchronous client method then receive Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeIAqrR As OnlineForms.QUADALIN.AeIAqrRType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeIAqrR As OnlineForms.QUADALIN.AeIAqrRType)
            MyBase.New
            Me.aeIAqrR = aeIAqrR
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed client for the templateAeIAqrR port type; the ClientBase base class owns the channel
    ''' and its open, close and fault lifetime, and this class only forwards calls to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeIAqrRPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeIAqrRPortType)
        Implements OnlineForms.QUADALIN.templateAeIAqrRPortType
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration, so the
        ''' configuration must define one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration for binding and behaviours but replaces its address with
        ''' the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, with no configuration
        ''' file lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit, differently named implementation of the interface member; it forwards the
        ''' request message unchanged to the underlying channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeIAqrRPortType_templateAeIAqrR(ByVal request As OnlineForms.QUADALIN.templateAeIAqrRRequest) As OnlineForms.QUADALIN.templateAeIAqrRResponse Implements OnlineForms.QUADALIN.templateAeIAqrRPortType.templateAeIAqrR
            Return MyBase.Channel.templateAeIAqrR(request)
        End Function
        
        ''' <summary>
        ''' Wraps one payload into a new request message, sends it synchronously through the
        ''' interface member, and returns only the aeIAqrR body part of the response.
        ''' </summary>
        Public Function templateAeIAqrR(ByVal templateAeIAqrR1 As OnlineForms.QUADALIN.templateAeIAqrR) As OnlineForms.QUADALIN.AeIAqrRType
            Dim inValue As OnlineForms.QUADALIN.templateAeIAqrRRequest = New OnlineForms.QUADALIN.templateAeIAqrRRequest()
            inValue.templateAeIAqrR = templateAeIAqrR1
            ' The cast to the port-type interface is required: Me.templateAeIAqrR would resolve to
            ' this public overload instead of the channel-forwarding implementation above.
            Dim retVal As OnlineForms.QUADALIN.templateAeIAqrRResponse = CType(Me,OnlineForms.QUADALIN.templateAeIAqrRPortType).templateAeIAqrR(inValue)
            Return retVal.aeIAqrR
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeIAqrRPortType_templateAeIAqrRAsync(ByVal request As OnlineForms.QUADALIN.templateAeIAqrRRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIAqrRResponse) Implements OnlineForms.QUADALIN.templateAeIAqrRPortType.templateAeIAqrRAsync
            Return MyBase.Channel.templateAeIAqrRAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this returns the whole response message, so awaiting
        ''' callers must read aeIAqrR from the result themselves.
        ''' </summary>
        Public Function templateAeIAqrRAsync(ByVal templateAeIAqrR As OnlineForms.QUADALIN.templateAeIAqrR) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIAqrRResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAeIAqrRRequest = New OnlineForms.QUADALIN.templateAeIAqrRRequest()
            inValue.templateAeIAqrR = templateAeIAqrR
            ' The request is built before the task is created, so only the send and the reply wait
            ' happen asynchronously.
            Return CType(Me,OnlineForms.QUADALIN.templateAeIAqrRPortType).templateAeIAqrRAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the findAeSFndApiByKey operation; AnonymousType means it maps to the inline type
    ''' of the schema element rather than a named schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSFndApiByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key used to look up the record; it is serialized as the first child element.
        ''' </summary>
        Private aeSFndApiKeyField As AeSFndApiKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backing flag that decides whether the facade attribute is emitted; it starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Preselects the FINANCE facade, but it is sent only if facadeSpecified is also set
            ' True, because the XmlSerializer skips a member whose matching Specified flag is
            ' False.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFndApiKey() As AeSFndApiKeyType
            Get
                Return Me.aeSFndApiKeyField
            End Get
            Set
                Me.aeSFndApiKeyField = value
                ' Raised on every assignment, even when the new value equals the old one; the
                ' literal string must match the property name for bound listeners to refresh.
                Me.RaisePropertyChanged("aeSFndApiKey")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML attribute on the payload element, not as a child element.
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
        ''' XmlIgnore keeps this flag out of the XML; the serializer reads it only to decide whether
        ''' to write facade, and on deserialization sets it True when the attribute was present.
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
        ''' RaiseEvent does nothing when no handler is attached, so the setters need no null check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Key type for findAeSFndApiByKey; it carries a single transaction number attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSFndApiKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private transactionNoField As String
        
        ''' <summary>
        ''' The schema type is xs:integer, which has no size limit, so it is kept as a String; the
        ''' text must be an integer literal such as "1042", and the setter does not check it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property transactionNo() As String
            Get
                Return Me.transactionNoField
            End Get
            Set
                Me.transactionNoField = value
                Me.RaisePropertyChanged("transactionNo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for findAeSFndApiByKey, unwrapped like the other request contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSFndApiByKeyRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSFndApiByKey As OnlineForms.QUADALIN.findAeSFndApiByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSFndApiByKey As OnlineForms.QUADALIN.findAeSFndApiByKey)
            MyBase.New
            Me.findAeSFndApiByKey = findAeSFndApiByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for findAeSFndApiByKey, whose single body part is the found record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSFndApiByKeyResponse
        
        ''' <summary>
        ''' Stays Nothing when the reply carries no record element, and the synchronous client
        ''' method passes that Nothing on.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSFndApi As AeSFndApiType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSFndApi As AeSFndApiType)
            MyBase.New
            Me.aeSFndApi = aeSFndApi
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed client for findAeSFndApiByKey, following the same constructor and forwarding pattern
    ''' as the templateAeIAqrR client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSFndApiByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSFndApiByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeSFndApiByKeyPortType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the named endpoint entry from the configuration; the same pattern applies to the
        ''' overloads that also take an address.
        ''' </summary>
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
        ''' Forwards the request message to the channel unchanged; this is the path that both the
        ''' synchronous and the asynchronous public methods end up using.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeSFndApiByKeyPortType_findAeSFndApiByKey(ByVal request As OnlineForms.QUADALIN.findAeSFndApiByKeyRequest) As OnlineForms.QUADALIN.findAeSFndApiByKeyResponse Implements OnlineForms.QUADALIN.findAeSFndApiByKeyPortType.findAeSFndApiByKey
            Return MyBase.Channel.findAeSFndApiByKey(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, sends it synchronously, and returns just the aeSFndApi record, or
        ''' Nothing if the response has none.
        ''' </summary>
        Public Function findAeSFndApiByKey(ByVal findAeSFndApiByKey1 As OnlineForms.QUADALIN.findAeSFndApiByKey) As OnlineForms.QUADALIN.AeSFndApiType
            Dim inValue As OnlineForms.QUADALIN.findAeSFndApiByKeyRequest = New OnlineForms.QUADALIN.findAeSFndApiByKeyRequest()
            inValue.findAeSFndApiByKey = findAeSFndApiByKey1
            ' Cast to the interface so the call reaches the explicit implementation rather than
            ' this same public method.
            Dim retVal As OnlineForms.QUADALIN.findAeSFndApiByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeSFndApiByKeyPortType).findAeSFndApiByKey(inValue)
            Return retVal.aeSFndApi
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeSFndApiByKeyPortType_findAeSFndApiByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeSFndApiByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSFndApiByKeyResponse) Implements OnlineForms.QUADALIN.findAeSFndApiByKeyPortType.findAeSFndApiByKeyAsync
            Return MyBase.Channel.findAeSFndApiByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task of the full response message, not the unwrapped record.
        ''' </summary>
        Public Function findAeSFndApiByKeyAsync(ByVal findAeSFndApiByKey As OnlineForms.QUADALIN.findAeSFndApiByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSFndApiByKeyResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeSFndApiByKeyRequest = New OnlineForms.QUADALIN.findAeSFndApiByKeyRequest()
            inValue.findAeSFndApiByKey = findAeSFndApiByKey
            Return CType(Me,OnlineForms.QUADALIN.findAeSFndApiByKeyPortType).findAeSFndApiByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the findAeBFacEByDocument operation: a filter record, an optional sort list and
    ''' the facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeBFacEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeBFacEField As AeBFacEType
        
        ''' <summary>
        ''' Sort directives; Nothing omits the list element, and an empty array writes an empty list
        ''' element.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults to the PROPERTY facade, which, as with the other payloads, is sent only
            ' when facadeSpecified is True.
            Me.facadeField = FacadeType.PROPERTY
        End Sub
        
        ''' <summary>
        ''' The record written first (Order 0) and matched by the service; the setter neither copies
        ''' nor checks it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeBFacE() As AeBFacEType
            Get
                Return Me.aeBFacEField
            End Get
            Set
                Me.aeBFacEField = value
                Me.RaisePropertyChanged("aeBFacE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written after aeBFacE as a list element with one sortOrder child per array entry;
        ''' IsNullable false means Nothing entries are left out instead of being written as nil
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1), _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' The property stores the array reference itself, so changing elements in place
                ' raises no PropertyChanged.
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
        ''' Must be set True for the facade attribute to appear; setting facade alone does not
        ''' change this flag.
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
    ''' Request message for findAeBFacEByDocument, unwrapped so the payload element is the body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeBFacEByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeBFacEByDocument As OnlineForms.QUADALIN.findAeBFacEByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeBFacEByDocument As OnlineForms.QUADALIN.findAeBFacEByDocument)
            MyBase.New
            Me.findAeBFacEByDocument = findAeBFacEByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message for findAeBFacEByDocument, carrying a list of matching records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeBFacEByDocumentResponse
        
        ''' <summary>
        ''' Each match arrives as an aeBFacE item inside the list element; the array is Nothing when
        ''' the reply has no list element, and empty when the list is present with no items.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("aeBFacE", IsNullable:=false)>  _
        Public aeBFacEList() As AeBFacEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeBFacEList() As AeBFacEType)
            MyBase.New
            Me.aeBFacEList = aeBFacEList
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed client for findAeBFacEByDocument, using the same channel-forwarding pattern as the
    ''' other two clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeBFacEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeBFacEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeBFacEByDocumentPortType
        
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
        
        ''' <summary>
        ''' Code-only construction with an explicit binding and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Sends the request message unchanged through the channel the base class manages.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeBFacEByDocumentPortType_findAeBFacEByDocument(ByVal request As OnlineForms.QUADALIN.findAeBFacEByDocumentRequest) As OnlineForms.QUADALIN.findAeBFacEByDocumentResponse Implements OnlineForms.QUADALIN.findAeBFacEByDocumentPortType.findAeBFacEByDocument
            Return MyBase.Channel.findAeBFacEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the filter payload, sends it synchronously, and returns the matching records
        ''' array, which can be Nothing or empty.
        ''' </summary>
        Public Function findAeBFacEByDocument(ByVal findAeBFacEByDocument1 As OnlineForms.QUADALIN.findAeBFacEByDocument) As OnlineForms.QUADALIN.AeBFacEType()
            Dim inValue As OnlineForms.QUADALIN.findAeBFacEByDocumentRequest = New OnlineForms.QUADALIN.findAeBFacEByDocumentRequest()
            inValue.findAeBFacEByDocument = findAeBFacEByDocument1
            ' Calling through the interface is needed here too, so the call reaches the channel
            ' forwarder and not this method.
            Dim retVal As OnlineForms.QUADALIN.findAeBFacEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeBFacEByDocumentPortType).findAeBFacEByDocument(inValue)
            Return retVal.aeBFacEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeBFacEByDocumentPortType_findAeBFacEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeBFacEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeBFacEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeBFacEByDocumentPortType.findAeBFacEByDocumentAsync
            Return MyBase.Channel.findAeBFacEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a task of the whole response; awaiting callers must read aeBFacEList and handle
        ''' a Nothing array themselves.
        ''' </summary>
        Public Function findAeBFacEByDocumentAsync(ByVal findAeBFacEByDocument As OnlineForms.QUADALIN.findAeBFacEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeBFacEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeBFacEByDocumentRequest = New OnlineForms.QUADALIN.findAeBFacEByDocumentRequest()
            inValue.findAeBFacEByDocument = findAeBFacEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeBFacEByDocumentPortType).findAeBFacEByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for an insertAeIDisbE operation: one record to insert plus the facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeIDisbE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record to insert, serialized as the first child element; it is sent as is.
        ''' </summary>
        Private aeIDisbEField As AeIDisbEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Preselects the PURCHASING facade; like the other payloads, facadeSpecified must be
            ' True for it to be written.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIDisbE() As AeIDisbEType
            Get
                Return Me.aeIDisbEField
            End Get
            Set
                Me.aeIDisbEField = value
                Me.RaisePropertyChanged("aeIDisbE")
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
        ''' Serializer-only switch for the facade attribute; it starts False and is never changed by
        ''' the facade setter.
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
        ''' Sends the property name given by each setter; an empty or misspelled name would not
        ''' refresh the intended binding.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
