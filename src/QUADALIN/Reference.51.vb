' Holds record data exchanged with a web service as XML in the service's namespace, and reports
' every property assignment through INotifyPropertyChanged. AeCApiPrjSubType is the container
' among these classes: it holds an attributes object and a details object, written as child
' elements in that fixed order. The two Attributes classes are flat sets of independent
' AttributeType values, one XML element per public property. The two Details classes carry no
' data. Every setter stores its value and then calls its own class's RaisePropertyChanged with the
' property name, so no state is shared between instances or between classes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeCApiPrjDUdfTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The class is marked as an anonymous schema type, so its XML appears nested inside
        ''' another type's element rather than under a type name of its own. Every field, this one
        ''' included, starts as Nothing and stays so until code or the XML serializer assigns the
        ''' public property. The serializer works only through the public properties and ignores
        ''' these private fields.
        ''' </summary>
        Private tranxNoField As AttributeType

        ''' <summary>
        ''' Holds the lineSeq value; nothing in this class relates it to tranxNo or enforces
        ''' uniqueness, so any pairing of the two is up to the caller.
        ''' </summary>
        Private lineSeqField As AttributeType

        ''' <summary>
        ''' First of sixty numbered slots, custom001 through custom060, each with its own field and
        ''' no array or index behind them. The digits are zero-padded to three places. A name built
        ''' as "custom" &amp; n.ToString("000") therefore matches a property only for n from 1 to
        ''' 60: n = 7 gives custom007, and n = 61 names nothing.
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
        ''' custom060Field is the last numbered slot. Adding custom061 would need a new field, a new
        ''' property and its own literal name in RaisePropertyChanged, since nothing here loops over
        ''' the slots.
        ''' </summary>
        Private custom060Field As AttributeType

        ''' <summary>
        ''' Typed AttributeType like every other member, so this class does no date parsing or
        ''' validation on editDate.
        ''' </summary>
        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                ' Returns the stored value with no lazy creation. A property that was never set,
                ' or whose element was absent from incoming XML, reads as Nothing, and callers
                ' must test for that.
                Return Me.tranxNoField
            End Get
            Set(ByVal value As AttributeType)
                ' The field is assigned before the event is raised so that a handler reading
                ' tranxNo back sees the new value, not the old one.
                Me.tranxNoField = value
                ' The event fires on every assignment, including Nothing and a repeat of the
                ' current value, because no comparison is made. The string must match the property
                ' name exactly, since listeners compare PropertyChangedEventArgs.PropertyName
                ' against it.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property

        '''<remarks/>
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set(ByVal value As AttributeType)
                Me.lineSeqField = value
                ' The name is a literal, so renaming the property without editing "lineSeq" here
                ' leaves listeners watching a name that never changes again.
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property

        '''<remarks/>
        Public Property custom001() As AttributeType
            Get
                ' These properties carry no XmlElementAttribute, so the serializer uses each
                ' property name as the element name. custom001 therefore travels as a custom001
                ' element, and renaming the property changes the XML the service sees.
                Return Me.custom001Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom001Field = value
                ' Raises one event carrying only this name; it does not signal that any other
                ' numbered slot changed, even when callers fill the slots in sequence.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property

        '''<remarks/>
        Public Property custom002() As AttributeType
            Get
                ' Getters have no side effects and raise no event, so reading the slots in any
                ' order never triggers PropertyChanged.
                Return Me.custom002Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom002Field = value
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property

        '''<remarks/>
        Public Property custom003() As AttributeType
            Get
                Return Me.custom003Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom003Field = value
                Me.RaisePropertyChanged("custom003")
            End Set
        End Property

        '''<remarks/>
        Public Property custom004() As AttributeType
            Get
                Return Me.custom004Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom004Field = value
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property

        '''<remarks/>
        Public Property custom005() As AttributeType
            Get
                Return Me.custom005Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom005Field = value
                Me.RaisePropertyChanged("custom005")
            End Set
        End Property

        '''<remarks/>
        Public Property custom006() As AttributeType
            Get
                Return Me.custom006Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom006Field = value
                ' The setter accepts any AttributeType, including Nothing, without validation.
                ' Clearing a slot means assigning Nothing, and that still raises the event.
                Me.RaisePropertyChanged("custom006")
            End Set
        End Property

        '''<remarks/>
        Public Property custom007() As AttributeType
            Get
                Return Me.custom007Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom007Field = value
                Me.RaisePropertyChanged("custom007")
            End Set
        End Property

        '''<remarks/>
        Public Property custom008() As AttributeType
            Get
                Return Me.custom008Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom008Field = value
                Me.RaisePropertyChanged("custom008")
            End Set
        End Property

        '''<remarks/>
        Public Property custom009() As AttributeType
            Get
                Return Me.custom009Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom009Field = value
                Me.RaisePropertyChanged("custom009")
            End Set
        End Property

        '''<remarks/>
        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom010Field = value
                Me.RaisePropertyChanged("custom010")
            End Set
        End Property

        '''<remarks/>
        Public Property custom011() As AttributeType
            Get
                Return Me.custom011Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom011Field = value
                Me.RaisePropertyChanged("custom011")
            End Set
        End Property

        '''<remarks/>
        Public Property custom012() As AttributeType
            Get
                Return Me.custom012Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom012Field = value
                ' Filling every member of one instance means the sixty numbered slots plus
                ' tranxNo, lineSeq, editDate and editClerk. With a handler attached, that raises
                ' 64 events and creates 64 PropertyChangedEventArgs objects; with no handler
                ' attached, it creates none.
                Me.RaisePropertyChanged("custom012")
            End Set
        End Property

        '''<remarks/>
        Public Property custom013() As AttributeType
            Get
                Return Me.custom013Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom013Field = value
                Me.RaisePropertyChanged("custom013")
            End Set
        End Property

        '''<remarks/>
        Public Property custom014() As AttributeType
            Get
                Return Me.custom014Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom014Field = value
                Me.RaisePropertyChanged("custom014")
            End Set
        End Property

        '''<remarks/>
        Public Property custom015() As AttributeType
            Get
                Return Me.custom015Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom015Field = value
                Me.RaisePropertyChanged("custom015")
            End Set
        End Property

        '''<remarks/>
        Public Property custom016() As AttributeType
            Get
                Return Me.custom016Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom016Field = value
                Me.RaisePropertyChanged("custom016")
            End Set
        End Property

        '''<remarks/>
        Public Property custom017() As AttributeType
            Get
                Return Me.custom017Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom017Field = value
                Me.RaisePropertyChanged("custom017")
            End Set
        End Property

        '''<remarks/>
        Public Property custom018() As AttributeType
            Get
                Return Me.custom018Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom018Field = value
                Me.RaisePropertyChanged("custom018")
            End Set
        End Property

        '''<remarks/>
        Public Property custom019() As AttributeType
            Get
                Return Me.custom019Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom019Field = value
                Me.RaisePropertyChanged("custom019")
            End Set
        End Property

        '''<remarks/>
        Public Property custom020() As AttributeType
            Get
                Return Me.custom020Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom020Field = value
                Me.RaisePropertyChanged("custom020")
            End Set
        End Property

        '''<remarks/>
        Public Property custom021() As AttributeType
            Get
                Return Me.custom021Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom021Field = value
                ' Handlers run synchronously on the assigning thread, inside this setter. A slow
                ' handler therefore slows every bulk copy into these slots.
                Me.RaisePropertyChanged("custom021")
            End Set
        End Property

        '''<remarks/>
        Public Property custom022() As AttributeType
            Get
                Return Me.custom022Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom022Field = value
                Me.RaisePropertyChanged("custom022")
            End Set
        End Property

        '''<remarks/>
        Public Property custom023() As AttributeType
            Get
                Return Me.custom023Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom023Field = value
                Me.RaisePropertyChanged("custom023")
            End Set
        End Property

        '''<remarks/>
        Public Property custom024() As AttributeType
            Get
                Return Me.custom024Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom024Field = value
                Me.RaisePropertyChanged("custom024")
            End Set
        End Property

        '''<remarks/>
        Public Property custom025() As AttributeType
            Get
                Return Me.custom025Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom025Field = value
                Me.RaisePropertyChanged("custom025")
            End Set
        End Property

        '''<remarks/>
        Public Property custom026() As AttributeType
            Get
                Return Me.custom026Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom026Field = value
                Me.RaisePropertyChanged("custom026")
            End Set
        End Property

        '''<remarks/>
        Public Property custom027() As AttributeType
            Get
                Return Me.custom027Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom027Field = value
                Me.RaisePropertyChanged("custom027")
            End Set
        End Property

        '''<remarks/>
        Public Property custom028() As AttributeType
            Get
                Return Me.custom028Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom028Field = value
                Me.RaisePropertyChanged("custom028")
            End Set
        End Property

        '''<remarks/>
        Public Property custom029() As AttributeType
            Get
                Return Me.custom029Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom029Field = value
                Me.RaisePropertyChanged("custom029")
            End Set
        End Property

        '''<remarks/>
        Public Property custom030() As AttributeType
            Get
                Return Me.custom030Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom030Field = value
                ' Each slot has its own field, so setting custom030 cannot overwrite a neighbour
                ' such as custom029 or custom031, even when callers compute the name from a
                ' number.
                Me.RaisePropertyChanged("custom030")
            End Set
        End Property

        '''<remarks/>
        Public Property custom031() As AttributeType
            Get
                Return Me.custom031Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom031Field = value
                Me.RaisePropertyChanged("custom031")
            End Set
        End Property

        '''<remarks/>
        Public Property custom032() As AttributeType
            Get
                Return Me.custom032Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom032Field = value
                Me.RaisePropertyChanged("custom032")
            End Set
        End Property

        '''<remarks/>
        Public Property custom033() As AttributeType
            Get
                Return Me.custom033Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom033Field = value
                Me.RaisePropertyChanged("custom033")
            End Set
        End Property

        '''<remarks/>
        Public Property custom034() As AttributeType
            Get
                Return Me.custom034Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom034Field = value
                Me.RaisePropertyChanged("custom034")
            End Set
        End Property

        '''<remarks/>
        Public Property custom035() As AttributeType
            Get
                Return Me.custom035Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom035Field = value
                Me.RaisePropertyChanged("custom035")
            End Set
        End Property

        '''<remarks/>
        Public Property custom036() As AttributeType
            Get
                Return Me.custom036Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom036Field = value
                Me.RaisePropertyChanged("custom036")
            End Set
        End Property

        '''<remarks/>
        Public Property custom037() As AttributeType
            Get
                Return Me.custom037Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom037Field = value
                Me.RaisePropertyChanged("custom037")
            End Set
        End Property

        '''<remarks/>
        Public Property custom038() As AttributeType
            Get
                Return Me.custom038Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom038Field = value
                Me.RaisePropertyChanged("custom038")
            End Set
        End Property

        '''<remarks/>
        Public Property custom039() As AttributeType
            Get
                Return Me.custom039Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom039Field = value
                Me.RaisePropertyChanged("custom039")
            End Set
        End Property

        '''<remarks/>
        Public Property custom040() As AttributeType
            Get
                Return Me.custom040Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom040Field = value
                ' The notification text keeps the same three-digit padding as the property name. A
                ' listener comparing names would not match "custom40" against custom040.
                Me.RaisePropertyChanged("custom040")
            End Set
        End Property

        '''<remarks/>
        Public Property custom041() As AttributeType
            Get
                Return Me.custom041Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom041Field = value
                Me.RaisePropertyChanged("custom041")
            End Set
        End Property

        '''<remarks/>
        Public Property custom042() As AttributeType
            Get
                Return Me.custom042Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom042Field = value
                Me.RaisePropertyChanged("custom042")
            End Set
        End Property

        '''<remarks/>
        Public Property custom043() As AttributeType
            Get
                Return Me.custom043Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom043Field = value
                Me.RaisePropertyChanged("custom043")
            End Set
        End Property

        '''<remarks/>
        Public Property custom044() As AttributeType
            Get
                Return Me.custom044Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom044Field = value
                Me.RaisePropertyChanged("custom044")
            End Set
        End Property

        '''<remarks/>
        Public Property custom045() As AttributeType
            Get
                Return Me.custom045Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom045Field = value
                Me.RaisePropertyChanged("custom045")
            End Set
        End Property

        '''<remarks/>
        Public Property custom046() As AttributeType
            Get
                Return Me.custom046Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom046Field = value
                Me.RaisePropertyChanged("custom046")
            End Set
        End Property

        '''<remarks/>
        Public Property custom047() As AttributeType
            Get
                Return Me.custom047Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom047Field = value
                Me.RaisePropertyChanged("custom047")
            End Set
        End Property

        '''<remarks/>
        Public Property custom048() As AttributeType
            Get
                Return Me.custom048Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom048Field = value
                Me.RaisePropertyChanged("custom048")
            End Set
        End Property

        '''<remarks/>
        Public Property custom049() As AttributeType
            Get
                Return Me.custom049Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom049Field = value
                Me.RaisePropertyChanged("custom049")
            End Set
        End Property

        '''<remarks/>
        Public Property custom050() As AttributeType
            Get
                Return Me.custom050Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom050Field = value
                ' XML element names are case-sensitive, so an incoming Custom050 element does not
                ' map to this property and is left unread by the serializer.
                Me.RaisePropertyChanged("custom050")
            End Set
        End Property

        '''<remarks/>
        Public Property custom051() As AttributeType
            Get
                Return Me.custom051Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom051Field = value
                Me.RaisePropertyChanged("custom051")
            End Set
        End Property

        '''<remarks/>
        Public Property custom052() As AttributeType
            Get
                Return Me.custom052Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom052Field = value
                Me.RaisePropertyChanged("custom052")
            End Set
        End Property

        '''<remarks/>
        Public Property custom053() As AttributeType
            Get
                Return Me.custom053Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom053Field = value
                Me.RaisePropertyChanged("custom053")
            End Set
        End Property

        '''<remarks/>
        Public Property custom054() As AttributeType
            Get
                Return Me.custom054Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom054Field = value
                Me.RaisePropertyChanged("custom054")
            End Set
        End Property

        '''<remarks/>
        Public Property custom055() As AttributeType
            Get
                Return Me.custom055Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom055Field = value
                Me.RaisePropertyChanged("custom055")
            End Set
        End Property

        '''<remarks/>
        Public Property custom056() As AttributeType
            Get
                Return Me.custom056Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom056Field = value
                Me.RaisePropertyChanged("custom056")
            End Set
        End Property

        '''<remarks/>
        Public Property custom057() As AttributeType
            Get
                Return Me.custom057Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom057Field = value
                Me.RaisePropertyChanged("custom057")
            End Set
        End Property

        '''<remarks/>
        Public Property custom058() As AttributeType
            Get
                Return Me.custom058Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom058Field = value
                Me.RaisePropertyChanged("custom058")
            End Set
        End Property

        '''<remarks/>
        Public Property custom059() As AttributeType
            Get
                Return Me.custom059Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom059Field = value
                Me.RaisePropertyChanged("custom059")
            End Set
        End Property

        '''<remarks/>
        Public Property custom060() As AttributeType
            Get
                Return Me.custom060Field
            End Get
            Set(ByVal value As AttributeType)
                Me.custom060Field = value
                ' No event groups the slots together. A listener that must know when all sixty are
                ' filled has to track the names it has seen itself.
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property

        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set(ByVal value As AttributeType)
                Me.editDateField = value
                ' None of the other setters touch editDate, so it never changes as a side effect;
                ' it holds only what the caller or the incoming XML put there.
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property

        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set(ByVal value As AttributeType)
                Me.editClerkField = value
                ' Like editDate, editClerk is changed only by an explicit assignment or by
                ' deserialization, and its setter raises only its own name.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property

        ''' <summary>
        ''' Satisfies INotifyPropertyChanged. Visual Basic keeps the subscribed handlers in a hidden
        ''' delegate field named PropertyChangedEvent, which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own properties. The name
        ''' is passed through verbatim and is not checked against existing properties, so a misspelt
        ''' name raises an event that no listener matches.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local before testing it means that a handler removed by
            ' another thread between the test and the call cannot cause a NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the method returns without allocating
            ' event arguments.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes each subscribed handler with this instance as sender. An exception
                ' thrown by a handler propagates out through the calling setter after the new
                ' value has already been stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeCApiPrjDUdfTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This class declares no properties, so an instance serializes with no child content.
        ''' Subscribing is allowed, but the event can fire only if a derived class calls
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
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
    Public Class AeCApiPrjSubType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One of the two children of this container. Either child may be Nothing, in which case
        ''' the serializer writes no element for it; reading XML that lacks the element leaves the
        ''' property Nothing.
        ''' </summary>
        Private attributesField As AeCApiPrjSubTypeAttributes

        ''' <summary>
        ''' AeCApiPrjSubTypeDetails has no members, so this child conveys only its presence or
        ''' absence on the wire.
        ''' </summary>
        Private detailsField As AeCApiPrjSubTypeDetails

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApiPrjSubTypeAttributes
            Get
                ' Order:=0 puts the attributes element first. Once one member of a class uses
                ' Order, XmlSerializer requires every serialized member of that class to specify
                ' it, so a new property here needs its own value, such as Order:=2.
                Return Me.attributesField
            End Get
            Set(ByVal value As AeCApiPrjSubTypeAttributes)
                Me.attributesField = value
                ' Replacing the whole attributes object raises "attributes" on this container.
                ' Later changes made inside that object raise events only on the object itself,
                ' because the container does not subscribe to its children.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApiPrjSubTypeDetails
            Get
                ' Order:=1 makes details follow attributes whenever the container is written.
                Return Me.detailsField
            End Get
            Set(ByVal value As AeCApiPrjSubTypeDetails)
                ' Only the reference is swapped; any handlers a caller attached to the previous
                ' details object stay attached to it.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Each instance has its own handler list. Listening to a container does not include its
        ''' attributes or details objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The same copy, test and invoke sequence as the helper in AeCApiPrjDUdfTypeAttributes.
        ''' Each of the five classes keeps its own copy, so a change to notification behaviour must
        ''' be made in all five.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeCApiPrjSubTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds twelve independent AttributeType values. tranxNo, lineSeq, editDate and editClerk
        ''' share names with members of AeCApiPrjDUdfTypeAttributes, but the two classes are
        ''' unrelated, and nothing copies or checks values between them.
        ''' </summary>
        Private tranxNoField As AttributeType

        Private lineSeqField As AttributeType

        ''' <summary>
        ''' subLineSeq is stored beside lineSeq with no rule tying the two together.
        ''' </summary>
        Private subLineSeqField As AttributeType

        Private invoiceNoField As AttributeType

        ''' <summary>
        ''' The amount fields are AttributeType like the rest, so this class does no arithmetic.
        ''' Markup, invoice, accepted and retained amounts are never summed, compared or checked
        ''' against each other here.
        ''' </summary>
        Private markupAmountField As AttributeType

        Private invoiceAmountField As AttributeType

        Private acceptedAmountField As AttributeType

        ''' <summary>
        ''' Kept separate from retainedAmount. Setting either one raises a change only for its own
        ''' name and leaves the other untouched.
        ''' </summary>
        Private retainagePaidField As AttributeType

        Private subLedgerField As AttributeType

        Private retainedAmountField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set(ByVal value As AttributeType)
                Me.tranxNoField = value
                ' A listener subscribed to instances of both attributes classes receives "tranxNo"
                ' from either one and must use the sender to tell them apart.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property

        '''<remarks/>
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set(ByVal value As AttributeType)
                Me.lineSeqField = value
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property

        '''<remarks/>
        Public Property subLineSeq() As AttributeType
            Get
                Return Me.subLineSeqField
            End Get
            Set(ByVal value As AttributeType)
                Me.subLineSeqField = value
                Me.RaisePropertyChanged("subLineSeq")
            End Set
        End Property

        '''<remarks/>
        Public Property invoiceNo() As AttributeType
            Get
                Return Me.invoiceNoField
            End Get
            Set(ByVal value As AttributeType)
                Me.invoiceNoField = value
                Me.RaisePropertyChanged("invoiceNo")
            End Set
        End Property

        '''<remarks/>
        Public Property markupAmount() As AttributeType
            Get
                Return Me.markupAmountField
            End Get
            Set(ByVal value As AttributeType)
                Me.markupAmountField = value
                ' Setting markupAmount raises no notification for invoiceAmount or any other
                ' amount, since no property here is computed from another.
                Me.RaisePropertyChanged("markupAmount")
            End Set
        End Property

        '''<remarks/>
        Public Property invoiceAmount() As AttributeType
            Get
                Return Me.invoiceAmountField
            End Get
            Set(ByVal value As AttributeType)
                Me.invoiceAmountField = value
                Me.RaisePropertyChanged("invoiceAmount")
            End Set
        End Property

        '''<remarks/>
        Public Property acceptedAmount() As AttributeType
            Get
                Return Me.acceptedAmountField
            End Get
            Set(ByVal value As AttributeType)
                Me.acceptedAmountField = value
                Me.RaisePropertyChanged("acceptedAmount")
            End Set
        End Property

        '''<remarks/>
        Public Property retainagePaid() As AttributeType
            Get
                Return Me.retainagePaidField
            End Get
            Set(ByVal value As AttributeType)
                Me.retainagePaidField = value
                Me.RaisePropertyChanged("retainagePaid")
            End Set
        End Property

        '''<remarks/>
        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set(ByVal value As AttributeType)
                Me.subLedgerField = value
                ' subLedger is stored as given; its content is not looked up or validated by this
                ' class.
                Me.RaisePropertyChanged("subLedger")
            End Set
        End Property

        '''<remarks/>
        Public Property retainedAmount() As AttributeType
            Get
                Return Me.retainedAmountField
            End Get
            Set(ByVal value As AttributeType)
                Me.retainedAmountField = value
                Me.RaisePropertyChanged("retainedAmount")
            End Set
        End Property

        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set(ByVal value As AttributeType)
                Me.editDateField = value
                ' editDate is not refreshed when other properties change; it holds only what was
                ' last assigned or deserialized.
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property

        '''<remarks/>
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
        ''' As in the other classes, the handlers live in the hidden PropertyChangedEvent field that
        ''' the helper below copies before invoking.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' A handler that removes itself during the call does not disturb this invocation,
            ' because the local copy was taken beforehand.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeCApiPrjSubTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The empty counterpart held by AeCApiPrjSubType.details. It adds no elements of its own
        ''' when written, and reading its element fills in nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Reachable only from a derived class, because this class has no setters that call it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
