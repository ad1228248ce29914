' Defines the XML data shapes and SOAP message wrappers for the findAeCpPrjCompByDocument,
' templateAeSAdjE and templateAeCPrjConE operations, plus client proxies that send them. The data
' classes keep each value in a private field and raise PropertyChanged on every property
' assignment, so bound views see edits. A caller builds a payload object and passes it to a
' client's convenience method. That method wraps the payload in an unwrapped request message and
' sends it through the explicit interface member to the ClientBase channel, then returns the
' response's single body member. The template payloads set a default facade in their constructors,
' but that value is only written as an XML attribute once the matching Specified flag is True.
Option Strict Off
Option Explicit On


Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPrjCompBudFyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned, and XmlSerializer then writes no attributes element at
        ''' all.
        ''' </summary>
        Private attributesField As AeCpPrjCompBudFyTypeAttributes
        
        Private detailsField As AeCpPrjCompBudFyTypeDetails
        
        ''' <summary>
        ''' With Order 0 here and Order 1 on details, XmlSerializer always writes attributes before
        ''' details. Once one serialized member of a class has an Order, every serialized member of
        ''' that class must have one, or serialization setup throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPrjCompBudFyTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads
                ' attributes inside PropertyChanged sees the new value.
                Me.attributesField = value
                ' No equality check is made, so assigning the same instance again still notifies
                ' listeners.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPrjCompBudFyTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers added here are kept in the PropertyChangedEvent delegate field that VB declares
        ''' implicitly for this event, which RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local before the test. A handler removed on another
            ' thread between the check and the call then cannot turn the invocation into a call on
            ' Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Subscribers receive this instance as sender and the literal passed by the
                ' setter, for example "details". If a property is renamed without updating its
                ' string, listeners that filter by name stop matching.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPrjCompBudFyTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' None of the six AttributeType members has an Order, which is allowed because the Order
        ''' rule applies per class. Each is written as a child element named after its property.
        ''' </summary>
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private fiscalYearField As AttributeType
        
        Private planBudgetField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                ' Same store-then-notify pattern as the outer type. Listeners here are separate
                ' from those on the AeCpPrjCompBudFyType that holds this object, which raises only
                ' "attributes" when the whole object is replaced, not when capitalProject changes
                ' inside it.
                Me.capitalProjectField = value
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        Public Property fiscalYear() As AttributeType
            Get
                Return Me.fiscalYearField
            End Get
            Set
                Me.fiscalYearField = value
                Me.RaisePropertyChanged("fiscalYear")
            End Set
        End Property
        
        Public Property planBudget() As AttributeType
            Get
                Return Me.planBudgetField
            End Get
            Set
                Me.planBudgetField = value
                Me.RaisePropertyChanged("planBudget")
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPrjCompBudFyTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This type declares no data members, so an instance serializes as an empty details
        ''' element. The element appears only when the parent's details is not Nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAeCpPrjCompByDocumentRequest
        
        ''' <summary>
        ''' IsWrapped false means no operation wrapper element: this single member becomes the SOAP
        ''' body content directly, qualified by the given namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCpPrjCompByDocument As findAeCpPrjCompByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets callers supply the payload in one step; the parameterless constructor leaves the
        ''' body member Nothing until assigned.
        ''' </summary>
        Public Sub New(ByVal findAeCpPrjCompByDocument As findAeCpPrjCompByDocument)
            MyBase.New
            Me.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAeCpPrjCompByDocumentResponse
        
        ''' <summary>
        ''' The array is written as one container element holding one aeCpPrjComp child per entry.
        ''' IsNullable false means entries are not marked with xsi:nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjComp", IsNullable:=false)>  _
        Public aeCpPrjCompList() As AeCpPrjCompType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only the array reference is stored. Later changes to the caller's array elements are
        ''' visible through this response object.
        ''' </summary>
        Public Sub New(ByVal aeCpPrjCompList() As AeCpPrjCompType)
            MyBase.New
            Me.aeCpPrjCompList = aeCpPrjCompList
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class findAeCpPrjCompByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType
        
        ''' <summary>
        ''' Reads the endpoint for this contract from application configuration. ClientBase throws
        ''' if none is configured or if several are configured and no name is given.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, for when several endpoints share this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the configured binding and behaviors but replaces the address, e.g. to point the
        ''' same binding at another host.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeCpPrjCompByDocumentPortType_findAeCpPrjCompByDocument(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest) As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentResponse Implements OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType.findAeCpPrjCompByDocument
            ' This is the only member in the class that touches MyBase.Channel; both public
            ' synchronous wrappers reach the channel through here. The call blocks for the full
            ' SOAP exchange, and faults or communication errors surface as exceptions.
            Return MyBase.Channel.findAeCpPrjCompByDocument(request)
        End Function
        
        ''' <summary>
        ''' Hides the message contract from callers. Passing a query object q sends a body whose
        ''' findAeCpPrjCompByDocument element is q, and the response's aeCpPrjComp children come
        ''' back as the array.
        ''' </summary>
        Public Function findAeCpPrjCompByDocument(ByVal findAeCpPrjCompByDocument1 As OnlineForms.QUADALIN.findAeCpPrjCompByDocument) As OnlineForms.QUADALIN.AeCpPrjCompType()
            Dim inValue As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest = New OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest()
            inValue.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument1
            ' Casting Me to the port type routes the call through the explicit implementation
            ' above rather than calling the channel directly.
            Dim retVal As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType).findAeCpPrjCompByDocument(inValue)
            ' Only the list is returned; it is Nothing when the response body held no list
            ' element.
            Return retVal.aeCpPrjCompList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAeCpPrjCompByDocumentPortType_findAeCpPrjCompByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpPrjCompByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType.findAeCpPrjCompByDocumentAsync
            ' Returns the channel's task directly without awaiting it, so exceptions surface when
            ' the caller awaits.
            Return MyBase.Channel.findAeCpPrjCompByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response message. Awaiting code
        ''' must read aeCpPrjCompList itself.
        ''' </summary>
        Public Function findAeCpPrjCompByDocumentAsync(ByVal findAeCpPrjCompByDocument As OnlineForms.QUADALIN.findAeCpPrjCompByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpPrjCompByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest = New OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest()
            inValue.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType).findAeCpPrjCompByDocumentAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class templateAeSAdjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written as an XML attribute of the templateAeSAdjE element rather than a child element,
        ''' as the attribute on the facade property declares.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so the facade value set by the constructor is left out of the XML until
        ''' facadeSpecified is set True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Example: New templateAeSAdjE() holds facade = FINANCE with facadeSpecified = False
            ' and is sent with no facade attribute. After facadeSpecified = True, the attribute
            ' carries FINANCE's XML name.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not touch facadeSpecified, so changing the value alone
                ' leaves the serialized output unchanged.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer pairs it with facade by the
        ''' Specified naming rule: it writes facade only when the flag is True, and sets the flag
        ''' True when reading a message that carries the attribute.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class templateAeSAdjERequest
        
        ''' <summary>
        ''' The template payload is the entire unwrapped request body; leaving it Nothing sends no
        ''' payload element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeSAdjE As templateAeSAdjE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeSAdjE As templateAeSAdjE)
            MyBase.New
            Me.templateAeSAdjE = templateAeSAdjE
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class templateAeSAdjEResponse
        
        ''' <summary>
        ''' The reply body element aeSAdjE is deserialized into AeSAdjEType and exposed here;
        ''' templateAeSAdjE on the client returns just this member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSAdjE As AeSAdjEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSAdjE As AeSAdjEType)
            MyBase.New
            Me.aeSAdjE = aeSAdjE
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class templateAeSAdjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeSAdjEPortType)
        Implements OnlineForms.QUADALIN.templateAeSAdjEPortType
        
        ''' <summary>
        ''' Constructor set matches the findAeCpPrjCompByDocument client: configuration default,
        ''' named endpoint, address override, or binding and address supplied in code.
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
        Function QUADALIN_templateAeSAdjEPortType_templateAeSAdjE(ByVal request As OnlineForms.QUADALIN.templateAeSAdjERequest) As OnlineForms.QUADALIN.templateAeSAdjEResponse Implements OnlineForms.QUADALIN.templateAeSAdjEPortType.templateAeSAdjE
            ' Sole channel access for this client; the public templateAeSAdjE wrapper reaches it
            ' through the interface cast.
            Return MyBase.Channel.templateAeSAdjE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the template in a request, sends it, and unwraps the reply. A caller passing New
        ''' templateAeSAdjE() gets back the AeSAdjEType from the aeSAdjE body element.
        ''' </summary>
        Public Function templateAeSAdjE(ByVal templateAeSAdjE1 As OnlineForms.QUADALIN.templateAeSAdjE) As OnlineForms.QUADALIN.AeSAdjEType
            Dim inValue As OnlineForms.QUADALIN.templateAeSAdjERequest = New OnlineForms.QUADALIN.templateAeSAdjERequest()
            inValue.templateAeSAdjE = templateAeSAdjE1
            Dim retVal As OnlineForms.QUADALIN.templateAeSAdjEResponse = CType(Me,OnlineForms.QUADALIN.templateAeSAdjEPortType).templateAeSAdjE(inValue)
            ' The reply is dereferenced without a check; the returned value is Nothing when the
            ' body held no aeSAdjE element.
            Return retVal.aeSAdjE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_templateAeSAdjEPortType_templateAeSAdjEAsync(ByVal request As OnlineForms.QUADALIN.templateAeSAdjERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeSAdjEResponse) Implements OnlineForms.QUADALIN.templateAeSAdjEPortType.templateAeSAdjEAsync
            ' Returns the pending channel task unchanged.
            Return MyBase.Channel.templateAeSAdjEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full templateAeSAdjEResponse task, so awaiting code reads aeSAdjE from the
        ''' result.
        ''' </summary>
        Public Function templateAeSAdjEAsync(ByVal templateAeSAdjE As OnlineForms.QUADALIN.templateAeSAdjE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeSAdjEResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAeSAdjERequest = New OnlineForms.QUADALIN.templateAeSAdjERequest()
            inValue.templateAeSAdjE = templateAeSAdjE
            Return CType(Me,OnlineForms.QUADALIN.templateAeSAdjEPortType).templateAeSAdjEAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class templateAeCPrjConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in templateAeSAdjE, this value is written only when facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default here is CONTRACT rather than FINANCE. It still stays off the wire until
            ' facadeSpecified is set True.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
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
                ' Raising a notification for the flag lets bound views track whether facade will
                ' be sent, separately from its value.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class templateAeCPrjConERequest
        
        ''' <summary>
        ''' Unwrapped request: the templateAeCPrjConE payload is the whole body content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCPrjConE As templateAeCPrjConE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeCPrjConE As templateAeCPrjConE)
            MyBase.New
            Me.templateAeCPrjConE = templateAeCPrjConE
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class templateAeCPrjConEResponse
        
        ''' <summary>
        ''' The reply element aeCPrjConE is deserialized as AeCPrjConEType; it stays Nothing if the
        ''' body lacks it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCPrjConE As AeCPrjConEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeCPrjConE As AeCPrjConEType)
            MyBase.New
            Me.aeCPrjConE = aeCPrjConE
        End Sub
    End Class
    
End Namespace
