' Holds data objects that XmlSerializer reads and writes for a web-service exchange, all mapped
' into one XML namespace. AeCApiPrjSubType is the one non-anonymous type here: it pairs an
' AeCApiPrjSubTypeAttributes object with an AeCApiPrjSubTypeDetails object and fixes their element
' order, attributes first. The two Attributes classes keep every value as an AttributeType in a
' private field behind a read/write property. Each setter there assigns the field and then raises
' PropertyChanged with the property's own name. The two Details classes carry no data, only the
' change-notification members. Instances share no state, and the order that matters is
' assign-then-notify inside each setter.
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Partial Public Class AeCApiPrjDUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for tranxNo. Like every field in this class, it starts as the default of
        ''' AttributeType and is changed within the class only by its property setter, which also
        ''' raises PropertyChanged.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        ''' <summary>
        ''' Backing store for lineSeq. No property in this class sets an explicit element Order,
        ''' unlike AeCApiPrjSubType, so the element sequence is left to XmlSerializer's default
        ''' member ordering.
        ''' </summary>
        Private lineSeqField As AttributeType
        
        ''' <summary>
        ''' First of sixty numbered slots, custom001 through custom060. Each is an independent
        ''' AttributeType with its own property and its own notification name, and no member reads
        ''' or writes any slot but its own, so replacing one leaves the rest untouched.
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
        ''' custom020 is an ordinary slot with no special handling. Keeping the three-digit
        ''' zero-padded numbering matters because the property name, and so the serialized element
        ''' name and the notification string, are spelled exactly this way.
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
        
        ''' <summary>
        ''' custom040 follows the same rule as every other slot: the value is kept only in this
        ''' field and has no cross-check against any neighbouring slot.
        ''' </summary>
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
        ''' custom060 is the last numbered slot. Adding another slot means adding a field, a
        ''' property and a matching name literal in the setter, all three kept in step.
        ''' </summary>
        Private custom060Field As AttributeType
        
        ''' <summary>
        ''' Backing store for editDate. It is typed as AttributeType like every other member, not as
        ''' a date, so this class does no date parsing or validation.
        ''' </summary>
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' Backing store for editClerk. It is the last field, and its property is the last one the
        ''' class serializes.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                ' Returns the field as stored, with no lazy creation. A caller reading tranxNo
                ' before anything has set it gets the default of AttributeType, which is Nothing
                ' if that type is a class, and must check for that.
                Return Me.tranxNoField
            End Get
            Set
                ' Stores before notifying. A listener that reacts to the tranxNo event by reading
                ' tranxNo sees the new value: set tranxNo to A, and the handler reads back A.
                ' Swapping these two lines would let handlers read the old value.
                Me.tranxNoField = value
                ' There is no equality check, so assigning the same value twice raises two events.
                ' Listeners that do work on each event should tolerate repeats.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                ' Same assign-then-raise pattern as tranxNo. The literal passed on the next line
                ' is the only link between this setter and the name a binding watches.
                Me.lineSeqField = value
                ' If lineSeq is renamed, this string must change too. Otherwise listeners bound to
                ' the new name never hear of updates, even though the value still changes.
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom001() As AttributeType
            Get
                ' Like every getter here, this has no side effects and raises no event, so it can
                ' be read any number of times, including by XmlSerializer while writing.
                Return Me.custom001Field
            End Get
            Set
                ' XmlSerializer assigns values through this public setter while reading XML. Each
                ' deserialized custom001 element therefore passes through RaisePropertyChanged,
                ' which does nothing unless a handler was already attached.
                Me.custom001Field = value
                ' The name passed here must equal the property name character for character.
                ' PropertyChangedEventArgs carries it as a plain string, and nothing checks it.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom002() As AttributeType
            Get
                Return Me.custom002Field
            End Get
            Set
                Me.custom002Field = value
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom003() As AttributeType
            Get
                Return Me.custom003Field
            End Get
            Set
                Me.custom003Field = value
                Me.RaisePropertyChanged("custom003")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom004() As AttributeType
            Get
                Return Me.custom004Field
            End Get
            Set
                Me.custom004Field = value
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom005() As AttributeType
            Get
                Return Me.custom005Field
            End Get
            Set
                Me.custom005Field = value
                Me.RaisePropertyChanged("custom005")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom006() As AttributeType
            Get
                Return Me.custom006Field
            End Get
            Set
                Me.custom006Field = value
                Me.RaisePropertyChanged("custom006")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom007() As AttributeType
            Get
                Return Me.custom007Field
            End Get
            Set
                Me.custom007Field = value
                Me.RaisePropertyChanged("custom007")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom008() As AttributeType
            Get
                Return Me.custom008Field
            End Get
            Set
                Me.custom008Field = value
                Me.RaisePropertyChanged("custom008")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom009() As AttributeType
            Get
                Return Me.custom009Field
            End Get
            Set
                Me.custom009Field = value
                Me.RaisePropertyChanged("custom009")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set
                Me.custom010Field = value
                Me.RaisePropertyChanged("custom010")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom011() As AttributeType
            Get
                Return Me.custom011Field
            End Get
            Set
                Me.custom011Field = value
                Me.RaisePropertyChanged("custom011")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom012() As AttributeType
            Get
                Return Me.custom012Field
            End Get
            Set
                Me.custom012Field = value
                ' Each custom setter passes its own number, so the string tells a shared handler
                ' which of the sixty slots changed; here it reports custom012.
                Me.RaisePropertyChanged("custom012")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom013() As AttributeType
            Get
                Return Me.custom013Field
            End Get
            Set
                Me.custom013Field = value
                Me.RaisePropertyChanged("custom013")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom014() As AttributeType
            Get
                Return Me.custom014Field
            End Get
            Set
                Me.custom014Field = value
                Me.RaisePropertyChanged("custom014")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom015() As AttributeType
            Get
                Return Me.custom015Field
            End Get
            Set
                Me.custom015Field = value
                Me.RaisePropertyChanged("custom015")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom016() As AttributeType
            Get
                Return Me.custom016Field
            End Get
            Set
                Me.custom016Field = value
                Me.RaisePropertyChanged("custom016")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom017() As AttributeType
            Get
                Return Me.custom017Field
            End Get
            Set
                Me.custom017Field = value
                Me.RaisePropertyChanged("custom017")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom018() As AttributeType
            Get
                Return Me.custom018Field
            End Get
            Set
                Me.custom018Field = value
                Me.RaisePropertyChanged("custom018")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom019() As AttributeType
            Get
                Return Me.custom019Field
            End Get
            Set
                Me.custom019Field = value
                Me.RaisePropertyChanged("custom019")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom020() As AttributeType
            Get
                Return Me.custom020Field
            End Get
            Set
                Me.custom020Field = value
                ' A handler attached to PropertyChanged receives custom020 here. A single handler
                ' serving all slots can switch on the PropertyName string to tell them apart.
                Me.RaisePropertyChanged("custom020")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom021() As AttributeType
            Get
                Return Me.custom021Field
            End Get
            Set
                Me.custom021Field = value
                Me.RaisePropertyChanged("custom021")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom022() As AttributeType
            Get
                Return Me.custom022Field
            End Get
            Set
                Me.custom022Field = value
                Me.RaisePropertyChanged("custom022")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom023() As AttributeType
            Get
                Return Me.custom023Field
            End Get
            Set
                Me.custom023Field = value
                Me.RaisePropertyChanged("custom023")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom024() As AttributeType
            Get
                Return Me.custom024Field
            End Get
            Set
                Me.custom024Field = value
                Me.RaisePropertyChanged("custom024")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom025() As AttributeType
            Get
                Return Me.custom025Field
            End Get
            Set
                Me.custom025Field = value
                Me.RaisePropertyChanged("custom025")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom026() As AttributeType
            Get
                Return Me.custom026Field
            End Get
            Set
                Me.custom026Field = value
                Me.RaisePropertyChanged("custom026")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom027() As AttributeType
            Get
                Return Me.custom027Field
            End Get
            Set
                Me.custom027Field = value
                Me.RaisePropertyChanged("custom027")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom028() As AttributeType
            Get
                Return Me.custom028Field
            End Get
            Set
                Me.custom028Field = value
                Me.RaisePropertyChanged("custom028")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom029() As AttributeType
            Get
                Return Me.custom029Field
            End Get
            Set
                Me.custom029Field = value
                Me.RaisePropertyChanged("custom029")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom030() As AttributeType
            Get
                Return Me.custom030Field
            End Get
            Set
                Me.custom030Field = value
                ' custom030 behaves like every other slot. Setting it to Nothing is accepted
                ' without complaint and still raises the event.
                Me.RaisePropertyChanged("custom030")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom031() As AttributeType
            Get
                Return Me.custom031Field
            End Get
            Set
                Me.custom031Field = value
                Me.RaisePropertyChanged("custom031")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom032() As AttributeType
            Get
                Return Me.custom032Field
            End Get
            Set
                Me.custom032Field = value
                Me.RaisePropertyChanged("custom032")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom033() As AttributeType
            Get
                Return Me.custom033Field
            End Get
            Set
                Me.custom033Field = value
                Me.RaisePropertyChanged("custom033")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom034() As AttributeType
            Get
                Return Me.custom034Field
            End Get
            Set
                Me.custom034Field = value
                Me.RaisePropertyChanged("custom034")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom035() As AttributeType
            Get
                Return Me.custom035Field
            End Get
            Set
                Me.custom035Field = value
                Me.RaisePropertyChanged("custom035")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom036() As AttributeType
            Get
                Return Me.custom036Field
            End Get
            Set
                Me.custom036Field = value
                Me.RaisePropertyChanged("custom036")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom037() As AttributeType
            Get
                Return Me.custom037Field
            End Get
            Set
                Me.custom037Field = value
                Me.RaisePropertyChanged("custom037")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom038() As AttributeType
            Get
                Return Me.custom038Field
            End Get
            Set
                Me.custom038Field = value
                Me.RaisePropertyChanged("custom038")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom039() As AttributeType
            Get
                Return Me.custom039Field
            End Get
            Set
                Me.custom039Field = value
                Me.RaisePropertyChanged("custom039")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom040() As AttributeType
            Get
                Return Me.custom040Field
            End Get
            Set
                Me.custom040Field = value
                ' When the event fires for custom040, the field already holds the new value, so a
                ' handler that calls the getter sees it.
                Me.RaisePropertyChanged("custom040")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom041() As AttributeType
            Get
                Return Me.custom041Field
            End Get
            Set
                Me.custom041Field = value
                Me.RaisePropertyChanged("custom041")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom042() As AttributeType
            Get
                Return Me.custom042Field
            End Get
            Set
                Me.custom042Field = value
                Me.RaisePropertyChanged("custom042")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom043() As AttributeType
            Get
                Return Me.custom043Field
            End Get
            Set
                Me.custom043Field = value
                Me.RaisePropertyChanged("custom043")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom044() As AttributeType
            Get
                Return Me.custom044Field
            End Get
            Set
                Me.custom044Field = value
                Me.RaisePropertyChanged("custom044")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom045() As AttributeType
            Get
                Return Me.custom045Field
            End Get
            Set
                Me.custom045Field = value
                Me.RaisePropertyChanged("custom045")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom046() As AttributeType
            Get
                Return Me.custom046Field
            End Get
            Set
                Me.custom046Field = value
                Me.RaisePropertyChanged("custom046")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom047() As AttributeType
            Get
                Return Me.custom047Field
            End Get
            Set
                Me.custom047Field = value
                Me.RaisePropertyChanged("custom047")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom048() As AttributeType
            Get
                Return Me.custom048Field
            End Get
            Set
                Me.custom048Field = value
                Me.RaisePropertyChanged("custom048")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom049() As AttributeType
            Get
                Return Me.custom049Field
            End Get
            Set
                Me.custom049Field = value
                Me.RaisePropertyChanged("custom049")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom050() As AttributeType
            Get
                Return Me.custom050Field
            End Get
            Set
                Me.custom050Field = value
                ' custom050 notifies under its own name only. No setter here raises a second event
                ' for a related property, and none passes Nothing or an empty string to mean
                ' "everything changed".
                Me.RaisePropertyChanged("custom050")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom051() As AttributeType
            Get
                Return Me.custom051Field
            End Get
            Set
                Me.custom051Field = value
                Me.RaisePropertyChanged("custom051")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom052() As AttributeType
            Get
                Return Me.custom052Field
            End Get
            Set
                Me.custom052Field = value
                Me.RaisePropertyChanged("custom052")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom053() As AttributeType
            Get
                Return Me.custom053Field
            End Get
            Set
                Me.custom053Field = value
                Me.RaisePropertyChanged("custom053")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom054() As AttributeType
            Get
                Return Me.custom054Field
            End Get
            Set
                Me.custom054Field = value
                Me.RaisePropertyChanged("custom054")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom055() As AttributeType
            Get
                Return Me.custom055Field
            End Get
            Set
                Me.custom055Field = value
                Me.RaisePropertyChanged("custom055")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom056() As AttributeType
            Get
                Return Me.custom056Field
            End Get
            Set
                Me.custom056Field = value
                Me.RaisePropertyChanged("custom056")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom057() As AttributeType
            Get
                Return Me.custom057Field
            End Get
            Set
                Me.custom057Field = value
                Me.RaisePropertyChanged("custom057")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom058() As AttributeType
            Get
                Return Me.custom058Field
            End Get
            Set
                Me.custom058Field = value
                Me.RaisePropertyChanged("custom058")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom059() As AttributeType
            Get
                Return Me.custom059Field
            End Get
            Set
                Me.custom059Field = value
                Me.RaisePropertyChanged("custom059")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom060() As AttributeType
            Get
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                ' custom060 closes the numbered run. Its notification name follows the same
                ' zero-padded pattern as the first slot.
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' Returns editDate as stored. An instance built from XML without an editDate
                ' element leaves this at the default, because the setter is never called for an
                ' absent element.
                Return Me.editDateField
            End Get
            Set
                ' Assigned before the event, as in every other setter, so handlers never see a
                ' partly updated object for this property.
                Me.editDateField = value
                ' Notifies under "editDate". A listener that tracks edits must subscribe before
                ' the value is set, because the event is not replayed.
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                ' editClerk is stored exactly like editDate. The class does not link the two or
                ' set either one automatically when another property changes.
                Me.editClerkField = value
                ' Last notification name in this class. Every setter above passes its own
                ' property's name, so there are as many distinct names as properties.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB create a hidden backing field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly. AddHandler and RemoveHandler on
        ''' PropertyChanged update that field.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter above. It is Protected, so a subclass or another part of this
        ''' partial class can raise notifications for names of its own.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the delegate once into a local, so the null test and the call act on the same
            ' handler list even if another thread removes a handler in between.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Nothing means there are no subscribers, which is the state of every new instance.
            ' The notification is then skipped instead of throwing NullReferenceException.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes the subscribed handlers in turn with this object as sender. An exception
                ' from a handler propagates out of the setter that called this, after that setter
                ' has already updated its field.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Partial Public Class AeCApiPrjDUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeCApiPrjDUdfTypeDetails has no fields or properties, so this event and its raiser are
        ''' its whole surface. No member of this class raises the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept so a subclass or another part of this partial class can notify listeners. Nothing
        ''' in this class calls it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Same single-read null guard as in the other classes. With no subscribers, calling
            ' this has no effect.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class AeCApiPrjSubType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first. The Order values on the two properties, 0 then 1, make XmlSerializer emit
        ''' and expect the attributes element before the details element. Once one member of a class
        ''' carries Order, every serialized member of that class must carry one, so a new property
        ''' here needs Order 2 or higher.
        ''' </summary>
        Private attributesField As AeCApiPrjSubTypeAttributes
        
        ''' <summary>
        ''' Holds the details part, whose class has no data members of its own. Leaving this at
        ''' Nothing makes XmlSerializer omit the details element on write.
        ''' </summary>
        Private detailsField As AeCApiPrjSubTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApiPrjSubTypeAttributes
            Get
                ' Returns the object that was set or deserialized, or Nothing when no attributes
                ' element was present or none was assigned.
                Return Me.attributesField
            End Get
            Set
                ' Replaces the whole attributes object. Handlers subscribed to the old object's
                ' own PropertyChanged are not moved to the new one, so a listener that watches
                ' nested changes must resubscribe after this event.
                Me.attributesField = value
                ' Notifies under "attributes". Changes made later inside that object raise its own
                ' event, not this one.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApiPrjSubTypeDetails
            Get
                ' Same behaviour as the attributes getter: no lazy creation, so expect Nothing
                ' until something assigns a value.
                Return Me.detailsField
            End Get
            Set
                ' Replacing details follows the same store-then-notify order, so a handler that
                ' reads details gets the new object.
                Me.detailsField = value
                ' Notifies under "details". It does not re-raise "attributes", because the two
                ' properties are independent.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Only top-level replacement of attributes or details raises this event. Nested objects
        ''' raise their own events separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called only by this class's two setters here. It is Protected, so derived code can reuse
        ''' it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Skips the call when no handler is attached, which is the case for objects just built
            ' by XmlSerializer unless a handler was attached during construction.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Partial Public Class AeCApiPrjSubTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Separate from the tranxNo field of AeCApiPrjDUdfTypeAttributes. The two classes share
        ''' names but no state or code.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        Private lineSeqField As AttributeType
        
        ''' <summary>
        ''' subLineSeq sits between lineSeq and invoiceNo in declaration order and is stored and
        ''' notified the same way as its neighbours.
        ''' </summary>
        Private subLineSeqField As AttributeType
        
        Private invoiceNoField As AttributeType
        
        ''' <summary>
        ''' The amounts are AttributeType values, not numbers, so this class does no arithmetic and
        ''' no consistency checks among markupAmount, invoiceAmount, acceptedAmount and
        ''' retainedAmount.
        ''' </summary>
        Private markupAmountField As AttributeType
        
        Private invoiceAmountField As AttributeType
        
        Private acceptedAmountField As AttributeType
        
        ''' <summary>
        ''' retainagePaid is kept independently of retainedAmount. Setting one never changes or
        ''' notifies the other.
        ''' </summary>
        Private retainagePaidField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private retainedAmountField As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk close this class's field list, in the same positions as in
        ''' AeCApiPrjDUdfTypeAttributes.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                ' Plain read of the stored tranxNo. It is Nothing or the type default until a
                ' setter runs.
                Return Me.tranxNoField
            End Get
            Set
                ' Assigning here raises exactly one event, named tranxNo, after the field holds
                ' the new value.
                Me.tranxNoField = value
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                Me.lineSeqField = value
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subLineSeq() As AttributeType
            Get
                Return Me.subLineSeqField
            End Get
            Set
                Me.subLineSeqField = value
                ' The literal must read subLineSeq. A shortened or differently cased string would
                ' not match the property name that a listener compares against.
                Me.RaisePropertyChanged("subLineSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceNo() As AttributeType
            Get
                Return Me.invoiceNoField
            End Get
            Set
                ' No format or range check is applied to invoiceNo. Any AttributeType value,
                ' including Nothing, is stored as given.
                Me.invoiceNoField = value
                ' Listeners receive "invoiceNo". Repeated assignment of the same value raises the
                ' event again each time.
                Me.RaisePropertyChanged("invoiceNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property markupAmount() As AttributeType
            Get
                Return Me.markupAmountField
            End Get
            Set
                ' markupAmount is stored without deriving or updating any other amount. For
                ' example, after setting it, invoiceAmount still holds whatever it held before.
                Me.markupAmountField = value
                Me.RaisePropertyChanged("markupAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceAmount() As AttributeType
            Get
                Return Me.invoiceAmountField
            End Get
            Set
                ' invoiceAmount follows the same assign-then-raise order. A handler that reads
                ' both invoice and accepted amounts sees the updated invoiceAmount and the
                ' unchanged acceptedAmount.
                Me.invoiceAmountField = value
                Me.RaisePropertyChanged("invoiceAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property acceptedAmount() As AttributeType
            Get
                Return Me.acceptedAmountField
            End Get
            Set
                Me.acceptedAmountField = value
                ' Notifies only for acceptedAmount. Code that keeps totals in sync must listen for
                ' each amount name separately.
                Me.RaisePropertyChanged("acceptedAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property retainagePaid() As AttributeType
            Get
                Return Me.retainagePaidField
            End Get
            Set
                Me.retainagePaidField = value
                Me.RaisePropertyChanged("retainagePaid")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                Me.subLedgerField = value
                ' subLedger is stored and announced like the other values. No setter in this class
                ' triggers another property's notification.
                Me.RaisePropertyChanged("subLedger")
            End Set
        End Property
        
        '''<remarks/>
        Public Property retainedAmount() As AttributeType
            Get
                Return Me.retainedAmountField
            End Get
            Set
                ' retainedAmount is replaced as a whole value. No check against retainagePaid or
                ' the other amounts happens here.
                Me.retainedAmountField = value
                Me.RaisePropertyChanged("retainedAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' Raised after editDate is stored. Nothing in this class sets editDate by itself
                ' when other properties change.
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                ' Last notification name in this class. There are twelve properties here, each
                ' raising under its own name.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' The hidden PropertyChangedEvent field behind this declaration is what
        ''' RaisePropertyChanged reads. It is Nothing until the first handler is added.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared helper for the twelve setters above. Each setter passes a fixed literal equal to
        ''' its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate first keeps the following check and call consistent if handlers
            ' are added or removed concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender passed is this AeCApiPrjSubTypeAttributes instance, so a handler
                ' attached to several objects can tell which one changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Partial Public Class AeCApiPrjSubTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeCApiPrjSubTypeDetails, like AeCApiPrjDUdfTypeDetails, holds no data. Subscribing to
        ''' this event receives nothing unless derived or partial code raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' No member of this class calls this method. It exists so code extending the class can
        ''' notify listeners the same way the other classes do.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' The same guard as the other classes: with no handler attached, the call returns
            ' without doing anything.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
