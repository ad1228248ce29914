Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace FServicesPROD

    ''' <summary>
    ''' The XML type name is the class name, qualified by the namespace below. XmlSerializer matches
    ''' elements by this namespace, so changing it stops both reading and writing of these records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisAssetType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts as Nothing and keeps that value until a caller or XmlSerializer assigns it. While
        ''' it is Nothing, XmlSerializer writes no attributes element for this object.
        ''' </summary>
        Private attributesField As AeGisAssetTypeAttributes

        ''' <summary>
        ''' Holds an AeGisAssetTypeDetails, which declares no serializable members. So any instance
        ''' stored here is written as an element with no children.
        ''' </summary>
        Private detailsField As AeGisAssetTypeDetails

        ''' <summary>
        ''' Once any element in this class carries Order, XmlSerializer requires every serialized
        ''' element here to carry one. Order 0 puts attributes before details in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeGisAssetTypeAttributes
            Get
                ' Returns the stored reference, not a copy. Edits made through it change this
                ' object's content without raising this class's PropertyChanged; only replacing
                ' the whole object does.
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads attributes
                ' already sees the new value.
                Me.attributesField = value
                ' Fires even when value is Nothing or the same reference that was already stored.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' When details is Nothing, the element is left out of the XML rather than written as
        ''' empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeGisAssetTypeDetails
            Get
                ' Returns whatever instance was last assigned or read from XML, or Nothing if
                ' neither has happened.
                Return Me.detailsField
            End Get
            Set
                ' Stored first, so handlers of the event below observe the updated details.
                Me.detailsField = value
                ' The literal must stay identical to the property name for listeners that filter
                ' on "details".
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Raised on every assignment, including assignments made by XmlSerializer while it reads
        ''' XML. A handler attached before deserialization sees one event per element read.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The setter does not compare values, so assigning the same value still raises the event.
        ''' With no handlers attached, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously inside the setter that called this. An exception thrown
            ' by a handler leaves through that setter, and during deserialization XmlSerializer
            ' stops and reports it wrapped in an InvalidOperationException.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' AnonymousType:=True makes this class the inline content of the attributes element in
    ''' AeGisAssetType. It has no named type of its own in the XML schema and is reached only
    ''' through that parent element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisAssetTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Only the public properties are serialized, and these private fields are not. A property
        ''' added without a setter is skipped by XmlSerializer.
        ''' </summary>
        Private assetTagField As AttributeType

        ''' <summary>
        ''' Each of the eight fields holds an AttributeType reference and stays Nothing until
        ''' assigned. Any field left Nothing has its element omitted when the object is written.
        ''' </summary>
        Private seqField As AttributeType

        ''' <summary>
        ''' gisId1 through gisId4 are four independent elements, not a collection. Each is written,
        ''' read and reported through PropertyChanged on its own.
        ''' </summary>
        Private gisId1Field As AttributeType

        Private gisId2Field As AttributeType

        Private gisId3Field As AttributeType

        Private gisId4Field As AttributeType

        ''' <summary>
        ''' Declared as AttributeType rather than a date type, so this class does no date parsing or
        ''' formatting.
        ''' </summary>
        Private editDateField As AttributeType

        ''' <summary>
        ''' Paired with editDate in each attributes class of this namespace, but nothing here sets
        ''' one when the other changes.
        ''' </summary>
        Private editClerkField As AttributeType

        ''' <summary>
        ''' No Order is set in this class, so reordering these properties can change the element
        ''' order the service receives.
        ''' </summary>
        Public Property assetTag() As AttributeType
            Get
                ' Returns the field as stored; the getter never creates a default instance, so
                ' callers must handle Nothing.
                Return Me.assetTagField
            End Get
            Set
                ' Assignment is unconditional, with no validation, so any AttributeType or Nothing
                ' is accepted.
                Me.assetTagField = value
                ' The string must match the property name exactly, or bindings listening for
                ' "assetTag" never update. Rename both together.
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property

        ''' <summary>
        ''' The element is named seq here, while AeRmAssetAttrTypeAttributes uses sequence. XML
        ''' names follow property names exactly, so the two must not be unified.
        ''' </summary>
        Public Property seq() As AttributeType
            Get
                ' Returns Nothing until seq is set, because the field has no initializer.
                Return Me.seqField
            End Get
            Set
                ' Overwrites the previous reference with no comparison, and the event below always
                ' follows.
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property

        ''' <summary>
        ''' The trailing digit is part of the element name, and XmlSerializer matches gisId1 through
        ''' gisId4 exactly and case-sensitively.
        ''' </summary>
        Public Property gisId1() As AttributeType
            Get
                Return Me.gisId1Field
            End Get
            Set
                ' Setting gisId1 leaves gisId2, gisId3 and gisId4 untouched; each identifier slot
                ' is independent.
                Me.gisId1Field = value
                Me.RaisePropertyChanged("gisId1")
            End Set
        End Property

        Public Property gisId2() As AttributeType
            Get
                Return Me.gisId2Field
            End Get
            Set
                ' Same pattern as gisId1: store, then raise with the property's own name.
                Me.gisId2Field = value
                Me.RaisePropertyChanged("gisId2")
            End Set
        End Property

        Public Property gisId3() As AttributeType
            Get
                Return Me.gisId3Field
            End Get
            Set
                ' The string passed below must be "gisId3" to match this property, not a
                ' neighbouring one.
                Me.gisId3Field = value
                Me.RaisePropertyChanged("gisId3")
            End Set
        End Property

        Public Property gisId4() As AttributeType
            Get
                Return Me.gisId4Field
            End Get
            Set
                ' Stored before raising so a listener reacting to gisId4 reads the new reference.
                Me.gisId4Field = value
                Me.RaisePropertyChanged("gisId4")
            End Set
        End Property

        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' Any AttributeType value is accepted here; the class does not check that it holds
                ' a date.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property

        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                ' Replaces the clerk reference outright; the earlier value is not kept anywhere in
                ' this class.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property

        ''' <summary>
        ''' Because the class carries SerializableAttribute, binary serialization also includes the
        ''' hidden delegate field behind this event. Any handler objects attached at that moment
        ''' must therefore be serializable too.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name is not checked against real properties, so a misspelled string still raises the
        ''' event, and bound listeners then ignore it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Declares only the event and its raiser. When XML is read, children of a details element map
    ''' to no member; XmlSerializer reports them as unknown nodes and otherwise skips them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisAssetTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' No property in this class raises the event, so handlers attached here are never called
        ''' by code in this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses the same raise pattern as the other classes, for use by any members that take
            ' part in it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has the same shape as AeGisAssetType, with attributes and then details in the same
    ''' namespace. XmlSerializer still maps each class name to its own type, so the two are not
    ''' interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRmAssetAttrType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until assigned, and then written as the first child element because of Order 0
        ''' below.
        ''' </summary>
        Private attributesField As AeRmAssetAttrTypeAttributes

        ''' <summary>
        ''' Holds an AeRmAssetAttrTypeDetails, which has no serializable members, so it is written
        ''' as an empty element.
        ''' </summary>
        Private detailsField As AeRmAssetAttrTypeDetails

        ''' <summary>
        ''' Order is required on both elements here, because one of them uses it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeRmAssetAttrTypeAttributes
            Get
                ' Returns the stored reference, so callers edit the live object rather than a
                ' copy.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Raised on every assignment, including Nothing and a repeat of the current value.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places details after attributes; swapping the numbers swaps their order in the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeRmAssetAttrTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The name string must equal the property name for listeners that filter on it.
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the setter's thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Inline content type of AeRmAssetAttrType's attributes element. Its eight properties carry no
    ''' Order, so their element order follows the order of the declarations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRmAssetAttrTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Like the seven fields after it, this holds an AttributeType reference and stays Nothing
        ''' until assigned.
        ''' </summary>
        Private assetTagField As AttributeType

        ''' <summary>
        ''' assetType and assetGroup are separate elements, and setting one never changes the other.
        ''' </summary>
        Private assetTypeField As AttributeType

        Private assetGroupField As AttributeType

        ''' <summary>
        ''' attrId and attrValue are independent members; nothing here ties a value to an
        ''' identifier.
        ''' </summary>
        Private attrIdField As AttributeType

        Private attrValueField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' Declared last, so sequence is the last element written unless the declaration order
        ''' changes.
        ''' </summary>
        Private sequenceField As AttributeType

        Public Property assetTag() As AttributeType
            Get
                ' Returns Nothing when assetTag was never set or was absent from the XML that was
                ' read.
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property

        Public Property assetType() As AttributeType
            Get
                Return Me.assetTypeField
            End Get
            Set
                ' Assignment then notification, the same order every setter in this namespace
                ' follows.
                Me.assetTypeField = value
                Me.RaisePropertyChanged("assetType")
            End Set
        End Property

        Public Property assetGroup() As AttributeType
            Get
                Return Me.assetGroupField
            End Get
            Set
                Me.assetGroupField = value
                Me.RaisePropertyChanged("assetGroup")
            End Set
        End Property

        Public Property attrId() As AttributeType
            Get
                Return Me.attrIdField
            End Get
            Set
                ' Accepts any AttributeType, including Nothing, without validation.
                Me.attrIdField = value
                Me.RaisePropertyChanged("attrId")
            End Set
        End Property

        Public Property attrValue() As AttributeType
            Get
                Return Me.attrValueField
            End Get
            Set
                ' Replacing attrValue leaves attrId as it was.
                Me.attrValueField = value
                Me.RaisePropertyChanged("attrValue")
            End Set
        End Property

        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' Overwrites the edit date reference; no timestamp is generated automatically.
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
        ''' The element is named sequence, unlike seq in AeGisAssetTypeAttributes. Each name must
        ''' stay as the service expects it.
        ''' </summary>
        Public Property sequence() As AttributeType
            Get
                ' Returns the field unchanged, with no default for a missing sequence.
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call allocates new event arguments, and with no subscribers nothing is invoked.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Another details class with no members. A details element read into it keeps none of its
    ''' child content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRmAssetAttrTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Never raised by code in this class, since no property calls RaisePropertyChanged here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same two-element layout as the other outer classes, with attributes at Order 0 and details
    ''' at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRmAssetDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until set; its element is omitted while it stays Nothing.
        ''' </summary>
        Private attributesField As AeRmAssetDTypeAttributes

        ''' <summary>
        ''' An AeRmAssetDTypeDetails has no members, so a non-Nothing value serializes as an empty
        ''' element.
        ''' </summary>
        Private detailsField As AeRmAssetDTypeDetails

        ''' <summary>
        ''' Removing Order from one element while keeping it on the other makes XmlSerializer throw
        ''' when it builds the serializer for this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeRmAssetDTypeAttributes
            Get
                ' Returns the live reference, so changes made through it raise only that object's
                ' own events.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The event fires even if the same instance is assigned again.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeRmAssetDTypeDetails
            Get
                ' Returns the current details instance or Nothing.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Raised after the store, so handlers see the new details object.
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs handlers synchronously, and a handler's exception surfaces from the property
            ' setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Inline content type of AeRmAssetDType's attributes element. Its seven properties have no
    ''' Order and are written in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRmAssetDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private assetTagField As AttributeType

        ''' <summary>
        ''' Holds the insuranceCategory element and stays Nothing until assigned.
        ''' </summary>
        Private insuranceCategoryField As AttributeType

        ''' <summary>
        ''' estAmount, exclAmount and sovAmount each have their own backing field and are never
        ''' derived from one another here.
        ''' </summary>
        Private estAmountField As AttributeType

        Private exclAmountField As AttributeType

        Private sovAmountField As AttributeType

        Private editDateField As AttributeType

        ''' <summary>
        ''' Nothing until set, and left out of the XML while Nothing.
        ''' </summary>
        Private editClerkField As AttributeType

        Public Property assetTag() As AttributeType
            Get
                ' Returns the stored reference without copying it.
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property

        Public Property insuranceCategory() As AttributeType
            Get
                ' Returns Nothing if the element was not present in the XML that was read.
                Return Me.insuranceCategoryField
            End Get
            Set
                Me.insuranceCategoryField = value
                Me.RaisePropertyChanged("insuranceCategory")
            End Set
        End Property

        ''' <summary>
        ''' estAmount, exclAmount and sovAmount are separate elements. Nothing here enforces any
        ''' relation between them.
        ''' </summary>
        Public Property estAmount() As AttributeType
            Get
                ' Returns the stored amount element as given; no arithmetic is done on it.
                Return Me.estAmountField
            End Get
            Set
                Me.estAmountField = value
                Me.RaisePropertyChanged("estAmount")
            End Set
        End Property

        Public Property exclAmount() As AttributeType
            Get
                Return Me.exclAmountField
            End Get
            Set
                ' Replacing exclAmount leaves estAmount and sovAmount unchanged.
                Me.exclAmountField = value
                Me.RaisePropertyChanged("exclAmount")
            End Set
        End Property

        Public Property sovAmount() As AttributeType
            Get
                Return Me.sovAmountField
            End Get
            Set
                ' Stored and then announced; no total is recalculated when it changes.
                Me.sovAmountField = value
                Me.RaisePropertyChanged("sovAmount")
            End Set
        End Property

        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' No timestamp is generated; whatever the caller supplies is stored.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property

        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                ' Overwrites the prior clerk reference without comparison.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property

        ''' <summary>
        ''' As with the other Serializable classes, binary serialization includes this event's
        ''' backing delegate field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that a derived class can raise the event for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises synchronously with the given name, which is not checked against the class's
            ' properties.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
