' Client-side SOAP contracts for two remote operations: looking up a record by key, and inserting
' a meter reading. Each client class wraps a caller's single payload object in an unwrapped
' message contract and sends it through the WCF channel by way of its explicitly named port-type
' method. The synchronous convenience call then returns one member of the reply, while the async
' call returns the whole reply. Payload classes are XmlSerializer data holders whose setters store
' the value and then raise PropertyChanged, so bound views see every assignment. The meter-reading
' payload nests an attributes block before a details block, in the order fixed by their Order
' settings.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeJPrjOffsetTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares no properties, so no member here calls RaisePropertyChanged, and the
        ''' serializer writes it as an empty element whose schema type is anonymous.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared notification helper; callers pass the exact property name a listener will see in
        ''' PropertyChangedEventArgs.PropertyName.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field VB creates for the event; copying
            ' it to a local means a handler removed on another thread after the check cannot turn
            ' the invocation into a call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the helper does nothing, so setters
            ' work the same whether or not anything is bound.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeJPrjEByKeyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeJPrjEByKey As OnlineForms.FServicesPROD.findAeJPrjEByKey
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor lets the message formatter create the object before
            ' filling it; until set, the payload field stays Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeJPrjEByKey As OnlineForms.FServicesPROD.findAeJPrjEByKey)
            MyBase.New
            ' The payload is stored by reference, so later changes to the caller's object before
            ' sending are part of what is sent.
            Me.findAeJPrjEByKey = findAeJPrjEByKey
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeJPrjEByKeyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeJPrjE As AeJPrjEType
        
        '''<remarks/>
        Public Sub New()
            ' With IsWrapped false, the single body member maps straight to the SOAP body element,
            ' with no extra wrapper element around it.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeJPrjE As AeJPrjEType)
            MyBase.New
            ' Only the aeJPrjE member is carried; the synchronous client call hands back just this
            ' field.
            Me.aeJPrjE = aeJPrjE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeJPrjEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeJPrjEByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAeJPrjEByKeyPortType
        
        '''<remarks/>
        Public Sub New()
            ' ClientBase's parameterless constructor reads the endpoint for this contract from the
            ' application config, and it throws if the config has no endpoint or more than one
            ' endpoint for the contract.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Chooses a named endpoint element from config when several are defined for the same
            ' contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Takes binding and behaviour settings from the named config entry, but sends to the
            ' given address string instead of the configured one.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string overload, but an EndpointAddress can also carry identity and
            ' headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no config file at all; the caller supplies both the binding and the address in
            ' code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeJPrjEByKeyPortType_findAeJPrjEByKey(ByVal request As OnlineForms.FServicesPROD.findAeJPrjEByKeyRequest) As OnlineForms.FServicesPROD.findAeJPrjEByKeyResponse Implements OnlineForms.FServicesPROD.findAeJPrjEByKeyPortType.findAeJPrjEByKey
            ' Interface implementation under a distinct public name: it sends the request message
            ' on the ClientBase channel and blocks until the reply is deserialized, so transport
            ' errors and SOAP faults surface here as exceptions.
            Return MyBase.Channel.findAeJPrjEByKey(request)
        End Function
        
        '''<remarks/>
        Public Function findAeJPrjEByKey(ByVal findAeJPrjEByKey1 As OnlineForms.FServicesPROD.findAeJPrjEByKey) As OnlineForms.FServicesPROD.AeJPrjEType
            ' A fresh request object per call, so concurrent calls on the same client never share
            ' a message.
            Dim inValue As OnlineForms.FServicesPROD.findAeJPrjEByKeyRequest = New OnlineForms.FServicesPROD.findAeJPrjEByKeyRequest()
            inValue.findAeJPrjEByKey = findAeJPrjEByKey1
            ' The cast is needed because the implementing method is public under a longer name;
            ' calling through the interface lands in the method above, which hands the request to
            ' the channel.
            Dim retVal As OnlineForms.FServicesPROD.findAeJPrjEByKeyResponse = CType(Me,OnlineForms.FServicesPROD.findAeJPrjEByKeyPortType).findAeJPrjEByKey(inValue)
            ' Only the record member is passed back to the caller, and the response envelope is
            ' dropped.
            Return retVal.aeJPrjE
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeJPrjEByKeyPortType_findAeJPrjEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeJPrjEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeJPrjEByKeyResponse) Implements OnlineForms.FServicesPROD.findAeJPrjEByKeyPortType.findAeJPrjEByKeyAsync
            ' Returns the channel's task without awaiting it, so failures show up when the task is
            ' awaited rather than here.
            Return MyBase.Channel.findAeJPrjEByKeyAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAeJPrjEByKeyAsync(ByVal findAeJPrjEByKey As OnlineForms.FServicesPROD.findAeJPrjEByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeJPrjEByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeJPrjEByKeyRequest = New OnlineForms.FServicesPROD.findAeJPrjEByKeyRequest()
            inValue.findAeJPrjEByKey = findAeJPrjEByKey
            ' Goes through the interface for the same reason as the synchronous path.
            Return CType(Me,OnlineForms.FServicesPROD.findAeJPrjEByKeyPortType).findAeJPrjEByKeyAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class insertPMMeterReading
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the meter record sent as the first element of the payload; it stays Nothing until
        ''' assigned.
        ''' </summary>
        Private aeRMtrHField As AeRMtrHType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Flag that the XmlSerializer checks before writing the facade attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' This default alone never reaches the XML: facadeSpecified starts False, so the
            ' serializer leaves the facade attribute out unless a caller also sets facadeSpecified
            ' to True.
            Me.facadeField = FacadeType.PM
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeRMtrH() As AeRMtrHType
            Get
                Return Me.aeRMtrHField
            End Get
            Set
                Me.aeRMtrHField = value
                ' The event is raised on every assignment, even when the new value equals the old
                ' one.
                Me.RaisePropertyChanged("aeRMtrH")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not set facadeSpecified; both must be set for the attribute
                ' to be sent, or callers rely on the service's own default.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Each payload class declares its own event and helper, so a listener must subscribe
        ''' separately to each nested object it wants to watch.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Notification is raised synchronously on the calling thread, before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRMtrHType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both parts start as Nothing; a Nothing element is left out of the serialized output.
        ''' </summary>
        Private attributesField As AeRMtrHTypeAttributes
        
        Private detailsField As AeRMtrHTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeRMtrHTypeAttributes
            Get
                ' The getter returns the stored reference itself, so edits made through it change
                ' this object's data without raising this class's event.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Order puts attributes first (0) and details second (1) in the element sequence;
                ' XmlSerializer requires Order on every element member once any member has it, so
                ' a new property here needs an Order as well.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeRMtrHTypeDetails
            Get
                ' The details type has no properties, so this element is written empty whenever it
                ' is set.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Replacing the details object raises only this class's event; the old object's
                ' listeners are not moved to the new one.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners here hear only about whole attributes or details objects being replaced, not
        ''' about changes inside them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeRMtrHTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' There are seventeen fields here, all of AttributeType; with no Order or XmlElement
        ''' settings on any property, each element takes its property's name.
        ''' </summary>
        Private meterIdField As AttributeType
        
        Private mtrDateField As AttributeType
        
        Private tranxNoField As AttributeType
        
        Private mtrUserField As AttributeType
        
        Private mtrStatField As AttributeType
        
        Private mtrReadingField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private usageAmountField As AttributeType
        
        Private meterTransNoField As AttributeType
        
        Private meterTransSeqField As AttributeType
        
        Private invoiceDateField As AttributeType
        
        Private assetTagField As AttributeType
        
        Private billingPeriodField As AttributeType
        
        Private adjustedYnField As AttributeType
        
        Private initialReadingField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property meterId() As AttributeType
            Get
                ' Any attribute never assigned comes back as Nothing and is left out when the
                ' record is serialized, so callers set only the attributes they mean to send.
                Return Me.meterIdField
            End Get
            Set
                Me.meterIdField = value
                ' The string literal must match the property name exactly; if the property is
                ' renamed, this literal must change too, or listeners receive a name that no
                ' longer exists.
                Me.RaisePropertyChanged("meterId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property mtrDate() As AttributeType
            Get
                Return Me.mtrDateField
            End Get
            Set
                Me.mtrDateField = value
                ' Same store-then-notify pattern as every setter in this class; none of them
                ' checks or converts the value.
                Me.RaisePropertyChanged("mtrDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                Me.tranxNoField = value
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property mtrUser() As AttributeType
            Get
                Return Me.mtrUserField
            End Get
            Set
                Me.mtrUserField = value
                Me.RaisePropertyChanged("mtrUser")
            End Set
        End Property
        
        '''<remarks/>
        Public Property mtrStat() As AttributeType
            Get
                Return Me.mtrStatField
            End Get
            Set
                Me.mtrStatField = value
                Me.RaisePropertyChanged("mtrStat")
            End Set
        End Property
        
        '''<remarks/>
        Public Property mtrReading() As AttributeType
            Get
                Return Me.mtrReadingField
            End Get
            Set
                Me.mtrReadingField = value
                ' The reading is held as an AttributeType like the other members, not as a number,
                ' so no numeric checks happen on this side.
                Me.RaisePropertyChanged("mtrReading")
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
        Public Property usageAmount() As AttributeType
            Get
                Return Me.usageAmountField
            End Get
            Set
                Me.usageAmountField = value
                Me.RaisePropertyChanged("usageAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property meterTransNo() As AttributeType
            Get
                Return Me.meterTransNoField
            End Get
            Set
                Me.meterTransNoField = value
                Me.RaisePropertyChanged("meterTransNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property meterTransSeq() As AttributeType
            Get
                Return Me.meterTransSeqField
            End Get
            Set
                Me.meterTransSeqField = value
                ' Each setter raises its own name, so one listener can follow all seventeen
                ' members by switching on PropertyName.
                Me.RaisePropertyChanged("meterTransSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceDate() As AttributeType
            Get
                Return Me.invoiceDateField
            End Get
            Set
                Me.invoiceDateField = value
                Me.RaisePropertyChanged("invoiceDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property billingPeriod() As AttributeType
            Get
                Return Me.billingPeriodField
            End Get
            Set
                Me.billingPeriodField = value
                Me.RaisePropertyChanged("billingPeriod")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjustedYn() As AttributeType
            Get
                Return Me.adjustedYnField
            End Get
            Set
                Me.adjustedYnField = value
                Me.RaisePropertyChanged("adjustedYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property initialReading() As AttributeType
            Get
                Return Me.initialReadingField
            End Get
            Set
                Me.initialReadingField = value
                ' Assigning Nothing is allowed and clears the member, which then drops out of the
                ' serialized element.
                Me.RaisePropertyChanged("initialReading")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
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
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                ' The last of the members; its element name is its property name, as with the
                ' others.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per assignment through any of the seventeen setters above.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-check pattern as the other payload classes, repeated here because each
        ''' class has its own event field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeRMtrHTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No properties are declared, so the event exists only to meet the interface, and no
        ''' member of this class raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept protected so that a derived class could add properties and raise notifications
        ''' through it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertPMMeterReadingRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertPMMeterReading As OnlineForms.FServicesPROD.insertPMMeterReading
        
        '''<remarks/>
        Public Sub New()
            ' Needed so the message formatter can create the request before assigning the body
            ' member.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal insertPMMeterReading As OnlineForms.FServicesPROD.insertPMMeterReading)
            MyBase.New
            ' With IsWrapped false, this payload becomes the SOAP body element directly.
            Me.insertPMMeterReading = insertPMMeterReading
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertPMMeterReadingPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertPMMeterReadingPortType)
        Implements OnlineForms.FServicesPROD.insertPMMeterReadingPortType
        
        '''<remarks/>
        Public Sub New()
            ' As with the lookup client, this reads a single configured endpoint for this contract
            ' and throws if there is none or more than one.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Config supplies the binding; only the target address is overridden.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Configuration in code only; nothing is read from the config file.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertPMMeterReadingPortType_insertPMMeterReading(ByVal request As OnlineForms.FServicesPROD.insertPMMeterReadingRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertPMMeterReadingPortType.insertPMMeterReading
            ' The port-type interface declares updateAePPhsPredResponse as this operation's reply
            ' type, so the reply is deserialized into that class.
            Return MyBase.Channel.insertPMMeterReading(request)
        End Function
        
        '''<remarks/>
        Public Function insertPMMeterReading(ByVal insertPMMeterReading1 As OnlineForms.FServicesPROD.insertPMMeterReading) As OnlineForms.FServicesPROD.success
            ' Each call builds its own request wrapper around the caller's payload.
            Dim inValue As OnlineForms.FServicesPROD.insertPMMeterReadingRequest = New OnlineForms.FServicesPROD.insertPMMeterReadingRequest()
            inValue.insertPMMeterReading = insertPMMeterReading1
            ' Dispatches through the interface to the explicitly named method, which blocks on the
            ' channel.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertPMMeterReadingPortType).insertPMMeterReading(inValue)
            ' Only the success member of the reply is returned; the rest of the response object is
            ' discarded.
            Return retVal.success
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertPMMeterReadingPortType_insertPMMeterReadingAsync(ByVal request As OnlineForms.FServicesPROD.insertPMMeterReadingRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertPMMeterReadingPortType.insertPMMeterReadingAsync
            ' Hands back the channel's task directly; faults surface when the caller awaits it.
            Return MyBase.Channel.insertPMMeterReadingAsync(request)
        End Function
        
        '''<remarks/>
        Public Function insertPMMeterReadingAsync(ByVal insertPMMeterReading As OnlineForms.FServicesPROD.insertPMMeterReading) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            ' Unlike the synchronous version, this returns the full reply, so callers read success
            ' from the task result themselves.
            Dim inValue As OnlineForms.FServicesPROD.insertPMMeterReadingRequest = New OnlineForms.FServicesPROD.insertPMMeterReadingRequest()
            inValue.insertPMMeterReading = insertPMMeterReading
            ' The interface cast routes to the async implementation above.
            Return CType(Me,OnlineForms.FServicesPROD.insertPMMeterReadingPortType).insertPMMeterReadingAsync(inValue)
        End Function
    End Class
End Namespace
