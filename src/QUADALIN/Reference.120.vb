' Client proxies and XML message types for calling two SOAP operations through WCF: one looks a
' record up by key, and one inserts an asset record. The data classes carry the query template
' used by a find-by-document call. Each client derives from ClientBase and offers two call styles.
' The contract-shaped methods pass a request message straight to the underlying channel. The
' convenience methods wrap a single body object into that request message, dispatch through the
' contract interface, and either unwrap one member of the response or hand back the whole response
' Task. The data classes are property bags serialized by XmlSerializer, and each setter raises
' PropertyChanged. Each optional facade attribute gets a default in its constructor but is only
' written when its paired facadeSpecified flag is True.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace QUADALIN
    
    ''' <summary>
    ''' Typed WCF client for the find-by-key contract; all network traffic goes through the
    ''' ClientBase Channel, so an instance holds an open communication object and should be closed
    ''' or aborted by its owner.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeIDisbEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeIDisbEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeIDisbEByKeyPortType
        
        ''' <summary>
        ''' Builds the client from the default endpoint configured for this contract in the
        ''' application configuration file.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the endpoint element with this name from configuration, taking its binding and its
        ''' address from there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration endpoint, but the address string given
        ''' here replaces the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration: the caller supplies both the binding and the address in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation, hidden from normal IntelliSense. It
        ''' takes and returns whole message objects, and the convenience methods below reach it by
        ''' casting Me to the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeIDisbEByKeyPortType_findAeIDisbEByKey(ByVal request As OnlineForms.QUADALIN.findAeIDisbEByKeyRequest) As OnlineForms.QUADALIN.templateAeIDisbEResponse Implements OnlineForms.QUADALIN.findAeIDisbEByKeyPortType.findAeIDisbEByKey
            ' Synchronous call on the channel proxy; transport errors and SOAP faults surface here
            ' as exceptions rather than as return values.
            Return MyBase.Channel.findAeIDisbEByKey(request)
        End Function
        
        ''' <summary>
        ''' Convenience wrapper. The caller's body object is placed in a new request message and
        ''' sent through the interface. Only the aeIDisbE member is taken from the
        ''' templateAeIDisbEResponse, so the caller gets the record and not the envelope.
        ''' </summary>
        Public Function findAeIDisbEByKey(ByVal findAeIDisbEByKey1 As OnlineForms.QUADALIN.findAeIDisbEByKey) As OnlineForms.QUADALIN.AeIDisbEType
            Dim inValue As OnlineForms.QUADALIN.findAeIDisbEByKeyRequest = New OnlineForms.QUADALIN.findAeIDisbEByKeyRequest()
            inValue.findAeIDisbEByKey = findAeIDisbEByKey1
            ' The cast to the contract interface is what routes this call to the explicitly
            ' implemented method above, because that method's public name differs from the
            ' interface member name.
            Dim retVal As OnlineForms.QUADALIN.templateAeIDisbEResponse = CType(Me,OnlineForms.QUADALIN.findAeIDisbEByKeyPortType).findAeIDisbEByKey(inValue)
            Return retVal.aeIDisbE
        End Function
        
        ''' <summary>
        ''' Task-based form of the contract operation; the channel completes the Task when the reply
        ''' arrives or faults it on error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeIDisbEByKeyPortType_findAeIDisbEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeIDisbEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIDisbEResponse) Implements OnlineForms.QUADALIN.findAeIDisbEByKeyPortType.findAeIDisbEByKeyAsync
            Return MyBase.Channel.findAeIDisbEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Async convenience wrapper. Unlike the synchronous version it does not unwrap the
        ''' response, so the awaited result is the full templateAeIDisbEResponse and the caller must
        ''' read aeIDisbE from it.
        ''' </summary>
        Public Function findAeIDisbEByKeyAsync(ByVal findAeIDisbEByKey As OnlineForms.QUADALIN.findAeIDisbEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIDisbEResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeIDisbEByKeyRequest = New OnlineForms.QUADALIN.findAeIDisbEByKeyRequest()
            inValue.findAeIDisbEByKey = findAeIDisbEByKey
            Return CType(Me,OnlineForms.QUADALIN.findAeIDisbEByKeyPortType).findAeIDisbEByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Body element for the insert operation, in the service's XML namespace as an anonymous type.
    ''' It holds the asset record plus an optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeAAssetE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Asset record to insert; it stays Nothing until the caller sets it.
        ''' </summary>
        Private aeAAssetEField As AeAAssetEType
        
        ''' <summary>
        ''' Facade selector sent as an XML attribute. The constructor presets it, but it is only
        ''' serialized when facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so a new instance omits the facade attribute from the XML even though
        ''' facadeField already holds ASSETMGT.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets the facade value so that setting facadeSpecified to True alone is enough to
            ' send ASSETMGT without assigning facade.
            Me.facadeField = FacadeType.ASSETMGT
        End Sub
        
        ''' <summary>
        ''' Order 0 makes this the first child element; an unset (Nothing) value is left out of the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeAAssetE() As AeAAssetEType
            Get
                Return Me.aeAAssetEField
            End Get
            Set
                Me.aeAAssetEField = value
                Me.RaisePropertyChanged("aeAAssetE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the insertAeAAssetE element rather than as a child element.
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
        ''' Not serialized itself. XmlSerializer reads it by the Specified naming convention to
        ''' decide whether facade is written: False omits the attribute, and True writes whatever
        ''' facade holds.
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
        ''' Raised by every property setter, including when the new value equals the old one,
        ''' because no setter compares values.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared notifier for all setters. RaiseEvent with no handlers attached does nothing, so
        ''' plain serialization use needs no subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the insert call. IsWrapped False puts the single body member directly
    ''' into the SOAP body without an extra operation wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeAAssetERequest
        
        ''' <summary>
        ''' The only body part; its namespace must match the service's schema or the server will not
        ''' recognise the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeAAssetE As OnlineForms.QUADALIN.insertAeAAssetE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor used when the body object is already built; it is equivalent to
        ''' the parameterless constructor followed by assigning the field.
        ''' </summary>
        Public Sub New(ByVal insertAeAAssetE As OnlineForms.QUADALIN.insertAeAAssetE)
            MyBase.New
            Me.insertAeAAssetE = insertAeAAssetE
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed WCF client for the insert contract. Its constructors and call pattern mirror the
    ''' find-by-key client above, with different request and response types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeAAssetEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeAAssetEPortType)
        Implements OnlineForms.QUADALIN.insertAeAAssetEPortType
        
        ''' <summary>
        ''' Builds the client from the default configured endpoint for the insert contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string overrides the address of the named configuration endpoint while its
        ''' binding is kept.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address come entirely from code, bypassing configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation; the response message type for this operation is
        ''' updateAePPhsPredResponse, as the interface declares.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeAAssetEPortType_insertAeAAssetE(ByVal request As OnlineForms.QUADALIN.insertAeAAssetERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeAAssetEPortType.insertAeAAssetE
            ' Blocking call through the channel; faults and communication failures propagate as
            ' exceptions.
            Return MyBase.Channel.insertAeAAssetE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the caller's insertAeAAssetE in a request message, sends it through the interface
        ''' cast, and returns only the success member of the response message.
        ''' </summary>
        Public Function insertAeAAssetE(ByVal insertAeAAssetE1 As OnlineForms.QUADALIN.insertAeAAssetE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeAAssetERequest = New OnlineForms.QUADALIN.insertAeAAssetERequest()
            inValue.insertAeAAssetE = insertAeAAssetE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeAAssetEPortType).insertAeAAssetE(inValue)
            ' Only success is taken out of the response message; any other content of the response
            ' is not returned to the caller.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeAAssetEPortType_insertAeAAssetEAsync(ByVal request As OnlineForms.QUADALIN.insertAeAAssetERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeAAssetEPortType.insertAeAAssetEAsync
            Return MyBase.Channel.insertAeAAssetEAsync(request)
        End Function
        
        ''' <summary>
        ''' Async counterpart that returns the whole response Task unchanged, so the caller reads
        ''' success from the awaited message.
        ''' </summary>
        Public Function insertAeAAssetEAsync(ByVal insertAeAAssetE As OnlineForms.QUADALIN.insertAeAAssetE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeAAssetERequest = New OnlineForms.QUADALIN.insertAeAAssetERequest()
            inValue.insertAeAAssetE = insertAeAAssetE
            Return CType(Me,OnlineForms.QUADALIN.insertAeAAssetEPortType).insertAeAAssetEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query body for a find-by-document call: a component template, an optional sort list and an
    ''' optional facade attribute that defaults to CP.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCpPrjCompByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Component template whose attributes and details sections are filled in by the caller
        ''' before sending.
        ''' </summary>
        Private aeCpPrjCompField As AeCpPrjCompType
        
        ''' <summary>
        ''' Sort specification. Nothing leaves the list element out of the XML entirely, while an
        ''' empty array writes an empty list element.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Defaults to False, so the CP value preset by the constructor is not sent unless this
        ''' flag is set.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets the facade to CP; it takes effect on the wire only together with
            ' facadeSpecified = True.
            Me.facadeField = FacadeType.CP
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpPrjComp() As AeCpPrjCompType
            Get
                Return Me.aeCpPrjCompField
            End Get
            Set
                Me.aeCpPrjCompField = value
                Me.RaisePropertyChanged("aeCpPrjComp")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list element at position 1 after aeCpPrjComp. Each array entry becomes a
        ''' sortOrder child, so two entries give a list element with two sortOrder children.
        ''' IsNullable False means a Nothing entry is skipped rather than written as a nil element.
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
        ''' Emitted as an attribute on the findAeCpPrjCompByDocument element, and only when
        ''' facadeSpecified is True.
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
        ''' Excluded from the XML itself; XmlSerializer uses it by naming convention to gate the
        ''' facade attribute.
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
        ''' Notifies listeners of each set; with no subscribers the RaiseEvent is a no-op.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named (non-anonymous) XML type for a project component record, made of an attributes section
    ''' followed by a details section. Being named, it can be referenced from other schema types
    ''' such as the find query above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Section holding the component's individual field values; Nothing omits the attributes
        ''' element.
        ''' </summary>
        Private attributesField As AeCpPrjCompTypeAttributes
        
        ''' <summary>
        ''' Second section, serialized after attributes because of its Order value; Nothing omits
        ''' the details element.
        ''' </summary>
        Private detailsField As AeCpPrjCompTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPrjCompTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPrjCompTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Change notification for both sections; replacing a section raises it, but changes inside
        ''' a section only raise that section's own event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Anonymous XML type for the attributes section of a component record. Each of its 34 members
    ''' is an AttributeType child element, and none of them is set by the constructor.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every field uses the same AttributeType, so dates, budgets, identifiers and codes all
        ''' travel in one shape and are not told apart by their .NET type here.
        ''' </summary>
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private componentField As AttributeType
        
        Private compTypeField As AttributeType
        
        Private componentGroupField As AttributeType
        
        Private statusCodeField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private planBudgetField As AttributeType
        
        Private origBudgetField As AttributeType
        
        Private baseStartField As AttributeType
        
        Private estStartField As AttributeType
        
        Private actStartField As AttributeType
        
        Private baseEndField As AttributeType
        
        Private estEndField As AttributeType
        
        Private actEndField As AttributeType
        
        Private percentCompleteField As AttributeType
        
        Private longDescField As AttributeType
        
        Private recordIdField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private defaultRateField As AttributeType
        
        Private assetTagField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private mgrCompanyIdField As AttributeType
        
        Private mgrDeptIdField As AttributeType
        
        Private mgrOcCodeField As AttributeType
        
        Private mgrEmployeeIdField As AttributeType
        
        Private entryDateField As AttributeType
        
        Private entryClerkField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private pmTimeTypeField As AttributeType
        
        ''' <summary>
        ''' Each property follows the same pattern: the getter returns the backing field, and the
        ''' setter stores the value and raises PropertyChanged with the property's own name. That
        ''' name must stay in step with the property if it is renamed.
        ''' </summary>
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = value
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        ''' <summary>
        ''' None of these properties carries an Order attribute, unlike the types above, so their
        ''' XML element order is not pinned explicitly in this class.
        ''' </summary>
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        Public Property component() As AttributeType
            Get
                Return Me.componentField
            End Get
            Set
                Me.componentField = value
                Me.RaisePropertyChanged("component")
            End Set
        End Property
        
        Public Property compType() As AttributeType
            Get
                Return Me.compTypeField
            End Get
            Set
                Me.compTypeField = value
                Me.RaisePropertyChanged("compType")
            End Set
        End Property
        
        Public Property componentGroup() As AttributeType
            Get
                Return Me.componentGroupField
            End Get
            Set
                Me.componentGroupField = value
                Me.RaisePropertyChanged("componentGroup")
            End Set
        End Property
        
        Public Property statusCode() As AttributeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                Me.RaisePropertyChanged("statusCode")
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
        
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        Public Property planBudget() As AttributeType
            Get
                Return Me.planBudgetField
            End Get
            Set
                Me.planBudgetField = value
                Me.RaisePropertyChanged("planBudget")
            End Set
        End Property
        
        Public Property origBudget() As AttributeType
            Get
                Return Me.origBudgetField
            End Get
            Set
                Me.origBudgetField = value
                Me.RaisePropertyChanged("origBudget")
            End Set
        End Property
        
        ''' <summary>
        ''' Start-date group: baseStart, estStart and actStart are three separate elements, and each
        ''' is left out when it is Nothing.
        ''' </summary>
        Public Property baseStart() As AttributeType
            Get
                Return Me.baseStartField
            End Get
            Set
                Me.baseStartField = value
                Me.RaisePropertyChanged("baseStart")
            End Set
        End Property
        
        Public Property estStart() As AttributeType
            Get
                Return Me.estStartField
            End Get
            Set
                Me.estStartField = value
                Me.RaisePropertyChanged("estStart")
            End Set
        End Property
        
        Public Property actStart() As AttributeType
            Get
                Return Me.actStartField
            End Get
            Set
                Me.actStartField = value
                Me.RaisePropertyChanged("actStart")
            End Set
        End Property
        
        ''' <summary>
        ''' End-date group matching the start dates above; each is independent, and nothing here
        ''' checks an end against its start.
        ''' </summary>
        Public Property baseEnd() As AttributeType
            Get
                Return Me.baseEndField
            End Get
            Set
                Me.baseEndField = value
                Me.RaisePropertyChanged("baseEnd")
            End Set
        End Property
        
        Public Property estEnd() As AttributeType
            Get
                Return Me.estEndField
            End Get
            Set
                Me.estEndField = value
                Me.RaisePropertyChanged("estEnd")
            End Set
        End Property
        
        Public Property actEnd() As AttributeType
            Get
                Return Me.actEndField
            End Get
            Set
                Me.actEndField = value
                Me.RaisePropertyChanged("actEnd")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds whatever AttributeType value is assigned; no range check is made in this class, so
        ''' any bounds are left to the service.
        ''' </summary>
        Public Property percentComplete() As AttributeType
            Get
                Return Me.percentCompleteField
            End Get
            Set
                Me.percentCompleteField = value
                Me.RaisePropertyChanged("percentComplete")
            End Set
        End Property
        
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every other member here, an unset recordId is Nothing and is omitted from the
        ''' serialized XML rather than sent empty.
        ''' </summary>
        Public Property recordId() As AttributeType
            Get
                Return Me.recordIdField
            End Get
            Set
                Me.recordIdField = value
                Me.RaisePropertyChanged("recordId")
            End Set
        End Property
        
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        Public Property defaultRate() As AttributeType
            Get
                Return Me.defaultRateField
            End Get
            Set
                Me.defaultRateField = value
                Me.RaisePropertyChanged("defaultRate")
            End Set
        End Property
        
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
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
        
        ''' <summary>
        ''' Manager fields (company, department, code and employee) are four independent elements;
        ''' setting one does not set or clear the others.
        ''' </summary>
        Public Property mgrCompanyId() As AttributeType
            Get
                Return Me.mgrCompanyIdField
            End Get
            Set
                Me.mgrCompanyIdField = value
                Me.RaisePropertyChanged("mgrCompanyId")
            End Set
        End Property
        
        Public Property mgrDeptId() As AttributeType
            Get
                Return Me.mgrDeptIdField
            End Get
            Set
                Me.mgrDeptIdField = value
                Me.RaisePropertyChanged("mgrDeptId")
            End Set
        End Property
        
        Public Property mgrOcCode() As AttributeType
            Get
                Return Me.mgrOcCodeField
            End Get
            Set
                Me.mgrOcCodeField = value
                Me.RaisePropertyChanged("mgrOcCode")
            End Set
        End Property
        
        Public Property mgrEmployeeId() As AttributeType
            Get
                Return Me.mgrEmployeeIdField
            End Get
            Set
                Me.mgrEmployeeIdField = value
                Me.RaisePropertyChanged("mgrEmployeeId")
            End Set
        End Property
        
        ''' <summary>
        ''' Entry and edit stamps are ordinary settable properties here, with nothing in this class
        ''' filling them automatically.
        ''' </summary>
        Public Property entryDate() As AttributeType
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
                Me.RaisePropertyChanged("entryDate")
            End Set
        End Property
        
        Public Property entryClerk() As AttributeType
            Get
                Return Me.entryClerkField
            End Get
            Set
                Me.entryClerkField = value
                Me.RaisePropertyChanged("entryClerk")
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
        ''' Last member of the attributes section; it follows the same store-then-notify pattern as
        ''' every property above.
        ''' </summary>
        Public Property pmTimeType() As AttributeType
            Get
                Return Me.pmTimeTypeField
            End Get
            Set
                Me.pmTimeTypeField = value
                Me.RaisePropertyChanged("pmTimeType")
            End Set
        End Property
        
        ''' <summary>
        ''' Shared by all 34 setters; a handler tells which value changed from the PropertyName in
        ''' the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs for each raise, so handlers see the exact string
        ''' passed by the setter that called it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
