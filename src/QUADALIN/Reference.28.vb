' Defines XML-serializable data classes and WCF message wrappers for a SOAP lookup service, plus a
' client that sends a find request and hands back the returned array. Each data class keeps its
' values in private fields and raises PropertyChanged from every setter, so listeners hear about
' each assignment. The two Details classes hold no data and carry only that event plumbing. The
' request and response wrappers are unwrapped message contracts, so their single body member is
' written directly as the SOAP body. The client's plain method wraps the caller's argument, calls
' the channel through the port type interface, and unwraps the response array; the async variant
' returns the response wrapper as is.
Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=true makes XmlSerializer treat this as an inline type of its parent element
    ''' rather than a named schema type. Every property is an AttributeType and follows the same
    ''' pattern: the getter returns the backing field and the setter stores the value, then raises
    ''' PropertyChanged with the property's own name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsKitsDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields are read and written only through the matching properties, so every
        ''' change made through the public surface also raises a notification.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private wsLineField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private kitIdField As AttributeType
        
        Private sourceField As AttributeType
        
        Private pickTicketNumField As AttributeType
        
        Private warehouseField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' The setter has no equality check, so assigning the value the property already holds,
        ''' even the same reference, still raises PropertyChanged.
        ''' </summary>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                ' The string passed here must match the property name exactly. Listeners match on
                ' it, so renaming the property without updating the literal silently breaks change
                ' tracking for that property.
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Property wsLine() As AttributeType
            Get
                Return Me.wsLineField
            End Get
            Set
                Me.wsLineField = value
                Me.RaisePropertyChanged("wsLine")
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
        
        ''' <summary>
        ''' kitId, pickTicketNum and warehouse exist only on this attributes class; the AstPkg
        ''' attributes class below has packageNo and transNo in their place and shares the other six
        ''' properties.
        ''' </summary>
        Public Property kitId() As AttributeType
            Get
                Return Me.kitIdField
            End Get
            Set
                Me.kitIdField = value
                Me.RaisePropertyChanged("kitId")
            End Set
        End Property
        
        Public Property source() As AttributeType
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
                Me.RaisePropertyChanged("source")
            End Set
        End Property
        
        Public Property pickTicketNum() As AttributeType
            Get
                Return Me.pickTicketNumField
            End Get
            Set
                Me.pickTicketNumField = value
                Me.RaisePropertyChanged("pickTicketNum")
            End Set
        End Property
        
        Public Property warehouse() As AttributeType
            Get
                Return Me.warehouseField
            End Get
            Set
                Me.warehouseField = value
                Me.RaisePropertyChanged("warehouse")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate is typed AttributeType like every other property here, so no date parsing or
        ''' conversion happens in this class.
        ''' </summary>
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
        ''' VB creates an implicit PropertyChangedEvent field for this event. RaisePropertyChanged
        ''' reads that field directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise notifications for properties they add. With no
        ''' subscribers the call does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local before the null test means a handler removed on
            ' another thread between the test and the call cannot cause a NullReferenceException.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, and any exception a handler
                ' throws propagates out of the property setter.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no properties, so it serializes as an empty element. The event exists but nothing in
    ''' this class ever raises it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsKitsDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A named schema type, unlike its two anonymous children, holding an attributes part and a
    ''' details part. The Order values on both elements fix their sequence in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsAstPkgDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AePPhsAstPkgDTypeAttributes
        
        Private detailsField As AePPhsAstPkgDTypeDetails
        
        ''' <summary>
        ''' Order:=0 places attributes before details in the serialized element. Once any member
        ''' uses Order, XmlSerializer requires every serialized element member of the class to have
        ''' one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsAstPkgDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' details is the Details class with no data, so it contributes at most an empty child
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPhsAstPkgDTypeDetails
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
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Same pattern as the Kits attributes class: nine AttributeType properties, each setter
    ''' storing its field and then raising PropertyChanged with its own name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsAstPkgDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private wsLineField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private packageNoField As AttributeType
        
        Private sourceField As AttributeType
        
        Private transNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Property wsLine() As AttributeType
            Get
                Return Me.wsLineField
            End Get
            Set
                Me.wsLineField = value
                Me.RaisePropertyChanged("wsLine")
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
        
        ''' <summary>
        ''' packageNo takes the slot that kitId has in the Kits attributes class.
        ''' </summary>
        Public Property packageNo() As AttributeType
            Get
                Return Me.packageNoField
            End Get
            Set
                Me.packageNoField = value
                Me.RaisePropertyChanged("packageNo")
            End Set
        End Property
        
        Public Property source() As AttributeType
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
                Me.RaisePropertyChanged("source")
            End Set
        End Property
        
        ''' <summary>
        ''' transNo replaces pickTicketNum and warehouse from the Kits attributes class.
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
        
        ''' <summary>
        ''' Identical to the other RaisePropertyChanged copies: local delegate copy, null test, then
        ''' synchronous invocation with this instance as sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty data class like the Kits details class. It serializes as an empty element, and nothing
    ''' here raises its event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsAstPkgDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped:=false means WCF adds no wrapper element, so the single body member below becomes
    ''' the only child of the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePPhsEByDocumentRequest
        
        ''' <summary>
        ''' The body member is typed with the fully qualified OnlineForms.QUADALIN class, so it
        ''' serializes with the namespace given here at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePPhsEByDocument As OnlineForms.QUADALIN.findAePPhsEByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the payload object itself, not a copy; the client's plain method fills this field
        ''' through the parameterless constructor instead.
        ''' </summary>
        Public Sub New(ByVal findAePPhsEByDocument As OnlineForms.QUADALIN.findAePPhsEByDocument)
            MyBase.New
            Me.findAePPhsEByDocument = findAePPhsEByDocument
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePPhsEByDocumentResponse
        
        ''' <summary>
        ''' Each array entry is written as an aePPhsE element. IsNullable:=false means null entries
        ''' are not written with xsi:nil.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePPhsE", IsNullable:=false)>  _
        Public aePPhsEList() As AePPhsEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a service-side caller build a response from an existing array; the array reference
        ''' is stored as given.
        ''' </summary>
        Public Sub New(ByVal aePPhsEList() As AePPhsEType)
            MyBase.New
            Me.aePPhsEList = aePPhsEList
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase manages the channel and its open, close and fault states, so callers should close
    ''' or dispose an instance after use. The class implements the port type interface through
    ''' explicitly named methods and adds convenience methods that take the bare payload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAePPhsEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePPhsEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAePPhsEByDocumentPortType
        
        ''' <summary>
        ''' Reads the endpoint for this contract from application configuration; a missing or
        ''' ambiguous endpoint entry fails at construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configuration entry for binding settings but replaces its address with
        ''' the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: binding and address come entirely from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Interface implementation under a different name. It forwards the wrapped request to the
        ''' channel unchanged. EditorBrowsable Advanced hides it from code completion so callers see
        ''' the simpler overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAePPhsEByDocumentPortType_findAePPhsEByDocument(ByVal request As OnlineForms.QUADALIN.findAePPhsEByDocumentRequest) As OnlineForms.QUADALIN.findAePPhsEByDocumentResponse Implements OnlineForms.QUADALIN.findAePPhsEByDocumentPortType.findAePPhsEByDocument
            Return MyBase.Channel.findAePPhsEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Builds an empty request wrapper, puts the caller's payload in it, and then sends it
        ''' through the interface method above.
        ''' </summary>
        Public Function findAePPhsEByDocument(ByVal findAePPhsEByDocument1 As OnlineForms.QUADALIN.findAePPhsEByDocument) As OnlineForms.QUADALIN.AePPhsEType()
            Dim inValue As OnlineForms.QUADALIN.findAePPhsEByDocumentRequest = New OnlineForms.QUADALIN.findAePPhsEByDocumentRequest()
            inValue.findAePPhsEByDocument = findAePPhsEByDocument1
            ' The cast to the port type is needed because the interface method is implemented
            ' under a different public name; calling through the interface routes to the method
            ' above and then to the channel.
            Dim retVal As OnlineForms.QUADALIN.findAePPhsEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAePPhsEByDocumentPortType).findAePPhsEByDocument(inValue)
            ' If the response carried no list element, aePPhsEList stays Nothing, so callers must
            ' handle Nothing as well as an empty array.
            Return retVal.aePPhsEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAePPhsEByDocumentPortType_findAePPhsEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPhsEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPhsEByDocumentResponse) Implements OnlineForms.QUADALIN.findAePPhsEByDocumentPortType.findAePPhsEByDocumentAsync
            Return MyBase.Channel.findAePPhsEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the plain version, this returns a Task of the response wrapper, not the array, so
        ''' awaiting callers read aePPhsEList themselves.
        ''' </summary>
        Public Function findAePPhsEByDocumentAsync(ByVal findAePPhsEByDocument As OnlineForms.QUADALIN.findAePPhsEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPhsEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAePPhsEByDocumentRequest = New OnlineForms.QUADALIN.findAePPhsEByDocumentRequest()
            inValue.findAePPhsEByDocument = findAePPhsEByDocument
            ' Goes through the interface cast for the same reason as the plain method; any fault
            ' surfaces when the task is awaited.
            Return CType(Me,OnlineForms.QUADALIN.findAePPhsEByDocumentPortType).findAePPhsEByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Search payload with an aePReqE element, an optional sort list, and a facade XML attribute.
    ''' The facade value is sent only when facadeSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAePReqEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aePReqEField As AePReqEType
        
        ''' <summary>
        ''' Backing array for list, which serializes as a list element wrapping one sortOrder
        ''' element per entry. Nothing means no list element is written.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to WORKMGT. Because facadeFieldSpecified starts False, this default is
        ''' not sent until the caller also sets facadeSpecified to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        ''' <summary>
        ''' Order:=0 puts aePReqE first among child elements, ahead of list at Order 1; facade is an
        ''' attribute and takes no part in element ordering.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqE() As AePReqEType
            Get
                Return Me.aePReqEField
            End Get
            Set
                Me.aePReqEField = value
                Me.RaisePropertyChanged("aePReqE")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray Order:=1 writes a list wrapper element. IsNullable:=false on the items means
        ''' null entries are not written as nil sortOrder elements.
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
        
        ''' <summary>
        ''' Serialized as an XML attribute on this element rather than as a child element, so it
        ''' sits outside the Order sequence.
        ''' </summary>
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
        ''' XmlSerializer uses the facadeSpecified naming convention: when serializing it writes
        ''' facade only if this is True, and when deserializing it sets this to True if the
        ''' attribute was present. XmlIgnore keeps it out of the XML itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                ' Changing this flag also raises PropertyChanged, so listeners can tell when
                ' facade is switched on or off for sending.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same null-safe pattern as the other classes: a local copy of PropertyChangedEvent is
        ''' invoked only when at least one handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract like the PhsE request: the single findAePReqEByDocument member
    ''' becomes the SOAP body's only child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePReqEByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePReqEByDocument As OnlineForms.QUADALIN.findAePReqEByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload reference, including its facade and facadeSpecified settings,
        ''' exactly as passed.
        ''' </summary>
        Public Sub New(ByVal findAePReqEByDocument As OnlineForms.QUADALIN.findAePReqEByDocument)
            MyBase.New
            Me.findAePReqEByDocument = findAePReqEByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response whose one body member is an array of AePReqEType items, each written as
    ''' an aePReqE element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePReqEByDocumentResponse
        
        ''' <summary>
        ''' If the service sends no list element, aePReqEList stays Nothing after deserialization,
        ''' so readers should check for Nothing before indexing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePReqE", IsNullable:=false)>  _
        Public aePReqEList() As AePReqEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aePReqEList() As AePReqEType)
            MyBase.New
            Me.aePReqEList = aePReqEList
        End Sub
    End Class
    
End Namespace
