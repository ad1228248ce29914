' Defines the XML data shapes for one web-service record and its user-defined-field entries, plus
' the SOAP request message that carries an update call. AeSAdjETypeAttributes holds the record's
' own values. AeSAdjETypeDetails holds an array of AeSAdjEUdfType entries, and each entry pairs an
' AeSAdjEUdfTypeAttributes block of values with an AeSAdjEUdfTypeDetails block. Every data class
' except the request message keeps its state in private fields behind properties. Each setter
' stores the value and then raises PropertyChanged with the property's own name. Element names,
' namespaces and nesting come from the serialization attributes, so renaming or reordering members
' changes the XML the service receives.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' AnonymousType true means the schema gives this shape no type name of its own. Its properties
    ''' are written as child elements inside whatever parent element holds an instance, qualified by
    ''' the namespace given here. Serializable also allows runtime serialization of the whole
    ''' object, and DebuggerStepThrough makes the debugger step over these accessors instead of into
    ''' them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSAdjETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every field in this class starts as Nothing. The XML serializer writes no element for a
        ''' reference member that is Nothing, so a property left unassigned is absent from the
        ''' outgoing XML rather than sent empty.
        ''' </summary>
        Private tranxNumField As AttributeType
        
        Private tranxDateField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private subledgerTypeField As AttributeType
        
        Private adjustmentTypeField As AttributeType
        
        Private adjustmentAmountField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private postFlagField As AttributeType
        
        Private longDescField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' No member here sets an explicit Order, so the serializer emits the twelve properties as
        ''' child elements in the sequence they are declared: tranxNum first, editClerk last. Moving
        ''' a property block reorders the elements the service sees, which matters if the receiving
        ''' schema expects a fixed sequence.
        ''' </summary>
        Public Property tranxNum() As AttributeType
            Get
                Return Me.tranxNumField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' tranxNum inside its callback already sees the new value rather than the old one.
                Me.tranxNumField = value
                ' The string passed must match the property name exactly; a misspelling still
                ' compiles, but listeners that filter on PropertyName would silently miss the
                ' change. No equality check is made, so assigning the same object again still
                ' raises the event. The same order and name rule hold for every setter below.
                Me.RaisePropertyChanged("tranxNum")
            End Set
        End Property
        
        Public Property tranxDate() As AttributeType
            Get
                Return Me.tranxDateField
            End Get
            Set
                Me.tranxDateField = value
                Me.RaisePropertyChanged("tranxDate")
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
        
        Public Property subledgerType() As AttributeType
            Get
                Return Me.subledgerTypeField
            End Get
            Set
                Me.subledgerTypeField = value
                Me.RaisePropertyChanged("subledgerType")
            End Set
        End Property
        
        Public Property adjustmentType() As AttributeType
            Get
                Return Me.adjustmentTypeField
            End Get
            Set
                Me.adjustmentTypeField = value
                Me.RaisePropertyChanged("adjustmentType")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every other value here, the amount is an AttributeType reference, not a numeric
        ''' type, so this class performs no arithmetic or range checking on it and accepts whatever
        ''' object is assigned, including Nothing.
        ''' </summary>
        Public Property adjustmentAmount() As AttributeType
            Get
                Return Me.adjustmentAmountField
            End Get
            Set
                Me.adjustmentAmountField = value
                Me.RaisePropertyChanged("adjustmentAmount")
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
        
        Public Property postFlag() As AttributeType
            Get
                Return Me.postFlagField
            End Get
            Set
                Me.postFlagField = value
                Me.RaisePropertyChanged("postFlag")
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
        ''' editDate and editClerk close the element sequence for this class. Any new property
        ''' declared after them would be serialized after editClerk.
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
        ''' VB creates the hidden delegate field for this event, and handlers attach with
        ''' AddHandler. Because the class is marked Serializable, that delegate is part of the
        ''' object's state for runtime serialization, though XML serialization ignores events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters can run safely while the
        ''' serializer fills a fresh object before anyone subscribes. Handlers run synchronously on
        ''' the caller's thread. If one throws, the exception leaves the setter after the field has
        ''' already changed. Protected access lets a derived class raise notifications for
        ''' properties it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This anonymous shape wraps only the list of user-defined-field entries. An instance with a
    ''' Nothing list serializes with no list element inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSAdjETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the array reference exactly as assigned. Nothing by default, and never copied or
        ''' resized by this class.
        ''' </summary>
        Private aeSAdjEUdfListField() As AeSAdjEUdfType
        
        ''' <summary>
        ''' The serializer writes a wrapper element named aeSAdjEUdfList and one aeSAdjEUdf child
        ''' per array slot. Two entries therefore produce an aeSAdjEUdfList element containing two
        ''' aeSAdjEUdf elements in array order. A Nothing array writes no wrapper at all, while a
        ''' zero-length array writes an empty wrapper. IsNullable false marks the item element as
        ''' not nillable in the schema.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSAdjEUdf", IsNullable:=false)>  _
        Public Property aeSAdjEUdfList() As AeSAdjEUdfType()
            Get
                Return Me.aeSAdjEUdfListField
            End Get
            Set
                ' Only replacing the whole array passes through this setter. Writing into an
                ' existing slot, such as assigning element 0 of the current array, changes the
                ' data without raising PropertyChanged, so bound views will not refresh for that
                ' edit.
                Me.aeSAdjEUdfListField = value
                Me.RaisePropertyChanged("aeSAdjEUdfList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the surrounding shapes, this one is not anonymous, so the schema knows it as a named
    ''' type in the given namespace. It is the element type of the aeSAdjEUdfList array and combines
    ''' one attributes block with one details block.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSAdjEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both fields start as Nothing. Either can be left unset, in which case its element is
        ''' simply left out of the serialized entry.
        ''' </summary>
        Private attributesField As AeSAdjEUdfTypeAttributes
        
        Private detailsField As AeSAdjEUdfTypeDetails
        
        ''' <summary>
        ''' Order 0 places attributes before details in each serialized entry. Once any member of a
        ''' class uses Order, the XML serializer requires every serialized member of that class to
        ''' declare one, so a new property added here without an Order would make serializer
        ''' construction fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSAdjEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 makes details the second child element. Reusing 0 or swapping the numbers would
        ''' change or break the element sequence the service reads.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSAdjEUdfTypeDetails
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
    ''' Anonymous shape holding tranxNum, sixty custom values custom001 through custom060, and then
    ''' editDate and editClerk: sixty-three AttributeType properties in all. Each one serializes as
    ''' its own child element inside the attributes element of an aeSAdjEUdf entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSAdjEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing in this class ties this value to the tranxNum of AeSAdjETypeAttributes. Each
        ''' object keeps its own reference, and setting one never updates the other.
        ''' </summary>
        Private tranxNumField As AttributeType
        
        ''' <summary>
        ''' The sixty custom fields are independent slots with no shared storage or indexing. A
        ''' caller that fills only some of them sends only those, since each slot still holding
        ''' Nothing produces no element.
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
        
        Private custom060Field As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' With no explicit Order, the output sequence is the declaration order here: tranxNum,
        ''' then custom001 up to custom060 in ascending order, then editDate and editClerk.
        ''' Inserting a new custom property between existing ones shifts every element after it.
        ''' </summary>
        Public Property tranxNum() As AttributeType
            Get
                Return Me.tranxNumField
            End Get
            Set
                Me.tranxNumField = value
                Me.RaisePropertyChanged("tranxNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Each custom setter follows the same pattern as tranxNum: store first, then notify using
        ''' a literal name that must stay in step with the property name if the property is ever
        ''' renamed.
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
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
        ''' custom060 is the last numbered slot. The class declares no indexer or collection over
        ''' these properties, so code that needs to walk them must name each one or use reflection.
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
        ''' editDate and editClerk are serialized after all sixty custom elements, so they close
        ''' each attributes element.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same mechanism as the other classes: the event is raised synchronously, and nothing
        ''' happens when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This shape declares no data members, so an instance serializes as an empty element while a
    ''' Nothing reference leaves the element out. It still implements INotifyPropertyChanged, which
    ''' lets it be handled the same way as the other shapes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSAdjEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes the SOAP message for the update call rather than a data shape. IsWrapped false
    ''' means the body holds the updateAeSAdjE element directly, with no extra wrapper element
    ''' around it. EditorBrowsable Advanced keeps the class out of default IntelliSense listings
    ''' without limiting its use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeSAdjERequest
        
        ''' <summary>
        ''' The single body part, placed first by Order 0 and written in the given namespace under
        ''' the field's name. It is a plain public field, so, unlike the data classes, assigning it
        ''' raises no change notification.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSAdjE As updateAeSAdjE
        
        ''' <summary>
        ''' Lets a caller create an empty request and assign updateAeSAdjE afterwards. The field
        ''' stays Nothing until then.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter has the same name as the field and its type; inside the body the bare name
        ''' refers to the parameter, which is why the assignment qualifies the field with Me.
        ''' </summary>
        Public Sub New(ByVal updateAeSAdjE As updateAeSAdjE)
            MyBase.New
            ' Stores the caller's reference as is, so later changes made through that object are
            ' visible in this request.
            Me.updateAeSAdjE = updateAeSAdjE
        End Sub
    End Class
End Namespace
