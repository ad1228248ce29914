' Provides typed SOAP client proxies and message types for four remote operations: two lookups by
' document and two updates. Each PortTypeClient takes the caller's payload object, wraps it in a
' message-contract Request class, and sends it through the WCF channel that ClientBase supplies.
' The synchronous forms then unwrap one member of the response before returning it, while the
' asynchronous forms return the whole response. Each payload class has a facade attribute whose
' constructor default differs from class to class. That attribute is written to the XML only when
' the matching facadeSpecified flag is True. Each payload property setter raises PropertyChanged
' so that bound UI can follow edits.
Imports System.Web.Services
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Client for the time-card lookup. The public overloads build the request message and call
    ''' through the contract interface, and the explicit implementation forwards that call to the
    ''' channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findTimeCardDocumentDTOByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentPortType)
        Implements OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentPortType
        
        ''' <summary>
        ''' Takes the endpoint for this contract from application configuration, so exactly one
        ''' matching endpoint must be configured or WCF throws.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, which allows several endpoints for
        ''' the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding and behaviors but replaces the address with the given URI
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup at all.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract member, hidden from IntelliSense. The public overloads reach it
        ''' through a CType to the interface, and it hands the full request message to the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findTimeCardDocumentDTOByDocumentPortType_findTimeCardDocumentDTOByDocument(ByVal request As OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentRequest) As OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentResponse Implements OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentPortType.findTimeCardDocumentDTOByDocument
            Return MyBase.Channel.findTimeCardDocumentDTOByDocument(request)
        End Function
        
        ''' <summary>
        ''' Synchronous convenience call: it wraps the caller's query object, blocks until the reply
        ''' arrives, and returns only timeCardDocumentDTOList, discarding the rest of the response
        ''' wrapper.
        ''' </summary>
        Public Function findTimeCardDocumentDTOByDocument(ByVal findTimeCardDocumentDTOByDocument1 As OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocument) As OnlineForms.QUADALIN.TimeCardDocumentDTOType()
            Dim inValue As OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentRequest = New OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentRequest()
            inValue.findTimeCardDocumentDTOByDocument = findTimeCardDocumentDTOByDocument1
            ' Casting to the contract interface routes the call through the explicit
            ' implementation above, so every send goes through the single path to the channel.
            Dim retVal As OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentPortType).findTimeCardDocumentDTOByDocument(inValue)
            ' The array may be Nothing when the reply holds no list element, so callers check for
            ' Nothing before iterating.
            Return retVal.timeCardDocumentDTOList
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the explicit member; it returns the channel's Task directly
        ''' without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findTimeCardDocumentDTOByDocumentPortType_findTimeCardDocumentDTOByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentResponse) Implements OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentPortType.findTimeCardDocumentDTOByDocumentAsync
            Return MyBase.Channel.findTimeCardDocumentDTOByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, the Task yields the whole response wrapper, so callers read
        ''' timeCardDocumentDTOList themselves after awaiting it.
        ''' </summary>
        Public Function findTimeCardDocumentDTOByDocumentAsync(ByVal findTimeCardDocumentDTOByDocument As OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentRequest = New OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentRequest()
            inValue.findTimeCardDocumentDTOByDocument = findTimeCardDocumentDTOByDocument
            Return CType(Me,OnlineForms.QUADALIN.findTimeCardDocumentDTOByDocumentPortType).findTimeCardDocumentDTOByDocumentAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Request payload for the updateAeIPoeE operation, serialized as an anonymous XML type in the
    ''' service namespace and placed directly in the SOAP body.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class updateAeIPoeE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record sent to the service; if it is left Nothing, its element is omitted from the
        ''' message.
        ''' </summary>
        Private aeIPoeEField As AeIPoeEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified. It defaults to False, which keeps facade out of the serialized
        ''' XML.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default facade is PURCHASING, but facadeSpecified stays False here, so this
            ' value is not sent unless the caller also sets facadeSpecified to True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' Order 0 puts this element first in the sequence; once one member declares Order,
        ''' XmlSerializer requires every serialized element member to declare one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIPoeE() As AeIPoeEType
            Get
                Return Me.aeIPoeEField
            End Get
            Set
                Me.aeIPoeEField = value
                ' Raised on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("aeIPoeE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute of the payload element rather than as a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Setting facade alone does not set facadeSpecified, so the new value stays out of
                ' the XML until that flag is True.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer reads this flag to decide whether to write facade; the flag itself is
        ''' never serialized.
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
        ''' Handlers receive only the property name; when no handler is attached, RaiseEvent does
        ''' nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can report their own properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped message contract: IsWrapped false puts the updateAeIPoeE element straight into the
    ''' SOAP body, with no operation-named wrapper element around it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeIPoeERequest
        Inherits Object
        
        ''' <summary>
        ''' The only body part. Its namespace must match the service schema, or the server will not
        ''' recognise the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIPoeE As updateAeIPoeE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor; the proxy methods use the parameterless constructor and assign
        ''' the field afterwards.
        ''' </summary>
        Public Sub New(ByVal updateAeIPoeE As updateAeIPoeE)
            MyBase.New
            Me.updateAeIPoeE = updateAeIPoeE
        End Sub
    End Class

    ''' <summary>
    ''' Client for the updateAeIPoeE operation, with the same constructor set and the same send path
    ''' as the time-card client.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeIPoeEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeIPoeEPortType)
        Implements OnlineForms.QUADALIN.updateAeIPoeEPortType
        
        ''' <summary>
        ''' Reads this contract's single configured endpoint, as the other parameterless client
        ''' constructors do.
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
        ''' Explicit contract member; the reply is deserialized into updateAePPhsPredResponse, the
        ''' same response type the updateAeIExtE operation uses.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeIPoeEPortType_updateAeIPoeE(ByVal request As OnlineForms.QUADALIN.updateAeIPoeERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeIPoeEPortType.updateAeIPoeE
            Return MyBase.Channel.updateAeIPoeE(request)
        End Function
        
        ''' <summary>
        ''' The synchronous form blocks for the reply and returns only its success part, dropping
        ''' the response wrapper.
        ''' </summary>
        Public Function updateAeIPoeE(ByVal updateAeIPoeE1 As OnlineForms.QUADALIN.updateAeIPoeE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeIPoeERequest = New OnlineForms.QUADALIN.updateAeIPoeERequest()
            inValue.updateAeIPoeE = updateAeIPoeE1
            ' Calling through the interface keeps one send path, shared with callers that use the
            ' contract type directly.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeIPoeEPortType).updateAeIPoeE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous explicit member; it starts the send on the channel and returns its Task
        ''' without awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeIPoeEPortType_updateAeIPoeEAsync(ByVal request As OnlineForms.QUADALIN.updateAeIPoeERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeIPoeEPortType.updateAeIPoeEAsync
            Return MyBase.Channel.updateAeIPoeEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response Task, so callers read success themselves after awaiting it.
        ''' </summary>
        Public Function updateAeIPoeEAsync(ByVal updateAeIPoeE As OnlineForms.QUADALIN.updateAeIPoeE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeIPoeERequest = New OnlineForms.QUADALIN.updateAeIPoeERequest()
            inValue.updateAeIPoeE = updateAeIPoeE
            Return CType(Me,OnlineForms.QUADALIN.updateAeIPoeEPortType).updateAeIPoeEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Query payload for findAeIAqrRByDocument, carrying a record, an optional sort list and the
    ''' facade attribute, in that element order.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIAqrRByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeIAqrRField As AeIAqrRType
        
        ''' <summary>
        ''' Sort entries; when this is Nothing, the list wrapper element is omitted entirely.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults to INVENTORY, which again is sent only when facadeSpecified is True.
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIAqrR() As AeIAqrRType
            Get
                Return Me.aeIAqrRField
            End Get
            Set
                Me.aeIAqrRField = value
                Me.RaisePropertyChanged("aeIAqrR")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a list wrapper element with one sortOrder child per array entry, in array
        ''' order. Because IsNullable is false, Nothing entries are skipped rather than written as
        ''' nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                ' Fires only when a new array reference is assigned; replacing an entry inside the
                ' existing array raises no notification.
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
        ''' Same rule as the other payloads: when this is False, XmlSerializer leaves facade out,
        ''' whatever value facade holds.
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
    ''' Unwrapped request message for the lookup, with the findAeIAqrRByDocument element as the
    ''' whole body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeIAqrRByDocumentRequest
        Inherits Object
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIAqrRByDocument As findAeIAqrRByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Alternative to the parameterless constructor followed by a field assignment, which is
        ''' what the proxy methods use.
        ''' </summary>
        Public Sub New(ByVal findAeIAqrRByDocument As findAeIAqrRByDocument)
            MyBase.New
            Me.findAeIAqrRByDocument = findAeIAqrRByDocument
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped response message for the lookup; the body is read as a single list of aeIAqrR
    ''' items.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIAqrRByDocumentResponse
        Inherits Object
        
        ''' <summary>
        ''' Each aeIAqrR child element becomes one array entry in document order; the field stays
        ''' Nothing when the reply carries no list element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeIAqrR", IsNullable:=false)>  _
        Public aeIAqrRList() As AeIAqrRType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeIAqrRList() As AeIAqrRType)
            MyBase.New
            Me.aeIAqrRList = aeIAqrRList
        End Sub
    End Class

    ''' <summary>
    ''' Client for the findAeIAqrRByDocument lookup, with the same constructor set and send path as
    ''' the other clients.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeIAqrRByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeIAqrRByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeIAqrRByDocumentPortType
        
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
        ''' Explicit contract member that passes the request message to the channel unchanged; the
        ''' public overloads reach it through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeIAqrRByDocumentPortType_findAeIAqrRByDocument(ByVal request As OnlineForms.QUADALIN.findAeIAqrRByDocumentRequest) As OnlineForms.QUADALIN.findAeIAqrRByDocumentResponse Implements OnlineForms.QUADALIN.findAeIAqrRByDocumentPortType.findAeIAqrRByDocument
            Return MyBase.Channel.findAeIAqrRByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns only aeIAqrRList from the reply, so an empty result can come back as Nothing
        ''' rather than as a zero-length array.
        ''' </summary>
        Public Function findAeIAqrRByDocument(ByVal findAeIAqrRByDocument1 As OnlineForms.QUADALIN.findAeIAqrRByDocument) As OnlineForms.QUADALIN.AeIAqrRType()
            Dim inValue As OnlineForms.QUADALIN.findAeIAqrRByDocumentRequest = New OnlineForms.QUADALIN.findAeIAqrRByDocumentRequest()
            inValue.findAeIAqrRByDocument = findAeIAqrRByDocument1
            ' Blocks the calling thread until the reply arrives or the channel raises an
            ' exception.
            Dim retVal As OnlineForms.QUADALIN.findAeIAqrRByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeIAqrRByDocumentPortType).findAeIAqrRByDocument(inValue)
            Return retVal.aeIAqrRList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeIAqrRByDocumentPortType_findAeIAqrRByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeIAqrRByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIAqrRByDocumentResponse) Implements OnlineForms.QUADALIN.findAeIAqrRByDocumentPortType.findAeIAqrRByDocumentAsync
            Return MyBase.Channel.findAeIAqrRByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' The asynchronous form returns the whole response Task; callers read aeIAqrRList after
        ''' awaiting it.
        ''' </summary>
        Public Function findAeIAqrRByDocumentAsync(ByVal findAeIAqrRByDocument As OnlineForms.QUADALIN.findAeIAqrRByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIAqrRByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeIAqrRByDocumentRequest = New OnlineForms.QUADALIN.findAeIAqrRByDocumentRequest()
            inValue.findAeIAqrRByDocument = findAeIAqrRByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeIAqrRByDocumentPortType).findAeIAqrRByDocumentAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Update payload for updateAeIExtE, with the same shape as updateAeIPoeE: one record element
    ''' and a facade attribute.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeIExtE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeIExtEField As AeIExtEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults to FINANCE, which is sent only when facadeSpecified is True.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIExtE() As AeIExtEType
            Get
                Return Me.aeIExtEField
            End Get
            Set
                Me.aeIExtEField = value
                ' Raised after the new record is stored, so handlers that read aeIExtE see the new
                ' value.
                Me.RaisePropertyChanged("aeIExtE")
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
        ''' When this is False, facade is omitted from the XML, whatever value it holds.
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
    ''' Unwrapped request message whose body is the single updateAeIExtE element.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeIExtERequest
        Inherits Object
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIExtE As updateAeIExtE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeIExtE As updateAeIExtE)
            MyBase.New
            Me.updateAeIExtE = updateAeIExtE
        End Sub
    End Class

    ''' <summary>
    ''' Client for the updateAeIExtE operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeIExtEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeIExtEPortType)
        Implements OnlineForms.QUADALIN.updateAeIExtEPortType
        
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
        ''' Explicit contract member; like updateAeIPoeE, its reply type is
        ''' updateAePPhsPredResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeIExtEPortType_updateAeIExtE(ByVal request As OnlineForms.QUADALIN.updateAeIExtERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeIExtEPortType.updateAeIExtE
            Return MyBase.Channel.updateAeIExtE(request)
        End Function
        
        ''' <summary>
        ''' The synchronous form returns only the success part of the reply.
        ''' </summary>
        Public Function updateAeIExtE(ByVal updateAeIExtE1 As OnlineForms.QUADALIN.updateAeIExtE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeIExtERequest = New OnlineForms.QUADALIN.updateAeIExtERequest()
            inValue.updateAeIExtE = updateAeIExtE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeIExtEPortType).updateAeIExtE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeIExtEPortType_updateAeIExtEAsync(ByVal request As OnlineForms.QUADALIN.updateAeIExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeIExtEPortType.updateAeIExtEAsync
            Return MyBase.Channel.updateAeIExtEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response Task, so callers read success after awaiting it.
        ''' </summary>
        Public Function updateAeIExtEAsync(ByVal updateAeIExtE As OnlineForms.QUADALIN.updateAeIExtE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeIExtERequest = New OnlineForms.QUADALIN.updateAeIExtERequest()
            inValue.updateAeIExtE = updateAeIExtE
            Return CType(Me,OnlineForms.QUADALIN.updateAeIExtEPortType).updateAeIExtEAsync(inValue)
        End Function
    End Class

End Namespace
