' Defines record types that XmlSerializer reads and writes for an XML web service namespace: two
' flat attribute records, an empty details record, and a wrapper that pairs one attributes part
' with one details part. Every data member is a private AttributeType field behind a public
' property. Each setter stores the value and then calls RaisePropertyChanged with the property's
' own name, so any INotifyPropertyChanged listener, such as a bound control, hears each
' assignment. On reading, XmlSerializer creates each object and fills it through these setters; on
' writing, it reads the getters back. The anonymous types have no schema name of their own and
' appear only as element content inside an enclosing type, as AeSPcoDTypeAttributes does under
' AeSPcoDType.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSLocProgramUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeSLocProgramUdfTypeAttributes keeps sixty-eight AttributeType fields: six leading ones,
        ''' sixty numbered slots, and two edit fields at the end. Each field keeps its default value
        ''' until its setter runs. During deserialization that happens only when the incoming XML
        ''' carries an element of the matching name.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private locIdField As AttributeType
        
        Private seqField As AttributeType
        
        Private programCdField As AttributeType
        
        ''' <summary>
        ''' custom001Field through custom060Field are sixty numbered slots, all handled identically.
        ''' No slot gets its own type, check or rule in this class, so what each one holds is
        ''' decided entirely by the code that fills it.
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
        ''' No XmlElement or XmlAttribute attribute renames this property, so XmlSerializer maps it
        ''' to a child element named regionCode in the service namespace. Every other property in
        ''' the class follows the same rule.
        ''' </summary>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads regionCode
                ' back inside PropertyChanged sees the new value. Swapping these two lines would
                ' hand listeners the old value while telling them it changed.
                Me.regionCodeField = value
                ' The literal must match the property name exactly, because listeners such as data
                ' binding compare it to member names. Renaming the property without renaming this
                ' string stops updates from reaching bound targets, and the compiler will not
                ' report it.
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        ''' <summary>
        ''' No comparison is made before storing, so assigning the value the property already holds
        ''' still raises PropertyChanged. Listeners that react to events therefore see one
        ''' notification per assignment, not one per real change.
        ''' </summary>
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
        
        ''' <summary>
        ''' locId and seq also appear under the same names in AeSPcoDTypeAttributes. Code can
        ''' therefore copy them across with plain assignments, and each assignment fires an event on
        ''' the target object.
        ''' </summary>
        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                Me.RaisePropertyChanged("locId")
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
        
        Public Property programCd() As AttributeType
            Get
                Return Me.programCdField
            End Get
            Set
                Me.programCdField = value
                Me.RaisePropertyChanged("programCd")
            End Set
        End Property
        
        ''' <summary>
        ''' First of sixty slots named with three zero-padded digits, custom001 to custom060. The
        ''' padding is part of the element name in the XML, so an element named custom1 or custom01
        ''' would not be read into this property.
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' Each numbered setter passes its own literal. A copied block for a new slot
                ' therefore needs both the field reference and this string changed, or listeners
                ' would be told about the wrong slot.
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
        
        ''' <summary>
        ''' Reading a slot that was never set, or whose element was absent from the parsed XML,
        ''' returns the field's default value. Callers must handle that case before using the
        ''' result.
        ''' </summary>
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
        
        ''' <summary>
        ''' Handlers run synchronously inside this setter, after the field has already been written.
        ''' A slow handler delays the caller, and a throwing handler makes the assignment appear to
        ''' fail even though the new value stays stored.
        ''' </summary>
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
        ''' No setter validates, trims or checks length, so whatever AttributeType value is assigned
        ''' is stored as given.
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
        
        ''' <summary>
        ''' The event is a multicast delegate, so handlers are called in the order they were
        ''' attached. If one throws, the handlers after it are not called for that assignment.
        ''' </summary>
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
        ''' DebuggerStepThrough on the class makes the debugger step over these getters and setters.
        ''' To watch a slot change, put a breakpoint in a PropertyChanged handler rather than trying
        ''' to step into the property.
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
        
        ''' <summary>
        ''' SerializableAttribute also allows formatter-based serialization, which restores the
        ''' private fields directly. That path never goes through these setters, so no events are
        ''' raised while an object is restored that way.
        ''' </summary>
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
        
        ''' <summary>
        ''' None of these properties carries an Order. Nothing declared in this class fixes where
        ''' custom040 appears in written XML relative to custom039 or custom041.
        ''' </summary>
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
        
        ''' <summary>
        ''' No locking surrounds the field write or the event. If several threads assign at once,
        ''' one thread's notification can arrive after another thread has already stored a different
        ''' value.
        ''' </summary>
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
        ''' Filling all sixty slots one after another produces sixty separate events per object, one
        ''' per slot, even when a listener cares about only a few of them.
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
        ''' Last numbered slot. An element such as custom061 in incoming XML has no matching
        ''' property, and XmlSerializer's default handling passes over unknown elements instead of
        ''' failing the read.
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
        ''' Typed AttributeType like every other member, so no date parsing, formatting or time-zone
        ''' handling happens in this class. Any conversion is up to the code that builds or reads
        ''' the AttributeType value.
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
        ''' The base is plain Object, so this event is declared here rather than inherited. A
        ''' listener attached through the INotifyPropertyChanged interface and one attached with
        ''' AddHandler on the class reach this same event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and types derived from it can fire the event. In Visual
        ''' Basic, RaiseEvent does nothing when no handler is attached, so setters work unchanged on
        ''' objects nobody observes, including the new instances XmlSerializer fills while reading.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, so a single handler attached to many records can tell them apart
            ' by sender and then by PropertyName.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSLocProgramUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries the same event and raiser as its sibling types, so it can be observed and bound
        ''' the same way as the other records.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This raiser is not shared with the other types, because each class inherits directly
        ''' from Object. Every type therefore keeps its own copy, and a change to how events are
        ''' raised has to be made in each one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSPcoDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The wrapper holds one attributes part and one details part, both unset until assigned.
        ''' Assigning either one replaces the whole part and raises a single event for it, not one
        ''' for each member inside it.
        ''' </summary>
        Private attributesField As AeSPcoDTypeAttributes
        
        Private detailsField As AeSPcoDTypeDetails
        
        ''' <summary>
        ''' Order:=0 makes XmlSerializer write the attributes element before details. Once Order
        ''' appears on one member, XmlSerializer requires it on every serialized public member of
        ''' the type. A new property here therefore needs its own Order, for example Order:=2, or
        ''' building the serializer fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSPcoDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' A handler on the wrapper learns only that the attributes reference was replaced.
                ' To follow edits inside the new part, it must attach to that part's own
                ' PropertyChanged and detach from the old part so the old part's later edits stop
                ' reporting.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 puts details after attributes in written output. Order values only rank
        ''' members, so renumbering both gives the same output as long as their relative order is
        ''' kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSPcoDTypeDetails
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
    Partial Public Class AeSPcoDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeSPcoDTypeAttributes keeps seventeen AttributeType fields. regionCode, facId, bldg,
        ''' locId, seq, editDate and editClerk share names with AeSLocProgramUdfTypeAttributes, but
        ''' the two classes have no common base. Code that treats them alike has to copy values
        ''' property by property.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        ''' <summary>
        ''' locationCode and locId are independent fields, and nothing in this class keeps them
        ''' consistent with each other.
        ''' </summary>
        Private locationCodeField As AttributeType
        
        Private locIdField As AttributeType
        
        Private seqField As AttributeType
        
        Private companyIdField As AttributeType
        
        Private deptIdField As AttributeType
        
        Private ocCodeField As AttributeType
        
        ''' <summary>
        ''' dateFrom and dateTo are stored separately, with no check that one comes before the
        ''' other. An inverted range is stored and serialized exactly as assigned.
        ''' </summary>
        Private dateFromField As AttributeType
        
        Private dateToField As AttributeType
        
        ''' <summary>
        ''' No range is applied here or to sqft. Any AttributeType value, whatever quantity it
        ''' stands for, passes through the setter unchanged.
        ''' </summary>
        Private percentOccupancyField As AttributeType
        
        Private sqftField As AttributeType
        
        Private lockedOccField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        ''' <summary>
        ''' As in AeSLocProgramUdfTypeAttributes, each element name equals its property name.
        ''' Because the type is anonymous, it appears in XML only as the content of the attributes
        ''' element of AeSPcoDType.
        ''' </summary>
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
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property companyId() As AttributeType
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
                Me.RaisePropertyChanged("companyId")
            End Set
        End Property
        
        Public Property deptId() As AttributeType
            Get
                Return Me.deptIdField
            End Get
            Set
                Me.deptIdField = value
                Me.RaisePropertyChanged("deptId")
            End Set
        End Property
        
        Public Property ocCode() As AttributeType
            Get
                Return Me.ocCodeField
            End Get
            Set
                Me.ocCodeField = value
                Me.RaisePropertyChanged("ocCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting dateFrom and then dateTo raises two separate events. A listener that validates
        ''' the range therefore sees an in-between state after the first assignment, in which the
        ''' pair may be inverted.
        ''' </summary>
        Public Property dateFrom() As AttributeType
            Get
                Return Me.dateFromField
            End Get
            Set
                Me.dateFromField = value
                Me.RaisePropertyChanged("dateFrom")
            End Set
        End Property
        
        Public Property dateTo() As AttributeType
            Get
                Return Me.dateToField
            End Get
            Set
                Me.dateToField = value
                Me.RaisePropertyChanged("dateTo")
            End Set
        End Property
        
        Public Property percentOccupancy() As AttributeType
            Get
                Return Me.percentOccupancyField
            End Get
            Set
                Me.percentOccupancyField = value
                Me.RaisePropertyChanged("percentOccupancy")
            End Set
        End Property
        
        Public Property sqft() As AttributeType
            Get
                Return Me.sqftField
            End Get
            Set
                Me.sqftField = value
                Me.RaisePropertyChanged("sqft")
            End Set
        End Property
        
        Public Property lockedOcc() As AttributeType
            Get
                Return Me.lockedOccField
            End Get
            Set
                Me.lockedOccField = value
                Me.RaisePropertyChanged("lockedOcc")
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
        ''' Listeners here receive the member-level events that the enclosing AeSPcoDType never
        ''' forwards, since the wrapper raises events only when a whole part is replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event arguments carry only the property name, with no old or new value. A
            ' handler that needs the previous value must have cached it before the assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
