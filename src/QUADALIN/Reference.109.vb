' Client proxies and XML data types for SOAP operations run through WCF and the XmlSerializer.
' Each public client method wraps its one argument in a request object and calls the hidden
' explicit interface method. That method forwards the request to the ClientBase channel, and the
' public method then hands back one member of the response. The data types store values in backing
' fields and raise PropertyChanged from every setter. The facade attribute gets a default in each
' constructor but is only written when the matching facadeSpecified flag is True. Option Strict
' Off permits implicit narrowing conversions and late binding throughout.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class insertAeSCtrEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeSCtrEPortType)
        Implements OnlineForms.QUADALIN.insertAeSCtrEPortType
        
        ''' <summary>
        ''' Takes the one client endpoint for this contract from the application configuration;
        ''' ClientBase throws if none is configured, or if several are and none is chosen by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element with this name from configuration, which supplies both the
        ''' binding and the address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration but sends to this address instead, for
        ''' example to reach a different host without editing the config file.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the EndpointAddress object can also carry identity and
        ''' address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration at all, so the caller must build a binding that matches what the
        ''' service expects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract, hidden from IntelliSense by the Advanced
        ''' setting; the public wrapper below reaches it only through an interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeSCtrEPortType_insertAeSCtrE(ByVal request As OnlineForms.QUADALIN.insertAeSCtrERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeSCtrEPortType.insertAeSCtrE
            ' Channel is the proxy that ClientBase builds from the endpoint; the call blocks until
            ' the reply arrives. Faults and communication errors from the service surface here as
            ' exceptions and pass unchanged to the caller.
            Return MyBase.Channel.insertAeSCtrE(request)
        End Function
        
        ''' <summary>
        ''' Lets callers pass the bare body object instead of building the message-contract request.
        ''' The caller gets back only the success member of the reply and never sees the rest of the
        ''' response.
        ''' </summary>
        Public Function insertAeSCtrE(ByVal insertAeSCtrE1 As OnlineForms.QUADALIN.insertAeSCtrE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeSCtrERequest = New OnlineForms.QUADALIN.insertAeSCtrERequest()
            inValue.insertAeSCtrE = insertAeSCtrE1
            ' The cast is needed because the implementing method has a different name, so the
            ' contract method can only be called through the interface.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeSCtrEPortType).insertAeSCtrE(inValue)
            ' Relies on the channel returning a response object; the success member is read from
            ' it without a check.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async counterpart of the explicit implementation; the returned task completes when the
        ''' reply arrives or faults when the call fails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeSCtrEPortType_insertAeSCtrEAsync(ByVal request As OnlineForms.QUADALIN.insertAeSCtrERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeSCtrEPortType.insertAeSCtrEAsync
            Return MyBase.Channel.insertAeSCtrEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response inside the task, so
        ''' callers must read success themselves after awaiting it.
        ''' </summary>
        Public Function insertAeSCtrEAsync(ByVal insertAeSCtrE As OnlineForms.QUADALIN.insertAeSCtrE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeSCtrERequest = New OnlineForms.QUADALIN.insertAeSCtrERequest()
            ' The parameter has the same name as the method, and inside the body the name refers
            ' to the parameter, so the argument object itself is stored in the request.
            inValue.insertAeSCtrE = insertAeSCtrE
            Return CType(Me,OnlineForms.QUADALIN.insertAeSCtrEPortType).insertAeSCtrEAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findPropertyProfileDocumentByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until it is assigned, and while it is Nothing the XmlSerializer writes no
        ''' propertyProfileDocument element.
        ''' </summary>
        Private propertyProfileDocumentField As PropertyProfileDocumentType
        
        ''' <summary>
        ''' Sort entries sent with the query; a Nothing array leaves the list wrapper out of the XML
        ''' entirely.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' False by default, so the facade attribute is left out of the XML until a caller sets
        ''' facadeSpecified.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each new instance starts with facade set to DOCUMENT.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The default alone does not reach the XML: a fresh object serializes with no facade
            ' attribute. After facadeSpecified is set to True, the attribute is written with the
            ' enum's serialized value.
            Me.facadeField = FacadeType.DOCUMENT
        End Sub
        
        ''' <summary>
        ''' Order 0 makes this element come before list at Order 1. Because Order is used here, the
        ''' XmlSerializer requires an Order on every element member of this class, so any new
        ''' element needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property propertyProfileDocument() As PropertyProfileDocumentType
            Get
                Return Me.propertyProfileDocumentField
            End Get
            Set
                ' The field is assigned before the event is raised, so handlers that read the
                ' property see the new value.
                Me.propertyProfileDocumentField = value
                ' Has no equality check, so assigning the same value again still raises the event.
                Me.RaisePropertyChanged("propertyProfileDocument")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list wrapper element holding one sortOrder child per array entry.
        ''' IsNullable:=false means no xsi:nil markers are written for entries.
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
        ''' Written as an XML attribute on the request element, not as a child element, and governed
        ''' by facadeSpecified below.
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
        ''' XmlIgnore keeps the flag itself out of the XML. The XmlSerializer pairs it with facade
        ''' through the Specified name suffix: it reads the flag before writing the attribute and
        ''' sets it to True when reading XML that contains the attribute.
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
        ''' Raised by every setter; with no handlers attached, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes a hard-coded string that must match its property name, so renaming a
        ''' property means changing that string too, or bound views stop updating.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class PropertyProfileDocumentType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single components element; while it is Nothing the document element serializes
        ''' empty.
        ''' </summary>
        Private componentsField As PropertyProfileDocumentTypeComponents
        
        ''' <summary>
        ''' Order 0 is the only element member here, which satisfies the serializer's rule that all
        ''' element members share Order once one uses it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property components() As PropertyProfileDocumentTypeComponents
            Get
                Return Me.componentsField
            End Get
            Set
                Me.componentsField = value
                Me.RaisePropertyChanged("components")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class PropertyProfileDocumentTypeComponents
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field holds one optional component of the profile document, typed by its own
        ''' component class, and any left as Nothing produces no element. None of the properties
        ''' below carries Order, so adding Order to one of them would require it on all.
        ''' </summary>
        Private aeSBldCField As AeSBldCType
        
        Private aeBLocDField As AeBLocDType
        
        Private aeBLocContactsField As AeBLocContactsType
        
        Private aeBLocDUdfField As AeBLocDUdfType
        
        Private aeBLocDZoneCodeField As AeBLocDZoneCodeType
        
        Private aeGisLocationField As AeGisLocationType
        
        Private aeSLocGrantField As AeSLocGrantType
        
        Private aeSLocGrantOccField As AeSLocGrantOccType
        
        Private aeSLocGrantUdfField As AeSLocGrantUdfType
        
        Private aeSLocProgramField As AeSLocProgramType
        
        Private aeSLocProgramUdfField As AeSLocProgramUdfType
        
        Private aeSPcoDField As AeSPcoDType
        
        Private aeSPcoDUdfField As AeSPcoDUdfType
        
        Private aeSPcoUsgDField As AeSPcoUsgDType
        
        Private aeGisBldgField As AeGisBldgType
        
        Private aeSBldAccountsField As AeSBldAccountsType
        
        Private aeSBldContactsField As AeSBldContactsType
        
        Private aeSBldCUdfField As AeSBldCUdfType
        
        Private aeSBldCZoneCodeField As AeSBldCZoneCodeType
        
        Private aeSBldEField As AeSBldEType
        
        Private aeSBldHField As AeSBldHType
        
        Private aeSBldPField As AeSBldPType
        
        Private aeSBldShpSupField As AeSBldShpSupType
        
        Private aeSFlrDField As AeSFlrDType
        
        Private aeUtlBldDistField As AeUtlBldDistType
        
        Private aeUmBldDistField As AeUmBldDistType
        
        Private aeUmBldDistRateField As AeUmBldDistRateType
        
        Private aeUmLocDistField As AeUmLocDistType
        
        Private aeUmLocDistRateField As AeUmLocDistRateType
        
        ''' <summary>
        ''' Each property follows the same pattern: with no XmlElement attribute, the element name
        ''' is the property name as written, so renaming one changes the XML the service receives.
        ''' </summary>
        Public Property aeSBldC() As AeSBldCType
            Get
                Return Me.aeSBldCField
            End Get
            Set
                Me.aeSBldCField = value
                Me.RaisePropertyChanged("aeSBldC")
            End Set
        End Property
        
        Public Property aeBLocD() As AeBLocDType
            Get
                Return Me.aeBLocDField
            End Get
            Set
                Me.aeBLocDField = value
                Me.RaisePropertyChanged("aeBLocD")
            End Set
        End Property
        
        Public Property aeBLocContacts() As AeBLocContactsType
            Get
                Return Me.aeBLocContactsField
            End Get
            Set
                Me.aeBLocContactsField = value
                Me.RaisePropertyChanged("aeBLocContacts")
            End Set
        End Property
        
        Public Property aeBLocDUdf() As AeBLocDUdfType
            Get
                Return Me.aeBLocDUdfField
            End Get
            Set
                Me.aeBLocDUdfField = value
                Me.RaisePropertyChanged("aeBLocDUdf")
            End Set
        End Property
        
        Public Property aeBLocDZoneCode() As AeBLocDZoneCodeType
            Get
                Return Me.aeBLocDZoneCodeField
            End Get
            Set
                Me.aeBLocDZoneCodeField = value
                Me.RaisePropertyChanged("aeBLocDZoneCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every component here, setting it replaces the whole reference; changes made later
        ''' inside the assigned object do not raise this class's PropertyChanged.
        ''' </summary>
        Public Property aeGisLocation() As AeGisLocationType
            Get
                Return Me.aeGisLocationField
            End Get
            Set
                Me.aeGisLocationField = value
                Me.RaisePropertyChanged("aeGisLocation")
            End Set
        End Property
        
        Public Property aeSLocGrant() As AeSLocGrantType
            Get
                Return Me.aeSLocGrantField
            End Get
            Set
                Me.aeSLocGrantField = value
                Me.RaisePropertyChanged("aeSLocGrant")
            End Set
        End Property
        
        Public Property aeSLocGrantOcc() As AeSLocGrantOccType
            Get
                Return Me.aeSLocGrantOccField
            End Get
            Set
                Me.aeSLocGrantOccField = value
                Me.RaisePropertyChanged("aeSLocGrantOcc")
            End Set
        End Property
        
        Public Property aeSLocGrantUdf() As AeSLocGrantUdfType
            Get
                Return Me.aeSLocGrantUdfField
            End Get
            Set
                Me.aeSLocGrantUdfField = value
                Me.RaisePropertyChanged("aeSLocGrantUdf")
            End Set
        End Property
        
        Public Property aeSLocProgram() As AeSLocProgramType
            Get
                Return Me.aeSLocProgramField
            End Get
            Set
                Me.aeSLocProgramField = value
                Me.RaisePropertyChanged("aeSLocProgram")
            End Set
        End Property
        
        Public Property aeSLocProgramUdf() As AeSLocProgramUdfType
            Get
                Return Me.aeSLocProgramUdfField
            End Get
            Set
                Me.aeSLocProgramUdfField = value
                Me.RaisePropertyChanged("aeSLocProgramUdf")
            End Set
        End Property
        
        Public Property aeSPcoD() As AeSPcoDType
            Get
                Return Me.aeSPcoDField
            End Get
            Set
                Me.aeSPcoDField = value
                Me.RaisePropertyChanged("aeSPcoD")
            End Set
        End Property
        
        Public Property aeSPcoDUdf() As AeSPcoDUdfType
            Get
                Return Me.aeSPcoDUdfField
            End Get
            Set
                Me.aeSPcoDUdfField = value
                Me.RaisePropertyChanged("aeSPcoDUdf")
            End Set
        End Property
        
        Public Property aeSPcoUsgD() As AeSPcoUsgDType
            Get
                Return Me.aeSPcoUsgDField
            End Get
            Set
                Me.aeSPcoUsgDField = value
                Me.RaisePropertyChanged("aeSPcoUsgD")
            End Set
        End Property
        
        ''' <summary>
        ''' The name passed to RaisePropertyChanged in each setter must stay in step with its
        ''' property, as with every other component property.
        ''' </summary>
        Public Property aeGisBldg() As AeGisBldgType
            Get
                Return Me.aeGisBldgField
            End Get
            Set
                Me.aeGisBldgField = value
                Me.RaisePropertyChanged("aeGisBldg")
            End Set
        End Property
        
        Public Property aeSBldAccounts() As AeSBldAccountsType
            Get
                Return Me.aeSBldAccountsField
            End Get
            Set
                Me.aeSBldAccountsField = value
                Me.RaisePropertyChanged("aeSBldAccounts")
            End Set
        End Property
        
        Public Property aeSBldContacts() As AeSBldContactsType
            Get
                Return Me.aeSBldContactsField
            End Get
            Set
                Me.aeSBldContactsField = value
                Me.RaisePropertyChanged("aeSBldContacts")
            End Set
        End Property
        
        Public Property aeSBldCUdf() As AeSBldCUdfType
            Get
                Return Me.aeSBldCUdfField
            End Get
            Set
                Me.aeSBldCUdfField = value
                Me.RaisePropertyChanged("aeSBldCUdf")
            End Set
        End Property
        
        Public Property aeSBldCZoneCode() As AeSBldCZoneCodeType
            Get
                Return Me.aeSBldCZoneCodeField
            End Get
            Set
                Me.aeSBldCZoneCodeField = value
                Me.RaisePropertyChanged("aeSBldCZoneCode")
            End Set
        End Property
        
        Public Property aeSBldE() As AeSBldEType
            Get
                Return Me.aeSBldEField
            End Get
            Set
                Me.aeSBldEField = value
                Me.RaisePropertyChanged("aeSBldE")
            End Set
        End Property
        
        Public Property aeSBldH() As AeSBldHType
            Get
                Return Me.aeSBldHField
            End Get
            Set
                Me.aeSBldHField = value
                Me.RaisePropertyChanged("aeSBldH")
            End Set
        End Property
        
        Public Property aeSBldP() As AeSBldPType
            Get
                Return Me.aeSBldPField
            End Get
            Set
                Me.aeSBldPField = value
                Me.RaisePropertyChanged("aeSBldP")
            End Set
        End Property
        
        Public Property aeSBldShpSup() As AeSBldShpSupType
            Get
                Return Me.aeSBldShpSupField
            End Get
            Set
                Me.aeSBldShpSupField = value
                Me.RaisePropertyChanged("aeSBldShpSup")
            End Set
        End Property
        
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
        ''' The setter stores the reference without copying or checking it, so Nothing is accepted
        ''' and simply drops the element on serialization.
        ''' </summary>
        Public Property aeUtlBldDist() As AeUtlBldDistType
            Get
                Return Me.aeUtlBldDistField
            End Get
            Set
                Me.aeUtlBldDistField = value
                Me.RaisePropertyChanged("aeUtlBldDist")
            End Set
        End Property
        
        Public Property aeUmBldDist() As AeUmBldDistType
            Get
                Return Me.aeUmBldDistField
            End Get
            Set
                Me.aeUmBldDistField = value
                Me.RaisePropertyChanged("aeUmBldDist")
            End Set
        End Property
        
        Public Property aeUmBldDistRate() As AeUmBldDistRateType
            Get
                Return Me.aeUmBldDistRateField
            End Get
            Set
                Me.aeUmBldDistRateField = value
                Me.RaisePropertyChanged("aeUmBldDistRate")
            End Set
        End Property
        
        Public Property aeUmLocDist() As AeUmLocDistType
            Get
                Return Me.aeUmLocDistField
            End Get
            Set
                Me.aeUmLocDistField = value
                Me.RaisePropertyChanged("aeUmLocDist")
            End Set
        End Property
        
        ''' <summary>
        ''' Last component slot; a new component needs a field, a property and a matching event name
        ''' string, added the same way.
        ''' </summary>
        Public Property aeUmLocDistRate() As AeUmLocDistRateType
            Get
                Return Me.aeUmLocDistRateField
            End Get
            Set
                Me.aeUmLocDistRateField = value
                Me.RaisePropertyChanged("aeUmLocDistRate")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged so the component set can be bound in the UI; it fires
        ''' once for each property assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Event args carry only the property name, not the old or new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findPropertyProfileDocumentByDocumentRequest
        
        ''' <summary>
        ''' Because the message contract is unwrapped, this object is placed directly in the SOAP
        ''' body with no wrapper element around it, in the given namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findPropertyProfileDocumentByDocument As findPropertyProfileDocumentByDocument
        
        ''' <summary>
        ''' Leaves the body member as Nothing, which sends an empty body part unless it is assigned
        ''' before the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter shares the field's name, so Me. is needed to assign the field instead of
        ''' the parameter to itself.
        ''' </summary>
        Public Sub New(ByVal findPropertyProfileDocumentByDocument As findPropertyProfileDocumentByDocument)
            MyBase.New
            Me.findPropertyProfileDocumentByDocument = findPropertyProfileDocumentByDocument
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class findPropertyProfileDocumentByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentPortType)
        Implements OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentPortType
        
        ''' <summary>
        ''' Same five constructor forms as the insert client, with the same rules for choosing the
        ''' configured endpoint or an explicit binding and address.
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
        ''' Hidden explicit implementation; the wrapper below calls it through an interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findPropertyProfileDocumentByDocumentPortType_findPropertyProfileDocumentByDocument(ByVal request As OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentRequest) As OnlineForms.QUADALIN.findAeSBldCByDocumentResponse Implements OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentPortType.findPropertyProfileDocumentByDocument
            ' Sends the query over the channel and returns the full response message; service
            ' faults propagate as exceptions.
            Return MyBase.Channel.findPropertyProfileDocumentByDocument(request)
        End Function
        
        ''' <summary>
        ''' Accepts the query body object and returns only the aeSBldCList array from the reply, so
        ''' any other response content is dropped.
        ''' </summary>
        Public Function findPropertyProfileDocumentByDocument(ByVal findPropertyProfileDocumentByDocument1 As OnlineForms.QUADALIN.findPropertyProfileDocumentByDocument) As OnlineForms.QUADALIN.AeSBldCType()
            Dim inValue As OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentRequest = New OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentRequest()
            inValue.findPropertyProfileDocumentByDocument = findPropertyProfileDocumentByDocument1
            ' The cast routes the call to the explicit interface implementation, since its method
            ' name differs from the contract's.
            Dim retVal As OnlineForms.QUADALIN.findAeSBldCByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentPortType).findPropertyProfileDocumentByDocument(inValue)
            ' Passes the array through as received, so callers should allow for Nothing or for an
            ' empty array when nothing matches.
            Return retVal.aeSBldCList
        End Function
        
        ''' <summary>
        ''' Async counterpart of the explicit implementation; the task faults if the call fails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findPropertyProfileDocumentByDocumentPortType_findPropertyProfileDocumentByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSBldCByDocumentResponse) Implements OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentPortType.findPropertyProfileDocumentByDocumentAsync
            Return MyBase.Channel.findPropertyProfileDocumentByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task; callers take aeSBldCList from the result after awaiting
        ''' it.
        ''' </summary>
        Public Function findPropertyProfileDocumentByDocumentAsync(ByVal findPropertyProfileDocumentByDocument As OnlineForms.QUADALIN.findPropertyProfileDocumentByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSBldCByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentRequest = New OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentRequest()
            ' The right-hand side is the parameter, which shadows the method of the same name
            ' inside this body.
            inValue.findPropertyProfileDocumentByDocument = findPropertyProfileDocumentByDocument
            Return CType(Me,OnlineForms.QUADALIN.findPropertyProfileDocumentByDocumentPortType).findPropertyProfileDocumentByDocumentAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class insertAeJPrjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single AeJPrjE record to insert; while it is Nothing the XmlSerializer writes
        ''' no aeJPrjE element.
        ''' </summary>
        Private aeJPrjEField As AeJPrjEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts facade at WORKMGT, where the property profile query starts at DOCUMENT.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' As in the query type, the default only reaches the XML once facadeSpecified is set
            ' to True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        ''' <summary>
        ''' The only element member; its Order 0 means any element added to this class also needs an
        ''' Order.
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
        ''' Serialized as an attribute of the insert element, and only when facadeSpecified is True.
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
        ''' XmlIgnore keeps the flag out of the XML; the serializer reads it by name to decide
        ''' whether the facade attribute is written.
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
        ''' Raised after each property assignment, including assignments that leave the value
        ''' unchanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The property names passed in are plain strings and are not checked against real
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class insertAeJPrjERequest
        
        ''' <summary>
        ''' The request is unwrapped, so this object becomes the top-level element of the SOAP body
        ''' in the given namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeJPrjE As insertAeJPrjE
        
        ''' <summary>
        ''' Leaves insertAeJPrjE as Nothing until a caller sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given object by reference without validating it, so Nothing is accepted.
        ''' </summary>
        Public Sub New(ByVal insertAeJPrjE As insertAeJPrjE)
            MyBase.New
            ' Me. picks the field, because the parameter of the same name hides it inside this
            ' constructor.
            Me.insertAeJPrjE = insertAeJPrjE
        End Sub
    End Class
End Namespace
