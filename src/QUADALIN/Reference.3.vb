Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIExtEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class holds 63 slots: transNo, custom001 to custom060, editDate and editClerk (1 +
        ''' 60 + 2). No property has an XmlElement attribute, so each element takes its property's
        ''' name, and renaming a property changes what is sent and read. Slots left as Nothing are
        ''' omitted when serialized.
        ''' </summary>
        Private transNoField As AttributeType
        
        ''' <summary>
        ''' Only the custom001 property writes this field, and the same pairing holds for every
        ''' other backing field here, so each change made through the public members passes a setter
        ''' and raises PropertyChanged.
        ''' </summary>
        Private custom001Field As AttributeType
        
        ''' <summary>
        ''' Binary serialization of this Serializable class writes these private fields, not the
        ''' properties. Every AttributeType value held in a slot must therefore be serializable too,
        ''' or serializing the whole object fails.
        ''' </summary>
        Private custom002Field As AttributeType
        
        ''' <summary>
        ''' The class is declared as an anonymous XML type, so the schema gives it no type name of
        ''' its own, and it is read and written only as the content of the element that encloses it.
        ''' </summary>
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
        
        ''' <summary>
        ''' The sixty custom slots are separate fields with no array or index behind them. Code that
        ''' walks them by number has to build each name, for example "custom" &amp;
        ''' n.ToString("000"), which for n = 7 gives custom007.
        ''' </summary>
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
        ''' Last of the sixty custom slots. Nothing here is sized or indexed, so a further slot
        ''' would need its own field, property and event name added by hand.
        ''' </summary>
        Private custom060Field As AttributeType
        
        ''' <summary>
        ''' Typed as AttributeType like every other slot rather than as Date, so this class does no
        ''' date parsing, formatting or time-zone handling for it.
        ''' </summary>
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' Also AttributeType, with no check on what it holds; the class treats these last two
        ''' slots exactly like the custom ones.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<comentarios/>
        Public Property transNo() As AttributeType
            Get
                ' Reading has no side effect and raises nothing. A slot that was never set, or
                ' whose element was absent from received XML, reads as Nothing.
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                ' Raised on every assignment, even when the new value equals the old one. The
                ' string must equal the property name, because listeners match on it. The same
                ' holds for custom001 to custom060, editDate, editClerk and every other setter in
                ' this file.
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom001() As AttributeType
            Get
                ' Changes made inside the returned AttributeType do not pass through the setter,
                ' so they raise no PropertyChanged on this object.
                Return Me.custom001Field
            End Get
            Set
                ' Nothing is accepted without a check. It empties the slot, and the custom001
                ' element is then left out the next time the object is serialized.
                Me.custom001Field = value
                ' The field already holds the new value when handlers run. A handler that throws
                ' therefore leaves the assignment in place, and the exception escapes to the code
                ' that set the property.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom002() As AttributeType
            Get
                ' Reading custom002 neither creates a value nor caches one; two reads with no
                ' assignment between them return the same stored value.
                Return Me.custom002Field
            End Get
            Set
                Me.custom002Field = value
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom003() As AttributeType
            Get
                ' The fields are private, so reflection and data binding reach each slot only
                ' through these public properties; binding to a name such as custom003Field finds
                ' nothing.
                Return Me.custom003Field
            End Get
            Set
                Me.custom003Field = value
                Me.RaisePropertyChanged("custom003")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom004() As AttributeType
            Get
                Return Me.custom004Field
            End Get
            Set
                Me.custom004Field = value
                ' No equality test guards this call. A handler that assigns custom004 again
                ' re-enters the setter and raises again, and this keeps happening unless the
                ' handler itself stops.
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom005() As AttributeType
            Get
                Return Me.custom005Field
            End Get
            Set
                Me.custom005Field = value
                Me.RaisePropertyChanged("custom005")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom006() As AttributeType
            Get
                Return Me.custom006Field
            End Get
            Set
                Me.custom006Field = value
                ' The event argument carries only the name. A handler must read custom006 to learn
                ' the new value, and the old value is not available to it.
                Me.RaisePropertyChanged("custom006")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom007() As AttributeType
            Get
                Return Me.custom007Field
            End Get
            Set
                Me.custom007Field = value
                Me.RaisePropertyChanged("custom007")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom008() As AttributeType
            Get
                Return Me.custom008Field
            End Get
            Set
                Me.custom008Field = value
                ' XmlSerializer fills an object by calling these setters, so reading XML raises
                ' one PropertyChanged per element present, normally before any handler has
                ' subscribed.
                Me.RaisePropertyChanged("custom008")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom009() As AttributeType
            Get
                Return Me.custom009Field
            End Get
            Set
                Me.custom009Field = value
                Me.RaisePropertyChanged("custom009")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set
                Me.custom010Field = value
                ' Assigning one slot touches no other slot and raises only its own event. Filling
                ' all sixty custom slots one by one raises sixty events, so a listener that
                ' refreshes on each runs sixty times.
                Me.RaisePropertyChanged("custom010")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom011() As AttributeType
            Get
                Return Me.custom011Field
            End Get
            Set
                Me.custom011Field = value
                Me.RaisePropertyChanged("custom011")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom012() As AttributeType
            Get
                Return Me.custom012Field
            End Get
            Set
                Me.custom012Field = value
                ' A listener picks this slot out by comparing PropertyName with "custom012"
                ' exactly, leading zero included; a comparison with "custom12" matches nothing.
                Me.RaisePropertyChanged("custom012")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom013() As AttributeType
            Get
                Return Me.custom013Field
            End Get
            Set
                Me.custom013Field = value
                Me.RaisePropertyChanged("custom013")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom014() As AttributeType
            Get
                Return Me.custom014Field
            End Get
            Set
                Me.custom014Field = value
                Me.RaisePropertyChanged("custom014")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom015() As AttributeType
            Get
                Return Me.custom015Field
            End Get
            Set
                Me.custom015Field = value
                Me.RaisePropertyChanged("custom015")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom016() As AttributeType
            Get
                Return Me.custom016Field
            End Get
            Set
                Me.custom016Field = value
                ' Handlers run one after another in the order they subscribed, so a slow handler
                ' delays the code that assigned custom016 until all of them return.
                Me.RaisePropertyChanged("custom016")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom017() As AttributeType
            Get
                Return Me.custom017Field
            End Get
            Set
                Me.custom017Field = value
                Me.RaisePropertyChanged("custom017")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom018() As AttributeType
            Get
                Return Me.custom018Field
            End Get
            Set
                Me.custom018Field = value
                ' Setting custom018 through PropertyInfo.SetValue, as a loop over the numbered
                ' names would, still runs this setter and raises the event like a direct
                ' assignment.
                Me.RaisePropertyChanged("custom018")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom019() As AttributeType
            Get
                Return Me.custom019Field
            End Get
            Set
                Me.custom019Field = value
                Me.RaisePropertyChanged("custom019")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom020() As AttributeType
            Get
                Return Me.custom020Field
            End Get
            Set
                ' The new value replaces the old one whole. Nothing is merged from the earlier
                ' value, so anything the new value lacks is gone from the slot.
                Me.custom020Field = value
                Me.RaisePropertyChanged("custom020")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom021() As AttributeType
            Get
                Return Me.custom021Field
            End Get
            Set
                Me.custom021Field = value
                Me.RaisePropertyChanged("custom021")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom022() As AttributeType
            Get
                Return Me.custom022Field
            End Get
            Set
                Me.custom022Field = value
                Me.RaisePropertyChanged("custom022")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom023() As AttributeType
            Get
                Return Me.custom023Field
            End Get
            Set
                Me.custom023Field = value
                Me.RaisePropertyChanged("custom023")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom024() As AttributeType
            Get
                Return Me.custom024Field
            End Get
            Set
                Me.custom024Field = value
                Me.RaisePropertyChanged("custom024")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom025() As AttributeType
            Get
                Return Me.custom025Field
            End Get
            Set
                Me.custom025Field = value
                Me.RaisePropertyChanged("custom025")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom026() As AttributeType
            Get
                Return Me.custom026Field
            End Get
            Set
                Me.custom026Field = value
                ' Handlers receive this object as sender, so one handler attached to many
                ' instances can tell them apart and read the changed slot from the right one.
                Me.RaisePropertyChanged("custom026")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom027() As AttributeType
            Get
                Return Me.custom027Field
            End Get
            Set
                Me.custom027Field = value
                ' A value assigned to custom027 and also to another slot is stored in both.
                ' Replacing one slot later leaves the other as it was and raises only for the slot
                ' assigned.
                Me.RaisePropertyChanged("custom027")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom028() As AttributeType
            Get
                Return Me.custom028Field
            End Get
            Set
                Me.custom028Field = value
                Me.RaisePropertyChanged("custom028")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom029() As AttributeType
            Get
                Return Me.custom029Field
            End Get
            Set
                Me.custom029Field = value
                Me.RaisePropertyChanged("custom029")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom030() As AttributeType
            Get
                Return Me.custom030Field
            End Get
            Set
                Me.custom030Field = value
                Me.RaisePropertyChanged("custom030")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom031() As AttributeType
            Get
                Return Me.custom031Field
            End Get
            Set
                Me.custom031Field = value
                Me.RaisePropertyChanged("custom031")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom032() As AttributeType
            Get
                Return Me.custom032Field
            End Get
            Set
                Me.custom032Field = value
                Me.RaisePropertyChanged("custom032")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom033() As AttributeType
            Get
                Return Me.custom033Field
            End Get
            Set
                Me.custom033Field = value
                Me.RaisePropertyChanged("custom033")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom034() As AttributeType
            Get
                Return Me.custom034Field
            End Get
            Set
                Me.custom034Field = value
                Me.RaisePropertyChanged("custom034")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom035() As AttributeType
            Get
                Return Me.custom035Field
            End Get
            Set
                Me.custom035Field = value
                Me.RaisePropertyChanged("custom035")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom036() As AttributeType
            Get
                Return Me.custom036Field
            End Get
            Set
                Me.custom036Field = value
                Me.RaisePropertyChanged("custom036")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom037() As AttributeType
            Get
                Return Me.custom037Field
            End Get
            Set
                Me.custom037Field = value
                ' A handler that subscribes or unsubscribes while this event runs does not change
                ' who hears this raise; the change takes effect from the next assignment.
                Me.RaisePropertyChanged("custom037")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom038() As AttributeType
            Get
                Return Me.custom038Field
            End Get
            Set
                Me.custom038Field = value
                Me.RaisePropertyChanged("custom038")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom039() As AttributeType
            Get
                Return Me.custom039Field
            End Get
            Set
                Me.custom039Field = value
                Me.RaisePropertyChanged("custom039")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom040() As AttributeType
            Get
                Return Me.custom040Field
            End Get
            Set
                Me.custom040Field = value
                ' Nothing here records which slots were assigned. A caller that needs to know must
                ' collect the names from PropertyChanged or compare each slot with Nothing.
                Me.RaisePropertyChanged("custom040")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom041() As AttributeType
            Get
                Return Me.custom041Field
            End Get
            Set
                Me.custom041Field = value
                Me.RaisePropertyChanged("custom041")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom042() As AttributeType
            Get
                Return Me.custom042Field
            End Get
            Set
                Me.custom042Field = value
                Me.RaisePropertyChanged("custom042")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom043() As AttributeType
            Get
                Return Me.custom043Field
            End Get
            Set
                Me.custom043Field = value
                Me.RaisePropertyChanged("custom043")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom044() As AttributeType
            Get
                Return Me.custom044Field
            End Get
            Set
                Me.custom044Field = value
                Me.RaisePropertyChanged("custom044")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom045() As AttributeType
            Get
                Return Me.custom045Field
            End Get
            Set
                Me.custom045Field = value
                ' A handler may read any other slot while this event runs and sees the object as
                ' it stands, including earlier assignments made in the same batch.
                Me.RaisePropertyChanged("custom045")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom046() As AttributeType
            Get
                Return Me.custom046Field
            End Get
            Set
                Me.custom046Field = value
                Me.RaisePropertyChanged("custom046")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom047() As AttributeType
            Get
                Return Me.custom047Field
            End Get
            Set
                Me.custom047Field = value
                Me.RaisePropertyChanged("custom047")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom048() As AttributeType
            Get
                Return Me.custom048Field
            End Get
            Set
                Me.custom048Field = value
                Me.RaisePropertyChanged("custom048")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom049() As AttributeType
            Get
                Return Me.custom049Field
            End Get
            Set
                Me.custom049Field = value
                Me.RaisePropertyChanged("custom049")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom050() As AttributeType
            Get
                Return Me.custom050Field
            End Get
            Set
                Me.custom050Field = value
                ' A handler that reacts by assigning a different slot triggers a nested event for
                ' that slot, and that nested event completes before this setter returns.
                Me.RaisePropertyChanged("custom050")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom051() As AttributeType
            Get
                Return Me.custom051Field
            End Get
            Set
                Me.custom051Field = value
                Me.RaisePropertyChanged("custom051")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom052() As AttributeType
            Get
                Return Me.custom052Field
            End Get
            Set
                Me.custom052Field = value
                Me.RaisePropertyChanged("custom052")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom053() As AttributeType
            Get
                Return Me.custom053Field
            End Get
            Set
                Me.custom053Field = value
                Me.RaisePropertyChanged("custom053")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom054() As AttributeType
            Get
                Return Me.custom054Field
            End Get
            Set
                Me.custom054Field = value
                Me.RaisePropertyChanged("custom054")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom055() As AttributeType
            Get
                Return Me.custom055Field
            End Get
            Set
                Me.custom055Field = value
                Me.RaisePropertyChanged("custom055")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom056() As AttributeType
            Get
                Return Me.custom056Field
            End Get
            Set
                Me.custom056Field = value
                Me.RaisePropertyChanged("custom056")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom057() As AttributeType
            Get
                Return Me.custom057Field
            End Get
            Set
                Me.custom057Field = value
                Me.RaisePropertyChanged("custom057")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom058() As AttributeType
            Get
                Return Me.custom058Field
            End Get
            Set
                Me.custom058Field = value
                ' Handlers get the sender typed as Object and must cast it back to
                ' AeIExtEUdfTypeAttributes to read slots; that cast throws for a sender of any
                ' other type.
                Me.RaisePropertyChanged("custom058")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom059() As AttributeType
            Get
                Return Me.custom059Field
            End Get
            Set
                Me.custom059Field = value
                Me.RaisePropertyChanged("custom059")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property custom060() As AttributeType
            Get
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                ' Last custom setter. editDate and editClerk below follow the same pattern and are
                ' the only slots without a number.
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        '''<comentarios/>
        Public Property editDate() As AttributeType
            Get
                ' Returns the slot as stored with no conversion; a caller needing a date value
                ' must convert from what the AttributeType holds.
                Return Me.editDateField
            End Get
            Set
                ' No check that the value holds a date; whatever AttributeType is given is stored
                ' and serialized as is.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<comentarios/>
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
        ''' The class is marked Serializable, so binary serialization also writes this event's
        ''' delegate field, and every subscriber must then be serializable too. With no subscribers,
        ''' RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Nothing or an empty string is also accepted. By the INotifyPropertyChanged convention,
        ''' listeners read that as every property having changed, which announces a bulk update with
        ''' one event instead of 63.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread that made the assignment, before the setter
            ' returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<comentarios/>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIExtEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so members added in another part of this partial class can raise the event.
        ''' This part defines no properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name is passed through as given. Nothing checks that it matches a member, and an
            ' empty string is read by listeners as a change to everything, as in the attributes
            ' class.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<comentarios/>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class templateAeIExtERequest
        
        '''<comentarios/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeIExtE As templateAeIExtE
        
        '''<comentarios/>
        Public Sub New()
            ' Leaves templateAeIExtE as Nothing. Both client methods below build their request
            ' with this constructor and then assign the field.
            MyBase.New
        End Sub
        
        '''<comentarios/>
        Public Sub New(ByVal templateAeIExtE As templateAeIExtE)
            ' Order 0 ranks this member among the body members; with only one member declared, it
            ' forms the whole body.
            MyBase.New
            ' The message contract is unwrapped (IsWrapped False), so this object is written
            ' directly as the body element, in the service namespace, with no operation wrapper
            ' around it.
            Me.templateAeIExtE = templateAeIExtE
        End Sub
    End Class
    
    '''<comentarios/>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class templateAeIExtEResponse
        
        '''<comentarios/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeIExtE As AeIExtEType
        
        '''<comentarios/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<comentarios/>
        Public Sub New(ByVal aeIExtE As AeIExtEType)
            ' Lets a response be built with its body already set, for example to feed code that
            ' consumes templateAeIExtEResponse without a live call; Nothing is accepted.
            MyBase.New
            ' Stays Nothing after the parameterless constructor. WCF fills it from the reply body.
            Me.aeIExtE = aeIExtE
        End Sub
    End Class
    
    '''<comentarios/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class templateAeIExtEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeIExtEPortType)
        Implements OnlineForms.QUADALIN.templateAeIExtEPortType
        
        '''<comentarios/>
        Public Sub New()
            ' Reads the client endpoint for this contract from configuration. If there is no
            ' matching endpoint, or more than one, construction throws InvalidOperationException.
            MyBase.New
        End Sub
        
        '''<comentarios/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name must match the name of a client endpoint for this contract in
            ' configuration.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<comentarios/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Overrides the configured address. The string must parse as an absolute URI.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<comentarios/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Works like the string overload, except that an EndpointAddress can carry an identity
            ' and headers along with the URI. The binding is still taken from the named
            ' configuration entry.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<comentarios/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' No configuration is read; this binding and address alone define the endpoint.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<comentarios/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAeIExtEPortType_templateAeIExtE(ByVal request As OnlineForms.QUADALIN.templateAeIExtERequest) As OnlineForms.QUADALIN.templateAeIExtEResponse Implements OnlineForms.QUADALIN.templateAeIExtEPortType.templateAeIExtE
            ' After a communication failure the client can be left in the Faulted state. Such an
            ' instance cannot be reused; Abort it instead of closing it, and create a new one.
            Return MyBase.Channel.templateAeIExtE(request)
        End Function
        
        '''<comentarios/>
        Public Function templateAeIExtE(ByVal templateAeIExtE1 As OnlineForms.QUADALIN.templateAeIExtE) As OnlineForms.QUADALIN.AeIExtEType
            ' A new request wrapper is built on every call, so concurrent calls on one client
            ' share no request object.
            Dim inValue As OnlineForms.QUADALIN.templateAeIExtERequest = New OnlineForms.QUADALIN.templateAeIExtERequest()
            ' The parameter is named templateAeIExtE1 because, inside a Function named
            ' templateAeIExtE, that bare name stands for the function's return variable. No check
            ' for Nothing is made before the request is sent.
            inValue.templateAeIExtE = templateAeIExtE1
            ' The cast to the contract interface reaches the explicit implementation above, which
            ' carries a different name and sends the request on the channel.
            Dim retVal As OnlineForms.QUADALIN.templateAeIExtEResponse = CType(Me,OnlineForms.QUADALIN.templateAeIExtEPortType).templateAeIExtE(inValue)
            ' Only the body member of the response wrapper is handed back. It can be Nothing when
            ' the reply carries no aeIExtE element, so callers should test it before use.
            Return retVal.aeIExtE
        End Function
        
        '''<comentarios/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAeIExtEPortType_templateAeIExtEAsync(ByVal request As OnlineForms.QUADALIN.templateAeIExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIExtEResponse) Implements OnlineForms.QUADALIN.templateAeIExtEPortType.templateAeIExtEAsync
            ' Returns the channel's task as is. Nothing unwraps the response here.
            Return MyBase.Channel.templateAeIExtEAsync(request)
        End Function
        
        '''<comentarios/>
        Public Function templateAeIExtEAsync(ByVal templateAeIExtE As OnlineForms.QUADALIN.templateAeIExtE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIExtEResponse)
            ' The wrapper is created and filled on the caller's thread before anything is sent,
            ' exactly as in the synchronous overload.
            Dim inValue As OnlineForms.QUADALIN.templateAeIExtERequest = New OnlineForms.QUADALIN.templateAeIExtERequest()
            ' Here the parameter can share the request field's name because the method is called
            ' templateAeIExtEAsync. The right side is the caller's argument and the left side is
            ' the request field.
            inValue.templateAeIExtE = templateAeIExtE
            ' Unlike the synchronous overload, the task yields the response wrapper, not
            ' AeIExtEType, so read its aeIExtE after awaiting. Service and transport errors
            ' surface when the task is awaited, not when this method returns.
            Return CType(Me,OnlineForms.QUADALIN.templateAeIExtEPortType).templateAeIExtEAsync(inValue)
        End Function
    End Class
    
    '''<comentarios/>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findAePReqEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike this anonymous request type, the key is a named schema type. It starts as
        ''' Nothing, and a request sent without a key carries no aePReqEKey element.
        ''' </summary>
        Private aePReqEKeyField As AePReqEKeyType
        
        ''' <summary>
        ''' Set only by the constructor and by the facade setter; XmlSerializer also goes through
        ''' that setter when received XML carries the attribute.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with facade by the name pattern facade plus Specified.
        ''' While it is False the facade attribute is left out of the request, so the WORKMGT
        ''' default from the constructor reaches the service only after a caller sets
        ''' facadeSpecified to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<comentarios/>
        Public Sub New()
            ' Object's constructor does no work, so the facade default below is the only
            ' initialization this class performs. The key and the flag start as Nothing and False.
            MyBase.New
            ' XmlSerializer builds instances through this constructor, so a reply with no facade
            ' attribute still reads back as WORKMGT, with facadeSpecified left False.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<comentarios/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqEKey() As AePReqEKeyType
            Get
                ' Order 0 puts this element first inside the request. facade is an attribute, so
                ' it is not part of that ordering.
                Return Me.aePReqEKeyField
            End Get
            Set
                ' Nothing is accepted and leaves the key element out of the next request that is
                ' serialized.
                Me.aePReqEKeyField = value
                ' Only replacing the key object raises this. A later change to docNo inside the
                ' same key raises PropertyChanged on the key, not on this request.
                Me.RaisePropertyChanged("aePReqEKey")
            End Set
        End Property
        
        '''<comentarios/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' Returns WORKMGT both for a new object and for one where a caller chose WORKMGT,
                ' so the getter alone cannot tell a chosen value from the default; only
                ' facadeSpecified can, if the caller set it.
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not change facadeSpecified. Both must be set for the value
                ' to be written.
                Me.facadeField = value
                ' Example: on a new request, setting facade to another member and then serializing
                ' writes no facade attribute at all, because facadeSpecified is still False.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<comentarios/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Marked XmlIgnore, so the flag itself never appears in the XML. It only decides
                ' whether facade is written.
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Example: on a new request with facade never assigned, setting this to True
                ' writes the WORKMGT member as the facade attribute.
                Me.facadeFieldSpecified = value
                ' When reading, XmlSerializer sets this flag to True if the XML carries the facade
                ' attribute, so that pass raises this event as well.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers get this request as sender. Setting facade and then facadeSpecified one after
        ''' the other raises two separate events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can report its own members through the same event; the name
        ''' is passed through unchecked.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<comentarios/>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePReqEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Held as a String because the schema type is xs:integer, which has no size limit. A
        ''' 25-digit document number would overflow Long, which holds at most 19 digits, but it fits
        ''' here. The text should be an integer in XML form, such as "1042". When the value is
        ''' Nothing, the docNo attribute is left out of the key.
        ''' </summary>
        Private docNoField As String
        
        '''<comentarios/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property docNo() As String
            Get
                ' Returns the text as stored, so comparisons are textual: "042" and "42" are
                ' different strings though they are the same integer.
                Return Me.docNoField
            End Get
            Set
                ' Nothing here checks that the text is an integer; any string is stored and passed
                ' on.
                Me.docNoField = value
                ' Raised on the key itself. A findAePReqEByKey that holds this key is not told,
                ' since it only reports replacing the whole key.
                Me.RaisePropertyChanged("docNo")
            End Set
        End Property
        
        ''' <summary>
        ''' With no handler attached, assigning docNo only stores the text.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as the other classes: handlers run synchronously, and the name is not
            ' checked against the class's members.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
