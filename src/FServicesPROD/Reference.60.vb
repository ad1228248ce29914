' Serializable data classes and a service client for a SOAP-style web service. Each record class
' stores its value in a private field and raises PropertyChanged from every setter, so bound views
' or observers see each change. The message classes wrap a single body member, the request
' argument or the result array. The client class, built on WCF's ClientBase, wraps a plain
' argument in a request message, sends it through the channel and unwraps the array from the
' reply. updateAeIUomD gives facade a default value and pairs it with a Specified flag that
' decides whether XmlSerializer writes the facade attribute.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeLShpMType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes part and stays Nothing until a caller assigns it, because no
        ''' constructor sets it. Once XmlElement Order is used on one member, XmlSerializer requires
        ''' it on every serialized member, so attributes (Order 0) is always written before details
        ''' (Order 1).
        ''' </summary>
        Private attributesField As AeLShpMTypeAttributes
        
        ''' <summary>
        ''' Holds the details part; when it is Nothing, XmlSerializer writes no details element.
        ''' </summary>
        Private detailsField As AeLShpMTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpMTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads
                ' attributes inside PropertyChanged already sees the new value.
                Me.attributesField = value
                ' The event fires on every assignment, even when the new reference equals the old
                ' one, so handlers must tolerate repeated notifications.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpMTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this with its own property name as a literal string, so renaming a
        ''' property also requires changing that string or listeners will watch the wrong name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so a handler detached on another thread
            ' between the check and the call cannot leave a Nothing to be invoked.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not binds looser than Is, so this reads as Not (propertyChanged Is Nothing); with no
            ' subscribers the method does nothing.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeLShpMTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the four attributes is an independent AttributeType reference; any of them may
        ''' be Nothing, and setting one does not touch the others.
        ''' </summary>
        Private shopField As AttributeType
        
        Private roleIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                ' Stored before notifying, the same order every setter in these classes follows.
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        '''<remarks/>
        Public Property roleId() As AttributeType
            Get
                Return Me.roleIdField
            End Get
            Set
                Me.roleIdField = value
                Me.RaisePropertyChanged("roleId")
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
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged so data-binding code can observe shop, roleId,
        ''' editDate and editClerk.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-then-check pattern as the other classes, guarding against a handler being
            ' removed mid-call.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeLShpMTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has no fields, so an assigned instance serializes as an empty details
        ''' element; the event exists only to satisfy INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Kept identical to the other classes so that any property added here can notify in
            ' the same way.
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
    Partial Public Class AeLShpXType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same layout as AeLShpMType, with attributes written before details according to their
        ''' Order values.
        ''' </summary>
        Private attributesField As AeLShpXTypeAttributes
        
        Private detailsField As AeLShpXTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpXTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Assignment precedes notification, so observers read the new attributes object.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpXTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Backed by the hidden PropertyChangedEvent field used in RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A local copy protects against concurrent unsubscription between the Nothing check
            ' and the invocation.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeLShpXTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same four AttributeType slots as AeLShpMTypeAttributes, under the X type's own XML type.
        ''' </summary>
        Private shopField As AttributeType
        
        Private roleIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                ' Each setter stores the value and then raises PropertyChanged under the matching
                ' property name.
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        '''<remarks/>
        Public Property roleId() As AttributeType
            Get
                Return Me.roleIdField
            End Get
            Set
                Me.roleIdField = value
                Me.RaisePropertyChanged("roleId")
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
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Nothing is raised when no handler is attached.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeLShpXTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like AeLShpMTypeDetails, this carries no data and serializes as an empty element when
        ''' assigned.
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class findAeLShpEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeLShpEByDocument As findAeLShpEByDocument
        
        '''<remarks/>
        Public Sub New()
            ' A parameterless constructor lets the serializer create the message before filling
            ' it; the body member stays Nothing until it is set.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeLShpEByDocument As findAeLShpEByDocument)
            MyBase.New
            ' With IsWrapped False, this member becomes the body's root element directly, with no
            ' extra wrapper element around it.
            Me.findAeLShpEByDocument = findAeLShpEByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class findAeLShpEByDocumentResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeLShpE", IsNullable:=false),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeLShpEList() As AeLShpEType
        
        '''<remarks/>
        Public Sub New()
            ' Used when the reply is read; aeLShpEList is filled from the body, and each array
            ' item maps to an aeLShpE element.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeLShpEList() As AeLShpEType)
            MyBase.New
            ' Lets a reply be built in code from an existing array, for example in tests or a
            ' service implementation.
            Me.aeLShpEList = aeLShpEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class findAeLShpEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.findAeLShpEByDocumentPortType)
        Implements FServicesPROD.findAeLShpEByDocumentPortType
        
        '''<remarks/>
        Public Sub New()
            ' Reads the endpoint for this contract from configuration; ClientBase throws if none
            ' is configured or if more than one endpoint matches.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Chooses the configured endpoint by its name, for when several endpoints exist for
            ' the contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Uses the named configuration but overrides its address with the given URI string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no configuration file; the binding and address are supplied entirely in code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeLShpEByDocumentPortType_findAeLShpEByDocument(ByVal request As FServicesPROD.findAeLShpEByDocumentRequest) As FServicesPROD.findAeLShpEByDocumentResponse Implements FServicesPROD.findAeLShpEByDocumentPortType.findAeLShpEByDocument
            ' The explicit interface implementation that actually sends the message; Channel opens
            ' the client on first use if it has not been opened yet.
            Return MyBase.Channel.findAeLShpEByDocument(request)
        End Function
        
        '''<remarks/>
        Public Function findAeLShpEByDocument(ByVal findAeLShpEByDocument1 As FServicesPROD.findAeLShpEByDocument) As FServicesPROD.AeLShpEType()
            ' Wraps the caller's single argument in the message class the channel expects.
            Dim inValue As FServicesPROD.findAeLShpEByDocumentRequest = New FServicesPROD.findAeLShpEByDocumentRequest()
            inValue.findAeLShpEByDocument = findAeLShpEByDocument1
            ' The cast to the interface routes the call to the member implemented above under its
            ' longer name. Calling through Me would instead resolve to this overload, which takes
            ' a different parameter type.
            Dim retVal As FServicesPROD.findAeLShpEByDocumentResponse = CType(Me,FServicesPROD.findAeLShpEByDocumentPortType).findAeLShpEByDocument(inValue)
            ' Only the array is returned. For example, a reply carrying three aeLShpE elements
            ' gives a three-element array. A fault from the service surfaces as an exception
            ' before this line runs.
            Return retVal.aeLShpEList
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeLShpEByDocumentPortType_findAeLShpEByDocumentAsync(ByVal request As FServicesPROD.findAeLShpEByDocumentRequest) As System.Threading.Tasks.Task(Of FServicesPROD.findAeLShpEByDocumentResponse) Implements FServicesPROD.findAeLShpEByDocumentPortType.findAeLShpEByDocumentAsync
            ' Returns the channel's Task without awaiting it, so transport errors and faults
            ' appear when the caller awaits the task.
            Return MyBase.Channel.findAeLShpEByDocumentAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAeLShpEByDocumentAsync(ByVal findAeLShpEByDocument As FServicesPROD.findAeLShpEByDocument) As System.Threading.Tasks.Task(Of FServicesPROD.findAeLShpEByDocumentResponse)
            ' Unlike the synchronous method, this returns the whole response message, and the
            ' caller reads aeLShpEList from the completed result.
            Dim inValue As FServicesPROD.findAeLShpEByDocumentRequest = New FServicesPROD.findAeLShpEByDocumentRequest()
            inValue.findAeLShpEByDocument = findAeLShpEByDocument
            ' Routed through the interface cast for the same reason as the synchronous call.
            Return CType(Me,FServicesPROD.findAeLShpEByDocumentPortType).findAeLShpEByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class updateAeIUomD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record carried in the aeIUomD element, written first by Order 0.
        ''' </summary>
        Private aeIUomDField As AeIUomDType
        
        ''' <summary>
        ''' facade is written as an XML attribute, not an element, and only when
        ''' facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so a fresh instance sends no facade attribute until a caller sets
        ''' facadeSpecified.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default is set here, but facadeSpecified stays False. A newly created instance
            ' therefore serializes without a facade attribute; after setting facadeSpecified to
            ' True, the attribute is written with the INVENTORY_SETUP value.
            Me.facadeField = FacadeType.INVENTORY_SETUP
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIUomD() As AeIUomDType
            Get
                Return Me.aeIUomDField
            End Get
            Set
                Me.aeIUomDField = value
                Me.RaisePropertyChanged("aeIUomD")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not set facadeSpecified, so a caller who changes facade
                ' must also set facadeSpecified to True or the value is not sent.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Marked XmlIgnore, so it is never written itself. XmlSerializer checks it to
                ' decide whether to emit facade and sets it to True when a facade attribute is
                ' read.
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Raises its own notification, separate from the one raised for facade.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification helper as the other classes; it runs only when at least one handler is
        ''' attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
