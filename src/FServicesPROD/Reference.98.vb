' Classes that carry one AeIPoeF record and its child rows to and from the XML web service;
' XmlSerializer reads and writes them according to the attributes on each member. An AeIPoeFType
' pairs an attributes object, a flat set of AttributeType values, with a details object that holds
' two child arrays: AeIPoeFInvoicedListType entries and AeIPoeRType entries, each of which again
' pairs attributes with details. On reading, the serializer builds the tree from the top down and
' assigns every value through a property setter; on writing, it walks the getters in the same
' shape. Every class keeps its state in private backing fields and raises PropertyChanged with the
' property's name on each set, so bound views see the change. No class validates values or guards
' against nulls.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD

    ''' <summary>
    ''' Root record type. It is a named schema type in the service namespace rather than an
    ''' anonymous one, so the service contract can refer to it by name and the same element layout
    ''' holds wherever it appears.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeFType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' A null value leaves the attributes element out of the written XML, and it stays null
        ''' after reading input that lacks the element, so callers must check before dereferencing.
        ''' </summary>
        Private attributesField As AeIPoeFTypeAttributes

        ''' <summary>
        ''' Same null behaviour as the attributes field: the details element and both child arrays
        ''' under it are absent when this is null.
        ''' </summary>
        Private detailsField As AeIPoeFTypeDetails

        ''' <summary>
        ''' Order 0 and 1 force attributes to be written before details. XmlSerializer requires
        ''' that, once any member of a class sets Order, every serialized member of that class sets
        ''' it too, so a property added here needs its own Order value or serialization setup fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeFTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The event fires after the field is stored, so a handler that reads the property
                ' sees the new value. No equality check is made, so assigning the same object
                ' again still raises the event.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Reading accepts details only after attributes because of the declared Order; input with
        ''' the two elements swapped will not fill this property as expected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeFTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Handlers run synchronously on whichever thread calls the setter, including the
        ''' serializer's thread while a response is being read.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent in Visual Basic does nothing when there are no subscribers, so setters
            ' work without any handler attached; the sender is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' AnonymousType makes this an inline schema type with no name of its own; its element name
    ''' comes from the parent's attributes property, so it only appears nested under an AeIPoeFType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeFTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each field holds one AttributeType wrapper. A null field is written as no element at all
        ''' rather than as an empty one.
        ''' </summary>
        Private docNumField As AttributeType

        Private docItemField As AttributeType

        Private vendPartField As AttributeType

        Private vendQtyField As AttributeType

        Private recQtyField As AttributeType

        Private totDistQtyField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Private poItemField As AttributeType

        Private longDescField As AttributeType

        ''' <summary>
        ''' None of these properties carries an XmlElement attribute, so the element name is exactly
        ''' the property name, case included; renaming a property changes the wire format and breaks
        ''' matching with the service.
        ''' </summary>
        Public Property docNum() As AttributeType
            Get
                Return Me.docNumField
            End Get
            Set
                Me.docNumField = value
                ' The string passed must equal the property name, because binding code matches on
                ' it; a mismatch leaves bound views stale without any error.
                Me.RaisePropertyChanged("docNum")
            End Set
        End Property

        Public Property docItem() As AttributeType
            Get
                Return Me.docItemField
            End Get
            Set
                Me.docItemField = value
                Me.RaisePropertyChanged("docItem")
            End Set
        End Property

        Public Property vendPart() As AttributeType
            Get
                Return Me.vendPartField
            End Get
            Set
                Me.vendPartField = value
                Me.RaisePropertyChanged("vendPart")
            End Set
        End Property

        Public Property vendQty() As AttributeType
            Get
                Return Me.vendQtyField
            End Get
            Set
                Me.vendQtyField = value
                Me.RaisePropertyChanged("vendQty")
            End Set
        End Property

        Public Property recQty() As AttributeType
            Get
                Return Me.recQtyField
            End Get
            Set
                Me.recQtyField = value
                Me.RaisePropertyChanged("recQty")
            End Set
        End Property

        Public Property totDistQty() As AttributeType
            Get
                Return Me.totDistQtyField
            End Get
            Set
                Me.totDistQtyField = value
                Me.RaisePropertyChanged("totDistQty")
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

        Public Property poItem() As AttributeType
            Get
                Return Me.poItemField
            End Get
            Set
                Me.poItemField = value
                Me.RaisePropertyChanged("poItem")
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
        ''' One event serves all ten properties; handlers tell them apart by
        ''' PropertyChangedEventArgs.PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Inline details of a root record, holding the two child collections; like the attributes
    ''' class it has no schema type name of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeFTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The setter stores the array reference it is given without copying it. Changing an
        ''' element inside the array afterwards raises no event; only assigning a new array does.
        ''' </summary>
        Private aeIPoeFInvoicedListListField() As AeIPoeFInvoicedListType

        ''' <summary>
        ''' Stays null when the input has no aeIPoeRList element, which is not the same as an empty
        ''' array, so callers should treat both as "no rows".
        ''' </summary>
        Private aeIPoeRListField() As AeIPoeRType

        ''' <summary>
        ''' Written as a wrapper element named aeIPoeFInvoicedListList with one aeIPoeFInvoicedList
        ''' child per entry. For example, an array of two entries gives a wrapper holding two
        ''' children. IsNullable false means entries are never written with an xsi:nil marker.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeFInvoicedList", IsNullable:=false)>  _
        Public Property aeIPoeFInvoicedListList() As AeIPoeFInvoicedListType()
            Get
                Return Me.aeIPoeFInvoicedListListField
            End Get
            Set
                ' To get a notification after adding rows, build a new array and assign it here;
                ' resizing in place with ReDim Preserve creates a new array that is only seen once
                ' it is assigned back.
                Me.aeIPoeFInvoicedListListField = value
                Me.RaisePropertyChanged("aeIPoeFInvoicedListList")
            End Set
        End Property

        ''' <summary>
        ''' Same wrapper-and-item layout as the invoiced list: a wrapper named aeIPoeRList whose
        ''' children are named aeIPoeR, with no nil markers on entries.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeR", IsNullable:=false)>  _
        Public Property aeIPoeRList() As AeIPoeRType()
            Get
                Return Me.aeIPoeRListField
            End Get
            Set
                Me.aeIPoeRListField = value
                Me.RaisePropertyChanged("aeIPoeRList")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One invoiced-list entry. It is a named schema type, so it can serve as the item type of the
    ''' array above and follows the same attributes-then-details pairing as the root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeFInvoicedListType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Null omits the element on writing, as in the root record.
        ''' </summary>
        Private attributesField As AeIPoeFInvoicedListTypeAttributes

        Private detailsField As AeIPoeFInvoicedListTypeDetails

        ''' <summary>
        ''' The same Order rule as the root applies: both members are ordered, so any new serialized
        ''' member must be given an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeFInvoicedListTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeFInvoicedListTypeDetails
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Inline attribute set of one invoiced-list entry: fifteen AttributeType values, each optional
    ''' in the XML because a null field simply produces no element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeFInvoicedListTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The docNum and docItem fields share their names with the root attributes class, but the
        ''' two are separate types, so a value set on one is not reflected in the other.
        ''' </summary>
        Private docNumField As AttributeType

        Private docItemField As AttributeType

        Private seqField As AttributeType

        Private revDisbDocNoField As AttributeType

        Private revDisbItemNoField As AttributeType

        Private invoiceTranxNoField As AttributeType

        Private invoiceLineSeqField As AttributeType

        Private invoiceSeqField As AttributeType

        Private disbDocNoField As AttributeType

        Private disbItemNoField As AttributeType

        Private rejectedField As AttributeType

        Private extUnitCostField As AttributeType

        Private editClerkField As AttributeType

        Private editDateField As AttributeType

        Private invoicedQtyField As AttributeType

        ''' <summary>
        ''' As in the root attributes class, element names come straight from these property names,
        ''' so they must keep their exact spelling and case.
        ''' </summary>
        Public Property docNum() As AttributeType
            Get
                Return Me.docNumField
            End Get
            Set
                Me.docNumField = value
                Me.RaisePropertyChanged("docNum")
            End Set
        End Property

        Public Property docItem() As AttributeType
            Get
                Return Me.docItemField
            End Get
            Set
                Me.docItemField = value
                Me.RaisePropertyChanged("docItem")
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

        Public Property revDisbDocNo() As AttributeType
            Get
                Return Me.revDisbDocNoField
            End Get
            Set
                Me.revDisbDocNoField = value
                Me.RaisePropertyChanged("revDisbDocNo")
            End Set
        End Property

        Public Property revDisbItemNo() As AttributeType
            Get
                Return Me.revDisbItemNoField
            End Get
            Set
                Me.revDisbItemNoField = value
                Me.RaisePropertyChanged("revDisbItemNo")
            End Set
        End Property

        Public Property invoiceTranxNo() As AttributeType
            Get
                Return Me.invoiceTranxNoField
            End Get
            Set
                Me.invoiceTranxNoField = value
                Me.RaisePropertyChanged("invoiceTranxNo")
            End Set
        End Property

        Public Property invoiceLineSeq() As AttributeType
            Get
                Return Me.invoiceLineSeqField
            End Get
            Set
                Me.invoiceLineSeqField = value
                Me.RaisePropertyChanged("invoiceLineSeq")
            End Set
        End Property

        Public Property invoiceSeq() As AttributeType
            Get
                Return Me.invoiceSeqField
            End Get
            Set
                Me.invoiceSeqField = value
                Me.RaisePropertyChanged("invoiceSeq")
            End Set
        End Property

        Public Property disbDocNo() As AttributeType
            Get
                Return Me.disbDocNoField
            End Get
            Set
                Me.disbDocNoField = value
                Me.RaisePropertyChanged("disbDocNo")
            End Set
        End Property

        Public Property disbItemNo() As AttributeType
            Get
                Return Me.disbItemNoField
            End Get
            Set
                Me.disbItemNoField = value
                Me.RaisePropertyChanged("disbItemNo")
            End Set
        End Property

        Public Property rejected() As AttributeType
            Get
                Return Me.rejectedField
            End Get
            Set
                Me.rejectedField = value
                Me.RaisePropertyChanged("rejected")
            End Set
        End Property

        Public Property extUnitCost() As AttributeType
            Get
                Return Me.extUnitCostField
            End Get
            Set
                Me.extUnitCostField = value
                Me.RaisePropertyChanged("extUnitCost")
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

        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property

        Public Property invoicedQty() As AttributeType
            Get
                Return Me.invoicedQtyField
            End Get
            Set
                Me.invoicedQtyField = value
                Me.RaisePropertyChanged("invoicedQty")
            End Set
        End Property

        ''' <summary>
        ''' Handlers attached here receive changes from this entry's attributes only; they are not
        ''' notified of changes in the parent record.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Details of an invoiced-list entry, declared with no serializable members, so a non-null
    ''' instance is written as an empty details element. On reading, XmlSerializer skips any child
    ''' content it finds there instead of failing, by default reporting it through its unknown-node
    ''' events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeFInvoicedListTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Entry type of the aeIPoeRList array. It is named rather than anonymous and follows the same
    ''' attributes-then-details pairing as the other entry types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeRType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Null omits the attributes element; with no nested values there, consumers must check
        ''' before reading fields through it.
        ''' </summary>
        Private attributesField As AeIPoeRTypeAttributes

        Private detailsField As AeIPoeRTypeDetails

        ''' <summary>
        ''' Order 0 and 1 keep attributes before details on the wire, and every further serialized
        ''' member of this class also needs an Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeRTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Reading fills this only if the details element follows attributes in the input, as the
        ''' declared Order requires.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeRTypeDetails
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
        ''' Same notification pattern as the other classes: a fresh PropertyChangedEventArgs is
        ''' created on every call, and it carries the name passed by the caller unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
