' Holds data classes that XmlSerializer maps to and from elements in one XML namespace, and each
' class implements INotifyPropertyChanged so bound views see edits. Every property setter stores
' the incoming value in its private backing field first, then calls RaisePropertyChanged with the
' property's own name, which raises PropertyChanged with the instance as sender. AeCpExtFundType
' is the only class here with a named XML type, and it nests one AeCpExtFundTypeAttributes and one
' AeCpExtFundTypeDetails, written in that order. The two Attributes classes carry flat sets of
' AttributeType values, while both Details classes declare no data members and only the change
' event. No state is shared between instances, and nothing needs to be called in a set order
' beyond assigning a property before relying on its value.
Namespace QUADALIN

    ''' <summary>
    ''' AnonymousType:=true makes XmlSerializer treat this class as an unnamed complex type declared
    ''' inline inside an element, so it is not matched or emitted under a type name of its own. The
    ''' Namespace argument must match incoming documents exactly, or their elements are skipped and
    ''' the properties stay Nothing. DebuggerStepThrough makes stepping into these accessors skip
    ''' over them. With no XmlElementAttribute on any property, each one is written as an element
    ''' named exactly after the property, so renaming a property changes the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for transNo; it starts as Nothing, and the transNo setter is the only code
        ''' here that writes it.
        ''' </summary>
        Private transNoField As AttributeType

        ''' <summary>
        ''' First of sixty slots, custom001Field through custom060Field, that follow one pattern: a
        ''' private AttributeType field written only through its matching property, starting as
        ''' Nothing until that property is set or the deserializer fills it.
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
        ''' Last numbered slot; a new custom slot would need a field, a property and a
        ''' RaisePropertyChanged literal that all agree with one another.
        ''' </summary>
        Private custom060Field As AttributeType

        ''' <summary>
        ''' Backing store for editDate; like every field here, it holds whatever value was last
        ''' assigned, and the setter performs no check on it.
        ''' </summary>
        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' Written as a transNo element because no attribute renames it; the getter returns the
        ''' field unchanged, so reading it never raises PropertyChanged.
        ''' </summary>
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                ' The field is updated before the event fires, so a handler that reads transNo
                ' back inside PropertyChanged already sees the new value; swapping these two lines
                ' would hand handlers the old one.
                Me.transNoField = value
                ' There is no equality check: assigning the same value twice raises
                ' PropertyChanged twice, and assigning Nothing still notifies. The literal must
                ' match the property name exactly, since listeners look the property up by this
                ' string.
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property

        ''' <summary>
        ''' Same get/set shape as transNo; for example, setting custom001 to some value v stores v
        ''' in custom001Field and then raises PropertyChanged with sender Me and PropertyName
        ''' "custom001".
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' Each custom setter passes its own name; a setter that passed another slot's
                ' literal would notify listeners about that other property and leave bindings on
                ' this one stale.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property

        Public Property custom002() As AttributeType
            Get
                Return Me.custom002Field
            End Get
            Set
                Me.custom002Field = value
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

        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set
                Me.custom010Field = value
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
        ''' Last custom slot; while it is Nothing, XmlSerializer leaves its element out of the
        ''' output, because no IsNullable setting is applied to it.
        ''' </summary>
        Public Property custom060() As AttributeType
            Get
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property

        ''' <summary>
        ''' Set like the others with no conversion; this class neither formats nor checks the value
        ''' as a date, whatever AttributeType holds.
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

        ''' <summary>
        ''' Not filled in automatically when other properties change; it only changes when assigned
        ''' directly or read from XML.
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
        ''' Satisfies INotifyPropertyChanged; RaiseEvent does nothing when no handler is attached,
        ''' so setters behave the same with or without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can notify for properties it adds; every setter in this
        ''' class goes through here, making it the single place where notifications are built.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is allocated on every call, and handlers run
            ' synchronously on the setter's thread before the setter returns; an exception in a
            ' handler propagates out of the property assignment after the field has already been
            ' updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same anonymous-type mapping and namespace as the class above. With no readable and writable
    ''' public properties, this class serializes as an empty element, and any child content in
    ''' incoming XML is skipped rather than stored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing in this class raises the event unless a derived class calls
        ''' RaisePropertyChanged, because it has no setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Keeps the same signature as in the other classes, so a subclass adding properties can
        ''' follow the same store-then-notify pattern.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unlike its two parts, this class has no AnonymousType flag, so it maps to a named XML type
    ''' in the namespace. It only wraps two child objects and holds no scalar data of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' First child element; stays Nothing until assigned or deserialized, and while Nothing it
        ''' is omitted from written XML.
        ''' </summary>
        Private attributesField As AeCpExtFundTypeAttributes

        ''' <summary>
        ''' Second child; its type declares no data, so it contributes at most an empty element.
        ''' </summary>
        Private detailsField As AeCpExtFundTypeDetails

        ''' <summary>
        ''' Declared ahead of the properties here, unlike in the other classes; XmlSerializer does
        ''' not write events, so this position changes neither behaviour nor output.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Order:=0 and Order:=1 fix the element sequence as attributes before details. Once one
        ''' member carries Order, every serialized member of the class must carry it too, so a new
        ''' property here needs its own Order value or XmlSerializer rejects the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpExtFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the whole child raises "attributes" once here. Later edits inside the
                ' child raise the child's own event, not this one, because this class subscribes
                ' to neither child, so listeners on this object do not see them.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Order:=1 places details after attributes; the Order numbers, not the declaration
        ''' position, set the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpExtFundTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Assigning a new details object leaves any handlers on the previous one attached
                ' to that previous object; this class does not move or forward subscriptions.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Same helper as in the other classes; the only names passed to it here are "attributes"
        ''' and "details".
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Anonymous type in the same namespace holding eight AttributeType values. With no
    ''' XmlElementAttribute on its properties, element names equal property names, and no Order
    ''' numbers have to be kept in step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Shares the transNo name and AttributeType with the custom-slot class, but the two are
        ''' separate fields on separate classes, and nothing here keeps them equal.
        ''' </summary>
        Private transNoField As AttributeType

        Private fundingSourceField As AttributeType

        ''' <summary>
        ''' Stored as AttributeType rather than a numeric type, so no arithmetic, rounding or range
        ''' check happens in this class; any numeric handling belongs to code that reads the value.
        ''' </summary>
        Private amountField As AttributeType

        ''' <summary>
        ''' sequence, refSequence and seqNo are three independent fields; the setters never derive
        ''' one from another or check that they agree.
        ''' </summary>
        Private sequenceField As AttributeType

        Private refSequenceField As AttributeType

        Private seqNoField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property

        ''' <summary>
        ''' Holds whatever AttributeType is assigned; this class does no lookup or validation of the
        ''' funding source.
        ''' </summary>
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
        ''' Assigning an amount raises PropertyChanged with "amount" even when the value is
        ''' unchanged, so work driven by this event may run more often than the data changes.
        ''' </summary>
        Public Property amount() As AttributeType
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                Me.RaisePropertyChanged("amount")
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

        ''' <summary>
        ''' Not updated automatically: setting transNo or amount leaves editDate and editClerk as
        ''' they were.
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
        ''' Declared after the properties; handlers attached here only hear about this object's
        ''' eight properties, never about the class that contains it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same store-then-notify helper; the string literals passed in from the setters above are
        ''' the only link between a notification and its property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Anonymous, data-free counterpart of the custom-slot details class in the same namespace; its
    ''' only members are the notification event and helper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Never raised by this class itself, since it has no setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Left protected so a subclass that adds members can notify through the same path as every
        ''' other class here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
