' Defines the XML data shapes and WCF client proxies used to call a remote SOAP service that
' inserts a fund record and fetches a record by transaction key, plus a request body for a
' document lookup with sort order. Each data class keeps its values in private fields and exposes
' them through properties whose setters store the value and then raise PropertyChanged.
' XmlSerializer attributes on those classes fix element names, element order, attributes and the
' target namespace. Message-contract classes carry one data object as the whole SOAP body. Each
' client's plain-named method wraps the caller's object in that contract, sends it through its
' explicitly implemented interface method to the channel, and unwraps the reply.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Web.Services
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiEFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes child element; while it is Nothing the element is left out of the
        ''' XML, because the element is not marked nullable.
        ''' </summary>
        Private attributesField As AeCApiEFundTypeAttributes
        
        ''' <summary>
        ''' Holds the details child element, written after attributes because of the Order values 0
        ''' and 1; Nothing omits the element.
        ''' </summary>
        Private detailsField As AeCApiEFundTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApiEFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set(ByVal value As AeCApiEFundTypeAttributes)
                ' The field is assigned before the event fires so that a handler reading the
                ' property sees the new value; the event fires even when the new value equals the
                ' old one.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApiEFundTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set(ByVal value As AeCApiEFundTypeDetails)
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first so that a handler removed on another thread
            ' between the null test and the call cannot leave a null delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the property setter, so an
                ' exception thrown by a handler reaches the code that assigned the property.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiEFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each AttributeType member here has no XmlElement attribute and no Order, so it is
        ''' written as an element named after its property, and any member left as Nothing is
        ''' omitted.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        Private fundingSourceField As AttributeType
        
        Private expenseAmtField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set(ByVal value As AttributeType)
                ' All seven setters follow the same store-then-notify pattern, passing their own
                ' property name as the literal string; a renamed property must have its string
                ' changed too, or listeners will be told about the wrong name.
                Me.tranxNoField = value
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set(ByVal value As AttributeType)
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set(ByVal value As AttributeType)
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set(ByVal value As AttributeType)
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set(ByVal value As AttributeType)
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set(ByVal value As AttributeType)
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set(ByVal value As AttributeType)
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiEFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares no data members, so a non-null instance serializes as an empty
        ''' details element, and none of its own code ever raises the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' With IsWrapped false, the single body member below is written directly as the SOAP body
    ''' content, with no extra wrapper element named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeCApiERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCApiE As OnlineForms.FServicesPROD.insertAeCApiE
        
        ''' <summary>
        ''' Leaves the body member Nothing; the client's insertAeCApiE method fills it in after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller build the message in one step from an already filled payload object.
        ''' </summary>
        Public Sub New(ByVal insertAeCApiE As OnlineForms.FServicesPROD.insertAeCApiE)
            MyBase.New
            Me.insertAeCApiE = insertAeCApiE
        End Sub
    End Class
    
    ''' <summary>
    ''' The proxy for the insert operation; ClientBase owns the channel, so the channel is opened on
    ''' first use and should be closed or aborted by the caller when finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeCApiEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeCApiEPortType)
        Implements OnlineForms.FServicesPROD.insertAeCApiEPortType
        
        ''' <summary>
        ''' Takes the binding and address from the single endpoint in application configuration that
        ''' matches this contract; with none or several matching endpoints, ClientBase throws.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint from configuration, needed when several endpoints share this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration but overrides its address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file at all: the binding and address are supplied entirely by the
        ''' caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCApiEPortType_insertAeCApiE(ByVal request As OnlineForms.FServicesPROD.insertAeCApiERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeCApiEPortType.insertAeCApiE
            Return MyBase.Channel.insertAeCApiE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload in a request message, sends it, and returns only the success member of
        ''' the reply, so the caller never handles the message types.
        ''' </summary>
        Public Function insertAeCApiE(ByVal insertAeCApiE1 As OnlineForms.FServicesPROD.insertAeCApiE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeCApiERequest = New OnlineForms.FServicesPROD.insertAeCApiERequest()
            inValue.insertAeCApiE = insertAeCApiE1
            ' Casting Me to the interface is required because the channel-facing method is
            ' reachable only under its interface name, not under this class's public method name.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeCApiEPortType).insertAeCApiE(inValue)
            ' Throws if the reply object is Nothing; otherwise returns whatever success value the
            ' service sent, which may itself be Nothing.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCApiEPortType_insertAeCApiEAsync(ByVal request As OnlineForms.FServicesPROD.insertAeCApiERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeCApiEPortType.insertAeCApiEAsync
            ' Returns the channel's task unawaited; faults from the service surface only when the
            ' caller awaits or reads the task.
            Return MyBase.Channel.insertAeCApiEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this returns a task of the whole response message, so the
        ''' caller must read the success member from its result.
        ''' </summary>
        Public Function insertAeCApiEAsync(ByVal insertAeCApiE As OnlineForms.FServicesPROD.insertAeCApiE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeCApiERequest = New OnlineForms.FServicesPROD.insertAeCApiERequest()
            inValue.insertAeCApiE = insertAeCApiE
            Return CType(Me,OnlineForms.FServicesPROD.insertAeCApiEPortType).insertAeCApiEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeIAqrRByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The key element sent first (Order 0); it carries the transaction number that identifies
        ''' the record.
        ''' </summary>
        Private aeIAqrRKeyField As AeIAqrRKeyType
        
        ''' <summary>
        ''' Written as an XML attribute named facade, but only when facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with facade by the Specified naming rule: False omits the
        ''' attribute, and on reading the flag is set True when the attribute is present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' INVENTORY is only the in-memory default; it is not sent unless facadeSpecified is
            ' also set to True, because setting facade alone leaves the flag False.
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIAqrRKey() As AeIAqrRKeyType
            Get
                Return Me.aeIAqrRKeyField
            End Get
            Set(ByVal value As AeIAqrRKeyType)
                Me.aeIAqrRKeyField = value
                Me.RaisePropertyChanged("aeIAqrRKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set(ByVal value As FacadeType)
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Marked XmlIgnore so the flag itself never appears in the XML; it only steers
                ' whether facade is written.
                Return Me.facadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' A caller who wants the facade value sent must set this to True in addition to
                ' assigning facade.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIAqrRKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as a String but serialized with the schema type integer, so the text is written as
        ''' given; callers should supply digits only, for example "10452", which also allows values
        ''' too large for Long.
        ''' </summary>
        Private transNumField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property transNum() As String
            Get
                Return Me.transNumField
            End Get
            Set(ByVal value As String)
                Me.transNumField = value
                Me.RaisePropertyChanged("transNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract whose body is the find-by-key payload element itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIAqrRByKeyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIAqrRByKey As OnlineForms.FServicesPROD.findAeIAqrRByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeIAqrRByKey As OnlineForms.FServicesPROD.findAeIAqrRByKey)
            MyBase.New
            Me.findAeIAqrRByKey = findAeIAqrRByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response contract: the single aeIAqrR element in the SOAP body is read into the
    ''' field below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIAqrRByKeyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeIAqrR As AeIAqrRType
        
        ''' <summary>
        ''' Leaves aeIAqrR Nothing until the reply body is deserialized into it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a response holding a given record, for example when a substitute for the channel
        ''' returns a fixed reply.
        ''' </summary>
        Public Sub New(ByVal aeIAqrR As AeIAqrRType)
            MyBase.New
            Me.aeIAqrR = aeIAqrR
        End Sub
    End Class
    
    ''' <summary>
    ''' The proxy for the find-by-key operation; its constructors choose configuration, address and
    ''' binding in the same ways as the insert client's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIAqrRByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeIAqrRByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAeIAqrRByKeyPortType
        
        ''' <summary>
        ''' Reads the single configured endpoint for this contract.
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIAqrRByKeyPortType_findAeIAqrRByKey(ByVal request As OnlineForms.FServicesPROD.findAeIAqrRByKeyRequest) As OnlineForms.FServicesPROD.findAeIAqrRByKeyResponse Implements OnlineForms.FServicesPROD.findAeIAqrRByKeyPortType.findAeIAqrRByKey
            Return MyBase.Channel.findAeIAqrRByKey(request)
        End Function
        
        ''' <summary>
        ''' Wraps the lookup payload in a request, sends it, and returns the record from the reply;
        ''' the record is Nothing when the reply body held no aeIAqrR element.
        ''' </summary>
        Public Function findAeIAqrRByKey(ByVal findAeIAqrRByKey1 As OnlineForms.FServicesPROD.findAeIAqrRByKey) As OnlineForms.FServicesPROD.AeIAqrRType
            Dim inValue As OnlineForms.FServicesPROD.findAeIAqrRByKeyRequest = New OnlineForms.FServicesPROD.findAeIAqrRByKeyRequest()
            inValue.findAeIAqrRByKey = findAeIAqrRByKey1
            ' The interface cast routes the call through the explicit implementation above, which
            ' forwards to the channel.
            Dim retVal As OnlineForms.FServicesPROD.findAeIAqrRByKeyResponse = CType(Me,OnlineForms.FServicesPROD.findAeIAqrRByKeyPortType).findAeIAqrRByKey(inValue)
            Return retVal.aeIAqrR
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIAqrRByKeyPortType_findAeIAqrRByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeIAqrRByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIAqrRByKeyResponse) Implements OnlineForms.FServicesPROD.findAeIAqrRByKeyPortType.findAeIAqrRByKeyAsync
            Return MyBase.Channel.findAeIAqrRByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a task of the whole response message, so the caller reads aeIAqrR from its
        ''' result after awaiting.
        ''' </summary>
        Public Function findAeIAqrRByKeyAsync(ByVal findAeIAqrRByKey As OnlineForms.FServicesPROD.findAeIAqrRByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIAqrRByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeIAqrRByKeyRequest = New OnlineForms.FServicesPROD.findAeIAqrRByKeyRequest()
            inValue.findAeIAqrRByKey = findAeIAqrRByKey
            Return CType(Me,OnlineForms.FServicesPROD.findAeIAqrRByKeyPortType).findAeIAqrRByKeyAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAePStaCByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The status criteria element, sent first (Order 0); Nothing omits it.
        ''' </summary>
        Private aePStaCField As AePStaCType
        
        ''' <summary>
        ''' Written as a list element holding one sortOrder element per array entry; Nothing omits
        ''' the list element entirely, and with IsNullable False, Nothing entries are skipped
        ''' instead of written as nil.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Same attribute and Specified pairing as in the find-by-key payload, here with STATUS as
        ''' the in-memory default.
        ''' </summary>
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' STATUS reaches the XML only once facadeSpecified is set to True.
            Me.facadeField = FacadeType.STATUS
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePStaC() As AePStaCType
            Get
                Return Me.aePStaCField
            End Get
            Set(ByVal value As AePStaCType)
                Me.aePStaCField = value
                Me.RaisePropertyChanged("aePStaC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set(ByVal value() As SortObjectType)
                ' The array reference itself is stored, not copied, so changing its elements
                ' afterward changes what is serialized but raises no PropertyChanged.
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set(ByVal value As FacadeType)
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Excluded from the XML by XmlIgnore; it only decides whether the facade attribute
                ' is emitted.
                Return Me.facadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
