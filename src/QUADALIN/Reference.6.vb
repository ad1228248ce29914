' Defines XML-serializable data shapes and a WCF client for a SOAP lookup that takes a document
' search object and returns an array of AeIPoePAcctType records. A caller builds a
' findAeIPoePAcctByDocument body object and passes it to the client's findAeIPoePAcctByDocument
' method or its Async variant. That method wraps the object in an unwrapped request message
' contract, sends it through the ClientBase channel and reads the result from the response
' contract. Each data class stores a property into a private backing field in its setter and then
' raises PropertyChanged with that property's name, so bound views see every assignment. Option
' Strict Off permits implicit narrowing conversions and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Holds eleven AttributeType values for one account record. Because it is marked as an
    ''' anonymous XML type, it has no schema type name of its own and is written only as the content
    ''' of its enclosing element. None of its properties carries an XmlAttribute or Order mark, so
    ''' each one is serialized as a child element in the serializer's default member order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoePAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every backing field starts as Nothing. A property that is never set is left out of the
        ''' serialized XML rather than written as an empty element.
        ''' </summary>
        Private poCodeField As AttributeType
        
        Private poItemField As AttributeType
        
        Private seqField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private encumbranceAmtField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                ' No comparison with the old value is made, so PropertyChanged fires on every
                ' assignment, including one that stores the same reference again.
                Me.poCodeField = value
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property
        
        Public Property poItem() As AttributeType
            Get
                Return Me.poItemField
            End Get
            Set
                Me.poItemField = value
                Me.RaisePropertyChanged("poItem")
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
        
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is held as an AttributeType like its neighbours, not as a numeric type, so
        ''' nothing in this class checks or converts the amount.
        ''' </summary>
        Public Property encumbranceAmt() As AttributeType
            Get
                Return Me.encumbranceAmtField
            End Get
            Set
                Me.encumbranceAmtField = value
                Me.RaisePropertyChanged("encumbranceAmt")
            End Set
        End Property
        
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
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
        ''' Visual Basic backs this event with a hidden PropertyChangedEvent field, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler delegate is copied to a local first, so a handler removed on another
            ' thread between the Nothing check and the call cannot cause the call to land on
            ' Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the notification is skipped, so
            ' setters work the same whether or not anything is bound.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no data members, so an instance serializes as an empty element. It still implements
    ''' INotifyPropertyChanged, although nothing in this class ever calls RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoePAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one sort key: a table, a column on that table and a direction. Instances appear as
    ''' the sortOrder items of a query's list array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class SortObjectType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tableNameField As String
        
        Private columnNameField As String
        
        Private directionField As SortObjectTypeDirection
        
        ''' <summary>
        ''' The XmlAttribute mark writes this value as an attribute of the sortOrder element instead
        ''' of a child element. A Nothing value is left out entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tableName() As String
            Get
                Return Me.tableNameField
            End Get
            Set
                Me.tableNameField = value
                Me.RaisePropertyChanged("tableName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property columnName() As String
            Get
                Return Me.columnNameField
            End Get
            Set
                Me.columnNameField = value
                Me.RaisePropertyChanged("columnName")
            End Set
        End Property
        
        ''' <summary>
        ''' Direction is an enum value type with no Specified companion, so it is always written,
        ''' carrying the enum's default value when the caller never sets it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property direction() As SortObjectTypeDirection
            Get
                Return Me.directionField
            End Get
            Set
                Me.directionField = value
                Me.RaisePropertyChanged("direction")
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
    ''' Request message contract. IsWrapped:=false places the body member directly in the SOAP body
    ''' with no extra wrapper element named after the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeIPoePAcctByDocumentRequest
        
        ''' <summary>
        ''' Order:=0 makes this the first, and only, body part. Its element lives in the same XML
        ''' namespace as the data types above.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIPoePAcctByDocument As findAeIPoePAcctByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor used when the body object already exists. The parameterless form
        ''' leaves the field Nothing until it is assigned.
        ''' </summary>
        Public Sub New(ByVal findAeIPoePAcctByDocument As findAeIPoePAcctByDocument)
            MyBase.New
            Me.findAeIPoePAcctByDocument = findAeIPoePAcctByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message contract, also unwrapped, so the result list is read straight from the SOAP
    ''' body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeIPoePAcctByDocumentResponse
        
        ''' <summary>
        ''' Each array entry is read and written as an aeIPoePAcct element inside the list element.
        ''' IsNullable:=false means entries are never marked with xsi:nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePAcct", IsNullable:=false)>  _
        Public aeIPoePAcctList() As AeIPoePAcctType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeIPoePAcctList() As AeIPoePAcctType)
            MyBase.New
            Me.aeIPoePAcctList = aeIPoePAcctList
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed WCF proxy over the port type. ClientBase supplies the channel, and this class adapts
    ''' between the message-contract methods and simpler methods that take the bare body object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeIPoePAcctByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeIPoePAcctByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeIPoePAcctByDocumentPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint for this contract in the
        ''' application's configuration, so configuration must supply a usable endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The configured endpoint's binding and behaviours are kept, but remoteAddress replaces
        ''' the address given in configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Uses the given binding and address directly without reading configuration, which suits
        ''' callers that build the endpoint in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeIPoePAcctByDocumentPortType_findAeIPoePAcctByDocument(ByVal request As OnlineForms.QUADALIN.findAeIPoePAcctByDocumentRequest) As OnlineForms.QUADALIN.findAeIPoePAcctByDocumentResponse Implements OnlineForms.QUADALIN.findAeIPoePAcctByDocumentPortType.findAeIPoePAcctByDocument
            ' Explicit interface implementation: it forwards the whole request contract to the
            ' channel, which performs the actual SOAP call.
            Return MyBase.Channel.findAeIPoePAcctByDocument(request)
        End Function
        
        Public Function findAeIPoePAcctByDocument(ByVal findAeIPoePAcctByDocument1 As findAeIPoePAcctByDocument) As OnlineForms.QUADALIN.AeIPoePAcctType()
            ' Wraps the caller's body object in a fresh request contract. Only this one field is
            ' set, because the contract has no other members.
            Dim inValue As OnlineForms.QUADALIN.findAeIPoePAcctByDocumentRequest = New OnlineForms.QUADALIN.findAeIPoePAcctByDocumentRequest()
            inValue.findAeIPoePAcctByDocument = findAeIPoePAcctByDocument1
            ' Casting Me to the port-type interface routes the call through the explicit
            ' implementation above and so through the channel. The name alone would resolve to
            ' this public overload, not the interface member.
            Dim retVal As OnlineForms.QUADALIN.findAeIPoePAcctByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeIPoePAcctByDocumentPortType).findAeIPoePAcctByDocument(inValue)
            ' Unwraps the response and returns only the record array. If the reply carries no
            ' list, the result can be Nothing, so callers should check it before they loop over
            ' it.
            Return retVal.aeIPoePAcctList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeIPoePAcctByDocumentPortType_findAeIPoePAcctByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeIPoePAcctByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoePAcctByDocumentResponse) Implements OnlineForms.QUADALIN.findAeIPoePAcctByDocumentPortType.findAeIPoePAcctByDocumentAsync
            ' Asynchronous counterpart of the forwarding method. It returns the channel's Task
            ' without awaiting it, so any fault surfaces when the caller awaits the result.
            Return MyBase.Channel.findAeIPoePAcctByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this one returns the whole response contract inside the
        ''' Task. Callers must read aeIPoePAcctList from the completed result themselves.
        ''' </summary>
        Public Function findAeIPoePAcctByDocumentAsync(ByVal findAeIPoePAcctByDocument As findAeIPoePAcctByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoePAcctByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeIPoePAcctByDocumentRequest = New OnlineForms.QUADALIN.findAeIPoePAcctByDocumentRequest()
            inValue.findAeIPoePAcctByDocument = findAeIPoePAcctByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeIPoePAcctByDocumentPortType).findAeIPoePAcctByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Query body for a lookup by document. It carries an AeSBldCType example record, an optional
    ''' array of sort keys and a facade attribute that is sent only on request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSBldCByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSBldCField As AeSBldCType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Companion flag for facade. The serializer writes the facade attribute only while this is
        ''' True, and sets it to True when an incoming document contains the attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Facade starts as PROPERTY, but facadeFieldSpecified stays False. That default is
            ' therefore not sent until a caller sets facadeSpecified to True.
            Me.facadeField = FacadeType.PROPERTY
        End Sub
        
        ''' <summary>
        ''' Order:=0 and Order:=1 on the two element members fix the record element ahead of the
        ''' sort list in the XML. Reordering these values changes the message layout the service
        ''' receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSBldC() As AeSBldCType
            Get
                Return Me.aeSBldCField
            End Get
            Set
                Me.aeSBldCField = value
                Me.RaisePropertyChanged("aeSBldC")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list element that contains one sortOrder element per SortObjectType. A
        ''' Nothing array omits the list element, while an empty array writes it with no children.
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
                ' Assigning facade does not change facadeSpecified, so a caller who changes the
                ' value must also set facadeSpecified to True for it to be sent.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. It only controls whether the facade
        ''' attribute is written.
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A record made of an attributes part and a details part, following the same attributes and
    ''' details pairing as the account types above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldCType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeSBldCTypeAttributes
        
        Private detailsField As AeSBldCTypeDetails
        
        ''' <summary>
        ''' Attributes is written before details because of the Order values. A part left as Nothing
        ''' is omitted from the serialized record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBldCTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBldCTypeDetails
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
