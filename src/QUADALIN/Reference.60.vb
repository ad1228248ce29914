' These types carry data for a SOAP-style service, and one client class calls a single operation
' on it. A caller passes a templateAeAAssetE value to templateAeAAssetEPortTypeClient. The client
' wraps it in a templateAeAAssetERequest, sends it through the channel that ClientBase supplies,
' and reads the AeAAssetEType result out of templateAeAAssetEResponse. The remaining classes are
' XmlSerializer data shapes, used among others to look up a report by key. Each one keeps its
' values in private backing fields, and every setter stores the value and then raises
' PropertyChanged with the property's name, so observers are told of every assignment, even one
' that repeats the current value.
Imports System.ServiceModel

Namespace QUADALIN
    
    ''' <summary>
    ''' Carries no data of its own, only the change-notification members. Because AnonymousType is
    ''' true, XmlSerializer treats it as an inline type of the element that contains it, not as a
    ''' named top-level schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeAAssetEClassTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has no fields, so there is nothing to initialize beyond the base object.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so no null check is
            ' needed here. Attached handlers run synchronously on the thread that called the
            ' setter, before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeAAssetERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeAAssetE As templateAeAAssetE
        
        ''' <summary>
        ''' Leaves templateAeAAssetE as Nothing. A caller using this overload must assign the field
        ''' before the request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference it is given without checking it. Passing Nothing is accepted and
        ''' yields an empty body member.
        ''' </summary>
        Public Sub New(ByVal templateAeAAssetE As templateAeAAssetE)
            MyBase.New
            Me.templateAeAAssetE = templateAeAAssetE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeAAssetEResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeAAssetE As AeAAssetEType
        
        ''' <summary>
        ''' Leaves aeAAssetE as Nothing until the field is assigned or filled in on receipt.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given result reference as is, with no copy or validation.
        ''' </summary>
        Public Sub New(ByVal aeAAssetE As AeAAssetEType)
            MyBase.New
            Me.aeAAssetE = aeAAssetE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeAAssetEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeAAssetEPortType)
        Implements OnlineForms.QUADALIN.templateAeAAssetEPortType
        
        ''' <summary>
        ''' ClientBase looks up the endpoint for this contract in the application configuration.
        ''' That lookup fails if the configuration has no endpoint for the contract, or more than
        ''' one, which is why the named overloads below exist.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint by its name. Use this when the configuration lists several
        ''' endpoints for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration entry but sends to the given address
        ''' string, which replaces the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the target is an EndpointAddress. That type can also
        ''' carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup. The caller owns the
        ''' binding settings, such as timeouts and message size limits.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAeAAssetEPortType_templateAeAAssetE(ByVal request As OnlineForms.QUADALIN.templateAeAAssetERequest) As OnlineForms.QUADALIN.templateAeAAssetEResponse Implements OnlineForms.QUADALIN.templateAeAAssetEPortType.templateAeAAssetE
            ' Explicit interface implementation that forwards the whole request message to the
            ' channel unchanged. ClientBase opens the channel on first use if it is not yet open.
            ' Transport errors and service faults surface as exceptions from this call.
            Return MyBase.Channel.templateAeAAssetE(request)
        End Function
        
        ''' <summary>
        ''' Convenience form for callers who only have the payload. It builds the request wrapper,
        ''' runs the interface method above, and returns only the response body. For example,
        ''' passing a filled templateAeAAssetE returns just the AeAAssetEType, with the response
        ''' wrapper discarded.
        ''' </summary>
        Public Function templateAeAAssetE(ByVal templateAeAAssetE1 As OnlineForms.QUADALIN.templateAeAAssetE) As OnlineForms.QUADALIN.AeAAssetEType
            Dim inValue As OnlineForms.QUADALIN.templateAeAAssetERequest = New OnlineForms.QUADALIN.templateAeAAssetERequest()
            inValue.templateAeAAssetE = templateAeAAssetE1
            ' The cast to the interface is what reaches the implementation at the top of this
            ' class. That member is declared under a longer name, so calling templateAeAAssetE
            ' directly on Me would resolve to this overload instead.
            Dim retVal As OnlineForms.QUADALIN.templateAeAAssetEResponse = CType(Me,OnlineForms.QUADALIN.templateAeAAssetEPortType).templateAeAAssetE(inValue)
            Return retVal.aeAAssetE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAeAAssetEPortType_templateAeAAssetEAsync(ByVal request As OnlineForms.QUADALIN.templateAeAAssetERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeAAssetEResponse) Implements OnlineForms.QUADALIN.templateAeAAssetEPortType.templateAeAAssetEAsync
            ' Returns the channel's task without awaiting it. Failures therefore appear when the
            ' caller awaits the task, not when this method returns.
            Return MyBase.Channel.templateAeAAssetEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response wrapper, not its body.
        ''' Callers read aeAAssetE from the result after awaiting it.
        ''' </summary>
        Public Function templateAeAAssetEAsync(ByVal templateAeAAssetE As OnlineForms.QUADALIN.templateAeAAssetE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeAAssetEResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAeAAssetERequest = New OnlineForms.QUADALIN.templateAeAAssetERequest()
            inValue.templateAeAAssetE = templateAeAAssetE
            ' Routes through the interface cast for the same reason as the synchronous call. The
            ' task comes straight from the channel.
            Return CType(Me,OnlineForms.QUADALIN.templateAeAAssetEPortType).templateAeAAssetEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeReportByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The report key, serialized as the first child element. It stays Nothing until it is set.
        ''' </summary>
        Private aeReportKeyField As AeReportKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backing flag for facadeSpecified. It starts False, so by default XmlSerializer leaves
        ''' the facade attribute out of the XML.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Sets facade to REPORT in advance, but facadeFieldSpecified is still False at this
            ' point. The default is sent only after a caller sets facadeSpecified to True.
            Me.facadeField = FacadeType.REPORT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeReportKey() As AeReportKeyType
            Get
                Return Me.aeReportKeyField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' aeReportKey sees the new value.
                Me.aeReportKeyField = value
                ' This name must match the property name exactly. If the property is renamed and
                ' this literal is not, bound observers quietly stop refreshing.
                Me.RaisePropertyChanged("aeReportKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Changing facade does not update facadeSpecified. A caller who wants the
                ' attribute sent must set both properties.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlSerializer reads this Boolean to decide whether to emit facade, by the
                ' convention of a property named after the member plus "Specified". XmlIgnore
                ' keeps the flag itself out of the XML.
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Setting this to False drops the facade attribute from the output. The stored
                ' facade value is kept and returns if the flag is set to True again.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Protected, so derived classes can raise notifications for their own members through
            ' the same event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as text even though the schema types it as an XML integer. This class does not
        ''' parse the value or apply any numeric range to it.
        ''' </summary>
        Private idField As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property id() As String
            Get
                ' Returns the stored text unchanged. It is Nothing until a value is set or one is
                ' read from an incoming message.
                Return Me.idField
            End Get
            Set
                ' No conversion happens on assignment. Any string is stored, and it is raised as a
                ' change under the name "id".
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized as the first child element, before details, because of Order 0.
        ''' </summary>
        Private attributesField As AeReportTypeAttributes
        
        ''' <summary>
        ''' Serialized second, because of Order 1. Both elements are read back in the same order.
        ''' </summary>
        Private detailsField As AeReportTypeDetails
        
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeReportTypeAttributes
            Get
                ' Returns the shared attributes instance, not a copy. Changes made through the
                ' returned object therefore do not raise PropertyChanged on this AeReportType.
                Return Me.attributesField
            End Get
            Set
                ' Replacing the whole attributes object raises "attributes". Property changes
                ' inside AeReportTypeAttributes are reported only on that object's own event.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeReportTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Same rule as attributes: only replacing the details reference is reported here.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously after each store, so handlers see the updated field.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field holds one AttributeType value under a fixed name. Fields that are never set
        ''' stay Nothing.
        ''' </summary>
        Private idField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private workmgtField As AttributeType
        
        Private propertyField As AttributeType
        
        Private assetmgtField As AttributeType
        
        Private sysadmnField As AttributeType
        
        Private financeField As AttributeType
        
        Private hrField As AttributeType
        
        Private contractField As AttributeType
        
        Private purchasingField As AttributeType
        
        Private inventoryField As AttributeType
        
        Private workdeskField As AttributeType
        
        Private budgetmgtField As AttributeType
        
        Private timemgtField As AttributeType
        
        Private custserviceField As AttributeType
        
        Private leavemgtField As AttributeType
        
        Private apField As AttributeType
        
        Private globalField As AttributeType
        
        Private projmgtField As AttributeType
        
        Private pmField As AttributeType
        
        Private spacemgtField As AttributeType
        
        Private titleField As AttributeType
        
        Private docIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private utilityField As AttributeType
        
        Private leaseField As AttributeType
        
        Private fcaField As AttributeType
        
        Private estimateField As AttributeType
        
        Private kacField As AttributeType
        
        Private ehsField As AttributeType
        
        Private flagField As AttributeType
        
        Private greenField As AttributeType
        
        Private mpField As AttributeType
        
        Private aimportField As AttributeType
        
        Private farmField As AttributeType
        
        Private cpField As AttributeType
        
        Private umField As AttributeType
        
        Private pnaField As AttributeType
        
        ''' <summary>
        ''' Sets nothing, so every attribute property starts as Nothing. Only the ones a caller or
        ''' the deserializer fills have values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property id() As AttributeType
            Get
                Return Me.idField
            End Get
            Set
                ' Every setter in this class follows the same two steps: store the value, then
                ' raise PropertyChanged with the literal name.
                Me.idField = value
                ' The literal must match the property name. Observers that filter by name rely on
                ' it.
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property workmgt() As AttributeType
            Get
                Return Me.workmgtField
            End Get
            Set
                Me.workmgtField = value
                Me.RaisePropertyChanged("workmgt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property [property]() As AttributeType
            Get
                ' The brackets only escape the VB keyword. The property's name is still property,
                ' which is the element name XmlSerializer uses.
                Return Me.propertyField
            End Get
            Set
                Me.propertyField = value
                ' Raised as "property" without brackets, matching the name that binding and
                ' serialization use.
                Me.RaisePropertyChanged("property")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetmgt() As AttributeType
            Get
                Return Me.assetmgtField
            End Get
            Set
                Me.assetmgtField = value
                Me.RaisePropertyChanged("assetmgt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sysadmn() As AttributeType
            Get
                Return Me.sysadmnField
            End Get
            Set
                Me.sysadmnField = value
                Me.RaisePropertyChanged("sysadmn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property finance() As AttributeType
            Get
                Return Me.financeField
            End Get
            Set
                Me.financeField = value
                Me.RaisePropertyChanged("finance")
            End Set
        End Property
        
        '''<remarks/>
        Public Property hr() As AttributeType
            Get
                Return Me.hrField
            End Get
            Set
                Me.hrField = value
                Me.RaisePropertyChanged("hr")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contract() As AttributeType
            Get
                Return Me.contractField
            End Get
            Set
                Me.contractField = value
                Me.RaisePropertyChanged("contract")
            End Set
        End Property
        
        '''<remarks/>
        Public Property purchasing() As AttributeType
            Get
                Return Me.purchasingField
            End Get
            Set
                Me.purchasingField = value
                Me.RaisePropertyChanged("purchasing")
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventory() As AttributeType
            Get
                Return Me.inventoryField
            End Get
            Set
                Me.inventoryField = value
                Me.RaisePropertyChanged("inventory")
            End Set
        End Property
        
        '''<remarks/>
        Public Property workdesk() As AttributeType
            Get
                Return Me.workdeskField
            End Get
            Set
                Me.workdeskField = value
                Me.RaisePropertyChanged("workdesk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property budgetmgt() As AttributeType
            Get
                Return Me.budgetmgtField
            End Get
            Set
                Me.budgetmgtField = value
                Me.RaisePropertyChanged("budgetmgt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property timemgt() As AttributeType
            Get
                Return Me.timemgtField
            End Get
            Set
                Me.timemgtField = value
                Me.RaisePropertyChanged("timemgt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custservice() As AttributeType
            Get
                Return Me.custserviceField
            End Get
            Set
                Me.custserviceField = value
                Me.RaisePropertyChanged("custservice")
            End Set
        End Property
        
        '''<remarks/>
        Public Property leavemgt() As AttributeType
            Get
                Return Me.leavemgtField
            End Get
            Set
                Me.leavemgtField = value
                Me.RaisePropertyChanged("leavemgt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ap() As AttributeType
            Get
                Return Me.apField
            End Get
            Set
                Me.apField = value
                Me.RaisePropertyChanged("ap")
            End Set
        End Property
        
        '''<remarks/>
        Public Property [global]() As AttributeType
            Get
                ' Brackets escape the Global keyword. The property's name, and the element name
                ' XmlSerializer gives it, is global.
                Return Me.globalField
            End Get
            Set
                Me.globalField = value
                ' Raised as "global", the unescaped name, so that handlers keyed on that name
                ' match.
                Me.RaisePropertyChanged("global")
            End Set
        End Property
        
        '''<remarks/>
        Public Property projmgt() As AttributeType
            Get
                Return Me.projmgtField
            End Get
            Set
                Me.projmgtField = value
                Me.RaisePropertyChanged("projmgt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property pm() As AttributeType
            Get
                Return Me.pmField
            End Get
            Set
                Me.pmField = value
                Me.RaisePropertyChanged("pm")
            End Set
        End Property
        
        '''<remarks/>
        Public Property spacemgt() As AttributeType
            Get
                Return Me.spacemgtField
            End Get
            Set
                Me.spacemgtField = value
                Me.RaisePropertyChanged("spacemgt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property title() As AttributeType
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
                Me.RaisePropertyChanged("title")
            End Set
        End Property
        
        '''<remarks/>
        Public Property docId() As AttributeType
            Get
                ' Stored and raised like the other members. Its name in notifications is "docId",
                ' with that exact casing.
                Return Me.docIdField
            End Get
            Set
                Me.docIdField = value
                Me.RaisePropertyChanged("docId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' Holds an AttributeType like every other member here. No date parsing or
                ' conversion happens in this class.
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                ' Returns whatever was last assigned, or Nothing if it was never set.
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property utility() As AttributeType
            Get
                Return Me.utilityField
            End Get
            Set
                Me.utilityField = value
                Me.RaisePropertyChanged("utility")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lease() As AttributeType
            Get
                Return Me.leaseField
            End Get
            Set
                Me.leaseField = value
                Me.RaisePropertyChanged("lease")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fca() As AttributeType
            Get
                Return Me.fcaField
            End Get
            Set
                Me.fcaField = value
                Me.RaisePropertyChanged("fca")
            End Set
        End Property
        
        '''<remarks/>
        Public Property estimate() As AttributeType
            Get
                Return Me.estimateField
            End Get
            Set
                ' The value is not compared before assignment. Setting the same instance again
                ' still raises "estimate".
                Me.estimateField = value
                Me.RaisePropertyChanged("estimate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property kac() As AttributeType
            Get
                Return Me.kacField
            End Get
            Set
                Me.kacField = value
                Me.RaisePropertyChanged("kac")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ehs() As AttributeType
            Get
                Return Me.ehsField
            End Get
            Set
                Me.ehsField = value
                Me.RaisePropertyChanged("ehs")
            End Set
        End Property
        
        '''<remarks/>
        Public Property flag() As AttributeType
            Get
                Return Me.flagField
            End Get
            Set
                Me.flagField = value
                Me.RaisePropertyChanged("flag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property green() As AttributeType
            Get
                Return Me.greenField
            End Get
            Set
                Me.greenField = value
                Me.RaisePropertyChanged("green")
            End Set
        End Property
        
        '''<remarks/>
        Public Property mp() As AttributeType
            Get
                Return Me.mpField
            End Get
            Set
                Me.mpField = value
                Me.RaisePropertyChanged("mp")
            End Set
        End Property
        
        '''<remarks/>
        Public Property aimport() As AttributeType
            Get
                Return Me.aimportField
            End Get
            Set
                ' Raised as "aimport", exactly as the property is spelled.
                Me.aimportField = value
                Me.RaisePropertyChanged("aimport")
            End Set
        End Property
        
        '''<remarks/>
        Public Property farm() As AttributeType
            Get
                Return Me.farmField
            End Get
            Set
                Me.farmField = value
                Me.RaisePropertyChanged("farm")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cp() As AttributeType
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
                Me.RaisePropertyChanged("cp")
            End Set
        End Property
        
        '''<remarks/>
        Public Property um() As AttributeType
            Get
                Return Me.umField
            End Get
            Set
                Me.umField = value
                Me.RaisePropertyChanged("um")
            End Set
        End Property
        
        '''<remarks/>
        Public Property pna() As AttributeType
            Get
                Return Me.pnaField
            End Get
            Set
                Me.pnaField = value
                ' Last member in declaration order. Its notification name is "pna".
                Me.RaisePropertyChanged("pna")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Protected, so subclasses can raise notifications for their own members. It is raised
            ' once per setter call, synchronously.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
