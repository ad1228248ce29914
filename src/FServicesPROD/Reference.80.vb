' Proxies and XML payload types for SOAP operations that update one kind of record and look up
' others by key or by document. A caller fills a payload object, and the client's public method
' wraps it in a request message. The request goes through the WCF channel, and the client hands
' back the interesting part of the reply. Every payload setter raises PropertyChanged, so bound
' views refresh on assignment. The facade attribute on a lookup payload is only serialized after
' its facadeSpecified flag is set to True.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Each operation appears twice. The explicit interface implementation talks to the channel,
    ''' and a public convenience method builds the request wrapper and calls that implementation
    ''' through an interface cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeHEmpEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeHEmpEPortType)
        Implements OnlineForms.FServicesPROD.updateAeHEmpEPortType
        
        ''' <summary>
        ''' The parameterless form takes its endpoint from the application configuration, so that
        ''' configuration must hold exactly one endpoint for this contract or construction fails.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, which is the usual choice when
        ''' several endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address overrides the configured address but keeps that endpoint's binding
        ''' and behaviours.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all, since the caller supplies both binding and address in
        ''' code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeHEmpEPortType_updateAeHEmpE(ByVal request As OnlineForms.FServicesPROD.updateAeHEmpERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeHEmpEPortType.updateAeHEmpE
            ' The channel is created and opened by ClientBase on first use, so the first call can
            ' raise communication or timeout exceptions that later calls would not.
            Return MyBase.Channel.updateAeHEmpE(request)
        End Function
        
        ''' <summary>
        ''' Returns only the success member of the reply and drops the rest of the response message.
        ''' </summary>
        Public Function updateAeHEmpE(ByVal updateAeHEmpE1 As OnlineForms.FServicesPROD.updateAeHEmpE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeHEmpERequest = New OnlineForms.FServicesPROD.updateAeHEmpERequest()
            inValue.updateAeHEmpE = updateAeHEmpE1
            ' The cast is required because the interface method is implemented explicitly under
            ' another name, so it cannot be reached through Me alone.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeHEmpEPortType).updateAeHEmpE(inValue)
            ' If the channel returns Nothing here, reading success throws a NullReferenceException
            ' rather than returning Nothing.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeHEmpEPortType_updateAeHEmpEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeHEmpERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeHEmpEPortType.updateAeHEmpEAsync
            Return MyBase.Channel.updateAeHEmpEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response object inside the task, so
        ''' callers read success themselves after awaiting.
        ''' </summary>
        Public Function updateAeHEmpEAsync(ByVal updateAeHEmpE As OnlineForms.FServicesPROD.updateAeHEmpE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeHEmpERequest = New OnlineForms.FServicesPROD.updateAeHEmpERequest()
            inValue.updateAeHEmpE = updateAeHEmpE
            Return CType(Me,OnlineForms.FServicesPROD.updateAeHEmpEPortType).updateAeHEmpEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for a single-key lookup. It serializes as an anonymous element carrying the key as
    ''' child element and facade as an XML attribute.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeAstLeaseInvByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the key object. If it stays Nothing, XmlSerializer omits the element from the
        ''' request.
        ''' </summary>
        Private aeAstLeaseInvKeyField As AeAstLeaseInvKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs the facadeSpecified switch, which XmlSerializer checks before it writes the facade
        ''' attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default MP is not sent by itself. Because facadeSpecified starts False, the
            ' attribute stays out of the XML until a caller sets that flag to True.
            Me.facadeField = FacadeType.MP
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeAstLeaseInvKey() As AeAstLeaseInvKeyType
            Get
                Return Me.aeAstLeaseInvKeyField
            End Get
            Set
                Me.aeAstLeaseInvKeyField = value
                Me.RaisePropertyChanged("aeAstLeaseInvKey")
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
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer reads it by the
        ''' name-plus-Specified convention to decide whether facade is emitted, and sets it when
        ''' facade is present on deserialization.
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
        ''' A VB RaiseEvent with no subscribed handlers does nothing, so setters need no null check
        ''' before raising.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Fires on every set, even when the new value equals the old one, so handlers may see
        ''' repeated notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Key type whose single value travels as an XML attribute on the key element.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeAstLeaseInvKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tranxNoField As String
        
        ''' <summary>
        ''' The schema type is xs:integer, but the value is held as text, so numbers beyond the
        ''' range of Long survive. Callers must supply digits, not a formatted number.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property tranxNo() As String
            Get
                Return Me.tranxNoField
            End Get
            Set
                Me.tranxNoField = value
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' With IsWrapped false, the single body member becomes the SOAP body's root element directly,
    ''' with no extra operation wrapper around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeAstLeaseInvByKeyRequest
        
        ''' <summary>
        ''' The namespace here must match the service's schema namespace, otherwise the service will
        ''' not recognise the body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeAstLeaseInvByKey As OnlineForms.FServicesPROD.findAeAstLeaseInvByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeAstLeaseInvByKey As OnlineForms.FServicesPROD.findAeAstLeaseInvByKey)
            MyBase.New
            Me.findAeAstLeaseInvByKey = findAeAstLeaseInvByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract for the lookup. The returned record sits directly in the body as its only
    ''' member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeAstLeaseInvByKeyResponse
        
        ''' <summary>
        ''' Is Nothing when the reply body lacks this element, and that Nothing passes straight
        ''' through the client's convenience method to the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeAstLeaseInv As AeAstLeaseInvType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeAstLeaseInv As AeAstLeaseInvType)
            MyBase.New
            Me.aeAstLeaseInv = aeAstLeaseInv
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as the update client: explicit interface methods use the channel, and public
    ''' wrappers handle request construction and unwrapping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeAstLeaseInvByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyPortType
        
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
        Public Function FServicesPROD_findAeAstLeaseInvByKeyPortType_findAeAstLeaseInvByKey(ByVal request As OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyRequest) As OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyResponse Implements OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyPortType.findAeAstLeaseInvByKey
            Return MyBase.Channel.findAeAstLeaseInvByKey(request)
        End Function
        
        ''' <summary>
        ''' The parameter carries a 1 suffix because the method and the payload type share the name
        ''' findAeAstLeaseInvByKey.
        ''' </summary>
        Public Function findAeAstLeaseInvByKey(ByVal findAeAstLeaseInvByKey1 As OnlineForms.FServicesPROD.findAeAstLeaseInvByKey) As OnlineForms.FServicesPROD.AeAstLeaseInvType
            Dim inValue As OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyRequest = New OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyRequest()
            inValue.findAeAstLeaseInvByKey = findAeAstLeaseInvByKey1
            Dim retVal As OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyResponse = CType(Me,OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyPortType).findAeAstLeaseInvByKey(inValue)
            ' Only the record is returned, so a caller cannot tell an empty body from a record
            ' that deserialized to Nothing.
            Return retVal.aeAstLeaseInv
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeAstLeaseInvByKeyPortType_findAeAstLeaseInvByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyResponse) Implements OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyPortType.findAeAstLeaseInvByKeyAsync
            Return MyBase.Channel.findAeAstLeaseInvByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response contract inside the task, so after awaiting, the record is
        ''' read from its aeAstLeaseInv field.
        ''' </summary>
        Public Function findAeAstLeaseInvByKeyAsync(ByVal findAeAstLeaseInvByKey As OnlineForms.FServicesPROD.findAeAstLeaseInvByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyRequest = New OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyRequest()
            inValue.findAeAstLeaseInvByKey = findAeAstLeaseInvByKey
            Return CType(Me,OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyPortType).findAeAstLeaseInvByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for a lookup by document. It carries the search record, an optional sort list and
    ''' the facade attribute.
    ''' </summary>
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class findAeIWhsEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeIWhsEField As AeIWhsEType
        
        ''' <summary>
        ''' Stays Nothing unless a caller assigns it. In that case the list wrapper element is left
        ''' out of the request entirely.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults to INVENTORY. As with the key lookup, the value is only sent once
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIWhsE() As AeIWhsEType
            Get
                Return Me.aeIWhsEField
            End Get
            Set
                Me.aeIWhsEField = value
                Me.RaisePropertyChanged("aeIWhsE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a list element after aeIWhsE, holding one sortOrder child per array entry.
        ''' With IsNullable false, Nothing entries are skipped rather than sent as nil elements.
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
        ''' Must be set to True for the facade attribute, including its INVENTORY default, to reach
        ''' the service.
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
    ''' Search record with two parts, attributes and details. Element order is fixed as attributes
    ''' first, matching the schema sequence.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeIWhsEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeIWhsETypeAttributes
        
        Private detailsField As AeIWhsETypeDetails
        
        ''' <summary>
        ''' Order 0 puts this element ahead of details. Reordering the Order values would produce
        ''' XML that a schema-validating service may reject.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIWhsETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' If left Nothing, the details element is omitted and only attributes are sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIWhsETypeDetails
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
        ''' Passes Me as sender, so a handler attached to several records can tell which one
        ''' changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
