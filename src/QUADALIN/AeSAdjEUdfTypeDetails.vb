Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace QUADALIN
    <GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),
    SerializableAttribute(),
    DebuggerStepThroughAttribute(),
    DesignerCategoryAttribute("code"),
    XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services")>
    Public Class AeSAdjEUdfTypeDetails
        Implements INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Reports a change under the given name. The name is passed on unchecked, so it must match
        ''' a real property for a binding to react. No member of this class calls it, so the event
        ''' fires only if a derived class calls this Protected method.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field that Visual Basic generates for
            ' the PropertyChanged event. Copying it to a local first means that a handler removed
            ' on another thread between the test and the call cannot leave a Nothing delegate to
            ' invoke.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing happens, so raising the
            ' event before anyone has subscribed costs only this test.
            If (Not (handler) Is Nothing) Then
                ' Invoking the multicast delegate runs every subscriber in turn on the calling
                ' thread. An exception thrown by one handler stops the remaining handlers and
                ' propagates back to whoever called this method.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Holds 63 AttributeType values: tranxNum, sixty numbered custom slots, editDate and
    ''' editClerk. Each is a read/write property that raises PropertyChanged on every assignment.
    ''' None of the properties carries XmlElementAttribute, so XmlSerializer uses each property name
    ''' unchanged as its element name in the fmax-web-services namespace, and no explicit Order is
    ''' set. DebuggerStepThroughAttribute makes the debugger step over these accessors when
    ''' stepping. DesignerCategoryAttribute("code") makes Visual Studio open the file as code rather
    ''' than in a component designer.
    ''' </summary>
    <GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),
    SerializableAttribute(),
    DebuggerStepThroughAttribute(),
    DesignerCategoryAttribute("code"),
    XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services")>
    Public Class AeSAdjEUdfTypeAttributes
        Implements INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for tranxNum. This field and every other field in the class is read only
        ''' by its own getter and written only by its own setter, so assigning through the property
        ''' is the only route that notifies subscribers.
        ''' </summary>
        Private tranxNumField As AttributeType

        ''' <summary>
        ''' First of the sixty backing fields custom001Field through custom060Field, numbered with
        ''' three zero-padded digits. The digits in the field, in the property and in the string
        ''' passed to RaisePropertyChanged must agree, or subscribers hear a name that belongs to a
        ''' different slot.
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
        ''' Last numbered slot. Adding a sixty-first value means adding a field, a property and a
        ''' notification string that follow the same three-digit pattern.
        ''' </summary>
        Private custom060Field As AttributeType

        ''' <summary>
        ''' editDate and editClerk use the same AttributeType as the other slots, so this class
        ''' applies no date or text rule to them and stores them exactly as assigned.
        ''' </summary>
        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' The getter returns the stored field as it is, with no lazy creation. Before any
        ''' assignment, or after reading XML that has no tranxNum element, it returns the field's
        ''' default.
        ''' </summary>
        Public Property tranxNum() As AttributeType
            Get
                Return Me.tranxNumField
            End Get
            Set(ByVal value As AttributeType)
                Me.tranxNumField = value
                ' Raised after the store and without comparing against the old value, so assigning
                ' the same value again still notifies. A handler that assigns this property again
                ' re-enters this setter.
                Me.RaisePropertyChanged("tranxNum")
            End Set
        End Property

        ''' <summary>
        ''' custom001 through custom060 all have the same shape and differ only in their field and
        ''' name string, so editing one slot leaves the others untouched.
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set(ByVal value As AttributeType)
                ' During deserialization XmlSerializer creates the object and then calls this
                ' setter for each element it reads. Nobody can have subscribed to the new instance
                ' at that point, so reading XML sends out no notifications.
                Me.custom001Field = value
                ' The literal "custom001" is what subscribers receive as
                ' PropertyChangedEventArgs.PropertyName. Renaming the property without updating
                ' this string would leave bindings on the new name unnotified.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property

        Public Property custom002() As AttributeType
            Get
                Return Me.custom002Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom002Field = value
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property

        Public Property custom003() As AttributeType
            Get
                Return Me.custom003Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom003Field = value
                Me.RaisePropertyChanged("custom003")
            End Set
        End Property

        Public Property custom004() As AttributeType
            Get
                Return Me.custom004Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom004Field = value
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property

        Public Property custom005() As AttributeType
            Get
                Return Me.custom005Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom005Field = value
                Me.RaisePropertyChanged("custom005")
            End Set
        End Property

        Public Property custom006() As AttributeType
            Get
                Return Me.custom006Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom006Field = value
                Me.RaisePropertyChanged("custom006")
            End Set
        End Property

        Public Property custom007() As AttributeType
            Get
                Return Me.custom007Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom007Field = value
                Me.RaisePropertyChanged("custom007")
            End Set
        End Property

        Public Property custom008() As AttributeType
            Get
                Return Me.custom008Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom008Field = value
                Me.RaisePropertyChanged("custom008")
            End Set
        End Property

        Public Property custom009() As AttributeType
            Get
                Return Me.custom009Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom009Field = value
                Me.RaisePropertyChanged("custom009")
            End Set
        End Property

        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom010Field = value
                Me.RaisePropertyChanged("custom010")
            End Set
        End Property

        Public Property custom011() As AttributeType
            Get
                Return Me.custom011Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom011Field = value
                Me.RaisePropertyChanged("custom011")
            End Set
        End Property

        Public Property custom012() As AttributeType
            Get
                Return Me.custom012Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom012Field = value
                Me.RaisePropertyChanged("custom012")
            End Set
        End Property

        Public Property custom013() As AttributeType
            Get
                Return Me.custom013Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom013Field = value
                Me.RaisePropertyChanged("custom013")
            End Set
        End Property

        ''' <summary>
        ''' When serializing, XmlSerializer reads the value through this getter. If the getter
        ''' returns Nothing, the custom014 element is left out of the output.
        ''' </summary>
        Public Property custom014() As AttributeType
            Get
                Return Me.custom014Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom014Field = value
                Me.RaisePropertyChanged("custom014")
            End Set
        End Property

        Public Property custom015() As AttributeType
            Get
                Return Me.custom015Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom015Field = value
                Me.RaisePropertyChanged("custom015")
            End Set
        End Property

        Public Property custom016() As AttributeType
            Get
                Return Me.custom016Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom016Field = value
                Me.RaisePropertyChanged("custom016")
            End Set
        End Property

        Public Property custom017() As AttributeType
            Get
                Return Me.custom017Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom017Field = value
                Me.RaisePropertyChanged("custom017")
            End Set
        End Property

        Public Property custom018() As AttributeType
            Get
                Return Me.custom018Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom018Field = value
                Me.RaisePropertyChanged("custom018")
            End Set
        End Property

        Public Property custom019() As AttributeType
            Get
                Return Me.custom019Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom019Field = value
                Me.RaisePropertyChanged("custom019")
            End Set
        End Property

        Public Property custom020() As AttributeType
            Get
                Return Me.custom020Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom020Field = value
                Me.RaisePropertyChanged("custom020")
            End Set
        End Property

        Public Property custom021() As AttributeType
            Get
                Return Me.custom021Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom021Field = value
                Me.RaisePropertyChanged("custom021")
            End Set
        End Property

        Public Property custom022() As AttributeType
            Get
                Return Me.custom022Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom022Field = value
                Me.RaisePropertyChanged("custom022")
            End Set
        End Property

        Public Property custom023() As AttributeType
            Get
                Return Me.custom023Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom023Field = value
                Me.RaisePropertyChanged("custom023")
            End Set
        End Property

        Public Property custom024() As AttributeType
            Get
                Return Me.custom024Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom024Field = value
                Me.RaisePropertyChanged("custom024")
            End Set
        End Property

        Public Property custom025() As AttributeType
            Get
                Return Me.custom025Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom025Field = value
                Me.RaisePropertyChanged("custom025")
            End Set
        End Property

        Public Property custom026() As AttributeType
            Get
                Return Me.custom026Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom026Field = value
                Me.RaisePropertyChanged("custom026")
            End Set
        End Property

        Public Property custom027() As AttributeType
            Get
                Return Me.custom027Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom027Field = value
                Me.RaisePropertyChanged("custom027")
            End Set
        End Property

        Public Property custom028() As AttributeType
            Get
                Return Me.custom028Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom028Field = value
                Me.RaisePropertyChanged("custom028")
            End Set
        End Property

        Public Property custom029() As AttributeType
            Get
                Return Me.custom029Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom029Field = value
                Me.RaisePropertyChanged("custom029")
            End Set
        End Property

        ''' <summary>
        ''' Middle of the numbered range. Like its neighbours it keeps no link to any other slot, so
        ''' setting custom030 raises exactly one PropertyChanged, with the name "custom030".
        ''' </summary>
        Public Property custom030() As AttributeType
            Get
                Return Me.custom030Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom030Field = value
                Me.RaisePropertyChanged("custom030")
            End Set
        End Property

        Public Property custom031() As AttributeType
            Get
                Return Me.custom031Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom031Field = value
                Me.RaisePropertyChanged("custom031")
            End Set
        End Property

        Public Property custom032() As AttributeType
            Get
                Return Me.custom032Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom032Field = value
                Me.RaisePropertyChanged("custom032")
            End Set
        End Property

        Public Property custom033() As AttributeType
            Get
                Return Me.custom033Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom033Field = value
                Me.RaisePropertyChanged("custom033")
            End Set
        End Property

        Public Property custom034() As AttributeType
            Get
                Return Me.custom034Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom034Field = value
                Me.RaisePropertyChanged("custom034")
            End Set
        End Property

        Public Property custom035() As AttributeType
            Get
                Return Me.custom035Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom035Field = value
                Me.RaisePropertyChanged("custom035")
            End Set
        End Property

        Public Property custom036() As AttributeType
            Get
                Return Me.custom036Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom036Field = value
                Me.RaisePropertyChanged("custom036")
            End Set
        End Property

        Public Property custom037() As AttributeType
            Get
                Return Me.custom037Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom037Field = value
                Me.RaisePropertyChanged("custom037")
            End Set
        End Property

        Public Property custom038() As AttributeType
            Get
                Return Me.custom038Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom038Field = value
                Me.RaisePropertyChanged("custom038")
            End Set
        End Property

        Public Property custom039() As AttributeType
            Get
                Return Me.custom039Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom039Field = value
                Me.RaisePropertyChanged("custom039")
            End Set
        End Property

        Public Property custom040() As AttributeType
            Get
                Return Me.custom040Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom040Field = value
                Me.RaisePropertyChanged("custom040")
            End Set
        End Property

        Public Property custom041() As AttributeType
            Get
                Return Me.custom041Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom041Field = value
                Me.RaisePropertyChanged("custom041")
            End Set
        End Property

        Public Property custom042() As AttributeType
            Get
                Return Me.custom042Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom042Field = value
                Me.RaisePropertyChanged("custom042")
            End Set
        End Property

        Public Property custom043() As AttributeType
            Get
                Return Me.custom043Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom043Field = value
                Me.RaisePropertyChanged("custom043")
            End Set
        End Property

        Public Property custom044() As AttributeType
            Get
                Return Me.custom044Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom044Field = value
                Me.RaisePropertyChanged("custom044")
            End Set
        End Property

        Public Property custom045() As AttributeType
            Get
                Return Me.custom045Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom045Field = value
                Me.RaisePropertyChanged("custom045")
            End Set
        End Property

        Public Property custom046() As AttributeType
            Get
                Return Me.custom046Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom046Field = value
                Me.RaisePropertyChanged("custom046")
            End Set
        End Property

        Public Property custom047() As AttributeType
            Get
                Return Me.custom047Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom047Field = value
                Me.RaisePropertyChanged("custom047")
            End Set
        End Property

        Public Property custom048() As AttributeType
            Get
                Return Me.custom048Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom048Field = value
                Me.RaisePropertyChanged("custom048")
            End Set
        End Property

        Public Property custom049() As AttributeType
            Get
                Return Me.custom049Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom049Field = value
                Me.RaisePropertyChanged("custom049")
            End Set
        End Property

        Public Property custom050() As AttributeType
            Get
                Return Me.custom050Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom050Field = value
                Me.RaisePropertyChanged("custom050")
            End Set
        End Property

        Public Property custom051() As AttributeType
            Get
                Return Me.custom051Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom051Field = value
                Me.RaisePropertyChanged("custom051")
            End Set
        End Property

        Public Property custom052() As AttributeType
            Get
                Return Me.custom052Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom052Field = value
                Me.RaisePropertyChanged("custom052")
            End Set
        End Property

        Public Property custom053() As AttributeType
            Get
                Return Me.custom053Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom053Field = value
                Me.RaisePropertyChanged("custom053")
            End Set
        End Property

        Public Property custom054() As AttributeType
            Get
                Return Me.custom054Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom054Field = value
                Me.RaisePropertyChanged("custom054")
            End Set
        End Property

        Public Property custom055() As AttributeType
            Get
                Return Me.custom055Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom055Field = value
                Me.RaisePropertyChanged("custom055")
            End Set
        End Property

        Public Property custom056() As AttributeType
            Get
                Return Me.custom056Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom056Field = value
                Me.RaisePropertyChanged("custom056")
            End Set
        End Property

        Public Property custom057() As AttributeType
            Get
                Return Me.custom057Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom057Field = value
                Me.RaisePropertyChanged("custom057")
            End Set
        End Property

        Public Property custom058() As AttributeType
            Get
                Return Me.custom058Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom058Field = value
                Me.RaisePropertyChanged("custom058")
            End Set
        End Property

        Public Property custom059() As AttributeType
            Get
                Return Me.custom059Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom059Field = value
                Me.RaisePropertyChanged("custom059")
            End Set
        End Property

        ''' <summary>
        ''' Final numbered property. Its name string "custom060" closes the zero-padded sequence
        ''' that starts at custom001.
        ''' </summary>
        Public Property custom060() As AttributeType
            Get
                Return Me.custom060Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom060Field = value
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property

        ''' <summary>
        ''' Stores and notifies exactly like the numbered slots. Nothing in this class fills
        ''' editDate automatically when another property changes.
        ''' </summary>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set(ByVal value As AttributeType)
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property

        ''' <summary>
        ''' editClerk is likewise set only by callers or by the deserializer. No other setter in
        ''' this class touches it.
        ''' </summary>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set(ByVal value As AttributeType)
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property

        ''' <summary>
        ''' Each class in this file declares its own event and helper because the classes share no
        ''' base class. Subscribing to one instance never observes changes on another instance, even
        ''' when the objects are nested.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same null-safe raise as the helper above. Every setter in this class calls it after its
        ''' store, so handlers always see the new value when they read the property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
