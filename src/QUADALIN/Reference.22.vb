' Defines XML-serializable data classes whose properties each wrap one private field and notify
' listeners through INotifyPropertyChanged when assigned. AeIPoePTypeAttributes holds a flat set
' of AttributeType values. AeIPoePTypeDetails holds two arrays of AeIPoePAcctType and
' AeIPoePFundType items. AeIPoePFundType and AeIPoeEAcctType each pair an attributes object with a
' details object in a fixed element order. Values enter when the XmlSerializer or a caller assigns
' properties and leave through the getters, with no validation, copying or derivation in between.
' Each class raises PropertyChanged through its own protected RaisePropertyChanged, so the name
' string passed there is all that links a setter to what listeners receive.
Option Strict Off
Option Explicit On


Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoePTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the 36 fields in this class is an AttributeType that starts as Nothing and stays
        ''' Nothing until its property is set, either by a caller or by the XmlSerializer when a
        ''' matching element is read. An element absent from the input leaves its field Nothing, so
        ''' readers must check before using it.
        ''' </summary>
        Private poCodeField As AttributeType
        
        ''' <summary>
        ''' AnonymousType:=true on this class means it describes an inline element type rather than
        ''' a named schema type, so it is matched by its place under a containing element, not by a
        ''' type name.
        ''' </summary>
        Private poItemField As AttributeType
        
        Private seqField As AttributeType
        
        Private warehouseField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private prCodeField As AttributeType
        
        Private prItemField As AttributeType
        
        ''' <summary>
        ''' itemQty, distQty and invoicedQty are held as AttributeType like every other field, so
        ''' this class does no numeric comparison or arithmetic between the quantities. Any relation
        ''' between them is left to the code that fills them.
        ''' </summary>
        Private itemQtyField As AttributeType
        
        Private distQtyField As AttributeType
        
        Private invoicedQtyField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private locationCodeField As AttributeType
        
        Private locIdField As AttributeType
        
        ''' <summary>
        ''' tax1 through tax3 and tax5 are independent storage: setting tax1 does not touch
        ''' subTotalTax12 or subTotalTax123, and nothing here recomputes a subtotal from its parts.
        ''' </summary>
        Private tax1Field As AttributeType
        
        Private tax2Field As AttributeType
        
        Private tax3Field As AttributeType
        
        Private preTaxAmountField As AttributeType
        
        Private subTotalTax12Field As AttributeType
        
        Private subTotalTax123Field As AttributeType
        
        Private tax5Field As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk are ordinary stored values; no setter in the class updates them
        ''' when another property changes, so they hold only what was last assigned to them.
        ''' </summary>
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
        ''' No XmlElementAttribute renames these properties, so the property names double as XML
        ''' element names. Renaming poCode or any sibling changes the element the serializer reads
        ''' and writes, and the serializer does not bind input that still uses the old name.
        ''' </summary>
        Public Property poCode() As AttributeType
            Get
                ' Returns the field as stored, which is Nothing when it was never assigned or
                ' deserialized.
                Return Me.poCodeField
            End Get
            Set
                ' Assignment happens before the notification, so a handler that reads poCode back
                ' sees the new value. The event fires on every set, including when the same value
                ' is assigned again or when the value is Nothing.
                Me.poCodeField = value
                ' This literal must match the property name exactly, because listeners such as
                ' data bindings match on the string. A typo, or a rename of only one side,
                ' silently stops updates from reaching them.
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
        
        Public Property itemQty() As AttributeType
            Get
                Return Me.itemQtyField
            End Get
            Set
                Me.itemQtyField = value
                ' Every setter raises exactly one event under its own name. Assigning itemQty and
                ' then distQty therefore produces two separate notifications in that order, not
                ' one batched change.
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
                ' locationCode and locId are separate fields with separate notifications; setting
                ' one leaves the other unchanged.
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
                ' preTaxAmount raises only its own name. A listener that combines it with tax1Amt,
                ' tax2Amt, shipAmt or the other amount properties must subscribe to those names as
                ' well, since none of their setters mentions preTaxAmount.
                Me.RaisePropertyChanged("preTaxAmount")
            End Set
        End Property
        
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
                ' discountAmt is stored as an AttributeType, not a number, so no sign or range is
                ' enforced here; whatever the caller or the deserialized input supplies is kept.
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
        
        Public Property component() As AttributeType
            Get
                Return Me.componentField
            End Get
            Set
                Me.componentField = value
                ' component and componentId are serialized and notified like the rest, and nothing
                ' ties the identifier to the component value.
                Me.RaisePropertyChanged("component")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements so that code working through the INotifyPropertyChanged
        ''' interface receives the same event that RaisePropertyChanged raises. With no subscribers,
        ''' RaiseEvent does nothing and the setters still complete normally.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for members it adds, using the
        ''' same event and argument shape.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created for each call and the sender is Me, so a
            ' handler attached to several instances can tell them apart by the sender argument.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoePTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the array exactly as assigned, and Nothing differs from an empty array. The
        ''' XmlSerializer omits the wrapper element when the array is Nothing but writes an empty
        ''' aeIPoePAcctList element for a zero-length array.
        ''' </summary>
        Private aeIPoePAcctListField() As AeIPoePAcctType
        
        Private aeIPoePFundListField() As AeIPoePFundType
        
        ''' <summary>
        ''' Each array entry is written as an aeIPoePAcct element inside the aeIPoePAcctList
        ''' wrapper. IsNullable:=false means a Nothing entry is not written as an xsi:nil element,
        ''' so Nothing slots in the array do not appear in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePAcct", IsNullable:=false)>  _
        Public Property aeIPoePAcctList() As AeIPoePAcctType()
            Get
                Return Me.aeIPoePAcctListField
            End Get
            Set
                ' The setter keeps the caller's array reference. Replacing an entry later, say
                ' index 0, changes what this object serializes but raises no PropertyChanged; only
                ' assigning a whole array notifies.
                Me.aeIPoePAcctListField = value
                Me.RaisePropertyChanged("aeIPoePAcctList")
            End Set
        End Property
        
        ''' <summary>
        ''' Fund entries use the element name aeIPoePFund inside aeIPoePFundList and handle Nothing
        ''' entries the same way as the account list.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoePFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Builds a fund entry from two parts, attributes and details, each Nothing until it is
        ''' assigned or read from XML.
        ''' </summary>
        Private attributesField As AeIPoePFundTypeAttributes
        
        Private detailsField As AeIPoePFundTypeDetails
        
        ''' <summary>
        ''' Order:=0 and Order:=1 make the serializer write attributes before details and expect
        ''' that sequence when reading. Once one member carries Order, the XmlSerializer requires
        ''' Order on every serialized member of the type, so any added property here needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoePFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing attributes swaps the whole object, and listeners receive the name
                ' "attributes", not the names of the values inside it.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoePFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The first three fields share their names with poCode, poItem and seq in
        ''' AeIPoePTypeAttributes but are separate storage; nothing in this file copies or checks
        ''' values between the two classes.
        ''' </summary>
        Private poCodeField As AttributeType
        
        Private poItemField As AttributeType
        
        Private seqField As AttributeType
        
        Private fundingSourceField As AttributeType
        
        ''' <summary>
        ''' encumbranceAmt, like every member here, is an AttributeType, so no numeric checks apply
        ''' when it is set.
        ''' </summary>
        Private encumbranceAmtField As AttributeType
        
        ''' <summary>
        ''' sequence, refSequence and seqNo sit alongside seq as four independent fields. None is
        ''' derived from another, and setting one raises a notification only under its own name.
        ''' </summary>
        Private sequenceField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoePFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeIPoePFundTypeDetails declares no data members, so an instance serializes as an empty
        ''' details element. A details property left as Nothing on AeIPoePFundType instead leaves
        ''' the element out of the output.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeEAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has the same two-part shape as AeIPoePFundType, with attributes and details of its own
        ''' AeIPoeEAcct types. AnonymousType is not set, so the class maps to the named XML type
        ''' AeIPoeEAcctType.
        ''' </summary>
        Private attributesField As AeIPoeEAcctTypeAttributes
        
        Private detailsField As AeIPoeEAcctTypeDetails
        
        ''' <summary>
        ''' Order 0 then 1 fixes attributes before details in the XML. As in AeIPoePFundType, adding
        ''' a serialized member without an Order makes the serializer refuse the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeEAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Assigning Nothing clears the attributes part and still raises "attributes", so
                ' listeners must cope with a Nothing value.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeEAcctTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Replaces the whole details object. Changes made inside the previous or the new
                ' details object are not reported through this class's event.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event is raised synchronously on the calling thread. Handlers therefore run
            ' before the setter returns, and an exception thrown in a handler propagates out of
            ' the property assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
