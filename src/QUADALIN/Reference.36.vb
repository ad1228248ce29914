' Plain data holders that XmlSerializer maps to and from elements of a web service message. A
' details container holds four typed lists; an entry type pairs an attributes object with a
' details object; the attributes object carries thirty-one AttributeType values, and the Udf entry
' has the same pair shape. Each class with properties keeps values in private fields and exposes
' them through properties whose setters store the field first and then raise PropertyChanged with
' the property's own name. No class validates, copies or compares incoming values, so callers own
' the consistency of what they assign.
Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=true maps this class to an element whose type is defined inline in the schema
    ''' rather than as a named schema type. The class only holds four arrays; it does not read,
    ''' merge or count their entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing array for aePPhsEList. It starts as Nothing, and nothing in this class creates
        ''' or resizes it.
        ''' </summary>
        Private aePPhsEListField() As AePPhsEType
        
        ''' <summary>
        ''' Backing array for aePProCList; its entries are AePProCType objects, each holding its own
        ''' attributes and details.
        ''' </summary>
        Private aePProCListField() As AePProCType
        
        ''' <summary>
        ''' Backing array for aePProEUdfList; its entries are AePProEUdfType objects with the same
        ''' attributes and details pair.
        ''' </summary>
        Private aePProEUdfListField() As AePProEUdfType
        
        ''' <summary>
        ''' Backing array for aePProOffsetList. Like the other three lists, it stays Nothing until a
        ''' setter or the deserializer assigns it.
        ''' </summary>
        Private aePProOffsetListField() As AePProOffsetType
        
        ''' <summary>
        ''' The list is written as one wrapper element with a child element named aePPhsE for each
        ''' item. IsNullable:=false means a Nothing item is not written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePPhsE", IsNullable:=false)>  _
        Public Property aePPhsEList() As AePPhsEType()
            Get
                ' The getter returns the stored array itself, so changing its elements changes
                ' this object's state without raising PropertyChanged.
                Return Me.aePPhsEListField
            End Get
            Set
                ' The array reference is stored as given, not copied, so later changes the caller
                ' makes to its elements show through here with no notification. Assigning Nothing
                ' is accepted.
                Me.aePPhsEListField = value
                ' The event fires after the field is set, so a handler that reads the property
                ' sees the new array. It fires on every assignment, even when the same array is
                ' assigned again.
                Me.RaisePropertyChanged("aePPhsEList")
            End Set
        End Property
        
        ''' <summary>
        ''' Items are written as aePProC child elements inside the list's wrapper element; a Nothing
        ''' item is skipped rather than written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePProC", IsNullable:=false)>  _
        Public Property aePProCList() As AePProCType()
            Get
                Return Me.aePProCListField
            End Get
            Set
                Me.aePProCListField = value
                Me.RaisePropertyChanged("aePProCList")
            End Set
        End Property
        
        ''' <summary>
        ''' Items are written as aePProEUdf child elements; setting the property replaces the whole
        ''' array, and only that replacement raises PropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePProEUdf", IsNullable:=false)>  _
        Public Property aePProEUdfList() As AePProEUdfType()
            Get
                Return Me.aePProEUdfListField
            End Get
            Set
                Me.aePProEUdfListField = value
                Me.RaisePropertyChanged("aePProEUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' Items are written as aePProOffset child elements; like the other lists, the array is
        ''' kept by reference.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePProOffset", IsNullable:=false)>  _
        Public Property aePProOffsetList() As AePProOffsetType()
            Get
                Return Me.aePProOffsetListField
            End Get
            Set
                Me.aePProOffsetListField = value
                Me.RaisePropertyChanged("aePProOffsetList")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners are invoked synchronously by RaisePropertyChanged. A handler that throws lets
        ''' the exception reach the caller of the setter after the field has already changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this with a literal name that matches its property, so
        ''' a renamed property needs its literal changed too, or bindings stop updating.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null
            ' check is needed here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named schema type: no AnonymousType flag, so the lists above refer to it by type rather than
    ''' defining it inline.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProCType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes child; it stays Nothing until assigned, and this class never
        ''' creates one itself.
        ''' </summary>
        Private attributesField As AePProCTypeAttributes
        
        ''' <summary>
        ''' Holds the details child; it stays Nothing until assigned.
        ''' </summary>
        Private detailsField As AePProCTypeDetails
        
        ''' <summary>
        ''' Order:=0 together with Order:=1 on details makes the serializer write the attributes
        ''' element before the details element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePProCTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' When Order is used, every serialized member of the class must carry it, so a new
        ''' property here needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePProCTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the other classes: raised synchronously by each setter after the field
        ''' is stored.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called only by the two setters above, with their own property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Inline schema type for the attributes element of an AePProCType entry. Every value is an
    ''' AttributeType, and no conversion or range check happens here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProCTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field below starts as Nothing. A property left as Nothing is not written as
        ''' an element when the object is serialized.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private seqField As AttributeType
        
        Private precedenceField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private subPercentField As AttributeType
        
        Private subAmountField As AttributeType
        
        Private fixedActualField As AttributeType
        
        Private chargedAmountField As AttributeType
        
        ''' <summary>
        ''' The af1 to af12 fields share one pattern; each setter raises PropertyChanged with its
        ''' own name, such as af7.
        ''' </summary>
        Private af1Field As AttributeType
        
        Private af2Field As AttributeType
        
        Private af3Field As AttributeType
        
        Private af4Field As AttributeType
        
        Private af5Field As AttributeType
        
        Private af6Field As AttributeType
        
        Private af7Field As AttributeType
        
        Private af8Field As AttributeType
        
        Private af9Field As AttributeType
        
        Private af10Field As AttributeType
        
        Private af11Field As AttributeType
        
        Private af12Field As AttributeType
        
        ''' <summary>
        ''' The date values are kept as AttributeType like the rest, so no date parsing or ordering
        ''' of start and expire dates takes place in this class.
        ''' </summary>
        Private expireDateField As AttributeType
        
        Private startDateField As AttributeType
        
        Private lockedDistField As AttributeType
        
        Private encumberedAmtField As AttributeType
        
        Private billedAmtField As AttributeType
        
        Private creditAmountField As AttributeType
        
        Private encCreditAmountField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' These properties carry no XmlElement attribute, so each element name equals the property
        ''' name, and no Order is declared for this class.
        ''' </summary>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                ' The value is stored as given, with no comparison to the old one, so assigning
                ' the same object again still raises PropertyChanged.
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        ''' <summary>
        ''' A seq value is stored as an AttributeType like every other member; this class does not
        ''' check it for uniqueness or order.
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
        
        Public Property precedence() As AttributeType
            Get
                Return Me.precedenceField
            End Get
            Set
                Me.precedenceField = value
                Me.RaisePropertyChanged("precedence")
            End Set
        End Property
        
        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                Me.subLedgerField = value
                Me.RaisePropertyChanged("subLedger")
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
        
        Public Property subPercent() As AttributeType
            Get
                Return Me.subPercentField
            End Get
            Set
                Me.subPercentField = value
                Me.RaisePropertyChanged("subPercent")
            End Set
        End Property
        
        Public Property subAmount() As AttributeType
            Get
                Return Me.subAmountField
            End Get
            Set
                Me.subAmountField = value
                Me.RaisePropertyChanged("subAmount")
            End Set
        End Property
        
        Public Property fixedActual() As AttributeType
            Get
                Return Me.fixedActualField
            End Get
            Set
                Me.fixedActualField = value
                Me.RaisePropertyChanged("fixedActual")
            End Set
        End Property
        
        Public Property chargedAmount() As AttributeType
            Get
                Return Me.chargedAmountField
            End Get
            Set
                Me.chargedAmountField = value
                Me.RaisePropertyChanged("chargedAmount")
            End Set
        End Property
        
        Public Property af1() As AttributeType
            Get
                Return Me.af1Field
            End Get
            Set
                Me.af1Field = value
                Me.RaisePropertyChanged("af1")
            End Set
        End Property
        
        Public Property af2() As AttributeType
            Get
                Return Me.af2Field
            End Get
            Set
                Me.af2Field = value
                Me.RaisePropertyChanged("af2")
            End Set
        End Property
        
        Public Property af3() As AttributeType
            Get
                Return Me.af3Field
            End Get
            Set
                Me.af3Field = value
                Me.RaisePropertyChanged("af3")
            End Set
        End Property
        
        Public Property af4() As AttributeType
            Get
                Return Me.af4Field
            End Get
            Set
                Me.af4Field = value
                Me.RaisePropertyChanged("af4")
            End Set
        End Property
        
        Public Property af5() As AttributeType
            Get
                Return Me.af5Field
            End Get
            Set
                Me.af5Field = value
                Me.RaisePropertyChanged("af5")
            End Set
        End Property
        
        Public Property af6() As AttributeType
            Get
                Return Me.af6Field
            End Get
            Set
                Me.af6Field = value
                Me.RaisePropertyChanged("af6")
            End Set
        End Property
        
        Public Property af7() As AttributeType
            Get
                Return Me.af7Field
            End Get
            Set
                Me.af7Field = value
                Me.RaisePropertyChanged("af7")
            End Set
        End Property
        
        Public Property af8() As AttributeType
            Get
                Return Me.af8Field
            End Get
            Set
                Me.af8Field = value
                Me.RaisePropertyChanged("af8")
            End Set
        End Property
        
        Public Property af9() As AttributeType
            Get
                Return Me.af9Field
            End Get
            Set
                Me.af9Field = value
                Me.RaisePropertyChanged("af9")
            End Set
        End Property
        
        Public Property af10() As AttributeType
            Get
                Return Me.af10Field
            End Get
            Set
                Me.af10Field = value
                Me.RaisePropertyChanged("af10")
            End Set
        End Property
        
        Public Property af11() As AttributeType
            Get
                Return Me.af11Field
            End Get
            Set
                Me.af11Field = value
                Me.RaisePropertyChanged("af11")
            End Set
        End Property
        
        Public Property af12() As AttributeType
            Get
                Return Me.af12Field
            End Get
            Set
                Me.af12Field = value
                Me.RaisePropertyChanged("af12")
            End Set
        End Property
        
        ''' <summary>
        ''' Storing expireDate and startDate separately means any rule between them is left to the
        ''' callers.
        ''' </summary>
        Public Property expireDate() As AttributeType
            Get
                Return Me.expireDateField
            End Get
            Set
                Me.expireDateField = value
                Me.RaisePropertyChanged("expireDate")
            End Set
        End Property
        
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
            End Set
        End Property
        
        Public Property encumberedAmt() As AttributeType
            Get
                Return Me.encumberedAmtField
            End Get
            Set
                Me.encumberedAmtField = value
                Me.RaisePropertyChanged("encumberedAmt")
            End Set
        End Property
        
        Public Property billedAmt() As AttributeType
            Get
                Return Me.billedAmtField
            End Get
            Set
                Me.billedAmtField = value
                Me.RaisePropertyChanged("billedAmt")
            End Set
        End Property
        
        Public Property creditAmount() As AttributeType
            Get
                Return Me.creditAmountField
            End Get
            Set
                Me.creditAmountField = value
                Me.RaisePropertyChanged("creditAmount")
            End Set
        End Property
        
        Public Property encCreditAmount() As AttributeType
            Get
                Return Me.encCreditAmountField
            End Get
            Set
                Me.encCreditAmountField = value
                Me.RaisePropertyChanged("encCreditAmount")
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
        
        ''' <summary>
        ''' The last property of the class; any property added later needs its own backing field, a
        ''' setter that raises the event, and a matching name literal.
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
        
        ''' <summary>
        ''' Raised once per setter call, so setting N properties produces N notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in is sent to handlers unchanged; handlers that compare it with property
        ''' names depend on the literals above.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Details element of an AePProCType entry. It declares no properties, so it serializes as an
    ''' empty element, and it never raises PropertyChanged, because nothing calls
    ''' RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProCTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No handler of this event is ever invoked, because no member of this class calls
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept so this class matches the shape of its siblings; nothing in the class calls it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named entry type for the Udf list, shaped like AePProCType: an attributes child followed by
    ''' a details child, each replaceable only as a whole object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The attributes child; it stays Nothing until assigned, and no default instance is
        ''' created.
        ''' </summary>
        Private attributesField As AePProEUdfTypeAttributes
        
        ''' <summary>
        ''' The details child; it starts as Nothing, like the attributes field.
        ''' </summary>
        Private detailsField As AePProEUdfTypeDetails
        
        ''' <summary>
        ''' Order:=0 places attributes first when the serializer writes the entry, ahead of details
        ''' at Order:=1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePProEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a new details object raises PropertyChanged only on this entry; changes made
        ''' inside the details object do not reach this entry's listeners.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePProEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by the two setters above after their field is stored; with no handler attached,
        ''' nothing happens.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Both setters pass literal names that must match their property names for bound listeners
        ''' to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
