' Defines XML-serializable data classes for two record shapes, each built as a wrapper that holds
' an attributes object and a details object. Every field value is carried as an AttributeType. The
' two wrappers emit their attributes element before their details element, and the nested classes
' hold the individual named values. Each class implements INotifyPropertyChanged by itself: every
' setter stores the value, then calls that class's own RaisePropertyChanged with the property's
' name. Listeners therefore see each assignment, including those XmlSerializer makes while reading
' a document. No state is shared between classes, since each instance owns its fields and its own
' subscriber list.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' The XmlType namespace ties this type's serialized elements to the service namespace, so
    ''' changing it stops documents from matching on read and write. DebuggerStepThrough makes the
    ''' debugger step over these members instead of into them. DesignerCategory("code") opens the
    ''' file in the code view rather than a designer surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes child. It is Nothing until assigned, and while it is Nothing
        ''' XmlSerializer writes no attributes element, because the member is not marked nullable.
        ''' </summary>
        Private attributesField As AeCpPayAppUdfTypeAttributes
        
        ''' <summary>
        ''' Holds the details child. As with attributes, leaving it Nothing omits the details
        ''' element from serialized output instead of writing an empty one.
        ''' </summary>
        Private detailsField As AeCpPayAppUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPayAppUdfTypeAttributes
            Get
                ' Returns the stored reference itself, because AeCpPayAppUdfTypeAttributes is a
                ' class. Edits made through the returned object change this wrapper's child in
                ' place, but they raise the child's PropertyChanged, not this wrapper's.
                Return Me.attributesField
            End Get
            Set
                ' Stores the value with no validation and no equality check, so Nothing is
                ' accepted and simply clears the child.
                Me.attributesField = value
                ' Notification comes after the store, so a handler that reads attributes back
                ' during the event sees the new value. It fires on every assignment, even when the
                ' same reference is assigned again.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPayAppUdfTypeDetails
            Get
                ' Paired with Order:=1 on this property, while attributes carries Order:=0, so
                ' details is always written after attributes. Once Order is used on one serialized
                ' member of a class, XmlSerializer requires it on all of them, so any property
                ' added here needs its own Order.
                Return Me.detailsField
            End Get
            Set
                ' Replaces the whole details object at once. Subscribers of the old details
                ' instance are not moved over to the new one.
                Me.detailsField = value
                ' The string must match the property name exactly. Listeners that filter on
                ' "details" would miss the change if the property were renamed without updating
                ' this literal.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes Visual Basic create a hidden delegate field named
        ''' PropertyChangedEvent. RaisePropertyChanged reads that field directly, because RaiseEvent
        ''' cannot be used to take a copy.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties through the
        ''' same path. Each class in this file has its own copy because each declares its own event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local before testing it. If another thread removes the
            ' last handler between the test and the call, the local still holds the old list and
            ' the call cannot hit Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Nothing here means nobody has subscribed yet, so the notification is skipped and the
            ' setter just stores the value.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run one after another on the calling thread, with Me as sender. If a
                ' handler throws, the exception leaves the setter after the field has already been
                ' updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The first of 63 fields in this class: payAppNo, the 60 slots custom001 to custom060,
        ''' then editDate and editClerk. None of the properties carries an XmlElement attribute, so
        ''' each element name is the property name as written.
        ''' </summary>
        Private payAppNoField As AttributeType
        
        ''' <summary>
        ''' custom001 through custom060 are zero-padded to three digits. Slot 7 is therefore
        ''' custom007 both as a property and as an element name, and code that builds these names
        ''' must pad the same way.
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
        ''' editDate and editClerk sit after the 60 custom slots. This class sets no explicit Order,
        ''' unlike the wrappers, so adding Order to one property here would require adding it to all
        ''' 63.
        ''' </summary>
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' Like every field in this class, it starts as Nothing and is left out of the serialized
        ''' output until a value is assigned.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property payAppNo() As AttributeType
            Get
                ' Returns the same AttributeType reference that was stored, not a copy, so changes
                ' made through it are visible to every holder of this object.
                Return Me.payAppNoField
            End Get
            Set
                ' Any AttributeType, including Nothing, is accepted. Nothing removes the payAppNo
                ' element from the next serialized form of this object.
                Me.payAppNoField = value
                ' The literal "payAppNo" mirrors the property name. In this class every setter
                ' passes its own name, which lets a single PropertyChanged handler tell the 63
                ' values apart.
                Me.RaisePropertyChanged("payAppNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom001() As AttributeType
            Get
                ' The getter of custom001 has no side effects, so reading a slot never raises
                ' PropertyChanged.
                Return Me.custom001Field
            End Get
            Set
                ' Each custom slot is independent: setting custom001 leaves custom002 through
                ' custom060 untouched, and no slot is cleared or shifted when another changes.
                Me.custom001Field = value
                ' Raised unconditionally. Assigning the same value to custom001 twice produces two
                ' notifications.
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
                ' Returns Nothing until custom024 has been assigned, either in code or by
                ' XmlSerializer finding a custom024 element while reading.
                Return Me.custom024Field
            End Get
            Set
                ' Deserialization also goes through this setter, so loading a document with
                ' custom024 present raises PropertyChanged for it during the read.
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
                ' As with the other slots, a renamed property with this literal left unchanged
                ' would still store the value but notify under the old name "custom042".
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
                ' custom060 is the last custom slot. There is no custom061, so any slot number
                ' beyond 60 has no property to hold it.
                Return Me.custom060Field
            End Get
            Set
                ' Assigning Nothing here is the way to drop custom060 from the serialized output
                ' without affecting other slots.
                Me.custom060Field = value
                ' The name passed is "custom060" with its three-digit padding. A listener that
                ' compares against "custom60" would never match.
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' editDate is stored as an AttributeType like every other value here. Any date
                ' parsing or formatting is left to AttributeType and its callers.
                Return Me.editDateField
            End Get
            Set
                ' No check is made against the other fields, so editDate can be set or cleared
                ' independently of editClerk.
                Me.editDateField = value
                ' Raised after the store, in line with every other setter in this class, so
                ' handlers always read the updated value.
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                ' editClerk is the final property in this class and follows the same
                ' read-without-side-effects pattern as the rest.
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                ' This is the last of 63 distinct names this class can pass to
                ' RaisePropertyChanged.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' This class has its own event, separate from the wrapper's. Subscribing on the wrapper
        ''' does not deliver changes to the 63 values held here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The same copy-then-test guard as in the wrapper, protecting against a handler being
            ' removed by another thread mid-call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Each notification allocates a new PropertyChangedEventArgs, so one setter call
                ' produces exactly one event with that property's name.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares no data members, so when set as details it serializes as an empty
        ''' element. Nothing in the shown code assigns a property that would raise this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is captured locally before testing it, matching the other classes, so a
            ' concurrent unsubscribe cannot cause a call through Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers receive this details instance as sender, not the wrapper that holds it.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The attributes child of the second wrapper. While it is Nothing, XmlSerializer omits the
        ''' element, exactly as for the first wrapper.
        ''' </summary>
        Private attributesField As AeCpPayAppAcctTypeAttributes
        
        ''' <summary>
        ''' The details child, held by reference. Replacing it does not carry any subscriptions over
        ''' from the previous instance.
        ''' </summary>
        Private detailsField As AeCpPayAppAcctTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPayAppAcctTypeAttributes
            Get
                ' Hands back the live child object, so callers that edit its properties change
                ' this wrapper's content directly.
                Return Me.attributesField
            End Get
            Set
                ' Stored as given, with no validation, so assigning Nothing clears the child and
                ' drops its element from output.
                Me.attributesField = value
                ' Fires after the store and on every assignment, even when the reference is
                ' unchanged.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPayAppAcctTypeDetails
            Get
                ' The getter for details, which Order:=1 places after attributes (Order:=0) when
                ' this wrapper is serialized.
                Return Me.detailsField
            End Get
            Set
                ' Assigning a new details object replaces the old one entirely; nothing from the
                ' previous instance is merged in.
                Me.detailsField = value
                ' The literal "details" matches the property. Renaming one without the other makes
                ' listeners receive a name that no longer exists.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' This wrapper's event covers only its own two properties. Changes inside attributes or
        ''' details are reported by those objects' own events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local so the null test and the call see the same
            ' handler list.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously in subscription order. An exception from one stops
                ' the later ones and propagates out of the setter.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The first of eight fields: payAppNo, fundingCode, subCode, refSequence, seqNo,
        ''' expenseAmt, editDate and editClerk. Each property name becomes its element name, as in
        ''' the custom-slot class.
        ''' </summary>
        Private payAppNoField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private refSequenceField As AttributeType
        
        ''' <summary>
        ''' refSequence and seqNo are separate fields with no link enforced between them here, so
        ''' either can be set or cleared alone.
        ''' </summary>
        Private seqNoField As AttributeType
        
        ''' <summary>
        ''' expenseAmt is an AttributeType, not a numeric type, so this class does no arithmetic or
        ''' range checking on it.
        ''' </summary>
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property payAppNo() As AttributeType
            Get
                ' Returns the stored reference. The name payAppNo also appears in the custom-slot
                ' class, but each class keeps its own independent value.
                Return Me.payAppNoField
            End Get
            Set
                ' Any value, including Nothing, is accepted. Nothing omits payAppNo from this
                ' object's serialized form.
                Me.payAppNoField = value
                ' The property name is passed literally, so a PropertyChanged handler can switch
                ' on it across all eight properties of this class.
                Me.RaisePropertyChanged("payAppNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                ' Setting fundingCode does not touch subCode or any other field. Each of the eight
                ' values changes only through its own setter.
                Me.fundingCodeField = value
                ' Raised even when the same AttributeType is assigned again, because the setter
                ' does no comparison.
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                ' refSequence is stored as given. Any ordering or numbering meaning is left to
                ' callers, since no check is made here.
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                ' seqNo follows the same store-then-notify order as every other setter in this
                ' class.
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set
                ' Deserialization calls this setter too, so reading a document that contains
                ' expenseAmt raises PropertyChanged for it.
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' editDate here is independent of the editDate in the custom-slot class. Each
                ' instance holds its own.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                ' editClerk is the last of the eight setters and accepts Nothing like the rest.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' This class declares its own PropertyChanged, so subscribers must attach to this object
        ''' itself to hear about its eight values.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps the call safe if the last handler unsubscribes on another
            ' thread between the test and the invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this attributes object, not the wrapper holding it, which lets a
                ' handler shared across several objects tell which one changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
