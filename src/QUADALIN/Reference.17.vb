' Defines a SOAP client for one lookup call and the XML-serializable object tree for an inventory
' release insert. The client sends a key through a ClientBase channel and hands back the unwrapped
' result. The data classes form a tree: insertAeIReleaseE holds one AeIReleaseEType, which pairs a
' header attribute block with a details block, and the details hold an array of AeIReleaseDType
' lines, each again split into attributes and details. Every property setter raises
' PropertyChanged with its own name, so bound views or observers see each assignment.
' XmlSerializer reads the Order, attribute and Specified markers to decide element order and which
' values appear in the output.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' Each operation comes in two layers: members that take and return the request and response
    ''' wrappers and pass them straight to the channel, and public helpers that build the wrapper
    ''' from a bare key and call the first layer through the port type interface.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeJPrjEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeJPrjEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeJPrjEByKeyPortType
        
        ''' <summary>
        ''' Takes binding and address from the application configuration, which must then hold
        ''' exactly one client endpoint for this contract, or ClientBase throws when the endpoint
        ''' cannot be chosen.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named client endpoint from configuration, so several endpoints for the same
        ''' contract can sit side by side.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named configuration but replaces its address with
        ''' the given string, for example to point the same setup at another server.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry identity and address
        ''' headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, so no configuration entry is needed; binding and
        ''' address must match what the service expects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense but reached through the interface; it sends the request wrapper
        ''' unchanged, and communication errors and faults from the channel propagate to the caller
        ''' as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeJPrjEByKeyPortType_findAeJPrjEByKey(ByVal request As OnlineForms.QUADALIN.findAeJPrjEByKeyRequest) As OnlineForms.QUADALIN.findAeJPrjEByKeyResponse Implements OnlineForms.QUADALIN.findAeJPrjEByKeyPortType.findAeJPrjEByKey
            Return MyBase.Channel.findAeJPrjEByKey(request)
        End Function
        
        ''' <summary>
        ''' Wraps the key in a new request, sends it, and returns only the aeJPrjE member of the
        ''' response, dropping the rest of the wrapper.
        ''' </summary>
        Public Function findAeJPrjEByKey(ByVal findAeJPrjEByKey1 As OnlineForms.QUADALIN.findAeJPrjEByKey) As OnlineForms.QUADALIN.AeJPrjEType
            Dim inValue As OnlineForms.QUADALIN.findAeJPrjEByKeyRequest = New OnlineForms.QUADALIN.findAeJPrjEByKeyRequest()
            inValue.findAeJPrjEByKey = findAeJPrjEByKey1
            ' The cast to the interface is what routes the call: the implementing member has a
            ' different public name, so interface dispatch lands in the wrapper-level method
            ' above.
            Dim retVal As OnlineForms.QUADALIN.findAeJPrjEByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeJPrjEByKeyPortType).findAeJPrjEByKey(inValue)
            Return retVal.aeJPrjE
        End Function
        
        ''' <summary>
        ''' Returns the channel's task directly; nothing here awaits it, so the call starts and
        ''' control comes back at once.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeJPrjEByKeyPortType_findAeJPrjEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeJPrjEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeJPrjEByKeyResponse) Implements OnlineForms.QUADALIN.findAeJPrjEByKeyPortType.findAeJPrjEByKeyAsync
            Return MyBase.Channel.findAeJPrjEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous helper, this returns the whole response wrapper rather than
        ''' aeJPrjE, so callers read aeJPrjE themselves after awaiting.
        ''' </summary>
        Public Function findAeJPrjEByKeyAsync(ByVal findAeJPrjEByKey As OnlineForms.QUADALIN.findAeJPrjEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeJPrjEByKeyResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeJPrjEByKeyRequest = New OnlineForms.QUADALIN.findAeJPrjEByKeyRequest()
            ' The parameter has the same name as the request member it fills; the right-hand side
            ' is the argument, the left-hand side the wrapper property.
            inValue.findAeJPrjEByKey = findAeJPrjEByKey
            ' Failures from the remote call appear when the returned task is awaited, not when
            ' this method returns.
            Return CType(Me,OnlineForms.QUADALIN.findAeJPrjEByKeyPortType).findAeJPrjEByKeyAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Outer payload of the insert; being an anonymous type, it serializes as an element whose type
    ''' has no separate schema name, carrying the release record as a child element and facade as an
    ''' attribute.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insertAeIReleaseE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the release record sent as the single child element; it stays Nothing until
        ''' assigned, and XmlSerializer writes no element for a Nothing reference.
        ''' </summary>
        Private aeIReleaseEField As AeIReleaseEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, and XmlSerializer writes facade only while this flag is True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Gives facade a starting value of INVENTORY, but facadeSpecified stays False, so that
        ''' value is not written out until a caller sets facadeSpecified to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        ''' <summary>
        ''' Because this member uses Order, XmlSerializer requires an Order on every other element
        ''' member added to this class as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIReleaseE() As AeIReleaseEType
            Get
                Return Me.aeIReleaseEField
            End Get
            Set
                Me.aeIReleaseEField = value
                Me.RaisePropertyChanged("aeIReleaseE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute on the outer element rather than as a child element; whether
        ''' it appears depends on facadeSpecified.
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
        ''' Kept out of the XML itself; XmlSerializer pairs it with facade by the Specified name
        ''' pattern and sets it to True when reading XML that contains the attribute.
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
        
        ''' <summary>
        ''' With no handlers attached, RaiseEvent does nothing, so setters work the same whether or
        ''' not anything listens.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes a literal property name, and setters raise the event even when the
        ''' new value equals the old one; renaming a property means changing its string too, or
        ''' bound listeners stop updating.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named schema type for one release record, made of a header block and a details block.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeIReleaseEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized first because of Order 0; left as Nothing, the attributes element is omitted.
        ''' </summary>
        Private attributesField As AeIReleaseETypeAttributes
        
        ''' <summary>
        ''' Serialized after attributes because of Order 1; the two must keep this order to match
        ''' the schema sequence.
        ''' </summary>
        Private detailsField As AeIReleaseETypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIReleaseETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIReleaseETypeDetails
            Get
                ' Returns the stored details block itself, so changes made through it do not pass
                ' through this setter and raise no event here.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by both setters with their own names; changes deeper in the tree fire only on the
        ''' nested object that changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Header fields of a release, thirteen in all, each an AttributeType; none carries an Order or
    ''' element attribute, so each element takes its property's name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeIReleaseETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every field starts as Nothing, and a field left Nothing produces no element, so a header
        ''' can be sent with only the fields the caller filled in.
        ''' </summary>
        Private transNumField As AttributeType
        
        Private transDateField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private entryClerkField As AttributeType
        
        Private warehouseField As AttributeType
        
        Private fromPersonField As AttributeType
        
        Private toPersonField As AttributeType
        
        Private refNoField As AttributeType
        
        Private releaseDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private editDateField As AttributeType
        
        Private longDescField As AttributeType
        
        ''' <summary>
        ''' Spelled linkTranxNum, unlike transNum above; the property name is the element name, so
        ''' the spelling must match the schema exactly.
        ''' </summary>
        Private linkTranxNumField As AttributeType
        
        ''' <summary>
        ''' Shares its name with transNum on each detail line, but the two are separate
        ''' AttributeType references; setting one does not change the other.
        ''' </summary>
        Public Property transNum() As AttributeType
            Get
                Return Me.transNumField
            End Get
            Set
                Me.transNumField = value
                Me.RaisePropertyChanged("transNum")
            End Set
        End Property
        
        Public Property transDate() As AttributeType
            Get
                Return Me.transDateField
            End Get
            Set
                Me.transDateField = value
                Me.RaisePropertyChanged("transDate")
            End Set
        End Property
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Property entryClerk() As AttributeType
            Get
                Return Me.entryClerkField
            End Get
            Set
                Me.entryClerkField = value
                Me.RaisePropertyChanged("entryClerk")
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
        
        Public Property fromPerson() As AttributeType
            Get
                Return Me.fromPersonField
            End Get
            Set
                Me.fromPersonField = value
                Me.RaisePropertyChanged("fromPerson")
            End Set
        End Property
        
        Public Property toPerson() As AttributeType
            Get
                Return Me.toPersonField
            End Get
            Set
                Me.toPersonField = value
                Me.RaisePropertyChanged("toPerson")
            End Set
        End Property
        
        Public Property refNo() As AttributeType
            Get
                Return Me.refNoField
            End Get
            Set
                Me.refNoField = value
                Me.RaisePropertyChanged("refNo")
            End Set
        End Property
        
        Public Property releaseDate() As AttributeType
            Get
                Return Me.releaseDateField
            End Get
            Set
                Me.releaseDateField = value
                Me.RaisePropertyChanged("releaseDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Written by the serializer as an editClerk element; the header and detail classes both
        ''' have one, each set on its own object.
        ''' </summary>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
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
        
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same pattern as the other header properties: the setter stores the reference
        ''' and raises PropertyChanged with the name linkTranxNum.
        ''' </summary>
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Reports assignments to the thirteen header properties only; changes made inside an
        ''' AttributeType do not reach this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the detail lines of a release; the array serializes as an aeIReleaseDList wrapper
    ''' element with one aeIReleaseD child per entry.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeIReleaseETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A fixed-size array: adding or removing lines means assigning a new array, which is the
        ''' only change that raises PropertyChanged here.
        ''' </summary>
        Private aeIReleaseDListField() As AeIReleaseDType
        
        ''' <summary>
        ''' Replacing an element of the array in place does not go through this setter, so listeners
        ''' are not told about it.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIReleaseD", IsNullable:=false)>  _
        Public Property aeIReleaseDList() As AeIReleaseDType()
            Get
                Return Me.aeIReleaseDListField
            End Get
            Set
                Me.aeIReleaseDListField = value
                Me.RaisePropertyChanged("aeIReleaseDList")
            End Set
        End Property
        
        ''' <summary>
        ''' Fires only for the list property as a whole, never for individual lines.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One detail line of a release, with the same attributes-then-details shape as the header
    ''' record.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeIReleaseDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized first under Order 0 and omitted while Nothing.
        ''' </summary>
        Private attributesField As AeIReleaseDTypeAttributes
        
        ''' <summary>
        ''' Serialized second under Order 1, after the line's attributes element.
        ''' </summary>
        Private detailsField As AeIReleaseDTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIReleaseDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIReleaseDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by this line's two setters; edits inside the nested blocks fire on those objects
        ''' instead.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Detail-line fields, twenty-four in all, each an AttributeType; as in the header block,
    ''' element names come from the property names and Nothing fields are omitted.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeIReleaseDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference separate from the header's transNum; keeping the two consistent is up
        ''' to the code that fills them.
        ''' </summary>
        Private transNumField As AttributeType
        
        Private transItemField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private partField As AttributeType
        
        Private eqpTagIdField As AttributeType
        
        Private binLocationField As AttributeType
        
        ''' <summary>
        ''' Typed as AttributeType like every other field, so quantities and costs here carry no
        ''' numeric type of their own in this class.
        ''' </summary>
        Private transQtyField As AttributeType
        
        Private invCostField As AttributeType
        
        Private dateNeededField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private craftCodeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private pickTicketNumField As AttributeType
        
        Private pickTicketItemField As AttributeType
        
        ''' <summary>
        ''' returnedQty, returnedBy, returnedTo and returnDate are ordinary optional fields; nothing
        ''' in this class checks them against transQty or each other.
        ''' </summary>
        Private returnedQtyField As AttributeType
        
        Private orgTransItemField As AttributeType
        
        Private adjTranxNoField As AttributeType
        
        Private returnedByField As AttributeType
        
        Private returnedToField As AttributeType
        
        Private assetTagField As AttributeType
        
        Private returnDateField As AttributeType
        
        ''' <summary>
        ''' Every property in this class follows one pattern: the getter returns the stored
        ''' reference and the setter stores it and raises PropertyChanged.
        ''' </summary>
        Public Property transNum() As AttributeType
            Get
                Return Me.transNumField
            End Get
            Set
                Me.transNumField = value
                Me.RaisePropertyChanged("transNum")
            End Set
        End Property
        
        Public Property transItem() As AttributeType
            Get
                Return Me.transItemField
            End Get
            Set
                Me.transItemField = value
                Me.RaisePropertyChanged("transItem")
            End Set
        End Property
        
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
        
        Public Property part() As AttributeType
            Get
                Return Me.partField
            End Get
            Set
                Me.partField = value
                Me.RaisePropertyChanged("part")
            End Set
        End Property
        
        Public Property eqpTagId() As AttributeType
            Get
                Return Me.eqpTagIdField
            End Get
            Set
                Me.eqpTagIdField = value
                Me.RaisePropertyChanged("eqpTagId")
            End Set
        End Property
        
        Public Property binLocation() As AttributeType
            Get
                Return Me.binLocationField
            End Get
            Set
                Me.binLocationField = value
                Me.RaisePropertyChanged("binLocation")
            End Set
        End Property
        
        Public Property transQty() As AttributeType
            Get
                Return Me.transQtyField
            End Get
            Set
                Me.transQtyField = value
                Me.RaisePropertyChanged("transQty")
            End Set
        End Property
        
        Public Property invCost() As AttributeType
            Get
                Return Me.invCostField
            End Get
            Set
                Me.invCostField = value
                Me.RaisePropertyChanged("invCost")
            End Set
        End Property
        
        Public Property dateNeeded() As AttributeType
            Get
                Return Me.dateNeededField
            End Get
            Set
                Me.dateNeededField = value
                Me.RaisePropertyChanged("dateNeeded")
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
        
        Public Property craftCode() As AttributeType
            Get
                Return Me.craftCodeField
            End Get
            Set
                Me.craftCodeField = value
                Me.RaisePropertyChanged("craftCode")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate and editClerk appear in reverse order compared with the header class; if the
        ''' schema fixes element order, these properties must stay in their declared order.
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
        
        Public Property pickTicketNum() As AttributeType
            Get
                Return Me.pickTicketNumField
            End Get
            Set
                Me.pickTicketNumField = value
                Me.RaisePropertyChanged("pickTicketNum")
            End Set
        End Property
        
        Public Property pickTicketItem() As AttributeType
            Get
                Return Me.pickTicketItemField
            End Get
            Set
                Me.pickTicketItemField = value
                Me.RaisePropertyChanged("pickTicketItem")
            End Set
        End Property
        
        Public Property returnedQty() As AttributeType
            Get
                Return Me.returnedQtyField
            End Get
            Set
                Me.returnedQtyField = value
                Me.RaisePropertyChanged("returnedQty")
            End Set
        End Property
        
        Public Property orgTransItem() As AttributeType
            Get
                Return Me.orgTransItemField
            End Get
            Set
                Me.orgTransItemField = value
                Me.RaisePropertyChanged("orgTransItem")
            End Set
        End Property
        
        Public Property adjTranxNo() As AttributeType
            Get
                Return Me.adjTranxNoField
            End Get
            Set
                Me.adjTranxNoField = value
                Me.RaisePropertyChanged("adjTranxNo")
            End Set
        End Property
        
        Public Property returnedBy() As AttributeType
            Get
                Return Me.returnedByField
            End Get
            Set
                Me.returnedByField = value
                Me.RaisePropertyChanged("returnedBy")
            End Set
        End Property
        
        Public Property returnedTo() As AttributeType
            Get
                Return Me.returnedToField
            End Get
            Set
                Me.returnedToField = value
                Me.RaisePropertyChanged("returnedTo")
            End Set
        End Property
        
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the twenty-four properties; a new field added here needs its own backing field,
        ''' setter event name and matching schema element.
        ''' </summary>
        Public Property returnDate() As AttributeType
            Get
                Return Me.returnDateField
            End Get
            Set
                Me.returnDateField = value
                Me.RaisePropertyChanged("returnDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Only raised for assignments to this line's own properties, not for changes inside the
        ''' AttributeType objects they hold.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in the other classes; each class keeps its own copy, so a change to how
        ''' events are raised must be made in every class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
