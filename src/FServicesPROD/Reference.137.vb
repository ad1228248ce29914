' Defines the data and client types for two SOAP operations: looking up organization documents and
' inserting an AeIUomD record. A caller fills a payload object such as
' findOrganizationDocumentByDocument or insertAeIUomD. The matching port-type client wraps it in
' an unwrapped message-contract request and sends it through its WCF channel. In the blocking
' form, the client then returns a single member of the response. The data classes shown here raise
' PropertyChanged on every property set so bindings can follow edits, and their XML attributes fix
' element order and which values travel as attributes. Each client instance holds its own channel,
' so the clients share no state.
Option Strict Off
Option Explicit On

Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds one of each component record that makes up an organization document. AnonymousType
    ''' means the schema defines this type inline where it is used rather than under a name of its
    ''' own. Unlike the other data classes here, its properties carry no explicit XmlElement Order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class OrganizationDocumentTypeComponents
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields start as Nothing. A component left unset is left out of the serialized
        ''' XML rather than written as an empty element.
        ''' </summary>
        Private aeSOciEField As AeSOciEType
        
        Private aeSFndOrganizationField As AeSFndOrganizationType
        
        Private aeSOciAccountsField As AeSOciAccountsType
        
        Private aeSOciEUdfField As AeSOciEUdfType
        
        Private aeSUsrDField As AeSUsrDType
        
        Private aeSUsrDUdfField As AeSUsrDUdfType
        
        Private aeUtlOrgDistField As AeUtlOrgDistType
        
        Private aeUmOrgDistField As AeUmOrgDistType
        
        Private aeUmOrgDistRateField As AeUmOrgDistRateType
        
        Public Property aeSOciE() As AeSOciEType
            Get
                Return Me.aeSOciEField
            End Get
            Set
                ' The field is stored before the event fires, so a handler that reads the property
                ' back sees the new value. No equality check is made, so assigning the same object
                ' again still raises PropertyChanged; every setter in this class follows the same
                ' pattern.
                Me.aeSOciEField = value
                Me.RaisePropertyChanged("aeSOciE")
            End Set
        End Property
        
        Public Property aeSFndOrganization() As AeSFndOrganizationType
            Get
                Return Me.aeSFndOrganizationField
            End Get
            Set
                Me.aeSFndOrganizationField = value
                Me.RaisePropertyChanged("aeSFndOrganization")
            End Set
        End Property
        
        Public Property aeSOciAccounts() As AeSOciAccountsType
            Get
                Return Me.aeSOciAccountsField
            End Get
            Set
                Me.aeSOciAccountsField = value
                Me.RaisePropertyChanged("aeSOciAccounts")
            End Set
        End Property
        
        Public Property aeSOciEUdf() As AeSOciEUdfType
            Get
                Return Me.aeSOciEUdfField
            End Get
            Set
                Me.aeSOciEUdfField = value
                Me.RaisePropertyChanged("aeSOciEUdf")
            End Set
        End Property
        
        Public Property aeSUsrD() As AeSUsrDType
            Get
                Return Me.aeSUsrDField
            End Get
            Set
                Me.aeSUsrDField = value
                Me.RaisePropertyChanged("aeSUsrD")
            End Set
        End Property
        
        Public Property aeSUsrDUdf() As AeSUsrDUdfType
            Get
                Return Me.aeSUsrDUdfField
            End Get
            Set
                Me.aeSUsrDUdfField = value
                Me.RaisePropertyChanged("aeSUsrDUdf")
            End Set
        End Property
        
        Public Property aeUtlOrgDist() As AeUtlOrgDistType
            Get
                Return Me.aeUtlOrgDistField
            End Get
            Set
                Me.aeUtlOrgDistField = value
                Me.RaisePropertyChanged("aeUtlOrgDist")
            End Set
        End Property
        
        Public Property aeUmOrgDist() As AeUmOrgDistType
            Get
                Return Me.aeUmOrgDistField
            End Get
            Set
                Me.aeUmOrgDistField = value
                Me.RaisePropertyChanged("aeUmOrgDist")
            End Set
        End Property
        
        Public Property aeUmOrgDistRate() As AeUmOrgDistRateType
            Get
                Return Me.aeUmOrgDistRateField
            End Get
            Set
                Me.aeUmOrgDistRateField = value
                Me.RaisePropertyChanged("aeUmOrgDistRate")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the property name as a plain string. A handler that switches on names
        ''' stops matching silently if a property is renamed without also changing the string passed
        ''' to RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so these objects work unchanged
            ' when used only for serialization.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped false means the SOAP body carries the payload element directly, with no extra
    ''' wrapper element. The single body member at Order 0 is therefore the whole body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findOrganizationDocumentByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findOrganizationDocumentByDocument As findOrganizationDocumentByDocument
        
        ''' <summary>
        ''' The parameterless constructor lets the message formatter create the instance before
        ''' filling it. The payload stays Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findOrganizationDocumentByDocument As findOrganizationDocumentByDocument)
            MyBase.New
            Me.findOrganizationDocumentByDocument = findOrganizationDocumentByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for the organization-document lookup. Each instance owns one WCF channel, created on
    ''' first use of Channel. After a communication fault the instance is faulted, so it has to be
    ''' aborted and replaced rather than reused; closing it releases the channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findOrganizationDocumentByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findOrganizationDocumentByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findOrganizationDocumentByDocumentPortType
        
        ''' <summary>
        ''' The constructor overloads map straight onto ClientBase. With no arguments it uses the
        ''' endpoint configured for this contract, and a configuration name picks a named endpoint.
        ''' A remote address overrides that endpoint's address, while a binding plus an address
        ''' builds the client without reading configuration.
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
        ''' Interface implementation that sends the full request message through the channel.
        ''' EditorBrowsable Advanced hides it from default IntelliSense listings, leaving the
        ''' overload below as the usual entry point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findOrganizationDocumentByDocumentPortType_findOrganizationDocumentByDocument(ByVal request As OnlineForms.FServicesPROD.findOrganizationDocumentByDocumentRequest) As OnlineForms.FServicesPROD.findAeSOciEByDocumentResponse Implements OnlineForms.FServicesPROD.findOrganizationDocumentByDocumentPortType.findOrganizationDocumentByDocument
            Return MyBase.Channel.findOrganizationDocumentByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the caller's payload in a new request and calls the port-type interface through a
        ''' cast of Me, which lands in the implementing method above. It then returns only the
        ''' aeSOciEList array from the response. The call blocks until the service replies, and SOAP
        ''' faults and transport errors surface as exceptions from this call.
        ''' </summary>
        Public Function findOrganizationDocumentByDocument(ByVal findOrganizationDocumentByDocument1 As OnlineForms.FServicesPROD.findOrganizationDocumentByDocument) As OnlineForms.FServicesPROD.AeSOciEType()
            Dim inValue As OnlineForms.FServicesPROD.findOrganizationDocumentByDocumentRequest = New OnlineForms.FServicesPROD.findOrganizationDocumentByDocumentRequest()
            inValue.findOrganizationDocumentByDocument = findOrganizationDocumentByDocument1
            Dim retVal As OnlineForms.FServicesPROD.findAeSOciEByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findOrganizationDocumentByDocumentPortType).findOrganizationDocumentByDocument(inValue)
            ' Any other response content is dropped here. Use the Async method to get the whole
            ' response object.
            Return retVal.aeSOciEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findOrganizationDocumentByDocumentPortType_findOrganizationDocumentByDocumentAsync(ByVal request As findOrganizationDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse) Implements findOrganizationDocumentByDocumentPortType.findOrganizationDocumentByDocumentAsync
            Return MyBase.Channel.findOrganizationDocumentByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the blocking wrapper, this returns the whole findAeSOciEByDocumentResponse task,
        ''' so callers read aeSOciEList themselves after awaiting it. The request object is built
        ''' immediately, before the task is returned.
        ''' </summary>
        Public Function findOrganizationDocumentByDocumentAsync(ByVal findOrganizationDocumentByDocument As findOrganizationDocumentByDocument) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse)
            Dim inValue As findOrganizationDocumentByDocumentRequest = New findOrganizationDocumentByDocumentRequest()
            inValue.findOrganizationDocumentByDocument = findOrganizationDocumentByDocument
            Return CType(Me,findOrganizationDocumentByDocumentPortType).findOrganizationDocumentByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the insert operation: an AeIUomDType record written as a child element, plus a
    ''' facade value written as an attribute on the payload element itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeIUomD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeIUomDField As AeIUomDType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Companion flag in the XmlSerializer xxxSpecified pattern: facade is written only while
        ''' this flag is True. It starts False, so the INVENTORY_SETUP default set in the
        ''' constructor is not sent unless a caller sets facadeSpecified to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Setting facade here leaves facadeSpecified untouched. For example, a new
            ' insertAeIUomD serializes with no facade attribute at all. Once facadeSpecified is
            ' set True, the same object sends facade with the INVENTORY_SETUP value.
            Me.facadeField = FacadeType.INVENTORY_SETUP
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIUomD() As AeIUomDType
            Get
                Return Me.aeIUomDField
            End Get
            Set
                Me.aeIUomDField = value
                Me.RaisePropertyChanged("aeIUomD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not set facadeSpecified. A changed facade is therefore
                ' still left out of the XML until the flag is also set True.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. On deserialization the serializer sets
        ''' it True when the attribute was present, so reading it tells whether facade arrived.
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
    ''' Same unwrapped message shape as the lookup request: the insertAeIUomD payload is the entire
    ''' SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeIUomDRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeIUomD As insertAeIUomD
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeIUomD As insertAeIUomD)
            MyBase.New
            Me.insertAeIUomD = insertAeIUomD
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for the insert operation, built like the lookup client. The typed wrapper builds the
    ''' request, sends it through the interface and unwraps one response member, and the
    ''' constructors select the endpoint in the same ways.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeIUomDPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeIUomDPortType)
        Implements OnlineForms.FServicesPROD.insertAeIUomDPortType
        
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
        ''' The response contract that the port-type interface declares for insertAeIUomD is
        ''' updateAePPhsPredResponse, and this method returns it unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeIUomDPortType_insertAeIUomD(ByVal request As OnlineForms.FServicesPROD.insertAeIUomDRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeIUomDPortType.insertAeIUomD
            Return MyBase.Channel.insertAeIUomD(request)
        End Function
        
        ''' <summary>
        ''' Returns only the success member of the response. The call blocks until the service
        ''' replies, and faults surface as exceptions from this call.
        ''' </summary>
        Public Function insertAeIUomD(ByVal insertAeIUomD1 As OnlineForms.FServicesPROD.insertAeIUomD) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeIUomDRequest = New OnlineForms.FServicesPROD.insertAeIUomDRequest()
            inValue.insertAeIUomD = insertAeIUomD1
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeIUomDPortType).insertAeIUomD(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeIUomDPortType_insertAeIUomDAsync(ByVal request As insertAeIUomDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements insertAeIUomDPortType.insertAeIUomDAsync
            Return MyBase.Channel.insertAeIUomDAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task rather than success, so async callers read success
        ''' themselves after awaiting.
        ''' </summary>
        Public Function insertAeIUomDAsync(ByVal insertAeIUomD As OnlineForms.FServicesPROD.insertAeIUomD) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As insertAeIUomDRequest = New insertAeIUomDRequest()
            inValue.insertAeIUomD = insertAeIUomD
            Return CType(Me,insertAeIUomDPortType).insertAeIUomDAsync(inValue)
        End Function
    End Class
    
End Namespace
