' Wraps four remote SOAP operations (update, insert-link and two find-by-document lookups) in
' client classes and serializable message types. A caller fills in a payload object, and the
' client puts it in a request message. The client then sends it through the channel its ClientBase
' parent supplies and unwraps the response. The payload classes raise PropertyChanged on every
' set, and each keeps a facade attribute whose default differs per class. That attribute is
' written to XML only when its matching facadeSpecified flag is True.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' Client for the update operation, following the pattern shared by every client class in this
    ''' file. Each operation has a hidden interface implementation that only forwards the request
    ''' message to the channel, plus a public wrapper that builds the message and calls through the
    ''' interface.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeCApiPrjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeCApiPrjEPortType)
        Implements OnlineForms.QUADALIN.updateAeCApiPrjEPortType
        
        ''' <summary>
        ''' Takes the endpoint settings from the application's configuration; by WCF rules this
        ''' fails if the contract has no configured endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named client endpoint from configuration, which settles the ambiguity when
        ''' several endpoints share the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration entry but overrides its address with this
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration file needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member privately and is hidden from IntelliSense, so callers
        ''' normally use the simpler public wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeCApiPrjEPortType_updateAeCApiPrjE(ByVal request As OnlineForms.QUADALIN.updateAeCApiPrjERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements QUADALIN.updateAeCApiPrjEPortType.updateAeCApiPrjE
            ' Sends the message through the channel proxy held by ClientBase; any communication or
            ' SOAP fault raised there reaches the caller unchanged.
            Return MyBase.Channel.updateAeCApiPrjE(request)
        End Function
        
        ''' <summary>
        ''' Synchronous convenience call: the caller passes only the payload and gets back just the
        ''' success part of the reply.
        ''' </summary>
        Public Function updateAeCApiPrjE(ByVal updateAeCApiPrjE1 As OnlineForms.QUADALIN.updateAeCApiPrjE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeCApiPrjERequest = New OnlineForms.QUADALIN.updateAeCApiPrjERequest()
            inValue.updateAeCApiPrjE = updateAeCApiPrjE1
            ' The cast to the interface is needed because the implementing function is private to
            ' the interface. Calling it this way runs the forwarding method above and keeps a
            ' single send path.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeCApiPrjEPortType).updateAeCApiPrjE(inValue)
            ' Returns only the success member of the reply, typed as updateAePPhsPredResponse; the
            ' rest of that object is dropped.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAeCApiPrjEPortType_updateAeCApiPrjEAsync(ByVal request As OnlineForms.QUADALIN.updateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements QUADALIN.updateAeCApiPrjEPortType.updateAeCApiPrjEAsync
            ' The returned task completes when the reply arrives, and faults surface when the task
            ' is awaited, not here.
            Return MyBase.Channel.updateAeCApiPrjEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous version, this returns the whole response wrapper, so the caller
        ''' must read success from the awaited result.
        ''' </summary>
        Public Function updateAeCApiPrjEAsync(ByVal updateAeCApiPrjE As OnlineForms.QUADALIN.updateAeCApiPrjE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeCApiPrjERequest = New OnlineForms.QUADALIN.updateAeCApiPrjERequest()
            inValue.updateAeCApiPrjE = updateAeCApiPrjE
            ' Building the request before calling keeps the payload as the message body, the same
            ' as in the synchronous path.
            Return CType(Me,OnlineForms.QUADALIN.updateAeCApiPrjEPortType).updateAeCApiPrjEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeArtifactLink
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the insert-link operation, written by XmlSerializer as an anonymous type in
        ''' the service namespace. This field holds its one child element and may be Nothing, in
        ''' which case the element is left out.
        ''' </summary>
        Private aeArtifactLinkField As AeArtifactLinkType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Stays False after construction, so XmlSerializer leaves out the facade attribute even
        ''' though the constructor sets a default value. Set facadeSpecified to True to send the
        ''' value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Picks CR as the facade used when the attribute is sent; the other payload classes
            ' start with other defaults.
            Me.facadeField = OnlineForms.QUADALIN.FacadeType.CR
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeArtifactLink() As AeArtifactLinkType
            Get
                Return Me.aeArtifactLinkField
            End Get
            Set
                ' Stores the new value before raising the event, so handlers that read the
                ' property back see the update. The event fires even when the value has not
                ' changed.
                Me.aeArtifactLinkField = value
                Me.RaisePropertyChanged("aeArtifactLink")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Changing facade alone does not make it appear in the XML; facadeSpecified must
                ' also be True.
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
                ' The XmlIgnore attribute keeps this flag out of the message, and XmlSerializer
                ' reads it only to decide whether facade is emitted.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Shown to binding clients through INotifyPropertyChanged; nothing in the class subscribes
        ''' to it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in must match the property name exactly, or bound listeners will ignore
        ''' the change. If no handler is attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeArtifactLinkRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeArtifactLink As OnlineForms.QUADALIN.insertAeArtifactLink
        
        ''' <summary>
        ''' Unwrapped message contract: with IsWrapped False, the insertAeArtifactLink element is
        ''' the SOAP body itself, with no operation wrapper element around it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the payload reference as given; the client wrappers use the parameterless
        ''' constructor and set the field afterwards instead.
        ''' </summary>
        Public Sub New(ByVal insertAeArtifactLink As OnlineForms.QUADALIN.insertAeArtifactLink)
            MyBase.New
            Me.insertAeArtifactLink = insertAeArtifactLink
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeArtifactLinkPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeArtifactLinkPortType)
        Implements OnlineForms.QUADALIN.insertAeArtifactLinkPortType
        
        ''' <summary>
        ''' Client for the insert-link operation. Its constructors follow the same
        ''' endpoint-selection rules as the update client.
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
        ''' Private interface implementation for the channel path, hidden from the editor like the
        ''' other forwarding members.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeArtifactLinkPortType_insertAeArtifactLink(ByVal request As OnlineForms.QUADALIN.insertAeArtifactLinkRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements QUADALIN.insertAeArtifactLinkPortType.insertAeArtifactLink
            Return MyBase.Channel.insertAeArtifactLink(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, sends it and hands back only the success value from the reply.
        ''' </summary>
        Public Function insertAeArtifactLink(ByVal insertAeArtifactLink1 As OnlineForms.QUADALIN.insertAeArtifactLink) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeArtifactLinkRequest = New OnlineForms.QUADALIN.insertAeArtifactLinkRequest()
            inValue.insertAeArtifactLink = insertAeArtifactLink1
            ' The reply type is the same updateAePPhsPredResponse used by the update client, so
            ' both operations report results through one shared shape.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeArtifactLinkPortType).insertAeArtifactLink(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_insertAeArtifactLinkPortType_insertAeArtifactLinkAsync(ByVal request As OnlineForms.QUADALIN.insertAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements QUADALIN.insertAeArtifactLinkPortType.insertAeArtifactLinkAsync
            ' Returns the channel's task directly, without awaiting it or adding anything on top.
            Return MyBase.Channel.insertAeArtifactLinkAsync(request)
        End Function
        
        ''' <summary>
        ''' The payload parameter has the same name as this method and the payload type, so only the
        ''' parameter is meant by the assignment below.
        ''' </summary>
        Public Function insertAeArtifactLinkAsync(ByVal insertAeArtifactLink As OnlineForms.QUADALIN.insertAeArtifactLink) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeArtifactLinkRequest = New OnlineForms.QUADALIN.insertAeArtifactLinkRequest()
            inValue.insertAeArtifactLink = insertAeArtifactLink
            Return CType(Me,OnlineForms.QUADALIN.insertAeArtifactLinkPortType).insertAeArtifactLinkAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeBLocDByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the document lookup of AeBLocD records. This field holds the search example
        ''' and is written first, because its element Order is 0.
        ''' </summary>
        Private aeBLocDField As AeBLocDType
        
        ''' <summary>
        ''' Optional sort specification, serialized second. A two-item array becomes a list element
        ''' holding two sortOrder children, and Nothing leaves the whole list element out.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Sets the default facade to PROPERTY, which is sent only once facadeSpecified is set.
            Me.facadeField = OnlineForms.QUADALIN.FacadeType.PROPERTY
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeBLocD() As AeBLocDType
            Get
                Return Me.aeBLocDField
            End Get
            Set
                ' Replacing the search object raises one notification for aeBLocD, and nothing is
                ' raised for changes made inside that object.
                Me.aeBLocDField = value
                Me.RaisePropertyChanged("aeBLocD")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' Hands out the array itself, so changes made to its items by the caller are not
                ' reported through PropertyChanged.
                Return Me.listField
            End Get
            Set
                ' Only assigning a new array raises the event, and the array is not copied.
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
                ' Setting facade does not mark it as specified; the two properties are set on
                ' their own.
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
                ' True makes XmlSerializer write the facade attribute; False, the default, leaves
                ' it out.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Change notification for bindings; only the property setters of this class raise it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise notifications for members they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeBLocDByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeBLocDByDocument As OnlineForms.QUADALIN.findAeBLocDByDocument
        
        ''' <summary>
        ''' Request message whose body is the findAeBLocDByDocument element, with no extra wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that stores the payload directly in the public body field.
        ''' </summary>
        Public Sub New(ByVal findAeBLocDByDocument As OnlineForms.QUADALIN.findAeBLocDByDocument)
            MyBase.New
            Me.findAeBLocDByDocument = findAeBLocDByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeBLocDByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeBLocD", IsNullable:=false)>  _
        Public aeBLocDList() As AeBLocDType
        
        ''' <summary>
        ''' Response message: the body is an aeBLocDList array whose items are each named aeBLocD.
        ''' Items may not be null, because IsNullable is False on the item element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets the response be built from an existing array without copying it.
        ''' </summary>
        Public Sub New(ByVal aeBLocDList() As AeBLocDType)
            MyBase.New
            Me.aeBLocDList = aeBLocDList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeBLocDByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeBLocDByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeBLocDByDocumentPortType
        
        ''' <summary>
        ''' Client for the AeBLocD lookup, configured the same way as the other clients.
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
        ''' Forwards the request message unchanged and returns the full response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeBLocDByDocumentPortType_findAeBLocDByDocument(ByVal request As OnlineForms.QUADALIN.findAeBLocDByDocumentRequest) As OnlineForms.QUADALIN.findAeBLocDByDocumentResponse Implements QUADALIN.findAeBLocDByDocumentPortType.findAeBLocDByDocument
            Return MyBase.Channel.findAeBLocDByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns the array of found records taken from the reply message.
        ''' </summary>
        Public Function findAeBLocDByDocument(ByVal findAeBLocDByDocument1 As OnlineForms.QUADALIN.findAeBLocDByDocument) As OnlineForms.QUADALIN.AeBLocDType()
            Dim inValue As OnlineForms.QUADALIN.findAeBLocDByDocumentRequest = New OnlineForms.QUADALIN.findAeBLocDByDocumentRequest()
            inValue.findAeBLocDByDocument = findAeBLocDByDocument1
            Dim retVal As OnlineForms.QUADALIN.findAeBLocDByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeBLocDByDocumentPortType).findAeBLocDByDocument(inValue)
            ' This can be Nothing when the reply body carries no list, so callers should check
            ' before looping over it.
            Return retVal.aeBLocDList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeBLocDByDocumentPortType_findAeBLocDByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeBLocDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeBLocDByDocumentResponse) Implements QUADALIN.findAeBLocDByDocumentPortType.findAeBLocDByDocumentAsync
            ' Asynchronous channel call; the task result is the full response message, not the
            ' array.
            Return MyBase.Channel.findAeBLocDByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the request the same way as the synchronous method, but the caller must read
        ''' aeBLocDList from the completed task.
        ''' </summary>
        Public Function findAeBLocDByDocumentAsync(ByVal findAeBLocDByDocument As OnlineForms.QUADALIN.findAeBLocDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeBLocDByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeBLocDByDocumentRequest = New OnlineForms.QUADALIN.findAeBLocDByDocumentRequest()
            inValue.findAeBLocDByDocument = findAeBLocDByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeBLocDByDocumentPortType).findAeBLocDByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeIPoePFundByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload for the document lookup of AeIPoePFund records. This example object is
        ''' serialized first, before the sort list.
        ''' </summary>
        Private aeIPoePFundField As AeIPoePFundType
        
        ''' <summary>
        ''' Sort order items, each written as a sortOrder element after the example object.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' PURCHASING is the default facade here, still withheld until facadeSpecified is True.
            Me.facadeField = OnlineForms.QUADALIN.FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIPoePFund() As AeIPoePFundType
            Get
                Return Me.aeIPoePFundField
            End Get
            Set
                ' Notifies under the name aeIPoePFund, which matches the property so bindings
                ' refresh correctly.
                Me.aeIPoePFundField = value
                Me.RaisePropertyChanged("aeIPoePFund")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' Stores the caller's array reference as given and then raises one list
                ' notification.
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
                ' Changing this value does not touch facadeSpecified, so both must be set to send
                ' a different facade.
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
                ' The serializer checks this flag when writing XML, and XmlIgnore keeps the flag
                ' itself out of the output.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Interface event for data binding; every setter raises it even when the value is the
        ''' same.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new event-argument object on each call, which carries only the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIPoePFundByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIPoePFundByDocument As OnlineForms.QUADALIN.findAeIPoePFundByDocument
        
        ''' <summary>
        ''' Unwrapped request message; its only body member is the lookup payload below.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Puts the given payload straight into the body field without checking it.
        ''' </summary>
        Public Sub New(ByVal findAeIPoePFundByDocument As OnlineForms.QUADALIN.findAeIPoePFundByDocument)
            MyBase.New
            Me.findAeIPoePFundByDocument = findAeIPoePFundByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIPoePFundByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePFund", IsNullable:=false)>  _
        Public aeIPoePFundList() As AeIPoePFundType
        
        ''' <summary>
        ''' Response message holding the aeIPoePFundList array; each item is written as an
        ''' aeIPoePFund element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference as the body without copying it.
        ''' </summary>
        Public Sub New(ByVal aeIPoePFundList() As AeIPoePFundType)
            MyBase.New
            Me.aeIPoePFundList = aeIPoePFundList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeIPoePFundByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeIPoePFundByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeIPoePFundByDocumentPortType
        
        ''' <summary>
        ''' Client for the AeIPoePFund lookup; disposal and closing come from ClientBase.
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
        ''' Hidden forwarding method that implements the interface contract for this lookup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeIPoePFundByDocumentPortType_findAeIPoePFundByDocument(ByVal request As OnlineForms.QUADALIN.findAeIPoePFundByDocumentRequest) As OnlineForms.QUADALIN.findAeIPoePFundByDocumentResponse Implements QUADALIN.findAeIPoePFundByDocumentPortType.findAeIPoePFundByDocument
            Return MyBase.Channel.findAeIPoePFundByDocument(request)
        End Function
        
        ''' <summary>
        ''' Synchronous lookup: the caller gets only the record array from the reply.
        ''' </summary>
        Public Function findAeIPoePFundByDocument(ByVal findAeIPoePFundByDocument1 As OnlineForms.QUADALIN.findAeIPoePFundByDocument) As OnlineForms.QUADALIN.AeIPoePFundType()
            Dim inValue As OnlineForms.QUADALIN.findAeIPoePFundByDocumentRequest = New OnlineForms.QUADALIN.findAeIPoePFundByDocumentRequest()
            inValue.findAeIPoePFundByDocument = findAeIPoePFundByDocument1
            Dim retVal As OnlineForms.QUADALIN.findAeIPoePFundByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeIPoePFundByDocumentPortType).findAeIPoePFundByDocument(inValue)
            ' May be Nothing when the reply holds no list element, which is a different case from
            ' an empty array.
            Return retVal.aeIPoePFundList
        End Function
        
        ''' <summary>
        ''' Passes the channel's task through, so cancellation and faults come from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeIPoePFundByDocumentPortType_findAeIPoePFundByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeIPoePFundByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoePFundByDocumentResponse) Implements QUADALIN.findAeIPoePFundByDocumentPortType.findAeIPoePFundByDocumentAsync
            Return MyBase.Channel.findAeIPoePFundByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response wrapper rather than the array, to match the interface's async
        ''' signature.
        ''' </summary>
        Public Function findAeIPoePFundByDocumentAsync(ByVal findAeIPoePFundByDocument As OnlineForms.QUADALIN.findAeIPoePFundByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoePFundByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeIPoePFundByDocumentRequest = New OnlineForms.QUADALIN.findAeIPoePFundByDocumentRequest()
            inValue.findAeIPoePFundByDocument = findAeIPoePFundByDocument
            ' Routes through the interface so that the async and sync paths both use this client's
            ' channel.
            Return CType(Me,OnlineForms.QUADALIN.findAeIPoePFundByDocumentPortType).findAeIPoePFundByDocumentAsync(inValue)
        End Function
    End Class
End Namespace
