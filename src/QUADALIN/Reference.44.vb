' Defines data shapes that XmlSerializer maps to and from XML elements in one fixed XML namespace,
' and every one of them raises PropertyChanged whenever a property setter runs. AeCPrjConPnchType
' is the only class here without AnonymousType set; it composes one AeCPrjConPnchTypeAttributes
' and one AeCPrjConPnchTypeDetails, written in that order. The other four classes are anonymous
' schema types that appear only nested inside an enclosing element. Each property keeps its value
' in a private field, and each setter assigns that field before calling its own class's
' RaisePropertyChanged with the property name as a literal string. No class shares state with
' another, so a change inside a nested object is reported only by that nested object. Option
' Strict Off permits implicit narrowing conversions and late binding anywhere in this file, so a
' type mismatch introduced by an edit may surface only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=True maps this class to an unnamed complex type declared inline under its
    ''' parent element, and Namespace places its child elements in the given XML namespace.
    ''' SerializableAttribute lets runtime formatters copy its fields, DebuggerStepThrough makes the
    ''' debugger step over its accessors, and DesignerCategory("code") keeps Visual Studio from
    ''' opening the file in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConDUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the value behind contractNo. Like every field in this class it starts as Nothing
        ''' and changes only through its property setter, so reading a property that was never
        ''' assigned, or whose element was absent from the parsed XML, returns Nothing.
        ''' </summary>
        Private contractNoField As AttributeType
        
        ''' <summary>
        ''' contractNo and lineSeq open both Attributes classes in this file with the same names and
        ''' the same type. No common base class or interface ties the two classes together, so
        ''' shared handling of these values has to go by property name.
        ''' </summary>
        Private lineSeqField As AttributeType
        
        ''' <summary>
        ''' custom001Field through custom060Field are sixty fields of one type. Together with
        ''' contractNo, lineSeq, editDate and editClerk, the class exposes 64 properties, each read
        ''' and written as a child element of the same name.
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
        
        ''' <summary>
        ''' editDate and editClerk close the field list, matching the last two properties of
        ''' AeCPrjConPnchTypeAttributes. No member here sets an Order, so the element order
        ''' XmlSerializer produces in practice follows property declaration order; moving these
        ''' declarations can change the XML that is written.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' The getter returns the stored field as is, with no validation. The setter stores the
        ''' value first and then raises PropertyChanged with "contractNo", so a handler that reads
        ''' contractNo from the sender already sees the new value.
        ''' </summary>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                ' This string must match the property name exactly. If the property is renamed but
                ' this literal is not, listeners that filter on PropertyName keep watching a name
                ' that no longer exists.
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                ' No comparison with the old value is made. Assigning the same lineSeq twice
                ' raises two events, and assigning Nothing is accepted and reported like any other
                ' value.
                Me.lineSeqField = value
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with one handler subscribed, setting custom001 stores the value and then runs
        ''' the handler with sender set to this instance and e.PropertyName equal to "custom001".
        ''' With no handler subscribed, the same assignment only stores the field.
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                ' The field is written before the event is raised. If a handler throws, the
                ' exception reaches the code that set custom001, but the new value is already
                ' stored.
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
        
        ''' <summary>
        ''' Every numbered custom property can be set independently and in any order. No setter
        ''' reads or checks another property, so the class enforces no relation between them.
        ''' </summary>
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
        ''' When XmlSerializer reads XML, it creates the object through its implicit parameterless
        ''' constructor and assigns each property through setters like this one. PropertyChanged
        ''' therefore fires during deserialization, but no handler is attached to the newly created
        ''' instance yet.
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
        ''' No XmlElementAttribute is applied, so the element name comes from the property name
        ''' exactly as written, including case. This property reads and writes an element named
        ''' custom015, qualified with the class's XML namespace.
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
        ''' Only assignment through this setter raises an event. Changing members of the value
        ''' returned by the getter raises nothing on this class.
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
        ''' Runtime serialization enabled by SerializableAttribute copies the private field directly
        ''' and bypasses this setter, so restoring an instance that way raises no PropertyChanged.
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
        ''' custom030 follows the same store-then-notify pattern as the other properties. Adding
        ''' another custom property requires its own field, its own accessor pair, and a matching
        ''' literal name passed to RaisePropertyChanged.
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
        
        ''' <summary>
        ''' PropertyChangedEventArgs carries only the property name, not the old or new value. A
        ''' handler that needs the value reads custom040 back from the sender; the previous value is
        ''' not available anywhere once the field is overwritten.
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
        ''' Handlers run synchronously on the thread that calls the setter, one after another in the
        ''' order they subscribed. The setter returns only after all of them have finished.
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
        ''' Data binding in Windows Forms and WPF listens through INotifyPropertyChanged, so a
        ''' control bound to custom050 refreshes from this event alone. The class implements no
        ''' other notification interface, so there is no notice before a value changes.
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
        ''' The numbered properties run from custom001 to custom060 with no gaps, each with a
        ''' three-digit suffix. A name built as "custom" &amp; n.ToString("000") therefore matches a
        ''' property for every n from 1 to 60; for example, n = 7 gives custom007, and n = 61
        ''' matches nothing.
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
        ''' editDate is typed as AttributeType like every other member, not as Date. Any date
        ''' parsing or formatting happens outside this class, and assignment performs no date
        ''' conversion or range check.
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
        ''' editClerk is the last property, and its event name "editClerk" is the last literal in
        ''' this class that has to stay in step with a property name.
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
        ''' The event is tied to INotifyPropertyChanged through Implements, so binding code finds it
        ''' through the interface. Each class in this file declares its own event, because none of
        ''' them inherits from another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected lets a derived class raise notifications for properties it adds. RaiseEvent
        ''' does nothing when no handler is attached, so calling this on an unobserved instance is
        ''' harmless.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call creates a new PropertyChangedEventArgs and passes Me as the sender. A
            ' handler shared by many instances can therefore tell which object changed from the
            ' sender argument.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is another anonymous type in the same XML namespace, and it declares no data members.
    ''' XmlSerializer writes it as an element with no child content and skips any child elements it
    ''' finds when reading it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConDUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class has no properties of its own, so this event fires only when a derived class
        ''' calls the protected RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike its two parts, this class has no AnonymousType setting. It therefore maps to a
    ''' complex type named after the class in the XML namespace, which other schema elements can
    ''' refer to by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConPnchType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the nested attributes object. It is Nothing until it is assigned or filled by
        ''' deserialization, so callers must check it before reading its members.
        ''' </summary>
        Private attributesField As AeCPrjConPnchTypeAttributes
        
        ''' <summary>
        ''' Holds the nested details object. Like attributesField it starts as Nothing, and the two
        ''' fields are set independently, so either can be present without the other.
        ''' </summary>
        Private detailsField As AeCPrjConPnchTypeDetails
        
        ''' <summary>
        ''' Order:=0 and Order:=1 put attributes before details in the XML sequence. Once any member
        ''' uses Order, XmlSerializer requires it on every element member, so a property added here
        ''' must also get an Order or creating the serializer throws InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCPrjConPnchTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the attributes object raises "attributes" on this instance. Later
                ' changes to properties of that object raise events only on the nested object, so
                ' a listener that needs them must subscribe to the nested object separately and
                ' move the subscription when the object is replaced.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCPrjConPnchTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' The previous details object is simply dropped from this field. Handlers
                ' subscribed to it stay attached to that old object and do not move to the
                ' replacement.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' This event reports only the replacement of attributes or details, never changes made
        ''' inside them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this composite object, even though the object named by propertyName is
            ' a separate instance with its own event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This anonymous type holds the nine values that appear inside the attributes element of
    ''' AeCPrjConPnchType. It stores and exposes them exactly as AeCPrjConDUdfTypeAttributes does.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConPnchTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private contractNoField As AttributeType
        
        Private lineSeqField As AttributeType
        
        ''' <summary>
        ''' sequence comes third, after contractNo and lineSeq. All nine fields share one type, so
        ''' the class itself does not distinguish identifiers, dates or text; any such meaning lives
        ''' in the values.
        ''' </summary>
        Private sequenceField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        ''' <summary>
        ''' dateCompleted is stored as AttributeType rather than Date, so assignment performs no
        ''' date conversion or range check.
        ''' </summary>
        Private dateCompletedField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' This is the same store-then-notify accessor pair as in AeCPrjConDUdfTypeAttributes. The
        ''' two classes are distinct types, so values move between them property by property, never
        ''' as a whole object.
        ''' </summary>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                Me.lineSeqField = value
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting sequence, proposal and sortCode one after another raises three separate
        ''' events in that order, with PropertyName values "sequence", "proposal" and "sortCode".
        ''' </summary>
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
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
        
        Public Property dateCompleted() As AttributeType
            Get
                Return Me.dateCompletedField
            End Get
            Set
                Me.dateCompletedField = value
                Me.RaisePropertyChanged("dateCompleted")
            End Set
        End Property
        
        ''' <summary>
        ''' description accepts any AttributeType value, including Nothing. The setter applies no
        ''' length or content rule before storing it and notifying listeners.
        ''' </summary>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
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
        
        ''' <summary>
        ''' Listeners on this nested object must subscribe here directly, because AeCPrjConPnchType
        ''' does not relay these events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each event carries this attributes object as the sender, not the AeCPrjConPnchType
            ' that holds it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class is the type of AeCPrjConPnchType.details. It has no data members, so the details
    ''' element it describes is always written empty, whatever XML content was read into it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConPnchTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No property here raises this event, so it fires only through RaisePropertyChanged called
        ''' from a derived class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
