Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Holds one AttributeType per field of the record: requestor, companyId, deptId, ocCode, the
    ''' sixty numbered custom slots, and editDate and editClerk. AnonymousType means the schema
    ''' defines this type inline inside its parent element, so it has no type name of its own in the
    ''' XML. No property carries an XmlElement attribute. Each property is therefore written as a
    ''' child element named exactly like the property, in declaration order, within the namespace
    ''' set here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSUsrDUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The private fields are the only storage, and the properties add nothing but the change
        ''' notification. Code inside the class that writes a field directly raises no
        ''' PropertyChanged.
        ''' </summary>
        Private requestorField As AttributeType
        
        ''' <summary>
        ''' Like every field here it starts as Nothing: the class declares no constructor, so the
        ''' implicit parameterless one, which XmlSerializer needs to create instances, assigns
        ''' nothing, and a field is filled only when its element is read or its setter is called.
        ''' </summary>
        Private companyIdField As AttributeType
        
        ''' <summary>
        ''' Nothing links this field to companyIdField; a deptId can be stored and written with no
        ''' companyId, or the reverse.
        ''' </summary>
        Private deptIdField As AttributeType
        
        ''' <summary>
        ''' Its element follows any requestor, companyId and deptId elements and precedes every
        ''' custom slot in the output, because output order follows declaration order.
        ''' </summary>
        Private ocCodeField As AttributeType
        
        ''' <summary>
        ''' The sixty slot fields run from custom001Field to custom060Field with no gap in the
        ''' numbering, one per property.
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
        ''' No member here gives any slot a meaning; all sixty are stored and written the same way,
        ''' so what a slot holds depends only on the code that fills it.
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
        ''' Highest slot. An incoming custom061 element matches no member, so XmlSerializer skips it
        ''' rather than storing it anywhere on this object.
        ''' </summary>
        Private custom060Field As AttributeType
        
        ''' <summary>
        ''' Typed AttributeType rather than DateTime, so this class performs no date parsing or
        ''' formatting for it.
        ''' </summary>
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' Declared last, so its element is the last child written.
        ''' </summary>
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Every setter in these classes follows the same two steps: store, then notify. The event
        ''' is raised even when the new value equals the old one. It is also raised while
        ''' XmlSerializer fills a new instance, but a freshly created object has no handlers yet, so
        ''' nothing hears it.
        ''' </summary>
        Public Property requestor() As AttributeType
            Get
                ' Returns whatever was last stored, Nothing included; no default AttributeType is
                ' created on read, so callers must test for Nothing before reaching into the
                ' value.
                Return Me.requestorField
            End Get
            Set
                ' The field is assigned before the event, so a handler that reads the property
                ' sees the new value. Nothing is validated. Nothing is accepted and drops this
                ' element from the next serialized output, because XmlSerializer omits reference
                ' members that are Nothing.
                Me.requestorField = value
                ' The string must match the property name exactly, including case. Binding code
                ' that looks the property up by this name would otherwise not see the update.
                Me.RaisePropertyChanged("requestor")
            End Set
        End Property
        
        ''' <summary>
        ''' XML names are case-sensitive, so this property binds only an element spelled companyId;
        ''' an incoming CompanyId element is not read into it.
        ''' </summary>
        Public Property companyId() As AttributeType
            Get
                ' Inside an AeSUsrDUdfType this group is written within the attributes element,
                ' because that property names no element and so uses its own property name.
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
                Me.RaisePropertyChanged("companyId")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting deptId raises only a deptId notification; nothing here re-raises companyId or
        ''' editDate, so listeners hear about those only when their own setters run.
        ''' </summary>
        Public Property deptId() As AttributeType
            Get
                Return Me.deptIdField
            End Get
            Set
                Me.deptIdField = value
                Me.RaisePropertyChanged("deptId")
            End Set
        End Property
        
        ''' <summary>
        ''' No lock guards the store-then-notify pair. Two threads setting ocCode at once leave
        ''' whichever write lands last, and a handler for the first write may already read the
        ''' second value.
        ''' </summary>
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
        ''' custom001 through custom060 are sixty identically shaped slots. Element names come from
        ''' the property names, so the three-digit zero padding is part of the XML. Renaming
        ''' custom001 to custom1 would read and write a different element.
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                ' For example, with only custom005 and custom010 assigned, serializing writes just
                ' those two custom elements, custom005 first, while each of the other fifty-eight
                ' slot getters returns Nothing.
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' The literal is custom001 with its zero padding, the exact property name; custom1
                ' here would notify listeners of a property that does not exist.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property
        
        Public Property custom002() As AttributeType
            Get
                ' XmlSerializer reads and writes through this public getter and setter pair; a
                ' property lacking either accessor would be left out of the XML altogether.
                Return Me.custom002Field
            End Get
            Set
                Me.custom002Field = value
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property
        
        Public Property custom003() As AttributeType
            Get
                ' Reading example: an incoming group holding only requestor and custom003 calls
                ' just those two setters; the other sixty-four fields stay Nothing, and
                ' serializing the object again writes only those two elements.
                Return Me.custom003Field
            End Get
            Set
                ' The previous value is overwritten without being handed anywhere; after this line
                ' it can no longer be read from this object, and handlers receive only the name.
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
                ' DebuggerStepThrough on the class makes the debugger step over accessors like
                ' this one, so stepping into an assignment of custom007 passes straight by this
                ' store and its event.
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
        ''' Same shape as every slot: one field, a getter returning it, a setter storing it and then
        ''' naming itself. Copying a block to add a slot means changing the field in both accessors
        ''' and the name string together.
        ''' </summary>
        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set
                Me.custom010Field = value
                ' If a copied block kept custom009 in this string it would still compile, and
                ' listeners would be told custom009 changed while custom010Field was the one
                ' replaced.
                Me.RaisePropertyChanged("custom010")
            End Set
        End Property
        
        Public Property custom011() As AttributeType
            Get
                Return Me.custom011Field
            End Get
            Set
                ' When this object sits in the attributes property of an AeSUsrDUdfType, setting a
                ' slot raises only this object's event; the container raises its own only when its
                ' attributes property is replaced as a whole.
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
                ' custom015 is the nineteenth property declared, after the four named fields and
                ' custom001 to custom014, so with every property set its element is the nineteenth
                ' child.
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
                ' Handlers receive this object as sender, so one handler shared by several records
                ' can cast the sender back to this class and read the new value through the named
                ' property.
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
                ' A handler that assigns custom020 again, even with the value it already holds,
                ' re-enters this setter and raises again, since no equality check stops it,
                ' recursing until the stack overflows.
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
        
        ''' <summary>
        ''' Omitted members leave no placeholder: if custom001 to custom022 are all Nothing and
        ''' custom023 is set, its element comes straight after the nearest earlier element present,
        ''' such as ocCode.
        ''' </summary>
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
                ' Clearing a slot is done by assigning Nothing; listeners get the same
                ' notification as for a real value and have to read the property to tell the two
                ' apart.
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
                ' The event arguments carry only this name; neither the old nor the new value
                ' travels with them, so a listener that needs the previous value must have kept it
                ' itself.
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
        ''' Slots are independent: setting custom040 never touches custom039 or custom041, and any
        ''' two slots may hold equal values or both be Nothing.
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
        
        Public Property custom045() As AttributeType
            Get
                Return Me.custom045Field
            End Get
            Set
                Me.custom045Field = value
                Me.RaisePropertyChanged("custom045")
            End Set
        End Property
        
        ''' <summary>
        ''' No Equals override exists, so two instances holding identical slot values still compare
        ''' unequal; comparing records means comparing the properties one by one.
        ''' </summary>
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
        
        ''' <summary>
        ''' No custom048Specified or similar member exists, so whether this element appears in the
        ''' XML depends only on whether the value is Nothing.
        ''' </summary>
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
                ' Handlers attached before a bulk update hear one event per assignment; setting
                ' all sixty slots raises sixty separate events, with no batching or suspension
                ' available here.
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
        
        Public Property custom060() As AttributeType
            Get
                ' There is no indexed access to the slots, so code that walks them by number has
                ' to name each property or look it up by name through reflection.
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate and editClerk are plain AttributeType values like the rest. This class neither
        ''' fills them in nor updates them when another property changes.
        ''' </summary>
        Public Property editDate() As AttributeType
            Get
                ' Returns the stored value as is; no timestamp is produced when reading.
                Return Me.editDateField
            End Get
            Set
                ' An ordinary store and notify; it neither checks nor changes editClerk.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        ''' <summary>
        ''' With every property set the group has sixty-six child elements: requestor, companyId,
        ''' deptId and ocCode, the sixty slots, then editDate and editClerk, which comes last.
        ''' </summary>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                ' The name is editClerk exactly; a listener filtering on editDate does not see
                ' this change. Each handler reached here stays referenced by this object's event
                ' until removed, so a long-lived record keeps its listeners reachable.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' The Implements clause makes this event satisfy INotifyPropertyChanged, which is the
        ''' interface data binding subscribes through.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can report a change with the same sender. The name is
        ''' passed through without any check. By the interface's convention, Nothing tells listeners
        ''' that every property may have changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            ' Handlers run one after another on the setter's thread, in subscription order. An
            ' exception thrown by a handler propagates out of the setter after the field has
            ' already been changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
