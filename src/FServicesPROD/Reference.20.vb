' Maps the web service's XML elements to plain objects for XmlSerializer and reports property
' changes through INotifyPropertyChanged. The serializer reads or writes each public property.
' Every setter stores the value in its private backing field and then raises PropertyChanged with
' that property's name as a literal string. AeIPoePFundType and AeIPoeEAcctType each pair an
' attributes object with a details object, written in that order, while AeIPoePTypeDetails carries
' arrays of account and fund items. No class here validates values or holds state beyond its
' backing fields and event subscribers, and Option Strict Off permits implicit narrowing and late
' binding, which the shown code does not use.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds a flat set of AttributeType values for one record. AnonymousType:=true maps it to an
    ''' unnamed schema type nested inside its parent element, so the XML never refers to it by type
    ''' name. The namespace string must match the service's own, because XmlSerializer matches
    ''' elements by namespace as well as local name. An element in another namespace is treated as
    ''' unknown and skipped, which leaves the matching property Nothing without any error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoePTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field starts as Nothing. A property whose element is missing from the
        ''' incoming XML keeps that Nothing, so readers must check for Nothing before using the
        ''' returned AttributeType.
        ''' </summary>
        Private poCodeField As AttributeType
        
        Private poItemField As AttributeType
        
        Private seqField As AttributeType
        
        Private warehouseField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private prCodeField As AttributeType
        
        Private prItemField As AttributeType
        
        Private itemQtyField As AttributeType
        
        Private distQtyField As AttributeType
        
        Private invoicedQtyField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private locationCodeField As AttributeType
        
        Private locIdField As AttributeType
        
        Private tax1Field As AttributeType
        
        Private tax2Field As AttributeType
        
        Private tax3Field As AttributeType
        
        Private preTaxAmountField As AttributeType
        
        Private subTotalTax12Field As AttributeType
        
        Private subTotalTax123Field As AttributeType
        
        Private tax5Field As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private discountAmtField As AttributeType
        
        Private binLocationField As AttributeType
        
        Private tax1AmtField As AttributeType
        
        Private tax2AmtField As AttributeType
        
        Private taxRebateAmtField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private markupAmtField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private componentField As AttributeType
        
        ''' <summary>
        ''' No XmlElementAttribute supplies a name, so XmlSerializer uses the property name itself
        ''' as the element name. Renaming poCode, or any sibling property, changes the XML that is
        ''' written and stops the class from matching incoming elements that use the old name.
        ''' </summary>
        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                Me.poCodeField = value
                ' The field is assigned before the event fires, so a handler that reads
                ' sender.poCode sees the new value. No equality check is made. For example,
                ' assigning the same instance to poCode twice raises two PropertyChanged
                ' notifications, both carrying PropertyName "poCode".
                Me.RaisePropertyChanged("poCode")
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
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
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
        
        Public Property prCode() As AttributeType
            Get
                Return Me.prCodeField
            End Get
            Set
                Me.prCodeField = value
                Me.RaisePropertyChanged("prCode")
            End Set
        End Property
        
        Public Property prItem() As AttributeType
            Get
                Return Me.prItemField
            End Get
            Set
                Me.prItemField = value
                Me.RaisePropertyChanged("prItem")
            End Set
        End Property
        
        ''' <summary>
        ''' Quantities are held as AttributeType objects rather than numbers, so this class does no
        ''' parsing, rounding or range checking. Whatever the serializer reads is stored as it is.
        ''' </summary>
        Public Property itemQty() As AttributeType
            Get
                Return Me.itemQtyField
            End Get
            Set
                Me.itemQtyField = value
                Me.RaisePropertyChanged("itemQty")
            End Set
        End Property
        
        Public Property distQty() As AttributeType
            Get
                Return Me.distQtyField
            End Get
            Set
                Me.distQtyField = value
                Me.RaisePropertyChanged("distQty")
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
        
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        Public Property locationCode() As AttributeType
            Get
                Return Me.locationCodeField
            End Get
            Set
                Me.locationCodeField = value
                Me.RaisePropertyChanged("locationCode")
            End Set
        End Property
        
        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                Me.RaisePropertyChanged("locId")
            End Set
        End Property
        
        Public Property tax1() As AttributeType
            Get
                Return Me.tax1Field
            End Get
            Set
                Me.tax1Field = value
                Me.RaisePropertyChanged("tax1")
            End Set
        End Property
        
        Public Property tax2() As AttributeType
            Get
                Return Me.tax2Field
            End Get
            Set
                Me.tax2Field = value
                Me.RaisePropertyChanged("tax2")
            End Set
        End Property
        
        Public Property tax3() As AttributeType
            Get
                Return Me.tax3Field
            End Get
            Set
                Me.tax3Field = value
                Me.RaisePropertyChanged("tax3")
            End Set
        End Property
        
        Public Property preTaxAmount() As AttributeType
            Get
                Return Me.preTaxAmountField
            End Get
            Set
                Me.preTaxAmountField = value
                Me.RaisePropertyChanged("preTaxAmount")
            End Set
        End Property
        
        ''' <summary>
        ''' subTotalTax12 and subTotalTax123 are stored independently of tax1, tax2, tax3 and
        ''' preTaxAmount. Nothing in this class computes any of them from the others or checks that
        ''' they agree, so callers must keep them consistent.
        ''' </summary>
        Public Property subTotalTax12() As AttributeType
            Get
                Return Me.subTotalTax12Field
            End Get
            Set
                Me.subTotalTax12Field = value
                Me.RaisePropertyChanged("subTotalTax12")
            End Set
        End Property
        
        Public Property subTotalTax123() As AttributeType
            Get
                Return Me.subTotalTax123Field
            End Get
            Set
                Me.subTotalTax123Field = value
                Me.RaisePropertyChanged("subTotalTax123")
            End Set
        End Property
        
        Public Property tax5() As AttributeType
            Get
                Return Me.tax5Field
            End Get
            Set
                Me.tax5Field = value
                Me.RaisePropertyChanged("tax5")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate and editClerk are ordinary stored values. Setting another property does not
        ''' update them, so any edit stamp has to be assigned explicitly.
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
        
        Public Property discountAmt() As AttributeType
            Get
                Return Me.discountAmtField
            End Get
            Set
                Me.discountAmtField = value
                Me.RaisePropertyChanged("discountAmt")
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
        
        Public Property tax1Amt() As AttributeType
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = value
                Me.RaisePropertyChanged("tax1Amt")
            End Set
        End Property
        
        Public Property tax2Amt() As AttributeType
            Get
                Return Me.tax2AmtField
            End Get
            Set
                Me.tax2AmtField = value
                Me.RaisePropertyChanged("tax2Amt")
            End Set
        End Property
        
        Public Property taxRebateAmt() As AttributeType
            Get
                Return Me.taxRebateAmtField
            End Get
            Set
                Me.taxRebateAmtField = value
                Me.RaisePropertyChanged("taxRebateAmt")
            End Set
        End Property
        
        Public Property shipAmt() As AttributeType
            Get
                Return Me.shipAmtField
            End Get
            Set
                Me.shipAmtField = value
                Me.RaisePropertyChanged("shipAmt")
            End Set
        End Property
        
        Public Property markupAmt() As AttributeType
            Get
                Return Me.markupAmtField
            End Get
            Set
                Me.markupAmtField = value
                Me.RaisePropertyChanged("markupAmt")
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
        
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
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
        
        ''' <summary>
        ''' The string passed to RaisePropertyChanged is typed by hand and must be kept in step with
        ''' the property name. If the two drift apart, listeners that filter on the property name
        ''' never see the change.
        ''' </summary>
        Public Property component() As AttributeType
            Get
                Return Me.componentField
            End Get
            Set
                Me.componentField = value
                Me.RaisePropertyChanged("component")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers attached, RaiseEvent does nothing, so every setter reduces to a
        ''' field assignment when nothing is bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise notifications for its own properties. It passes
        ''' Me as the sender and forwards the name unchanged, with no check that the name belongs to
        ''' a real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups two lists under one details element. Assigning a new array raises PropertyChanged,
    ''' but replacing an element inside the existing array does not, nor does changing a property on
    ''' one of its items, since nothing here watches the arrays' contents.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoePTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An absent aeIPoePAcctList wrapper leaves this field Nothing, while an empty wrapper
        ''' yields a zero-length array, so callers should handle both cases.
        ''' </summary>
        Private aeIPoePAcctListField() As AeIPoePAcctType
        
        Private aeIPoePFundListField() As AeIPoePFundType
        
        ''' <summary>
        ''' XmlArrayItemAttribute turns the property into a wrapper element named after it,
        ''' containing one aeIPoePAcct element per array item. Because IsNullable is false, a
        ''' Nothing entry is left out rather than written as a nil element. For example, a
        ''' three-item array whose middle entry is Nothing writes two aeIPoePAcct elements and reads
        ''' back as an array of length 2.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePAcct", IsNullable:=false)>  _
        Public Property aeIPoePAcctList() As AeIPoePAcctType()
            Get
                Return Me.aeIPoePAcctListField
            End Get
            Set
                ' Replacing the whole array is the only change to this list that raises a
                ' notification.
                Me.aeIPoePAcctListField = value
                Me.RaisePropertyChanged("aeIPoePAcctList")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same wrapper scheme as the account list, with aeIPoePFund as the item element
        ''' name. Each item is an AeIPoePFundType carrying its own attributes and details objects.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePFund", IsNullable:=false)>  _
        Public Property aeIPoePFundList() As AeIPoePFundType()
            Get
                Return Me.aeIPoePFundListField
            End Get
            Set
                Me.aeIPoePFundListField = value
                Me.RaisePropertyChanged("aeIPoePFundList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A named schema type, since AnonymousType is not set, so other types can refer to it by name.
    ''' It pairs an attributes object with a details object, and the Order values force attributes
    ''' to come before details in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoePFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both parts start as Nothing and are separate objects. A property change made on either
        ''' part raises PropertyChanged on that part, not on this wrapper.
        ''' </summary>
        Private attributesField As AeIPoePFundTypeAttributes
        
        Private detailsField As AeIPoePFundTypeDetails
        
        ''' <summary>
        ''' Once one serialized member of a class carries an Order, XmlSerializer requires every
        ''' serialized member of that class to carry one. A new property added here therefore needs
        ''' its own Order, such as 2, or building the serializer for this type fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoePFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places the details element after attributes when the object is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoePFundTypeDetails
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
    ''' Holds the flat AttributeType values for one fund entry. Some property names repeat those in
    ''' AeIPoePTypeAttributes, such as poCode, poItem, seq, editDate and editClerk, but they are
    ''' separate fields with no link between the two classes. Setting one class never updates the
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoePFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in the other attributes class, each field stays Nothing until it is assigned or
        ''' filled from a matching element.
        ''' </summary>
        Private poCodeField As AttributeType
        
        Private poItemField As AttributeType
        
        Private seqField As AttributeType
        
        Private fundingSourceField As AttributeType
        
        Private encumbranceAmtField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Uses the same assign-then-notify pattern as the other classes, and the element name on
        ''' the wire is the property name.
        ''' </summary>
        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                Me.poCodeField = value
                Me.RaisePropertyChanged("poCode")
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
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property
        
        ''' <summary>
        ''' The amount is kept as an AttributeType, so no numeric conversion or check happens in
        ''' this class.
        ''' </summary>
        Public Property encumbranceAmt() As AttributeType
            Get
                Return Me.encumbranceAmtField
            End Get
            Set
                Me.encumbranceAmtField = value
                Me.RaisePropertyChanged("encumbranceAmt")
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no data members, so XmlSerializer writes it as an empty element and skips any child
    ''' content it reads. No member of this class calls RaisePropertyChanged, so PropertyChanged
    ''' fires only if a derived class raises it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoePFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged, which lets this type be bound alongside the
        ''' other classes in the same way.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same attributes-then-details shape as AeIPoePFundType but is bound to
    ''' AeIPoeEAcctTypeAttributes and AeIPoeEAcctTypeDetails. It is also a named schema type in the
    ''' same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeEAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both fields are Nothing by default. If the reader finds no attributes or details
        ''' element, the matching field stays Nothing.
        ''' </summary>
        Private attributesField As AeIPoeEAcctTypeAttributes
        
        Private detailsField As AeIPoeEAcctTypeDetails
        
        ''' <summary>
        ''' Order:=0 makes this the first element written, matching the sequence used by
        ''' AeIPoePFundType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeEAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 follows attributes. Any further serialized property needs an Order value of its
        ''' own, for the same reason given for AeIPoePFundType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeEAcctTypeDetails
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
        ''' Passes Me as the sender so a handler subscribed to several objects can tell which one
        ''' changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
