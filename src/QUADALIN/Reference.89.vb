' Defines the XML payload types and WCF client proxies for two SOAP operations: a lookup that
' returns an array of AeLShpEType records, and an update of an AeSUsrDType record that reports a
' success value. Each call runs from a caller-built payload object, which is wrapped in an
' unwrapped message-contract request, sent through the ClientBase channel, and unwrapped again
' from the response. Payload classes share one pattern: every setter stores the value and then
' raises PropertyChanged, and each facade attribute travels only when its paired Specified flag is
' True. The updateAeSFndC and AeSFndCType classes follow the same pattern for finance data, but no
' operation in these files sends them.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Threading.Tasks
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Payload for the lookup operation. Because the XML type is anonymous, it is written as the
    ''' content of the message body element rather than as a named schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeLShpEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeLShpEField As AeLShpEType
        
        ''' <summary>
        ''' Sort directives for the lookup; Nothing leaves the list element out of the XML.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backing flag for facadeSpecified; it starts False, so a new instance omits the facade
        ''' attribute even though the constructor gives facade a value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' SHOP is the default facade here, but XmlSerializer writes it only after
            ' facadeSpecified is set to True, so changing this line alone does not change what is
            ' sent.
            Me.facadeField = FacadeType.SHOP
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeLShpE() As AeLShpEType
            Get
                Return Me.aeLShpEField
            End Get
            Set
                Me.aeLShpEField = value
                ' The event fires after the field is stored, so handlers that read the property
                ' see the new value.
                Me.RaisePropertyChanged("aeLShpE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' The array is returned as is, not copied, so changing its elements in place
                ' raises no PropertyChanged event.
                Return Me.listField
            End Get
            Set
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
            Set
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
                ' XmlSerializer treats a Boolean named facadeSpecified as the presence switch for
                ' facade. When serializing, False drops the attribute; when deserializing, it is
                ' set True only if the attribute was present.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' VB creates the hidden PropertyChangedEvent delegate field for this event, and
        ''' RaisePropertyChanged reads that field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to be invoked.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, so a property set just stores the value
            ' and does nothing else.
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
    Public Class findAeLShpEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeLShpEByDocument As findAeLShpEByDocument
        
        ''' <summary>
        ''' A parameterless constructor lets the WCF message formatter create the request before
        ''' filling its body member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The payload is stored by reference; later changes to it before the send are still
        ''' serialized.
        ''' </summary>
        Public Sub New(ByVal findAeLShpEByDocument As findAeLShpEByDocument)
            MyBase.New
            ' With IsWrapped False, this member becomes the SOAP body element itself, with no
            ' extra wrapper element around it.
            Me.findAeLShpEByDocument = findAeLShpEByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeLShpEByDocumentResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeLShpE", IsNullable:=false),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeLShpEList() As AeLShpEType
        
        ''' <summary>
        ''' The formatter uses this constructor when it reads a reply and then fills aeLShpEList
        ''' from the body.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeLShpEList() As AeLShpEType)
            MyBase.New
            ' Each array entry is an aeLShpE element under the body member; an empty reply leaves
            ' the field Nothing or an empty array.
            Me.aeLShpEList = aeLShpEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeLShpEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeLShpEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeLShpEByDocumentPortType
        
        ''' <summary>
        ''' Uses the single endpoint for this contract in the application configuration; ClientBase
        ''' throws if there is no such endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint by name, so configurations that hold several endpoints for
        ''' this contract can choose one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding settings from the named endpoint but sends to the given address string in
        ''' place of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: the caller supplies both binding and address in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation that is kept out of IntelliSense; callers go through
        ''' findAeLShpEByDocument, which reaches this method through an interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeLShpEByDocumentPortType_findAeLShpEByDocument(ByVal request As findAeLShpEByDocumentRequest) As findAeLShpEByDocumentResponse Implements findAeLShpEByDocumentPortType.findAeLShpEByDocument
            ' The first use of Channel opens the channel. Transport errors and SOAP faults come
            ' back from this call as exceptions, not as a response.
            Return MyBase.Channel.findAeLShpEByDocument(request)
        End Function
        
        ''' <summary>
        ''' The parameter carries a 1 suffix because, inside a VB Function, the function's own name
        ''' stands for its return value and cannot also name a parameter.
        ''' </summary>
        Public Function findAeLShpEByDocument(ByVal findAeLShpEByDocument1 As findAeLShpEByDocument) As AeLShpEType()
            Dim inValue As OnlineForms.QUADALIN.findAeLShpEByDocumentRequest = New OnlineForms.QUADALIN.findAeLShpEByDocumentRequest()
            inValue.findAeLShpEByDocument = findAeLShpEByDocument1
            ' The cast is required because the interface member is implemented under a different
            ' public name; calling findAeLShpEByDocument on Me directly would recurse into this
            ' method.
            Dim retVal As OnlineForms.QUADALIN.findAeLShpEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeLShpEByDocumentPortType).findAeLShpEByDocument(inValue)
            ' Only the record array is returned, so a reply with no records yields Nothing or an
            ' empty array and callers must check for both.
            Return retVal.aeLShpEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeLShpEByDocumentPortType_findAeLShpEByDocumentAsync(ByVal request As findAeLShpEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeLShpEByDocumentResponse) Implements findAeLShpEByDocumentPortType.findAeLShpEByDocumentAsync
            ' Returns the channel's task without awaiting it; failures surface when the task is
            ' awaited, not when this method returns.
            Return MyBase.Channel.findAeLShpEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response, so callers read
        ''' aeLShpEList from the task result themselves.
        ''' </summary>
        Public Function findAeLShpEByDocumentAsync(ByVal findAeLShpEByDocument As findAeLShpEByDocument) As System.Threading.Tasks.Task(Of findAeLShpEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeLShpEByDocumentRequest = New OnlineForms.QUADALIN.findAeLShpEByDocumentRequest()
            inValue.findAeLShpEByDocument = findAeLShpEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeLShpEByDocumentPortType).findAeLShpEByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeSUsrD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the update operation: one AeSUsrDType record plus the facade attribute, in
        ''' the same setter and event pattern as findAeLShpEByDocument.
        ''' </summary>
        Private aeSUsrDField As AeSUsrDType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' SPACE is the default facade for this payload, and it is still sent only when
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.SPACE
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSUsrD() As AeSUsrDType
            Get
                Return Me.aeSUsrDField
            End Get
            Set
                Me.aeSUsrDField = value
                Me.RaisePropertyChanged("aeSUsrD")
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeSUsrDPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeSUsrDPortType)
        Implements OnlineForms.QUADALIN.updateAeSUsrDPortType
        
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
        ''' Sends the request over the channel and returns the typed reply; the public updateAeSUsrD
        ''' overload calls this through an interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeSUsrDPortType_updateAeSUsrD(ByVal request As updateAeSUsrDRequest) As updateAePPhsPredResponse Implements updateAeSUsrDPortType.updateAeSUsrD
            Return MyBase.Channel.updateAeSUsrD(request)
        End Function
        
        ''' <summary>
        ''' The success value is read straight from the reply, so the result depends entirely on
        ''' what the service put in the success element.
        ''' </summary>
        Public Function updateAeSUsrD(ByVal updateAeSUsrD1 As updateAeSUsrD) As success
            Dim inValue As OnlineForms.QUADALIN.updateAeSUsrDRequest = New OnlineForms.QUADALIN.updateAeSUsrDRequest()
            inValue.updateAeSUsrD = updateAeSUsrD1
            ' The interface cast routes through the explicit implementation above, and only its
            ' success member is kept.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeSUsrDPortType).updateAeSUsrD(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeSUsrDPortType_updateAeSUsrDAsync(ByVal request As updateAeSUsrDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeSUsrDPortType.updateAeSUsrDAsync
            ' The task fails instead of returning if the channel reports a fault or a
            ' communication error.
            Return MyBase.Channel.updateAeSUsrDAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous overload but hands back the full response
        ''' task without unwrapping success.
        ''' </summary>
        Public Function updateAeSUsrDAsync(ByVal updateAeSUsrD As updateAeSUsrD) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeSUsrDRequest = New OnlineForms.QUADALIN.updateAeSUsrDRequest()
            inValue.updateAeSUsrD = updateAeSUsrD
            Return CType(Me,OnlineForms.QUADALIN.updateAeSUsrDPortType).updateAeSUsrDAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeSFndC
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Finance-facade payload holding one AeSFndCType. No client method in this file sends it.
        ''' </summary>
        Private aeSFndCField As AeSFndCType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' FINANCE is assigned here, but as with the other payloads it is written to XML only
            ' when facadeSpecified is True.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFndC() As AeSFndCType
            Get
                Return Me.aeSFndCField
            End Get
            Set
                Me.aeSFndCField = value
                Me.RaisePropertyChanged("aeSFndC")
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeSFndCType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized first because of Order 0; XmlSerializer requires the order values to match
        ''' the sequence the schema expects.
        ''' </summary>
        Private attributesField As AeSFndCTypeAttributes
        
        ''' <summary>
        ''' Follows attributes in the XML because of Order 1. A Nothing value omits the element.
        ''' </summary>
        Private detailsField As AeSFndCTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSFndCTypeAttributes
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
        Public Property details() As AeSFndCTypeDetails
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
        ''' Same delegate-copy-then-check raise as the other payload classes, so each instance
        ''' notifies only its own subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
