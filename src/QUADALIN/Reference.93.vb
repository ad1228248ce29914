' Defines the client side of several SOAP operations sharing one XML namespace: XML-serializable
' parameter objects, unwrapped message contracts that carry them, and ClientBase-derived proxies
' that send those contracts over a WCF channel. A call starts at a proxy's convenience method.
' That method wraps its argument in a Request object, passes it through the explicit interface
' implementation to MyBase.Channel, and unwraps the Response's single body member for the caller.
' Parameter objects keep their values in private fields behind properties whose setters raise
' PropertyChanged. Each pairs its facade XML attribute with a facadeSpecified flag that decides
' whether the attribute is written at all. The asynchronous paths build the same Request but hand
' back a task of the whole Response instead of the unwrapped value.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace QUADALIN
    
    ''' <summary>
    ''' Has no data members, so it serializes as an element with no content of an inline (anonymous)
    ''' schema type; it still exposes PropertyChanged like the other parameter classes in this
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AePPrbETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The compiler-provided backing field for this event, PropertyChangedEvent, is what
        ''' RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means an unsubscribe on another thread between
            ' the check and the call cannot turn the invocation into a NullReferenceException.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the notification is skipped entirely.
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePPrbEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePPrbEByDocument As findAePPrbEByDocument
        
        '''<remarks/>
        Public Sub New()
            ' Leaves the body member Nothing until it is assigned, which the proxy's convenience
            ' method does immediately after construction.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAePPrbEByDocument As findAePPrbEByDocument)
            MyBase.New
            ' Only the reference is stored, so later changes the caller makes to that parameter
            ' object before the send are what get serialized.
            Me.findAePPrbEByDocument = findAePPrbEByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePPrbEByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePPrbE", IsNullable:=false)>  _
        Public aePPrbEList() As AePPrbEType
        
        '''<remarks/>
        Public Sub New()
            ' aePPrbEList stays Nothing here until an array is assigned or read from a received
            ' message.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aePPrbEList() As AePPrbEType)
            MyBase.New
            ' With IsWrapped false the list is the message body itself, each entry an aePPrbE item
            ' element, and IsNullable false means Nothing entries are not allowed in it.
            Me.aePPrbEList = aePPrbEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAePPrbEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of findAePPrbEByDocumentPortType)
        Implements findAePPrbEByDocumentPortType
        
        '''<remarks/>
        Public Sub New()
            ' Takes the endpoint for this contract from application configuration; ClientBase
            ' throws when the contract's configured endpoint cannot be resolved unambiguously.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects the configured endpoint by its name rather than by contract type.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Keeps the named configuration's binding and behaviors but replaces its address with
            ' this URI string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string overload, but the address is given as an EndpointAddress, which
            ' can also carry identity and headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Requires no configuration entry, since both binding and address are supplied from
            ' code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAePPrbEByDocumentPortType_findAePPrbEByDocument(ByVal request As findAePPrbEByDocumentRequest) As findAePPrbEByDocumentResponse Implements findAePPrbEByDocumentPortType.findAePPrbEByDocument
            ' Explicit port-type implementation: it forwards the full request contract to the
            ' channel ClientBase built for the endpoint and returns the raw response contract.
            Return MyBase.Channel.findAePPrbEByDocument(request)
        End Function
        
        '''<remarks/>
        Public Function findAePPrbEByDocument(ByVal findAePPrbEByDocument1 As findAePPrbEByDocument) As AePPrbEType()
            ' Builds the message contract the port type expects around the caller's parameter
            ' object.
            Dim inValue As findAePPrbEByDocumentRequest = New findAePPrbEByDocumentRequest()
            inValue.findAePPrbEByDocument = findAePPrbEByDocument1
            ' The interface member is only reachable through this cast, because its class-level
            ' name differs; that sends the call through the forwarding method above.
            Dim retVal As findAePPrbEByDocumentResponse = CType(Me,findAePPrbEByDocumentPortType).findAePPrbEByDocument(inValue)
            ' Only the list is handed back, with no null check, so callers get exactly what the
            ' response field holds.
            Return retVal.aePPrbEList
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAePPrbEByDocumentPortType_findAePPrbEByDocumentAsync(ByVal request As findAePPrbEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPrbEByDocumentResponse) Implements findAePPrbEByDocumentPortType.findAePPrbEByDocumentAsync
            ' Returns the channel's task unchanged; nothing is awaited here, so failures reported
            ' through the task surface only where the caller awaits it.
            Return MyBase.Channel.findAePPrbEByDocumentAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAePPrbEByDocumentAsync(ByVal findAePPrbEByDocument As findAePPrbEByDocument) As System.Threading.Tasks.Task(Of findAePPrbEByDocumentResponse)
            ' Wraps the argument the same way as the synchronous overload.
            Dim inValue As findAePPrbEByDocumentRequest = New findAePPrbEByDocumentRequest()
            inValue.findAePPrbEByDocument = findAePPrbEByDocument
            ' Unlike the synchronous overload, the list is not unwrapped; callers must read
            ' aePPrbEList from the completed response themselves.
            Return CType(Me,findAePPrbEByDocumentPortType).findAePPrbEByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class templateAePlanProE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized as an XML attribute rather than an element.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows the XmlSerializer "Specified" convention: facade is written only while this is
        ''' True, and deserialization sets it when the attribute is present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Only the value gets a default. facadeSpecified stays False, so a fresh instance
            ' sends no facade attribute at all until a caller sets facadeSpecified to True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not touch facadeSpecified. For example, setting facade to
                ' FINANCE while the flag is still False still produces no attribute on the wire.
                Me.facadeField = value
                ' Raised on every assignment, even when the new value equals the old one, since no
                ' comparison is made.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML; it only steers whether facade is
                ' emitted.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                ' Notifies under its own name, so bound listeners see facade and facadeSpecified
                ' change as separate events.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implemented the same way as in AePPrbETypeDetails, with its own backing delegate field
        ''' per instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy guards the null check against a concurrent unsubscribe.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Skips the event when nothing is subscribed.
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAePlanProERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAePlanProE As templateAePlanProE
        
        '''<remarks/>
        Public Sub New()
            ' The body member stays Nothing until set; the proxy assigns it right after
            ' construction.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal templateAePlanProE As templateAePlanProE)
            MyBase.New
            ' Keeps the caller's reference, so the caller's object and the request share state
            ' until the send.
            Me.templateAePlanProE = templateAePlanProE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAePlanProEResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aePlanProE As AePlanProEType
        
        '''<remarks/>
        Public Sub New()
            ' Unlike the find responses, this body member is a single AePlanProEType rather than
            ' an array.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aePlanProE As AePlanProEType)
            MyBase.New
            ' Stores the deserialized result for the proxy to unwrap.
            Me.aePlanProE = aePlanProE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePlanProEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of templateAePlanProEPortType)
        Implements templateAePlanProEPortType
        
        '''<remarks/>
        Public Sub New()
            ' Offers the same endpoint-selection overloads as the find proxy, here bound to
            ' templateAePlanProEPortType.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Resolves the endpoint by configuration name.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Overrides the configured address with a URI string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Overrides the configured address with a full EndpointAddress.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the channel from code alone, with no configuration lookup.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAePlanProEPortType_templateAePlanProE(ByVal request As templateAePlanProERequest) As templateAePlanProEResponse Implements templateAePlanProEPortType.templateAePlanProE
            ' Forwards the request contract unchanged to the channel and returns the response
            ' contract.
            Return MyBase.Channel.templateAePlanProE(request)
        End Function
        
        '''<remarks/>
        Public Function templateAePlanProE(ByVal templateAePlanProE1 As templateAePlanProE) As AePlanProEType
            ' Wraps the template parameter in its message contract.
            Dim inValue As templateAePlanProERequest = New templateAePlanProERequest()
            inValue.templateAePlanProE = templateAePlanProE1
            ' Goes through the interface cast so the explicit implementation above performs the
            ' channel call.
            Dim retVal As templateAePlanProEResponse = CType(Me,templateAePlanProEPortType).templateAePlanProE(inValue)
            ' Returns the single plan object as received; there is no check for Nothing.
            Return retVal.aePlanProE
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAePlanProEPortType_templateAePlanProEAsync(ByVal request As templateAePlanProERequest) As System.Threading.Tasks.Task(Of templateAePlanProEResponse) Implements templateAePlanProEPortType.templateAePlanProEAsync
            ' Hands back the channel's task directly without awaiting it.
            Return MyBase.Channel.templateAePlanProEAsync(request)
        End Function
        
        '''<remarks/>
        Public Function templateAePlanProEAsync(ByVal templateAePlanProE As templateAePlanProE) As System.Threading.Tasks.Task(Of templateAePlanProEResponse)
            Dim inValue As templateAePlanProERequest = New templateAePlanProERequest()
            inValue.templateAePlanProE = templateAePlanProE
            ' Yields the whole response; callers read aePlanProE from it once the task completes.
            Return CType(Me,templateAePlanProEPortType).templateAePlanProEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class findAeSFndCByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Criteria element, written first because of Order 0.
        ''' </summary>
        Private aeSFndCField As AeSFndCType
        
        ''' <summary>
        ''' Sort specification, written after the criteria as a wrapper element of sortOrder items;
        ''' Nothing entries inside the array are not allowed.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Attribute, so it takes no part in the element Order sequence.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' While False, facade is left out of the XML whatever its value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Defaults to FINANCE, but as with the other parameter classes the attribute is only
            ' sent once facadeSpecified is set to True.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFndC() As AeSFndCType
            Get
                ' Returns the stored criteria object itself, not a copy.
                Return Me.aeSFndCField
            End Get
            Set
                Me.aeSFndCField = value
                ' Fires even if the same criteria object is assigned again.
                Me.RaisePropertyChanged("aeSFndC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' Returns the array reference, so callers that modify its elements do so without
                ' raising PropertyChanged.
                Return Me.listField
            End Get
            Set
                Me.listField = value
                ' Only replacing the whole array raises this notification.
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' Without facadeSpecified set, reads still return the FINANCE default even though
                ' it is not serialized.
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                ' Leaves facadeSpecified untouched; set both to send a different facade.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' The flag behind XmlSerializer's conditional output of facade.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                ' Raised on every set, including redundant ones.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each instance keeps its own subscriber list in the implicit PropertyChangedEvent field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading into a local avoids a race between the null test and the call.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Sender is this parameter object and the argument carries the property name
                ' passed in.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSFndCByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSFndCByDocument As findAeSFndCByDocument
        
        '''<remarks/>
        Public Sub New()
            ' The body member is left Nothing until assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeSFndCByDocument As findAeSFndCByDocument)
            MyBase.New
            ' Shares the caller's parameter object rather than copying it.
            Me.findAeSFndCByDocument = findAeSFndCByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSFndCByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSFndC", IsNullable:=false)>  _
        Public aeSFndCList() As AeSFndCType
        
        '''<remarks/>
        Public Sub New()
            ' aeSFndCList remains Nothing until an array is assigned or received.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeSFndCList() As AeSFndCType)
            MyBase.New
            ' Each array entry maps to an aeSFndC item element of the unwrapped body.
            Me.aeSFndCList = aeSFndCList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSFndCByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of findAeSFndCByDocumentPortType)
        Implements findAeSFndCByDocumentPortType
        
        '''<remarks/>
        Public Sub New()
            ' Same constructor overloads as the other proxies, bound to
            ' findAeSFndCByDocumentPortType.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Binding and address both come from code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSFndCByDocumentPortType_findAeSFndCByDocument(ByVal request As findAeSFndCByDocumentRequest) As findAeSFndCByDocumentResponse Implements findAeSFndCByDocumentPortType.findAeSFndCByDocument
            ' Sends the request contract over the channel and returns the response contract as
            ' received.
            Return MyBase.Channel.findAeSFndCByDocument(request)
        End Function
        
        '''<remarks/>
        Public Function findAeSFndCByDocument(ByVal findAeSFndCByDocument1 As findAeSFndCByDocument) As AeSFndCType()
            ' Puts the search parameters into the message contract.
            Dim inValue As findAeSFndCByDocumentRequest = New findAeSFndCByDocumentRequest()
            inValue.findAeSFndCByDocument = findAeSFndCByDocument1
            ' The cast is what reaches the explicit interface implementation that talks to the
            ' channel.
            Dim retVal As findAeSFndCByDocumentResponse = CType(Me,findAeSFndCByDocumentPortType).findAeSFndCByDocument(inValue)
            ' Unwraps the result list without any null check.
            Return retVal.aeSFndCList
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSFndCByDocumentPortType_findAeSFndCByDocumentAsync(ByVal request As findAeSFndCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndCByDocumentResponse) Implements findAeSFndCByDocumentPortType.findAeSFndCByDocumentAsync
            ' Returns the channel task as is, so exceptions carried by it appear only when it is
            ' awaited.
            Return MyBase.Channel.findAeSFndCByDocumentAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAeSFndCByDocumentAsync(ByVal findAeSFndCByDocument As findAeSFndCByDocument) As System.Threading.Tasks.Task(Of findAeSFndCByDocumentResponse)
            Dim inValue As findAeSFndCByDocumentRequest = New findAeSFndCByDocumentRequest()
            inValue.findAeSFndCByDocument = findAeSFndCByDocument
            ' Returns the wrapped response; callers must pull aeSFndCList out themselves.
            Return CType(Me,findAeSFndCByDocumentPortType).findAeSFndCByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class findAePPstCByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Criteria element, serialized first (Order 0).
        ''' </summary>
        Private aePPstCField As AePPstCType
        
        ''' <summary>
        ''' Sort items, serialized after aePPstC inside a wrapper of sortOrder elements.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Controls whether facade is written; it starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Defaults to STATUS, but that value only reaches the wire after facadeSpecified is
            ' set to True.
            Me.facadeField = FacadeType.STATUS
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePPstC() As AePPstCType
            Get
                Return Me.aePPstCField
            End Get
            Set
                Me.aePPstCField = value
                ' Notifies on each assignment, with no check for an unchanged value.
                Me.RaisePropertyChanged("aePPstC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' Exposes the live array, so changes to its elements bypass the notification.
                Return Me.listField
            End Get
            Set
                Me.listField = value
                ' Notification covers only whole-array replacement.
                Me.RaisePropertyChanged("list")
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
                ' Does not mark the attribute as specified.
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
                ' Changing this flag is what turns serialization of facade on or off.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by the per-instance PropertyChangedEvent field that RaisePropertyChanged copies.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps a concurrent unsubscribe from nulling the delegate between test
            ' and call.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Subscribers are called synchronously on the thread that ran the property setter.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
