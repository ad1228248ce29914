' Defines the data classes, the message classes and two service clients that look records up by
' key through remote operations, along with an update payload, all mapped to one XML namespace.
' Each data class keeps its values in private fields and exposes them through properties. The
' attribute on each property decides whether XmlSerializer writes it as an XML attribute, as a
' child element in a set order, or not at all. Every setter stores the value and then raises
' PropertyChanged. A request class carries one data object as the bare body of a message. Each
' client's synchronous method builds that request, sends it through the client's own interface
' implementation to the base class channel and returns only the payload, while the async methods
' return the whole response task.
Option Strict Off
Option Explicit On

Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds the three parts of a key as string attributes on one element in the service namespace.
    ''' No value is checked or trimmed, and a property left as Nothing is left out of the XML by
    ''' XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeSOciEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written only through the ocCode setter in this class, so every change made through the
        ''' property fires PropertyChanged.
        ''' </summary>
        Private ocCodeField As String
        
        ''' <summary>
        ''' Backing field for companyId, used the same way as ocCodeField.
        ''' </summary>
        Private companyIdField As String
        
        ''' <summary>
        ''' Backing field for deptId, used the same way as ocCodeField.
        ''' </summary>
        Private deptIdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ocCode() As String
            Get
                Return Me.ocCodeField
            End Get
            Set
                ' Stores the value before notifying, so handlers that read ocCode see the new
                ' value. The event fires even when the same value is assigned again.
                Me.ocCodeField = value
                Me.RaisePropertyChanged("ocCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property companyId() As String
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
                ' The string passed here must match the property name exactly, or bound listeners
                ' will not refresh companyId.
                Me.RaisePropertyChanged("companyId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property deptId() As String
            Get
                Return Me.deptIdField
            End Get
            Set
                ' Same store-then-notify order as the other setters.
                Me.deptIdField = value
                Me.RaisePropertyChanged("deptId")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called from each setter in this class, and open to subclasses because it is Protected.
        ''' With no subscribers the delegate is Nothing and nothing happens.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local first, so a handler removed on another thread between
            ' the check and the call cannot make the call run on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Calls each attached handler with this object as sender. For example, setting
                ' deptId raises one event whose PropertyName is deptId.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSOciEByKeyRequest
        
        ''' <summary>
        ''' IsWrapped false makes the findAeSOciEByKey object itself the SOAP body element in the
        ''' service namespace, with no wrapper element around it. Order 0 makes it the first and
        ''' only body member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSOciEByKey As findAeSOciEByKey
        
        ''' <summary>
        ''' Leaves the body field as Nothing. The client methods below use this constructor and then
        ''' assign the field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Shortcut that stores the given payload in one step.
        ''' </summary>
        Public Sub New(ByVal findAeSOciEByKey As findAeSOciEByKey)
            MyBase.New
            Me.findAeSOciEByKey = findAeSOciEByKey
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeSOciEByKeyResponse
        
        ''' <summary>
        ''' Because the contract is not wrapped, the reply body element is read straight into this
        ''' field, which findAeSOciEByKey on the client hands back to its caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSOciE As AeSOciEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a response around an existing payload, for code that creates replies itself.
        ''' </summary>
        Public Sub New(ByVal aeSOciE As AeSOciEType)
            MyBase.New
            Me.aeSOciE = aeSOciE
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeSOciEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSOciEByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAeSOciEByKeyPortType
        
        ''' <summary>
        ''' ClientBase supplies the channel, and each constructor only forwards its arguments. With
        ''' no arguments, the base class reads the endpoint configured for this contract from the
        ''' application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration, which is needed when more than one endpoint
        ''' uses this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration but replaces its address with this URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the overload above, but it takes the address as an EndpointAddress object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, with no lookup in
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation. It passes the request message
        ''' unchanged to the channel, which serializes it, sends it and blocks until a reply arrives
        ''' or the channel throws.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSOciEByKeyPortType_findAeSOciEByKey(ByVal request As OnlineForms.FServicesPROD.findAeSOciEByKeyRequest) As OnlineForms.FServicesPROD.findAeSOciEByKeyResponse Implements OnlineForms.FServicesPROD.findAeSOciEByKeyPortType.findAeSOciEByKey
            Return MyBase.Channel.findAeSOciEByKey(request)
        End Function
        
        ''' <summary>
        ''' Synchronous helper for callers. It wraps the argument in a request, sends it, and
        ''' returns only the payload instead of the message object.
        ''' </summary>
        Public Function findAeSOciEByKey(ByVal findAeSOciEByKey1 As findAeSOciEByKey) As AeSOciEType
            Dim inValue As OnlineForms.FServicesPROD.findAeSOciEByKeyRequest = New OnlineForms.FServicesPROD.findAeSOciEByKeyRequest()
            inValue.findAeSOciEByKey = findAeSOciEByKey1
            ' The cast to the interface is needed to reach the explicit implementation above,
            ' whose public name differs. Calling findAeSOciEByKey on Me would resolve back to this
            ' method.
            Dim retVal As OnlineForms.FServicesPROD.findAeSOciEByKeyResponse = CType(Me,OnlineForms.FServicesPROD.findAeSOciEByKeyPortType).findAeSOciEByKey(inValue)
            ' A service fault or transport error surfaces as an exception on the line above, so
            ' this line runs only after a reply has been received.
            Return retVal.aeSOciE
        End Function
        
        ''' <summary>
        ''' Async form of the explicit implementation. It starts the same exchange without blocking
        ''' and returns the channel's task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSOciEByKeyPortType_findAeSOciEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeSOciEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSOciEByKeyResponse) Implements OnlineForms.FServicesPROD.findAeSOciEByKeyPortType.findAeSOciEByKeyAsync
            Return MyBase.Channel.findAeSOciEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous helper, this returns the whole response task, so callers must
        ''' await it and read aeSOciE themselves.
        ''' </summary>
        Public Function findAeSOciEByKeyAsync(ByVal findAeSOciEByKey As findAeSOciEByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSOciEByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeSOciEByKeyRequest = New OnlineForms.FServicesPROD.findAeSOciEByKeyRequest()
            inValue.findAeSOciEByKey = findAeSOciEByKey
            ' Goes through the interface for the same reason as the synchronous helper.
            Return CType(Me,OnlineForms.FServicesPROD.findAeSOciEByKeyPortType).findAeSOciEByKeyAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class findAePReqEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key of the record to find, written as the first child element. XmlSerializer leaves the
        ''' element out when this is Nothing.
        ''' </summary>
        Private aePReqEKeyField As AePReqEKeyType
        
        ''' <summary>
        ''' Defaults to WORKMGT, but the default alone is never sent, because XmlSerializer writes
        ''' facade only when facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.WORKMGT
        
        ''' <summary>
        ''' Companion flag that follows the XmlSerializer rule for properties named with a Specified
        ''' suffix. It starts as False, so a new object sends no facade attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqEKey() As AePReqEKeyType
            Get
                Return Me.aePReqEKeyField
            End Get
            Set
                Me.aePReqEKeyField = value
                Me.RaisePropertyChanged("aePReqEKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not set facadeSpecified. Both must be set for the chosen
                ' value to reach the service.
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
                ' XmlIgnore keeps the flag itself out of the XML. When reading XML, XmlSerializer
                ' sets the flag to True if the facade attribute was present.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as in AeSOciEKeyType, so a concurrent unsubscribe cannot
            ' cause a call on Nothing.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePReqEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the document number as text. The integer DataType describes the XML Schema integer
        ''' type, which has no size limit and which XmlSerializer maps to String, so this class
        ''' applies no numeric range and does no parsing.
        ''' </summary>
        Private docNoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property docNo() As String
            Get
                Return Me.docNoField
            End Get
            Set
                Me.docNoField = value
                ' Raises the change only for docNo, the single value this class holds.
                Me.RaisePropertyChanged("docNo")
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAePReqEByKeyRequest
        
        ''' <summary>
        ''' Same unwrapped body layout as findAeSOciEByKeyRequest, but it carries a findAePReqEByKey
        ''' object as the whole body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePReqEByKey As findAePReqEByKey
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAePReqEByKey As findAePReqEByKey)
            MyBase.New
            ' Stores the given payload without copying or checking it.
            Me.findAePReqEByKey = findAePReqEByKey
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAePReqEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAePReqEByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAePReqEByKeyPortType
        
        ''' <summary>
        ''' Constructors mirror those of findAeSOciEByKeyPortTypeClient but bind to endpoints for
        ''' the findAePReqEByKeyPortType contract.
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
        ''' The reply type for this operation is templateAePReqEResponse rather than a response
        ''' class specific to this lookup, so the helper below reads the payload from its aePReqE
        ''' member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAePReqEByKeyPortType_findAePReqEByKey(ByVal request As OnlineForms.FServicesPROD.findAePReqEByKeyRequest) As OnlineForms.FServicesPROD.templateAePReqEResponse Implements OnlineForms.FServicesPROD.findAePReqEByKeyPortType.findAePReqEByKey
            Return MyBase.Channel.findAePReqEByKey(request)
        End Function
        
        ''' <summary>
        ''' Wraps the key object in a request, sends it through the interface to reach the explicit
        ''' implementation above, and returns only aePReqE from the reply.
        ''' </summary>
        Public Function findAePReqEByKey(ByVal findAePReqEByKey1 As findAePReqEByKey) As AePReqEType
            Dim inValue As OnlineForms.FServicesPROD.findAePReqEByKeyRequest = New OnlineForms.FServicesPROD.findAePReqEByKeyRequest()
            inValue.findAePReqEByKey = findAePReqEByKey1
            Dim retVal As OnlineForms.FServicesPROD.templateAePReqEResponse = CType(Me,OnlineForms.FServicesPROD.findAePReqEByKeyPortType).findAePReqEByKey(inValue)
            Return retVal.aePReqE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAePReqEByKeyPortType_findAePReqEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAePReqEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAePReqEResponse) Implements OnlineForms.FServicesPROD.findAePReqEByKeyPortType.findAePReqEByKeyAsync
            ' Returns the channel's task as it is, without waiting for it.
            Return MyBase.Channel.findAePReqEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full templateAePReqEResponse task, so callers must await it and read aePReqE
        ''' themselves.
        ''' </summary>
        Public Function findAePReqEByKeyAsync(ByVal findAePReqEByKey As findAePReqEByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAePReqEResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAePReqEByKeyRequest = New OnlineForms.FServicesPROD.findAePReqEByKeyRequest()
            inValue.findAePReqEByKey = findAePReqEByKey
            Return CType(Me,OnlineForms.FServicesPROD.findAePReqEByKeyPortType).findAePReqEByKeyAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updateAeSAdjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record to send, written as the first child element.
        ''' </summary>
        Private aeSAdjEField As AeSAdjEType
        
        ''' <summary>
        ''' Defaults to FINANCE, unlike the WORKMGT default in findAePReqEByKey. As there, it is
        ''' sent only when facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.FINANCE
        
        ''' <summary>
        ''' Starts as False, so the facade attribute is left out until a caller sets this flag.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSAdjE() As AeSAdjEType
            Get
                Return Me.aeSAdjEField
            End Get
            Set
                Me.aeSAdjEField = value
                Me.RaisePropertyChanged("aeSAdjE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Changing facade leaves facadeSpecified as it was. Set both for the value to
                ' appear in the XML.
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
                ' The flag is never written to XML, but it controls whether facade is.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeSAdjEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first because of Order 0, before details at Order 1. XmlSerializer emits child
        ''' elements in this order, and a schema sequence requires that order.
        ''' </summary>
        Private attributesField As AeSAdjETypeAttributes
        
        ''' <summary>
        ''' Second child element. When it is Nothing, XmlSerializer leaves it out and writes only
        ''' attributes.
        ''' </summary>
        Private detailsField As AeSAdjETypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSAdjETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the attributes object raises a change for attributes only. Edits made
                ' inside that object raise no event on this class.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSAdjETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Same rule for details: only assigning a new object notifies listeners of this
                ' class.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden event field into a local before checking it, so the check and the
            ' call use the same delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
