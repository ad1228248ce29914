' Defines data classes that XmlSerializer maps to and from XML in one fixed namespace. AeIPoeDType
' pairs an AeIPoeDTypeAttributes object of single AttributeType values with an AeIPoeDTypeDetails
' object holding three child arrays. Each entry of the aeIPoeActionList array is an
' AeIPoeActionType, which repeats the same attributes-then-details pairing one level down. Data
' moves through plain get/set pairs with no validation or conversion. Every setter stores the
' reference it is given and then raises PropertyChanged with the property's own name. No state is
' shared between instances, and no call order is needed beyond assigning a value before reading
' it.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' The XmlType namespace binds this class's child elements to that XML namespace; if incoming
    ''' XML uses another namespace, XmlSerializer does not match the elements and the properties
    ''' stay Nothing. DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") keeps the IDE from opening the class in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing; while it is Nothing, XmlSerializer writes no attributes element, and
        ''' it stays Nothing after reading XML that lacks one.
        ''' </summary>
        Private attributesField As AeIPoeDTypeAttributes
        
        Private detailsField As AeIPoeDTypeDetails
        
        ''' <summary>
        ''' Order 0 and Order 1 put attributes before details in the XML sequence. XmlSerializer
        ''' requires every element member to carry an Order once any member does, so a property
        ''' added to this class also needs an Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeDTypeAttributes
            Get
                ' Returns the stored object itself, not a copy, so a caller can change its
                ' properties directly; those changes raise PropertyChanged on that child object,
                ' not on this one.
                Return Me.attributesField
            End Get
            Set
                ' Any value is accepted, including Nothing, which clears the attributes and drops
                ' the element from serialized output.
                Me.attributesField = value
                ' The string must match the property name exactly, because listeners identify the
                ' changed member by it. The event fires on every assignment, even when the same
                ' reference is assigned again.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeDTypeDetails
            Get
                ' Same pass-through getter as attributes: the caller receives the live
                ' AeIPoeDTypeDetails, and its arrays can be replaced through it.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes Visual Basic create a hidden PropertyChangedEvent delegate
        ''' field, which RaisePropertyChanged reads directly. That field stays Nothing until the
        ''' first handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local before the test. A handler removed on another
            ' thread between the test and the call therefore cannot leave a Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the method returns without doing anything, so assignments cost
            ' only the field store when nothing is bound.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the caller's thread after the field has already
                ' been updated, so a handler that reads the property sees the new value. An
                ' exception thrown by a handler propagates out of the setter, but the new value
                ' stays stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType:=true maps this class to the unnamed inline type of the element it fills, here
    ''' the attributes member of AeIPoeDType, instead of to a named schema type. The namespace must
    ''' match the parent's namespace for the values to be read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every field in this class is an AttributeType reference that starts as Nothing. An unset
        ''' field produces no element when serialized, so the XML carries only the values that were
        ''' assigned or read in.
        ''' </summary>
        Private poCodeField As AttributeType
        
        Private poItemField As AttributeType
        
        Private poDateField As AttributeType
        
        Private inventoryFlagField As AttributeType
        
        Private msdsFlagField As AttributeType
        
        Private partField As AttributeType
        
        Private serialNoField As AttributeType
        
        Private itmDscField As AttributeType
        
        Private itmUomField As AttributeType
        
        Private itmQtyField As AttributeType
        
        Private recQtyField As AttributeType
        
        Private rejQtyField As AttributeType
        
        Private relQtyField As AttributeType
        
        Private vendPartField As AttributeType
        
        Private vendDscField As AttributeType
        
        Private vendUomField As AttributeType
        
        Private vendCostField As AttributeType
        
        Private vendQtyField As AttributeType
        
        Private binLocationField As AttributeType
        
        Private shipPersonField As AttributeType
        
        Private shipAddr1Field As AttributeType
        
        Private shipAddr2Field As AttributeType
        
        Private shipCityField As AttributeType
        
        Private shipStateField As AttributeType
        
        Private shipZipField As AttributeType
        
        Private billPersonField As AttributeType
        
        Private billAddr1Field As AttributeType
        
        Private billAddr2Field As AttributeType
        
        Private billCityField As AttributeType
        
        Private billStateField As AttributeType
        
        Private billZipField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private subledgerTypeField As AttributeType
        
        Private deliveryDaysField As AttributeType
        
        Private poLineStatusField As AttributeType
        
        Private invoicedQtyField As AttributeType
        
        Private totDistQtyField As AttributeType
        
        Private extRefcodeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private discountAmtField As AttributeType
        
        Private issFacField As AttributeType
        
        Private longDescField As AttributeType
        
        Private tax1AmtField As AttributeType
        
        Private tax2AmtField As AttributeType
        
        Private taxRebateAmtField As AttributeType
        
        Private markupAmtField As AttributeType
        
        Private overrideTermsYnField As AttributeType
        
        Private greenYnField As AttributeType
        
        ''' <summary>
        ''' No property here carries an XML attribute, so XmlSerializer writes each one as a child
        ''' element named exactly like the property. Renaming a property changes the XML it reads
        ''' and writes, and the string passed to RaisePropertyChanged must be renamed with it.
        ''' </summary>
        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                Me.poCodeField = value
                ' Each setter in this class follows the same two steps, store then notify, so a
                ' handler can always read the new value from the sender.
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
        
        Public Property poDate() As AttributeType
            Get
                Return Me.poDateField
            End Get
            Set
                Me.poDateField = value
                Me.RaisePropertyChanged("poDate")
            End Set
        End Property
        
        Public Property inventoryFlag() As AttributeType
            Get
                Return Me.inventoryFlagField
            End Get
            Set
                Me.inventoryFlagField = value
                Me.RaisePropertyChanged("inventoryFlag")
            End Set
        End Property
        
        Public Property msdsFlag() As AttributeType
            Get
                Return Me.msdsFlagField
            End Get
            Set
                Me.msdsFlagField = value
                Me.RaisePropertyChanged("msdsFlag")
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
        
        Public Property serialNo() As AttributeType
            Get
                Return Me.serialNoField
            End Get
            Set
                Me.serialNoField = value
                Me.RaisePropertyChanged("serialNo")
            End Set
        End Property
        
        Public Property itmDsc() As AttributeType
            Get
                Return Me.itmDscField
            End Get
            Set
                Me.itmDscField = value
                Me.RaisePropertyChanged("itmDsc")
            End Set
        End Property
        
        Public Property itmUom() As AttributeType
            Get
                Return Me.itmUomField
            End Get
            Set
                Me.itmUomField = value
                Me.RaisePropertyChanged("itmUom")
            End Set
        End Property
        
        ''' <summary>
        ''' itmQty, recQty, rejQty and relQty are independent AttributeType values. Setting one
        ''' never updates another, and nothing here checks how they relate to each other.
        ''' </summary>
        Public Property itmQty() As AttributeType
            Get
                Return Me.itmQtyField
            End Get
            Set
                Me.itmQtyField = value
                Me.RaisePropertyChanged("itmQty")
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
        
        Public Property rejQty() As AttributeType
            Get
                Return Me.rejQtyField
            End Get
            Set
                Me.rejQtyField = value
                Me.RaisePropertyChanged("rejQty")
            End Set
        End Property
        
        Public Property relQty() As AttributeType
            Get
                Return Me.relQtyField
            End Get
            Set
                Me.relQtyField = value
                Me.RaisePropertyChanged("relQty")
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
        
        Public Property vendDsc() As AttributeType
            Get
                Return Me.vendDscField
            End Get
            Set
                Me.vendDscField = value
                Me.RaisePropertyChanged("vendDsc")
            End Set
        End Property
        
        Public Property vendUom() As AttributeType
            Get
                Return Me.vendUomField
            End Get
            Set
                Me.vendUomField = value
                Me.RaisePropertyChanged("vendUom")
            End Set
        End Property
        
        Public Property vendCost() As AttributeType
            Get
                Return Me.vendCostField
            End Get
            Set
                Me.vendCostField = value
                Me.RaisePropertyChanged("vendCost")
            End Set
        End Property
        
        ''' <summary>
        ''' The vend group (vendPart, vendDsc, vendUom, vendCost, vendQty) sits beside the itm group
        ''' with matching suffixes. Each one is stored separately, so a value set in one group is
        ''' never copied into the other.
        ''' </summary>
        Public Property vendQty() As AttributeType
            Get
                Return Me.vendQtyField
            End Get
            Set
                Me.vendQtyField = value
                Me.RaisePropertyChanged("vendQty")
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
        
        ''' <summary>
        ''' The ship and bill groups each have six properties with the same suffixes: Person, Addr1,
        ''' Addr2, City, State and Zip. Every property has its own field, so filling one group
        ''' leaves the other group Nothing unless it is set as well.
        ''' </summary>
        Public Property shipPerson() As AttributeType
            Get
                Return Me.shipPersonField
            End Get
            Set
                Me.shipPersonField = value
                Me.RaisePropertyChanged("shipPerson")
            End Set
        End Property
        
        Public Property shipAddr1() As AttributeType
            Get
                Return Me.shipAddr1Field
            End Get
            Set
                Me.shipAddr1Field = value
                Me.RaisePropertyChanged("shipAddr1")
            End Set
        End Property
        
        Public Property shipAddr2() As AttributeType
            Get
                Return Me.shipAddr2Field
            End Get
            Set
                Me.shipAddr2Field = value
                Me.RaisePropertyChanged("shipAddr2")
            End Set
        End Property
        
        Public Property shipCity() As AttributeType
            Get
                Return Me.shipCityField
            End Get
            Set
                Me.shipCityField = value
                Me.RaisePropertyChanged("shipCity")
            End Set
        End Property
        
        Public Property shipState() As AttributeType
            Get
                Return Me.shipStateField
            End Get
            Set
                Me.shipStateField = value
                Me.RaisePropertyChanged("shipState")
            End Set
        End Property
        
        Public Property shipZip() As AttributeType
            Get
                Return Me.shipZipField
            End Get
            Set
                Me.shipZipField = value
                Me.RaisePropertyChanged("shipZip")
            End Set
        End Property
        
        Public Property billPerson() As AttributeType
            Get
                Return Me.billPersonField
            End Get
            Set
                Me.billPersonField = value
                Me.RaisePropertyChanged("billPerson")
            End Set
        End Property
        
        Public Property billAddr1() As AttributeType
            Get
                Return Me.billAddr1Field
            End Get
            Set
                Me.billAddr1Field = value
                Me.RaisePropertyChanged("billAddr1")
            End Set
        End Property
        
        Public Property billAddr2() As AttributeType
            Get
                Return Me.billAddr2Field
            End Get
            Set
                Me.billAddr2Field = value
                Me.RaisePropertyChanged("billAddr2")
            End Set
        End Property
        
        Public Property billCity() As AttributeType
            Get
                Return Me.billCityField
            End Get
            Set
                Me.billCityField = value
                Me.RaisePropertyChanged("billCity")
            End Set
        End Property
        
        Public Property billState() As AttributeType
            Get
                Return Me.billStateField
            End Get
            Set
                Me.billStateField = value
                Me.RaisePropertyChanged("billState")
            End Set
        End Property
        
        Public Property billZip() As AttributeType
            Get
                Return Me.billZipField
            End Get
            Set
                Me.billZipField = value
                Me.RaisePropertyChanged("billZip")
            End Set
        End Property
        
        ''' <summary>
        ''' shipAmt, discountAmt, tax1Amt, tax2Amt, taxRebateAmt and markupAmt are stored like the
        ''' text properties. This class neither computes nor range-checks them, so a total or a
        ''' negative value passes through unchanged.
        ''' </summary>
        Public Property shipAmt() As AttributeType
            Get
                Return Me.shipAmtField
            End Get
            Set
                Me.shipAmtField = value
                Me.RaisePropertyChanged("shipAmt")
            End Set
        End Property
        
        Public Property subledgerType() As AttributeType
            Get
                Return Me.subledgerTypeField
            End Get
            Set
                Me.subledgerTypeField = value
                Me.RaisePropertyChanged("subledgerType")
            End Set
        End Property
        
        Public Property deliveryDays() As AttributeType
            Get
                Return Me.deliveryDaysField
            End Get
            Set
                Me.deliveryDaysField = value
                Me.RaisePropertyChanged("deliveryDays")
            End Set
        End Property
        
        Public Property poLineStatus() As AttributeType
            Get
                Return Me.poLineStatusField
            End Get
            Set
                Me.poLineStatusField = value
                Me.RaisePropertyChanged("poLineStatus")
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
        ''' invoicedQty and totDistQty are plain settable values; nothing here derives them from the
        ''' other quantities.
        ''' </summary>
        Public Property totDistQty() As AttributeType
            Get
                Return Me.totDistQtyField
            End Get
            Set
                Me.totDistQtyField = value
                Me.RaisePropertyChanged("totDistQty")
            End Set
        End Property
        
        Public Property extRefcode() As AttributeType
            Get
                Return Me.extRefcodeField
            End Get
            Set
                Me.extRefcodeField = value
                Me.RaisePropertyChanged("extRefcode")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate and editClerk are not updated automatically when other properties change. They
        ''' hold only what is assigned or deserialized.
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
        
        Public Property issFac() As AttributeType
            Get
                Return Me.issFacField
            End Get
            Set
                Me.issFacField = value
                Me.RaisePropertyChanged("issFac")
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
        
        Public Property markupAmt() As AttributeType
            Get
                Return Me.markupAmtField
            End Get
            Set
                Me.markupAmtField = value
                Me.RaisePropertyChanged("markupAmt")
            End Set
        End Property
        
        ''' <summary>
        ''' overrideTermsYn and greenYn are held as AttributeType like every other member. No
        ''' Boolean conversion happens here, so the value's form is passed through unchanged in both
        ''' directions.
        ''' </summary>
        Public Property overrideTermsYn() As AttributeType
            Get
                Return Me.overrideTermsYnField
            End Get
            Set
                Me.overrideTermsYnField = value
                Me.RaisePropertyChanged("overrideTermsYn")
            End Set
        End Property
        
        Public Property greenYn() As AttributeType
            Get
                Return Me.greenYnField
            End Get
            Set
                Me.greenYnField = value
                Me.RaisePropertyChanged("greenYn")
            End Set
        End Property
        
        ''' <summary>
        ''' Only whole-value replacements raise this event. Changes made inside an AttributeType
        ''' already held here are not forwarded, because this class never subscribes to its
        ''' children.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for members it adds. It uses the
        ''' same snapshot-then-invoke steps as in AeIPoeDType.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType maps this class to the inline type of the details member of AeIPoeDType. The
    ''' class holds only the three child arrays and no single values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Arrays have a fixed size, so adding an entry means building a new array and assigning it
        ''' through the property. Replacing an element in place inside the existing array raises no
        ''' event from this class.
        ''' </summary>
        Private aeIPoeActionListField() As AeIPoeActionType
        
        Private aeIPoeDUdfListField() As AeIPoeDUdfType
        
        Private aeIPoePListField() As AeIPoePType
        
        ''' <summary>
        ''' XmlArrayItem makes the array serialize as an aeIPoeActionList wrapper with one
        ''' aeIPoeAction element per entry. With IsNullable:=false, a Nothing entry is written as no
        ''' element instead of a nil element. A Nothing array writes no wrapper at all.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeAction", IsNullable:=false)>  _
        Public Property aeIPoeActionList() As AeIPoeActionType()
            Get
                Return Me.aeIPoeActionListField
            End Get
            Set
                ' The array reference is stored as given, so the caller and this object share the
                ' same array afterward.
                Me.aeIPoeActionListField = value
                Me.RaisePropertyChanged("aeIPoeActionList")
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper-plus-item layout. The element names given here, aeIPoeDUdfList and
        ''' aeIPoeDUdf, appear in the XML, not the class name AeIPoeDUdfType.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeDUdf", IsNullable:=false)>  _
        Public Property aeIPoeDUdfList() As AeIPoeDUdfType()
            Get
                Return Me.aeIPoeDUdfListField
            End Get
            Set
                Me.aeIPoeDUdfListField = value
                Me.RaisePropertyChanged("aeIPoeDUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry is written as an aeIPoeP element inside aeIPoePList. No Order values are set
        ''' in this class, so the Order rule that applies to AeIPoeDType does not constrain these
        ''' three members.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeP", IsNullable:=false)>  _
        Public Property aeIPoePList() As AeIPoePType()
            Get
                Return Me.aeIPoePListField
            End Get
            Set
                Me.aeIPoePListField = value
                Me.RaisePropertyChanged("aeIPoePList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is a separate copy of the notification helper. Each class here raises only its own
        ''' event, and no notification passes from child to parent.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' AeIPoeActionType is the element type of aeIPoeActionList and has the same
    ''' attributes-then-details shape as AeIPoeDType. Unlike the attributes and details classes, it
    ''' has no AnonymousType setting, so it maps to a named XML type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeActionType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeIPoeActionTypeAttributes
        
        Private detailsField As AeIPoeActionTypeDetails
        
        ''' <summary>
        ''' As in AeIPoeDType, Order 0 and Order 1 put attributes ahead of details. Any new element
        ''' member would need its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeActionTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeActionTypeDetails
            Get
                ' Returns the stored AeIPoeActionTypeDetails reference as is; it is set and
                ' notified the same way as attributes.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same snapshot of PropertyChangedEvent before invoking, so concurrent unsubscription
        ''' cannot cause a call on Nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType ties this class to the inline type of the attributes member of
    ''' AeIPoeActionType, in the same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeActionTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' seq is an AttributeType, not a number. Nothing here orders the entries of
        ''' aeIPoeActionList or keeps their seq values unique; entries are written in array order.
        ''' </summary>
        Private seqField As AttributeType
        
        ''' <summary>
        ''' poItem and poCode repeat names found on AeIPoeDTypeAttributes but are separate fields.
        ''' Setting them on an action entry does not change the enclosing object, and nothing checks
        ''' that the two agree.
        ''' </summary>
        Private poItemField As AttributeType
        
        Private expActionCodeField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private contactNameField As AttributeType
        
        Private loginField As AttributeType
        
        Private entryDateField As AttributeType
        
        Private expDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private poCodeField As AttributeType
        
        ''' <summary>
        ''' Like AeIPoeDTypeAttributes, these members have no XML attributes, so each one serializes
        ''' as an element named after the property.
        ''' </summary>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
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
        
        Public Property expActionCode() As AttributeType
            Get
                Return Me.expActionCodeField
            End Get
            Set
                Me.expActionCodeField = value
                Me.RaisePropertyChanged("expActionCode")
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
        
        Public Property contactName() As AttributeType
            Get
                Return Me.contactNameField
            End Get
            Set
                Me.contactNameField = value
                Me.RaisePropertyChanged("contactName")
            End Set
        End Property
        
        ''' <summary>
        ''' login and contactName are independent values. Assigning one does not fill or validate
        ''' the other.
        ''' </summary>
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                Me.RaisePropertyChanged("login")
            End Set
        End Property
        
        ''' <summary>
        ''' entryDate, expDate and editDate are AttributeType values. No date parsing, and no
        ''' comparison such as expDate against entryDate, happens in this class.
        ''' </summary>
        Public Property entryDate() As AttributeType
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
                Me.RaisePropertyChanged("entryDate")
            End Set
        End Property
        
        Public Property expDate() As AttributeType
            Get
                Return Me.expDateField
            End Get
            Set
                Me.expDateField = value
                Me.RaisePropertyChanged("expDate")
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
        
        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                ' Stores the reference and then notifies with "poCode". The string must stay
                ' identical to the property name for listeners that match by name.
                Me.poCodeField = value
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property
        
        ''' <summary>
        ''' The backing PropertyChangedEvent field is Nothing until a handler is attached, which
        ''' RaisePropertyChanged checks before invoking.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Skipping the call when there are no handlers is what lets XmlSerializer fill these
            ' properties during reading without any listener attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' Raised synchronously with the new value already stored, so handlers can read it
                ' from the sender right away.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
