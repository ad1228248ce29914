Namespace FServicesPROD

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors when stepping into a
    ''' property call. DesignerCategory("code") makes the IDE open the file in the code editor
    ''' instead of a designer. Serializable allows the fields to be binary-serialized in addition to
    ''' the XML mapping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEvalType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This private field is not serialized by itself; XmlSerializer reads and writes through
        ''' the public property, so the XML element name follows the property, not the field.
        ''' </summary>
        Private attributesField As AeHEmpEvalTypeAttributes

        ''' <summary>
        ''' Holds the second child object. It stays Nothing until a caller or XmlSerializer assigns
        ''' it, and while it is Nothing no details element is written.
        ''' </summary>
        Private detailsField As AeHEmpEvalTypeDetails

        ''' <summary>
        ''' Order 0 and 1 make XmlSerializer write attributes before details. Once one serialized
        ''' member of a class carries an Order, every serialized member of that class must carry one
        ''' too, or building the serializer throws InvalidOperationException. A new element member
        ''' here therefore needs Order:=2 or higher.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHEmpEvalTypeAttributes
            Get
                ' Returns the stored reference itself, not a copy. A caller who edits the returned
                ' object changes what this wrapper will serialize.
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event is raised, so handlers read the new
                ' value. The event fires on every assignment, including the same reference again
                ' or Nothing. It does not track the inner object: changing attributes.rating
                ' raises on the attributes object only, not on this wrapper.
                Me.attributesField = value
                ' When XmlSerializer reads XML, it creates a fresh instance and assigns through
                ' this setter before any handler can be attached. The raise is therefore a no-op
                ' during deserialization, and handlers see only later changes.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' The details element uses the property name as its element name. It is qualified with the
        ''' namespace declared on this class's XmlType, the same as attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHEmpEvalTypeDetails
            Get
                ' This is Nothing when read XML had no details element or no caller has assigned
                ' one, so check for Nothing before calling into the result.
                Return Me.detailsField
            End Get
            Set
                ' Assigning Nothing drops the details element from the next write, and the setter
                ' still raises the event below.
                Me.detailsField = value
                ' The name passed must match the property name exactly, here details. A handler
                ' comparing PropertyName against the property name would otherwise miss this
                ' change.
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own PropertyChanged event. A handler on this wrapper sees only
        ''' the replacement of the whole attributes or details object, not edits inside them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is Protected so that a derived class can raise the event for its own members.
        ''' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on the
        ''' thread that calls the setter. An exception in a handler therefore propagates out of the
        ''' setter after the field has already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on every raise. The sender is always this
            ' wrapper, never the child object that was swapped in or out.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds the eight evaluation values that sit under the attributes element. AnonymousType:=true
    ''' maps the class to an unnamed type written inline inside its parent element, so the class
    ''' name never appears in the XML, only the element name attributes. Its properties carry no
    ''' Order, so the serializer writes them in declaration order: shopPerson first, then evalDate,
    ''' through to editClerk.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEvalTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Like every field in this class, this starts as Nothing. Nothing in this class creates
        ''' AttributeType instances, so callers must supply them.
        ''' </summary>
        Private shopPersonField As AttributeType

        ''' <summary>
        ''' This backs evalDate and holds whatever AttributeType the caller assigns, with no date
        ''' conversion here.
        ''' </summary>
        Private evalDateField As AttributeType

        Private descriptionField As AttributeType

        Private ratingField As AttributeType

        ''' <summary>
        ''' This backs incrseAmt. It is read and written separately from incrsePercentField, which
        ''' sits next to it.
        ''' </summary>
        Private incrseAmtField As AttributeType

        Private incrsePercentField As AttributeType

        ''' <summary>
        ''' This backs editDate. It changes only when editDate is assigned, never as a side effect
        ''' of another setter.
        ''' </summary>
        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' A property left as Nothing is left out of the written XML entirely rather than sent as
        ''' an empty element. An element missing from incoming XML leaves its property Nothing, so
        ''' readers must check for Nothing before use.
        ''' </summary>
        Public Property shopPerson() As AttributeType
            Get
                ' Returns the stored reference as it is. Edits made to that AttributeType are not
                ' reported by this class, because only reassigning the property raises
                ' PropertyChanged here.
                Return Me.shopPersonField
            End Get
            Set
                ' Store first, then raise, so a handler that reads shopPerson sees the value just
                ' assigned.
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property

        ''' <summary>
        ''' Every value, including the date and the rating, is an AttributeType. No parsing, format
        ''' check or range check happens in this class.
        ''' </summary>
        Public Property evalDate() As AttributeType
            Get
                ' This returns Nothing when the incoming XML had no evalDate element. There is no
                ' fallback value.
                Return Me.evalDateField
            End Get
            Set
                ' Any AttributeType is accepted, including Nothing, and the event still fires
                ' either way.
                Me.evalDateField = value
                Me.RaisePropertyChanged("evalDate")
            End Set
        End Property

        Public Property description() As AttributeType
            Get
                ' The getter returns the stored reference with no default, so an absent
                ' description element reads back as Nothing.
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property

        Public Property rating() As AttributeType
            Get
                ' rating is held the same way as every other value. Comparing or ranking ratings
                ' is left to the caller.
                Return Me.ratingField
            End Get
            Set
                ' The setter does not compare old and new values, so assigning the same rating
                ' twice raises PropertyChanged twice.
                Me.ratingField = value
                Me.RaisePropertyChanged("rating")
            End Set
        End Property

        ''' <summary>
        ''' incrseAmt and incrsePercent are independent. Nothing here derives one from the other,
        ''' and nothing prevents both from being set at once.
        ''' </summary>
        Public Property incrseAmt() As AttributeType
            Get
                Return Me.incrseAmtField
            End Get
            Set
                Me.incrseAmtField = value
                Me.RaisePropertyChanged("incrseAmt")
            End Set
        End Property

        Public Property incrsePercent() As AttributeType
            Get
                ' Reading incrsePercent does not consult incrseAmt. Callers that need one of the
                ' two must check each for Nothing.
                Return Me.incrsePercentField
            End Get
            Set
                Me.incrsePercentField = value
                Me.RaisePropertyChanged("incrsePercent")
            End Set
        End Property

        ''' <summary>
        ''' editDate and editClerk are ordinary values. Setting any other property does not update
        ''' them, so the caller must fill them in when recording an edit.
        ''' </summary>
        Public Property editDate() As AttributeType
            Get
                ' This returns the last editDate assigned or read from XML, unchanged by edits to
                ' the other seven values.
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property

        Public Property editClerk() As AttributeType
            Get
                ' editClerk is the last element this class writes, so a property added after it in
                ' the class would follow it in the XML.
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property

        ''' <summary>
        ''' Handlers attached here hear all eight setters. PropertyName carries the changed
        ''' property's name, for example rating, so one handler can switch on it to tell the values
        ''' apart.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This handles change notification for the eight evaluation values only, raising
        ''' synchronously with the property name passed by each setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This runs on the caller's thread with no locking. Concurrent setters can raise
            ' events in an order that differs from the order in which the fields were finally
            ' left.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no properties of its own. XmlSerializer therefore writes an assigned instance as an
    ''' empty details element, and child elements inside an incoming details element are not mapped
    ''' to anything here. Like the attributes class, it is an anonymous type, so only the element
    ''' name details identifies it in XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEvalTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The class has no property setters, so this event is raised only if a derived class calls
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A derived class passing its own property name here gets the same notification
            ' behaviour as the setters in the other classes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has the same two-part layout as AeHEmpEvalType: an attributes object written first and a
    ''' details object written second. It is not an anonymous type, so it keeps its class name as a
    ''' named type in the declared XML namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This holds shopPerson, the sixty custom values and the edit stamp. It is Nothing until
        ''' assigned.
        ''' </summary>
        Private attributesField As AeHEmpEUdfTypeAttributes

        ''' <summary>
        ''' This is Nothing until assigned. While it is Nothing, no details element is written for
        ''' this wrapper.
        ''' </summary>
        Private detailsField As AeHEmpEUdfTypeDetails

        ''' <summary>
        ''' The same Order rule applies here: attributes is written first and details second. Any
        ''' new serialized member must also get an explicit Order, or the serializer for this type
        ''' cannot be built.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHEmpEUdfTypeAttributes
            Get
                ' Returns the live attributes object. Handlers for the custom values belong on
                ' that object, not here.
                Return Me.attributesField
            End Get
            Set
                ' Replacing the whole attributes object does not move handlers attached to the old
                ' object over to the new one. They stay on the old object and stop hearing changes
                ' to what this wrapper now holds.
                Me.attributesField = value
                ' The name raised is attributes, the same text as the property and its XML
                ' element.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHEmpEUdfTypeDetails
            Get
                ' This returns Nothing unless details was assigned or present in the XML that was
                ' read.
                Return Me.detailsField
            End Get
            Set
                ' Assigning Nothing removes the details element from the next write and still
                ' raises the event.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' This event fires only when the attributes or details reference is replaced. Edits to the
        ''' sixty custom values are raised on the attributes object, so handlers must be attached
        ''' there to see them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this wrapper. Nothing here forwards events raised by the attributes or
            ' details objects.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds sixty-three values, all of type AttributeType, under one attributes element. None of
    ''' its properties has an Order. If any one of them is given an Order, all sixty-three must get
    ''' one, or XmlSerializer cannot build a serializer for the parent type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Only the public properties below are mapped to XML. The order of these private fields
        ''' does not affect the element order on the wire.
        ''' </summary>
        Private shopPersonField As AttributeType

        ''' <summary>
        ''' The fields custom001Field through custom060Field each back the custom property with the
        ''' same number. The three-digit number in a field name matches the number in its property
        ''' name.
        ''' </summary>
        Private custom001Field As AttributeType

        Private custom002Field As AttributeType

        Private custom003Field As AttributeType

        Private custom004Field As AttributeType

        Private custom005Field As AttributeType

        Private custom006Field As AttributeType

        Private custom007Field As AttributeType

        Private custom008Field As AttributeType

        Private custom009Field As AttributeType

        Private custom010Field As AttributeType

        Private custom011Field As AttributeType

        Private custom012Field As AttributeType

        Private custom013Field As AttributeType

        Private custom014Field As AttributeType

        Private custom015Field As AttributeType

        Private custom016Field As AttributeType

        Private custom017Field As AttributeType

        Private custom018Field As AttributeType

        Private custom019Field As AttributeType

        ''' <summary>
        ''' Past custom009, the fields still use three digits, so the twentieth is custom020Field
        ''' and not custom20Field.
        ''' </summary>
        Private custom020Field As AttributeType

        Private custom021Field As AttributeType

        Private custom022Field As AttributeType

        Private custom023Field As AttributeType

        Private custom024Field As AttributeType

        Private custom025Field As AttributeType

        Private custom026Field As AttributeType

        Private custom027Field As AttributeType

        Private custom028Field As AttributeType

        Private custom029Field As AttributeType

        Private custom030Field As AttributeType

        Private custom031Field As AttributeType

        Private custom032Field As AttributeType

        Private custom033Field As AttributeType

        Private custom034Field As AttributeType

        Private custom035Field As AttributeType

        Private custom036Field As AttributeType

        Private custom037Field As AttributeType

        Private custom038Field As AttributeType

        Private custom039Field As AttributeType

        Private custom040Field As AttributeType

        Private custom041Field As AttributeType

        Private custom042Field As AttributeType

        Private custom043Field As AttributeType

        Private custom044Field As AttributeType

        Private custom045Field As AttributeType

        Private custom046Field As AttributeType

        Private custom047Field As AttributeType

        Private custom048Field As AttributeType

        Private custom049Field As AttributeType

        Private custom050Field As AttributeType

        Private custom051Field As AttributeType

        Private custom052Field As AttributeType

        Private custom053Field As AttributeType

        Private custom054Field As AttributeType

        Private custom055Field As AttributeType

        Private custom056Field As AttributeType

        Private custom057Field As AttributeType

        Private custom058Field As AttributeType

        Private custom059Field As AttributeType

        ''' <summary>
        ''' This is the last of the sixty custom fields. A sixty-first value needs a field, a
        ''' property and a matching name string in that property's setter.
        ''' </summary>
        Private custom060Field As AttributeType

        ''' <summary>
        ''' This backs editDate. Setting any custom value does not update it.
        ''' </summary>
        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' shopPerson is written before custom001. This class holds its own shopPerson value,
        ''' separate from the evaluation attributes class.
        ''' </summary>
        Public Property shopPerson() As AttributeType
            Get
                ' This returns Nothing when the incoming XML had no shopPerson element.
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property

        ''' <summary>
        ''' The custom properties run from custom001 to custom060, using three zero-padded digits,
        ''' and that text is also the element name. Each setter raises its own name as a string. The
        ''' string must equal the property name exactly, or a binding to that property misses the
        ''' change; for example, custom005 raising "custom05" would go unseen.
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                ' Returns the stored AttributeType as it is. An element missing from read XML
                ' leaves it Nothing.
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' The string custom001 is the property name and also the XML element name.
                ' Bindings and serialized data therefore use the same text.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property

        Public Property custom002() As AttributeType
            Get
                Return Me.custom002Field
            End Get
            Set
                Me.custom002Field = value
                ' The raised name must keep the leading zeros. For example, custom002 raised as
                ' custom2 would not match the property.
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property

        Public Property custom003() As AttributeType
            Get
                Return Me.custom003Field
            End Get
            Set
                Me.custom003Field = value
                Me.RaisePropertyChanged("custom003")
            End Set
        End Property

        Public Property custom004() As AttributeType
            Get
                Return Me.custom004Field
            End Get
            Set
                Me.custom004Field = value
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property

        Public Property custom005() As AttributeType
            Get
                Return Me.custom005Field
            End Get
            Set
                Me.custom005Field = value
                Me.RaisePropertyChanged("custom005")
            End Set
        End Property

        Public Property custom006() As AttributeType
            Get
                Return Me.custom006Field
            End Get
            Set
                Me.custom006Field = value
                Me.RaisePropertyChanged("custom006")
            End Set
        End Property

        Public Property custom007() As AttributeType
            Get
                Return Me.custom007Field
            End Get
            Set
                Me.custom007Field = value
                Me.RaisePropertyChanged("custom007")
            End Set
        End Property

        Public Property custom008() As AttributeType
            Get
                Return Me.custom008Field
            End Get
            Set
                Me.custom008Field = value
                Me.RaisePropertyChanged("custom008")
            End Set
        End Property

        Public Property custom009() As AttributeType
            Get
                Return Me.custom009Field
            End Get
            Set
                Me.custom009Field = value
                Me.RaisePropertyChanged("custom009")
            End Set
        End Property

        ''' <summary>
        ''' custom010 is the first two-digit number. The name keeps three digits, so the raised
        ''' string is custom010, not custom10.
        ''' </summary>
        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set
                Me.custom010Field = value
                ' The string differs from custom001's only in its digits. A copy that keeps the
                ' wrong digits would raise another property's name, and a binding to custom010
                ' would miss the change.
                Me.RaisePropertyChanged("custom010")
            End Set
        End Property

        Public Property custom011() As AttributeType
            Get
                Return Me.custom011Field
            End Get
            Set
                Me.custom011Field = value
                Me.RaisePropertyChanged("custom011")
            End Set
        End Property

        Public Property custom012() As AttributeType
            Get
                Return Me.custom012Field
            End Get
            Set
                Me.custom012Field = value
                Me.RaisePropertyChanged("custom012")
            End Set
        End Property

        Public Property custom013() As AttributeType
            Get
                Return Me.custom013Field
            End Get
            Set
                Me.custom013Field = value
                Me.RaisePropertyChanged("custom013")
            End Set
        End Property

        Public Property custom014() As AttributeType
            Get
                Return Me.custom014Field
            End Get
            Set
                Me.custom014Field = value
                Me.RaisePropertyChanged("custom014")
            End Set
        End Property

        Public Property custom015() As AttributeType
            Get
                Return Me.custom015Field
            End Get
            Set
                Me.custom015Field = value
                Me.RaisePropertyChanged("custom015")
            End Set
        End Property

        Public Property custom016() As AttributeType
            Get
                Return Me.custom016Field
            End Get
            Set
                Me.custom016Field = value
                Me.RaisePropertyChanged("custom016")
            End Set
        End Property

        Public Property custom017() As AttributeType
            Get
                Return Me.custom017Field
            End Get
            Set
                Me.custom017Field = value
                Me.RaisePropertyChanged("custom017")
            End Set
        End Property

        Public Property custom018() As AttributeType
            Get
                Return Me.custom018Field
            End Get
            Set
                Me.custom018Field = value
                Me.RaisePropertyChanged("custom018")
            End Set
        End Property

        Public Property custom019() As AttributeType
            Get
                Return Me.custom019Field
            End Get
            Set
                Me.custom019Field = value
                Me.RaisePropertyChanged("custom019")
            End Set
        End Property

        ''' <summary>
        ''' custom020 is written twentieth among the custom elements because the custom properties
        ''' are declared in numeric order.
        ''' </summary>
        Public Property custom020() As AttributeType
            Get
                Return Me.custom020Field
            End Get
            Set
                Me.custom020Field = value
                Me.RaisePropertyChanged("custom020")
            End Set
        End Property

        Public Property custom021() As AttributeType
            Get
                Return Me.custom021Field
            End Get
            Set
                Me.custom021Field = value
                Me.RaisePropertyChanged("custom021")
            End Set
        End Property

        Public Property custom022() As AttributeType
            Get
                Return Me.custom022Field
            End Get
            Set
                Me.custom022Field = value
                Me.RaisePropertyChanged("custom022")
            End Set
        End Property

        Public Property custom023() As AttributeType
            Get
                Return Me.custom023Field
            End Get
            Set
                Me.custom023Field = value
                Me.RaisePropertyChanged("custom023")
            End Set
        End Property

        Public Property custom024() As AttributeType
            Get
                Return Me.custom024Field
            End Get
            Set
                Me.custom024Field = value
                Me.RaisePropertyChanged("custom024")
            End Set
        End Property

        Public Property custom025() As AttributeType
            Get
                Return Me.custom025Field
            End Get
            Set
                Me.custom025Field = value
                Me.RaisePropertyChanged("custom025")
            End Set
        End Property

        Public Property custom026() As AttributeType
            Get
                Return Me.custom026Field
            End Get
            Set
                Me.custom026Field = value
                Me.RaisePropertyChanged("custom026")
            End Set
        End Property

        Public Property custom027() As AttributeType
            Get
                Return Me.custom027Field
            End Get
            Set
                Me.custom027Field = value
                Me.RaisePropertyChanged("custom027")
            End Set
        End Property

        Public Property custom028() As AttributeType
            Get
                Return Me.custom028Field
            End Get
            Set
                Me.custom028Field = value
                Me.RaisePropertyChanged("custom028")
            End Set
        End Property

        Public Property custom029() As AttributeType
            Get
                Return Me.custom029Field
            End Get
            Set
                Me.custom029Field = value
                Me.RaisePropertyChanged("custom029")
            End Set
        End Property

        ''' <summary>
        ''' As with every custom setter, this stores first and raises second, so a handler reading
        ''' custom030 sees the new value.
        ''' </summary>
        Public Property custom030() As AttributeType
            Get
                Return Me.custom030Field
            End Get
            Set
                Me.custom030Field = value
                Me.RaisePropertyChanged("custom030")
            End Set
        End Property

        Public Property custom031() As AttributeType
            Get
                Return Me.custom031Field
            End Get
            Set
                Me.custom031Field = value
                Me.RaisePropertyChanged("custom031")
            End Set
        End Property

        Public Property custom032() As AttributeType
            Get
                Return Me.custom032Field
            End Get
            Set
                Me.custom032Field = value
                Me.RaisePropertyChanged("custom032")
            End Set
        End Property

        Public Property custom033() As AttributeType
            Get
                Return Me.custom033Field
            End Get
            Set
                Me.custom033Field = value
                Me.RaisePropertyChanged("custom033")
            End Set
        End Property

        Public Property custom034() As AttributeType
            Get
                Return Me.custom034Field
            End Get
            Set
                Me.custom034Field = value
                Me.RaisePropertyChanged("custom034")
            End Set
        End Property

        Public Property custom035() As AttributeType
            Get
                Return Me.custom035Field
            End Get
            Set
                Me.custom035Field = value
                Me.RaisePropertyChanged("custom035")
            End Set
        End Property

        Public Property custom036() As AttributeType
            Get
                Return Me.custom036Field
            End Get
            Set
                Me.custom036Field = value
                Me.RaisePropertyChanged("custom036")
            End Set
        End Property

        Public Property custom037() As AttributeType
            Get
                Return Me.custom037Field
            End Get
            Set
                Me.custom037Field = value
                Me.RaisePropertyChanged("custom037")
            End Set
        End Property

        Public Property custom038() As AttributeType
            Get
                Return Me.custom038Field
            End Get
            Set
                Me.custom038Field = value
                Me.RaisePropertyChanged("custom038")
            End Set
        End Property

        Public Property custom039() As AttributeType
            Get
                Return Me.custom039Field
            End Get
            Set
                Me.custom039Field = value
                Me.RaisePropertyChanged("custom039")
            End Set
        End Property

        Public Property custom040() As AttributeType
            Get
                Return Me.custom040Field
            End Get
            Set
                Me.custom040Field = value
                Me.RaisePropertyChanged("custom040")
            End Set
        End Property

        Public Property custom041() As AttributeType
            Get
                Return Me.custom041Field
            End Get
            Set
                Me.custom041Field = value
                Me.RaisePropertyChanged("custom041")
            End Set
        End Property

        Public Property custom042() As AttributeType
            Get
                Return Me.custom042Field
            End Get
            Set
                Me.custom042Field = value
                Me.RaisePropertyChanged("custom042")
            End Set
        End Property

        Public Property custom043() As AttributeType
            Get
                Return Me.custom043Field
            End Get
            Set
                Me.custom043Field = value
                Me.RaisePropertyChanged("custom043")
            End Set
        End Property

        Public Property custom044() As AttributeType
            Get
                Return Me.custom044Field
            End Get
            Set
                Me.custom044Field = value
                Me.RaisePropertyChanged("custom044")
            End Set
        End Property

        Public Property custom045() As AttributeType
            Get
                Return Me.custom045Field
            End Get
            Set
                Me.custom045Field = value
                Me.RaisePropertyChanged("custom045")
            End Set
        End Property

        Public Property custom046() As AttributeType
            Get
                Return Me.custom046Field
            End Get
            Set
                Me.custom046Field = value
                Me.RaisePropertyChanged("custom046")
            End Set
        End Property

        Public Property custom047() As AttributeType
            Get
                Return Me.custom047Field
            End Get
            Set
                Me.custom047Field = value
                Me.RaisePropertyChanged("custom047")
            End Set
        End Property

        Public Property custom048() As AttributeType
            Get
                Return Me.custom048Field
            End Get
            Set
                Me.custom048Field = value
                Me.RaisePropertyChanged("custom048")
            End Set
        End Property

        Public Property custom049() As AttributeType
            Get
                Return Me.custom049Field
            End Get
            Set
                Me.custom049Field = value
                Me.RaisePropertyChanged("custom049")
            End Set
        End Property

        ''' <summary>
        ''' custom050 is written after custom049 and before custom051, following declaration order
        ''' rather than any sort.
        ''' </summary>
        Public Property custom050() As AttributeType
            Get
                Return Me.custom050Field
            End Get
            Set
                Me.custom050Field = value
                Me.RaisePropertyChanged("custom050")
            End Set
        End Property

        Public Property custom051() As AttributeType
            Get
                Return Me.custom051Field
            End Get
            Set
                Me.custom051Field = value
                Me.RaisePropertyChanged("custom051")
            End Set
        End Property

        Public Property custom052() As AttributeType
            Get
                Return Me.custom052Field
            End Get
            Set
                Me.custom052Field = value
                Me.RaisePropertyChanged("custom052")
            End Set
        End Property

        Public Property custom053() As AttributeType
            Get
                Return Me.custom053Field
            End Get
            Set
                Me.custom053Field = value
                Me.RaisePropertyChanged("custom053")
            End Set
        End Property

        Public Property custom054() As AttributeType
            Get
                Return Me.custom054Field
            End Get
            Set
                Me.custom054Field = value
                Me.RaisePropertyChanged("custom054")
            End Set
        End Property

        Public Property custom055() As AttributeType
            Get
                Return Me.custom055Field
            End Get
            Set
                Me.custom055Field = value
                Me.RaisePropertyChanged("custom055")
            End Set
        End Property

        Public Property custom056() As AttributeType
            Get
                Return Me.custom056Field
            End Get
            Set
                Me.custom056Field = value
                Me.RaisePropertyChanged("custom056")
            End Set
        End Property

        Public Property custom057() As AttributeType
            Get
                Return Me.custom057Field
            End Get
            Set
                Me.custom057Field = value
                Me.RaisePropertyChanged("custom057")
            End Set
        End Property

        Public Property custom058() As AttributeType
            Get
                Return Me.custom058Field
            End Get
            Set
                Me.custom058Field = value
                Me.RaisePropertyChanged("custom058")
            End Set
        End Property

        Public Property custom059() As AttributeType
            Get
                Return Me.custom059Field
            End Get
            Set
                Me.custom059Field = value
                Me.RaisePropertyChanged("custom059")
            End Set
        End Property

        ''' <summary>
        ''' custom060 is the last custom property. Incoming elements such as custom061 have no
        ''' property here and are not mapped.
        ''' </summary>
        Public Property custom060() As AttributeType
            Get
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                ' The raised name custom060 completes the run from custom001. The editDate and
                ' editClerk setters raise their own names.
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property

        ''' <summary>
        ''' editDate and editClerk are declared after custom060, so they are written after all sixty
        ''' custom elements. A property declared after editClerk would be written last of all.
        ''' </summary>
        Public Property editDate() As AttributeType
            Get
                ' This returns the stored reference, which a caller must set when recording an
                ' edit.
                Return Me.editDateField
            End Get
            Set
                ' Assigning editDate does not touch editClerk. Callers that record both must set
                ' each one.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property

        Public Property editClerk() As AttributeType
            Get
                ' This returns Nothing when no editClerk element was read or assigned.
                Return Me.editClerkField
            End Get
            Set
                ' Store first, then raise, so handlers see the new editClerk.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property

        ''' <summary>
        ''' A single handler here hears changes to shopPerson, all sixty custom values, editDate and
        ''' editClerk, told apart only by PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every one of the sixty-three setters passes its own name here. A misspelled name still
        ''' raises the event, but bindings keyed to the real property name ignore it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each raise builds a fresh PropertyChangedEventArgs holding only the name. The old
            ' and new values are not passed, so a handler must read the property back.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
