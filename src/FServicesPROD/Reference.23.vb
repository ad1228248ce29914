' Defines XML-serialized message types and a WCF client proxy for an update operation, plus the
' body of a find request, on a SOAP service. AeKacRequestDType pairs an attributes block of
' thirteen AttributeType values with an empty details block, and findAePReqEByDocument carries an
' AePReqEType, a sort list and a facade attribute. The client wraps a caller's updateAeKacRequestE
' in an unwrapped message contract and sends it through the ClientBase channel. The synchronous
' form returns only the response's success part. Each property setter shown stores its value and
' then raises PropertyChanged with the property's name, so bound views see every assignment.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Named schema type whose XML lists attributes before details because of the Order values on
    ''' its two elements. XmlSerializer requires Order on every element member once any member uses
    ''' it, and both members here carry it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeKacRequestDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned; XmlSerializer then omits the element rather than writing
        ''' an empty one.
        ''' </summary>
        Private attributesField As AeKacRequestDTypeAttributes
        
        Private detailsField As AeKacRequestDTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeKacRequestDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Raised after the field is stored, so handlers that read the property see the new
                ' value; it fires even when the same value is assigned again.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeKacRequestDTypeDetails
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
        ''' VB's RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ''' Handlers run synchronously on the caller's thread before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType makes the schema describe this block inline inside its parent element instead
    ''' of as a separately named type; only the namespace ties it to the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeKacRequestDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Thirteen fields back the properties below one-to-one and all share the AttributeType
        ''' wrapper, so any field left Nothing is simply absent from the serialized block.
        ''' </summary>
        Private transNoField As AttributeType
        
        Private seqField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private locationCodeField As AttributeType
        
        Private locIdField As AttributeType
        
        Private apIdField As AttributeType
        
        Private lockIdField As AttributeType
        
        Private qtyField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' None of these properties carries an Order value, so the element sequence follows
        ''' reflection order, which in practice is declaration order; reordering these properties
        ''' can change the XML sequence.
        ''' </summary>
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        Public Property locationCode() As AttributeType
            Get
                Return Me.locationCodeField
            End Get
            Set
                Me.locationCodeField = value
                Me.RaisePropertyChanged("locationCode")
            End Set
        End Property
        
        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                Me.RaisePropertyChanged("locId")
            End Set
        End Property
        
        Public Property apId() As AttributeType
            Get
                Return Me.apIdField
            End Get
            Set
                Me.apIdField = value
                Me.RaisePropertyChanged("apId")
            End Set
        End Property
        
        Public Property lockId() As AttributeType
            Get
                Return Me.lockIdField
            End Get
            Set
                Me.lockIdField = value
                Me.RaisePropertyChanged("lockId")
            End Set
        End Property
        
        Public Property qty() As AttributeType
            Get
                Return Me.qtyField
            End Get
            Set
                Me.qtyField = value
                Me.RaisePropertyChanged("qty")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no data members, so it serializes as an empty details element. Nothing in this class
    ''' calls RaisePropertyChanged, so its event exists only to satisfy the interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeKacRequestDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped false puts the single body member directly in the SOAP body as its own element,
    ''' with no operation-named wrapper around it, and Order 0 fixes its position.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class updateAeKacRequestERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeKacRequestE As updateAeKacRequestE
        
        ''' <summary>
        ''' Leaves the body member Nothing; the client methods below use this form and assign the
        ''' member afterward.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeKacRequestE As updateAeKacRequestE)
            MyBase.New
            Me.updateAeKacRequestE = updateAeKacRequestE
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase supplies the channel, endpoint resolution and open/close lifecycle. The class
    ''' also implements the contract itself, so the convenience methods can call through the
    ''' interface.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeKacRequestEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of updateAeKacRequestEPortType)
        Implements updateAeKacRequestEPortType
        
        ''' <summary>
        ''' Uses the endpoint configuration for this contract from the application config file;
        ''' ClientBase throws if none or more than one endpoint matches the contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' ClientBase turns the string into an EndpointAddress that overrides the address in the
        ''' named configuration, while binding and behaviors still come from that configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Bypasses the config file entirely: the binding and address supplied here define the
        ''' endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation, hidden from IntelliSense by EditorBrowsable. It
        ''' forwards the already-built message to the channel, which serializes it and performs the
        ''' call, returning the contract's updateAePPhsPredResponse type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeKacRequestEPortType_updateAeKacRequestE(ByVal request As updateAeKacRequestERequest) As updateAePPhsPredResponse Implements updateAeKacRequestEPortType.updateAeKacRequestE
            Return MyBase.Channel.updateAeKacRequestE(request)
        End Function
        
        ''' <summary>
        ''' Builds the message contract from the caller's body value and returns only the response's
        ''' success part; the rest of the response is discarded. The CType cast is needed because
        ''' the contract method is implemented under a different name, so only the interface reaches
        ''' it.
        ''' </summary>
        Public Function updateAeKacRequestE(ByVal updateAeKacRequestE1 As updateAeKacRequestE) As success
            Dim inValue As updateAeKacRequestERequest = New updateAeKacRequestERequest()
            inValue.updateAeKacRequestE = updateAeKacRequestE1
            Dim retVal As updateAePPhsPredResponse = CType(Me,updateAeKacRequestEPortType).updateAeKacRequestE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async counterpart forwards to the channel's task-based method; faults from the call
        ''' surface when the task is awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeKacRequestEPortType_updateAeKacRequestEAsync(ByVal request As updateAeKacRequestERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeKacRequestEPortType.updateAeKacRequestEAsync
            Return MyBase.Channel.updateAeKacRequestEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response task, so callers read
        ''' success from the result themselves.
        ''' </summary>
        Public Function updateAeKacRequestEAsync(ByVal updateAeKacRequestE As updateAeKacRequestE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As updateAeKacRequestERequest = New updateAeKacRequestERequest()
            inValue.updateAeKacRequestE = updateAeKacRequestE
            Return CType(Me,updateAeKacRequestEPortType).updateAeKacRequestEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Request body for a find operation. The constructor gives facade a default, but
    ''' facadeSpecified starts False, so that default is not written unless the caller sets the
    ''' flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAePReqEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aePReqEField As AePReqEType
        
        ''' <summary>
        ''' Sort entries, serialized as a list element holding one sortOrder element per array item.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning the field directly skips PropertyChanged, which loses nothing because no
            ' handler can be attached before construction ends.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqE() As AePReqEType
            Get
                Return Me.aePReqEField
            End Get
            Set
                Me.aePReqEField = value
                Me.RaisePropertyChanged("aePReqE")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable false on the item means Nothing entries produce no sortOrder element rather
        ''' than one marked nil. A Nothing array omits the list element altogether.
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
        ''' Written as an XML attribute of the request element, not a child element, and only when
        ''' facadeSpecified is True; setting this property does not set that flag.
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
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer reads it as the presence switch
        ''' for facade and sets it to True when deserializing input that has the attribute.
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
    ''' Same attributes-then-details shape and Order rule as AeKacRequestDType, as a named schema
    ''' type in the same namespace; findAePReqEByDocument embeds it as its first element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePReqEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AePReqETypeAttributes
        
        Private detailsField As AePReqETypeDetails
        
        ''' <summary>
        ''' Order 0 and 1 here fix attributes ahead of details on the wire, so both must keep an
        ''' Order value if either member is changed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePReqETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePReqETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
