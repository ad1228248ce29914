' Defines the XML data types and the WCF client for a SOAP operation, msProjectExport, that
' returns a list of task records, along with a lookup request that names a record by its project
' key. A caller builds an msProjectExport value and passes it to
' msProjectExportPortTypeClient.msProjectExport. That method wraps the value in an
' msProjectExportRequest, sends it through the client's channel and returns the MsProjectTaskType
' array carried by the msProjectExportResponse. Each task has an attributes block of AttributeType
' values and a details block. Every data class raises PropertyChanged from each property setter,
' so bound views see each assignment. Option Strict On forbids implicit narrowing and late
' binding, which is why the client casts to its service interface with CType.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class MsProjectTaskType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the task's attributes block, serialized first because of Order:=0; it stays
        ''' Nothing until a caller assigns it or the serializer fills it from a response.
        ''' </summary>
        Private attributesField As MsProjectTaskTypeAttributes
        
        ''' <summary>
        ''' Holds the details block, written after attributes because of Order:=1; with explicit
        ''' Order values the element sequence stays fixed, whatever order the properties are
        ''' declared in.
        ''' </summary>
        Private detailsField As MsProjectTaskTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As MsProjectTaskTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The field is stored before the event fires, so a handler that reads the property
                ' back inside PropertyChanged already sees the new value.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As MsProjectTaskTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The string passed here must match the property name exactly, since listeners
                ' compare it against "details"; renaming the property without updating this
                ' literal silently breaks the notification.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' A Visual Basic RaiseEvent with no subscribed handlers does nothing, so setters can raise
        ''' this unconditionally even when nobody listens.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this, and none of them compares the old and new value first, so
        ''' assigning the same object again still raises PropertyChanged; it is Protected so a
        ''' derived class can raise notifications for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class MsProjectTaskTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the backing fields below holds one named attribute of a task as an
        ''' AttributeType, and each defaults to Nothing until it is set.
        ''' </summary>
        Private projectGroupField As AttributeType
        
        Private projectField As AttributeType
        
        Private proposalField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private categoryField As AttributeType
        
        Private orderTypeField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private begDtField As AttributeType
        
        Private endDtField As AttributeType
        
        Private shopField As AttributeType
        
        Private totHrsField As AttributeType
        
        Private genIdField As AttributeType
        
        Private templateIdField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        '''<remarks/>
        Public Property projectGroup() As AttributeType
            Get
                Return Me.projectGroupField
            End Get
            Set
                Me.projectGroupField = value
                ' Like every setter in this class, this stores the value and then raises
                ' PropertyChanged with the property name as a literal string, which has to be kept
                ' in step with the property name.
                Me.RaisePropertyChanged("projectGroup")
            End Set
        End Property
        
        '''<remarks/>
        Public Property project() As AttributeType
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
                Me.RaisePropertyChanged("project")
            End Set
        End Property
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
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
        Public Property category() As AttributeType
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
                Me.RaisePropertyChanged("category")
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderType() As AttributeType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                ' The class is marked AnonymousType:=True, so its members serialize inside the
                ' parent attributes element rather than under a named schema type of their own.
                Me.RaisePropertyChanged("orderType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property begDt() As AttributeType
            Get
                Return Me.begDtField
            End Get
            Set
                Me.begDtField = value
                ' begDt and endDt are carried as AttributeType like every other member here, so
                ' nothing in this class parses or compares them as dates.
                Me.RaisePropertyChanged("begDt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDt() As AttributeType
            Get
                Return Me.endDtField
            End Get
            Set
                Me.endDtField = value
                Me.RaisePropertyChanged("endDt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totHrs() As AttributeType
            Get
                Return Me.totHrsField
            End Get
            Set
                Me.totHrsField = value
                ' totHrs is also an AttributeType and not a number, so any arithmetic on it
                ' depends on how AttributeType exposes its value.
                Me.RaisePropertyChanged("totHrs")
            End Set
        End Property
        
        '''<remarks/>
        Public Property genId() As AttributeType
            Get
                Return Me.genIdField
            End Get
            Set
                Me.genIdField = value
                Me.RaisePropertyChanged("genId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property templateId() As AttributeType
            Get
                Return Me.templateIdField
            End Get
            Set
                Me.templateIdField = value
                Me.RaisePropertyChanged("templateId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                ' linkTranxNum is the last member of the block; members without an explicit Order
                ' serialize in declaration order, so reordering these properties changes the XML
                ' element sequence.
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises with the name supplied by the setter; the event carries only that name and
            ' the sender, so a handler must read the property again to get the value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class MsProjectTaskTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The details class has no data members, so the event is declared only to satisfy
        ''' INotifyPropertyChanged and nothing in the class raises it; the block serializes as an
        ''' empty element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Kept so details matches the other data classes, even though no setter calls it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class msProjectExportRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public msProjectExport As OnlineForms.FServicesPROD.msProjectExport
        
        '''<remarks/>
        Public Sub New()
            ' Leaves msProjectExport as Nothing; set the field before the request is sent.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal msProjectExport As OnlineForms.FServicesPROD.msProjectExport)
            MyBase.New
            ' Stores the argument in a public field with no change notification, since this
            ' message contract does not implement INotifyPropertyChanged. IsWrapped:=False on the
            ' class puts this member directly in the SOAP body with no wrapper element around it.
            Me.msProjectExport = msProjectExport
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class msProjectExportResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("msProjectTask", IsNullable:=False)>  _
        Public msProjectTaskList() As MsProjectTaskType
        
        '''<remarks/>
        Public Sub New()
            ' Leaves msProjectTaskList as Nothing; deserialization fills the field from the
            ' response body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal msProjectTaskList() As MsProjectTaskType)
            MyBase.New
            ' XmlArrayItemAttribute names each array entry msProjectTask, and IsNullable:=False
            ' means no entry is written with xsi:nil.
            Me.msProjectTaskList = msProjectTaskList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class msProjectExportPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.msProjectExportPortType)
        Implements OnlineForms.FServicesPROD.msProjectExportPortType
        
        '''<remarks/>
        Public Sub New()
            ' Reads the single client endpoint for this contract from the application
            ' configuration.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Picks a named endpoint element from configuration when more than one is defined for
            ' this contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Uses the named configuration but replaces its address with the given URI string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string form, but takes the address as an EndpointAddress, which can also
            ' carry identity and headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client entirely in code from a binding and an address, with no
            ' configuration file lookup.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_msProjectExportPortType_msProjectExport(ByVal request As OnlineForms.FServicesPROD.msProjectExportRequest) As OnlineForms.FServicesPROD.msProjectExportResponse Implements OnlineForms.FServicesPROD.msProjectExportPortType.msProjectExport
            ' This explicit interface implementation is the only place that touches the channel;
            ' both wrapper methods below reach it by casting Me to the interface. The Channel
            ' property creates the underlying channel on first use.
            Return MyBase.Channel.msProjectExport(request)
        End Function
        
        '''<remarks/>
        Public Function msProjectExport(ByVal msProjectExport1 As OnlineForms.FServicesPROD.msProjectExport) As OnlineForms.FServicesPROD.MsProjectTaskType()
            ' Builds the unwrapped request message around the caller's value, because the
            ' interface method takes a whole msProjectExportRequest.
            Dim inValue As OnlineForms.FServicesPROD.msProjectExportRequest = New OnlineForms.FServicesPROD.msProjectExportRequest()
            inValue.msProjectExport = msProjectExport1
            ' The cast to the interface is needed because the interface member is implemented
            ' under a different public name, so it can only be called through the interface type.
            Dim retVal As OnlineForms.FServicesPROD.msProjectExportResponse = CType(Me,OnlineForms.FServicesPROD.msProjectExportPortType).msProjectExport(inValue)
            ' Returns only the task array from the response, so callers never see the response
            ' wrapper.
            Return retVal.msProjectTaskList
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_msProjectExportPortType_msProjectExportAsync(ByVal request As OnlineForms.FServicesPROD.msProjectExportRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.msProjectExportResponse) Implements OnlineForms.FServicesPROD.msProjectExportPortType.msProjectExportAsync
            ' Returns the channel's task directly, without awaiting it; any fault surfaces when
            ' the caller awaits or reads the task.
            Return MyBase.Channel.msProjectExportAsync(request)
        End Function
        
        '''<remarks/>
        Public Function msProjectExportAsync(ByVal msProjectExport As OnlineForms.FServicesPROD.msProjectExport) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.msProjectExportResponse)
            ' Builds the same request wrapper as the synchronous method, but the result is the
            ' whole response task rather than the unwrapped array, so callers read
            ' msProjectTaskList themselves once it completes.
            Dim inValue As OnlineForms.FServicesPROD.msProjectExportRequest = New OnlineForms.FServicesPROD.msProjectExportRequest()
            inValue.msProjectExport = msProjectExport
            ' Routes through the interface cast for the same reason as the synchronous path.
            Return CType(Me,OnlineForms.FServicesPROD.msProjectExportPortType).msProjectExportAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeJPrjEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the key element that names the record to find, written as the first child element.
        ''' </summary>
        Private aeJPrjEKeyField As AeJPrjEKeyType
        
        ''' <summary>
        ''' Serialized as an XML attribute on the request element rather than as a child element.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows the XmlSerializer Specified pattern: when it is False, the facade attribute is
        ''' left out of the XML whatever facadeField holds, and on deserialization it reports
        ''' whether the attribute was present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeJPrjEKey() As AeJPrjEKeyType
            Get
                Return Me.aeJPrjEKeyField
            End Get
            Set
                Me.aeJPrjEKeyField = value
                Me.RaisePropertyChanged("aeJPrjEKey")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnoreAttribute keeps this flag out of the XML itself; it only controls
                ' whether facade is emitted.
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Setting facade does not set this flag, so a caller who wants the attribute sent
                ' must set facadeSpecified to True as well.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The constructor presets facade to WORKMGT but leaves facadeSpecified False, so a new
            ' request carries no facade attribute until facadeSpecified is set to True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeJPrjEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The project key is a plain string written as an XML attribute; while it is Nothing, the
        ''' serializer emits no project attribute at all.
        ''' </summary>
        Private projectField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property project() As String
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
                ' Raises PropertyChanged even when the same string is assigned again, because the
                ' setter does no comparison.
                Me.RaisePropertyChanged("project")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeJPrjEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes block, written first because of Order:=0.
        ''' </summary>
        Private attributesField As AeJPrjETypeAttributes
        
        ''' <summary>
        ''' Holds the details block, written second because of Order:=1.
        ''' </summary>
        Private detailsField As AeJPrjETypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeJPrjETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeJPrjETypeDetails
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
            ' Each setter in this class passes its own property name here as a string literal, and
            ' any rename has to update that literal to keep notifications working.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
