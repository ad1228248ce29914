' Defines XML-serializable payload classes and SOAP client proxies for three insert operations of
' one remote web service: insertAeCpExtE, insertAePProE and insertAeSBldCUdf. Each operation
' follows the same path. A caller fills a payload object, a matching Request message contract
' carries it as the SOAP body, and a PortTypeClient built on ClientBase sends it through its
' channel and unwraps the reply. Every payload setter stores its value and then calls
' RaisePropertyChanged, so bound views see each assignment. Payloads with a facade attribute pair
' it with facadeSpecified, which XmlSerializer checks before writing that attribute.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Top-level XML type that pairs an attributes block with a details block, both written as
    ''' child elements in the service namespace. Either may be Nothing, and XmlSerializer then
    ''' leaves that element out of the output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeCpExtAcctTypeAttributes
        
        Private detailsField As AeCpExtAcctTypeDetails
        
        ''' <summary>
        ''' Order 0 and 1 fix the element sequence as attributes then details. XmlSerializer
        ''' requires that once one element in a type has an Order, every other serialized element in
        ''' that type has one too, so any new property here needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpExtAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The event fires only after the field is stored, so handlers that read attributes
                ' see the new value. There is no equality check, so assigning the same object
                ' again still raises the event.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpExtAcctTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the event's backing delegate into a local before testing it. A handler removed on
        ''' another thread between the test and the call therefore cannot leave a Nothing delegate
        ''' to invoke. With no subscribers the method does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Anonymous XML type holding nine AttributeType values. None has an XmlElement attribute, so
    ''' each one is written as an element named after its property, in declaration order, and any
    ''' Nothing value is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private transNoField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private amountField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Every property below uses the same store-then-notify setter. Renaming a property changes
        ''' its XML element name, and the string passed to RaisePropertyChanged must then be changed
        ''' by hand to match.
        ''' </summary>
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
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
        ''' Typed as AttributeType rather than a number, so this class does no numeric parsing,
        ''' rounding or range checking of the amount.
        ''' </summary>
        Public Property amount() As AttributeType
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                Me.RaisePropertyChanged("amount")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Anonymous XML type with no data members. An instance serializes as an empty details element,
    ''' and because no setter exists its RaisePropertyChanged has no caller inside the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtAcctTypeDetails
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
    ''' Message contract for insertAeCpExtE. IsWrapped False means the single body member is written
    ''' directly as the SOAP body element in the service namespace, with no extra wrapper element
    ''' named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class insertAeCpExtERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCpExtE As insertAeCpExtE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the payload as given. Passing Nothing produces a request whose body has no
        ''' payload element.
        ''' </summary>
        Public Sub New(ByVal insertAeCpExtE As insertAeCpExtE)
            MyBase.New
            Me.insertAeCpExtE = insertAeCpExtE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy whose ClientBase channel carries insertAeCpExtE calls. Its public convenience methods
    ''' wrap their argument in a request contract and call through the interface, which reaches the
    ''' explicit implementations that forward to Channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeCpExtEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of QUADALIN.insertAeCpExtEPortType)
        Implements QUADALIN.insertAeCpExtEPortType
        
        ''' <summary>
        ''' The constructors choose how the endpoint is found. With no argument, the single client
        ''' endpoint configured for this contract is used. A name selects a named configured
        ''' endpoint, and a remote address replaces the configured address. A binding plus an
        ''' address bypasses configuration entirely.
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
        ''' Interface implementation marked Advanced for editors. It hands the request straight to
        ''' the channel, which serializes it, sends it and blocks until the reply is deserialized
        ''' into updateAePPhsPredResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeCpExtEPortType_insertAeCpExtE(ByVal request As QUADALIN.insertAeCpExtERequest) As QUADALIN.updateAePPhsPredResponse Implements QUADALIN.insertAeCpExtEPortType.insertAeCpExtE
            Return MyBase.Channel.insertAeCpExtE(request)
        End Function
        
        ''' <summary>
        ''' Synchronous convenience call. It wraps the payload, sends it through the interface
        ''' method and returns only the success member of the reply. A SOAP fault surfaces as an
        ''' exception from the channel, and a Nothing reply would throw at the member access.
        ''' </summary>
        Public Function insertAeCpExtE(ByVal insertAeCpExtE1 As QUADALIN.insertAeCpExtE) As QUADALIN.success
            Dim inValue As QUADALIN.insertAeCpExtERequest = New QUADALIN.insertAeCpExtERequest()
            inValue.insertAeCpExtE = insertAeCpExtE1
            ' Calling through the interface dispatches to the implementing method above, so both
            ' entry points share one send path.
            Dim retVal As QUADALIN.updateAePPhsPredResponse = CType(Me,QUADALIN.insertAeCpExtEPortType).insertAeCpExtE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeCpExtEPortType_insertAeCpExtEAsync(ByVal request As QUADALIN.insertAeCpExtERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse) Implements QUADALIN.insertAeCpExtEPortType.insertAeCpExtEAsync
            Return MyBase.Channel.insertAeCpExtEAsync(request)
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart. Unlike the synchronous method, it returns a task of the whole
        ''' reply, so callers read success after awaiting it.
        ''' </summary>
        Public Function insertAeCpExtEAsync(ByVal insertAeCpExtE As QUADALIN.insertAeCpExtE) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
            Dim inValue As QUADALIN.insertAeCpExtERequest = New QUADALIN.insertAeCpExtERequest()
            inValue.insertAeCpExtE = insertAeCpExtE
            Return CType(Me,QUADALIN.insertAeCpExtEPortType).insertAeCpExtEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for insertAePProE: one AePProEType element plus an optional facade XML attribute on
    ''' the enclosing element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAePProE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aePProEField As AePProEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to WORKMGT, but facadeSpecified stays False. A new instance therefore
        ''' serializes with no facade attribute, and the preset only reaches the wire once a caller
        ''' sets facadeSpecified to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePProE() As AePProEType
            Get
                Return Me.aePProEField
            End Get
            Set
                Me.aePProEField = value
                Me.RaisePropertyChanged("aePProE")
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
        ''' XmlSerializer matches this ignored flag to facade by name. On output it writes facade
        ''' only when the flag is True. On input it sets the flag True when the attribute is
        ''' present.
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
    ''' Same unwrapped contract shape as the AeCpExtE request, carrying one insertAePProE payload as
    ''' the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class insertAePProERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAePProE As insertAePProE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAePProE As insertAePProE)
            MyBase.New
            Me.insertAePProE = insertAePProE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for insertAePProE with the same constructor choices and call path as the AeCpExtE
    ''' client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAePProEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of QUADALIN.insertAePProEPortType)
        Implements QUADALIN.insertAePProEPortType
        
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
        Public Function QUADALIN_insertAePProEPortType_insertAePProE(ByVal request As QUADALIN.insertAePProERequest) As QUADALIN.updateAePPhsPredResponse Implements QUADALIN.insertAePProEPortType.insertAePProE
            Return MyBase.Channel.insertAePProE(request)
        End Function
        
        ''' <summary>
        ''' Returns only success from the reply. Any other members of the response are discarded on
        ''' this path, and the async method is the one to use when they are needed.
        ''' </summary>
        Public Function insertAePProE(ByVal insertAePProE1 As QUADALIN.insertAePProE) As QUADALIN.success
            Dim inValue As QUADALIN.insertAePProERequest = New QUADALIN.insertAePProERequest()
            inValue.insertAePProE = insertAePProE1
            Dim retVal As QUADALIN.updateAePPhsPredResponse = CType(Me,QUADALIN.insertAePProEPortType).insertAePProE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAePProEPortType_insertAePProEAsync(ByVal request As QUADALIN.insertAePProERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse) Implements QUADALIN.insertAePProEPortType.insertAePProEAsync
            Return MyBase.Channel.insertAePProEAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the request before the channel call, then returns the channel's task unawaited,
        ''' so exceptions raised while sending appear when the task is awaited or observed.
        ''' </summary>
        Public Function insertAePProEAsync(ByVal insertAePProE As QUADALIN.insertAePProE) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
            Dim inValue As QUADALIN.insertAePProERequest = New QUADALIN.insertAePProERequest()
            inValue.insertAePProE = insertAePProE
            Return CType(Me,QUADALIN.insertAePProEPortType).insertAePProEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for insertAeSBldCUdf, shaped like insertAePProE but holding an AeSBldCUdfType
    ''' element and defaulting facade to UDF.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeSBldCUdf
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSBldCUdfField As AeSBldCUdfType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same facadeSpecified rule applies here. For example, a new instance with only
        ''' aeSBldCUdf assigned serializes with no facade attribute. After facadeSpecified is set to
        ''' True, it carries facade with the UDF value.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.UDF
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSBldCUdf() As AeSBldCUdfType
            Get
                Return Me.aeSBldCUdfField
            End Get
            Set
                Me.aeSBldCUdfField = value
                Me.RaisePropertyChanged("aeSBldCUdf")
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
    ''' Unwrapped message contract carrying one insertAeSBldCUdf payload directly as the SOAP body
    ''' in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class insertAeSBldCUdfRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSBldCUdf As insertAeSBldCUdf
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeSBldCUdf As insertAeSBldCUdf)
            MyBase.New
            Me.insertAeSBldCUdf = insertAeSBldCUdf
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for insertAeSBldCUdf. The remote address is fixed when the client is constructed, and
    ''' every call goes through the same channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeSBldCUdfPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of QUADALIN.insertAeSBldCUdfPortType)
        Implements QUADALIN.insertAeSBldCUdfPortType
        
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
        Public Function QUADALIN_insertAeSBldCUdfPortType_insertAeSBldCUdf(ByVal request As QUADALIN.insertAeSBldCUdfRequest) As QUADALIN.updateAePPhsPredResponse Implements QUADALIN.insertAeSBldCUdfPortType.insertAeSBldCUdf
            Return MyBase.Channel.insertAeSBldCUdf(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, sends it and returns only success from the shared response type, with
        ''' the same fault and Nothing behaviour as the other synchronous wrappers.
        ''' </summary>
        Public Function insertAeSBldCUdf(ByVal insertAeSBldCUdf1 As QUADALIN.insertAeSBldCUdf) As QUADALIN.success
            Dim inValue As QUADALIN.insertAeSBldCUdfRequest = New QUADALIN.insertAeSBldCUdfRequest()
            inValue.insertAeSBldCUdf = insertAeSBldCUdf1
            Dim retVal As QUADALIN.updateAePPhsPredResponse = CType(Me,QUADALIN.insertAeSBldCUdfPortType).insertAeSBldCUdf(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeSBldCUdfPortType_insertAeSBldCUdfAsync(ByVal request As QUADALIN.insertAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse) Implements QUADALIN.insertAeSBldCUdfPortType.insertAeSBldCUdfAsync
            Return MyBase.Channel.insertAeSBldCUdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a task of the full reply, so callers that need more than success should use this
        ''' method and read the fields after awaiting.
        ''' </summary>
        Public Function insertAeSBldCUdfAsync(ByVal insertAeSBldCUdf As QUADALIN.insertAeSBldCUdf) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
            Dim inValue As QUADALIN.insertAeSBldCUdfRequest = New QUADALIN.insertAeSBldCUdfRequest()
            inValue.insertAeSBldCUdf = insertAeSBldCUdf
            Return CType(Me,QUADALIN.insertAeSBldCUdfPortType).insertAeSBldCUdfAsync(inValue)
        End Function
    End Class
    
End Namespace
