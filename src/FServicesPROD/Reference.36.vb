' Data classes for XML serialization of two record shapes, each a wrapper with an ordered
' attributes element followed by a details element. AeBFacEUdfType holds a region code, a facility
' id, sixty numbered custom slots and two edit fields, and its details part carries no data.
' AeGisFacilityType holds four gis ids, a region code, a facility id, a sequence slot and the edit
' fields. Every property setter stores the value and then raises INotifyPropertyChanged with the
' property's name, so bound views or listeners track each assignment. Nothing here validates,
' converts or compares values; callers fill the objects and XmlSerializer reads or writes them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' The class attributes matter: XmlType puts this type's elements in the given XML namespace,
    ''' Serializable permits runtime serialization, DebuggerStepThrough makes the debugger step over
    ''' these members, and DesignerCategory("code") makes the IDE open the file in code view rather
    ''' than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeBFacEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes child. It is Nothing until a caller or the deserializer assigns it,
        ''' and XmlSerializer leaves the element out of the output while it is Nothing.
        ''' </summary>
        Private attributesField As AeBFacEUdfTypeAttributes
        
        ''' <summary>
        ''' Holds the details child. AeBFacEUdfTypeDetails declares no data members, so a
        ''' non-Nothing value is written as an empty details element and a Nothing value writes no
        ''' element.
        ''' </summary>
        Private detailsField As AeBFacEUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeBFacEUdfTypeAttributes
            Get
                ' Returns the stored reference itself, so changing a property on the returned
                ' object changes this instance's data without raising this class's
                ' PropertyChanged; only the inner object's own event reports that change.
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' attributes during the notification already sees the new object.
                Me.attributesField = value
                ' No equality check comes first: assigning the same object twice raises two
                ' events, and assigning Nothing raises one too. The literal must match the
                ' property name exactly, or listeners keyed on "attributes" will miss the change.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeBFacEUdfTypeDetails
            Get
                ' Because of Order:=1 on this property, serialized output places details after
                ' attributes, and XmlSerializer expects that order when it reads the element back.
                Return Me.detailsField
            End Get
            Set
                ' Replacing the object here swaps the whole details child; listeners on the old
                ' object keep their subscriptions to it and get no signal that it was detached.
                Me.detailsField = value
                ' Raised on every assignment, including one made by XmlSerializer while it fills a
                ' new instance, though handlers normally cannot subscribe before deserialization
                ' returns the object.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' The single change notification for this class; each setter funnels into it through
        ''' RaisePropertyChanged with its own property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can announce changes to members it adds with the same
        ''' event and argument shape.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so objects that nobody observes
            ' pay only for building the event arguments. The sender passed is always this
            ' instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeBFacEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AnonymousType:=true on this class makes its schema an inline type inside the parent's
        ''' attributes element rather than a named global type. Its properties carry no XmlElement
        ''' attribute, so each element takes the property's own name, such as regionCode.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        ''' <summary>
        ''' Same AttributeType as every other slot in this class; nothing here checks that a
        ''' facility id is present or unique, so a Nothing value is simply left out when written.
        ''' </summary>
        Private facIdField As AttributeType
        
        ''' <summary>
        ''' First of sixty custom slots numbered 001 through 060. Each is a separate field with its
        ''' own property and event name; there is no array or index, so code reaching slot n must
        ''' name the property, for example custom005 for n = 5.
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
        
        ''' <summary>
        ''' The numbering is zero-padded to three digits; event names follow the same form, so a
        ''' listener checking for slot 10 must compare against "custom010", not "custom10".
        ''' </summary>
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
        ''' Slots are independent: setting custom020 leaves all other slots untouched and raises
        ''' exactly one event, named "custom020".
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
        
        ''' <summary>
        ''' None of the custom slots carries a default; each stays Nothing until assigned, and a
        ''' record with only a few filled slots writes only those elements.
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
        
        ''' <summary>
        ''' Slot forty of sixty; the pattern of field, getter, setter and event name repeats without
        ''' variation for every custom slot.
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
        
        ''' <summary>
        ''' Adding a new slot means adding a field, a property and a matching event string together,
        ''' because nothing ties them apart from the shared naming.
        ''' </summary>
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
        ''' Last custom slot; editDate and editClerk follow it in declaration order.
        ''' </summary>
        Private custom060Field As AttributeType
        
        ''' <summary>
        ''' Typed as AttributeType like the other slots, not as a date, so no date parsing or
        ''' formatting happens in this class.
        ''' </summary>
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' Like editDate, this value is only stored; this class neither fills it automatically nor
        ''' updates it when other slots change.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                ' Returns the stored reference unchanged; a caller can read Nothing here and must
                ' check for it before using the value.
                Return Me.regionCodeField
            End Get
            Set
                ' The setter takes any AttributeType, Nothing included, and stores it without
                ' conversion.
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                ' Changing facId raises only "facId"; regionCode and other slots that may be read
                ' together with it get no notification.
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom001() As AttributeType
            Get
                ' Getters never raise events, so reading slots in a loop or from a binding causes
                ' no notification traffic.
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' A handler that reacts to "custom001" by writing custom001 again would re-enter
                ' this setter and recurse, since the setter does not compare values.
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
                ' Example: a caller setting custom004 = a and then custom004 = b produces two
                ' events named "custom004", and the getter then returns b.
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
                ' Every custom setter follows this order, assignment first and event second, so a
                ' handler reading custom010 during the notification sees the new value.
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
                ' Raised synchronously on the calling thread; listeners that update a UI from
                ' another thread must marshal back themselves.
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
                ' Setting this slot to Nothing still raises "custom020"; handlers must cope with a
                ' Nothing value from the getter.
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
                ' The event carries only the name "custom030"; handlers fetch the new value
                ' through the getter, since the old one is not passed.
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
                ' Each setter creates a new PropertyChangedEventArgs for every call, even when no
                ' handler is listening.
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
                ' The string matches the property name, which is also the XML element name, so one
                ' identifier ties the field, the binding name and the serialized element together.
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
                ' The getter for the final custom slot behaves like the rest: no lazy creation, so
                ' an unset slot reads as Nothing.
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                ' Same naming rule as the other slots: "custom060", three digits, zero-padded.
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' Returns the stored edit date object; any change tracking for edits is left to
                ' callers, since no setter here touches this field.
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' Raised only when editDate itself is assigned, not when any other slot changes.
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                ' Stores the value as given; nothing here checks who or what set it.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the event on AeBFacEUdfType; a listener on the outer wrapper receives none
        ''' of these slot-level notifications unless it subscribes here as well.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is this attributes object, so a handler shared across several records can
            ' tell which one changed by checking the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeBFacEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares no data members, so nothing in the class itself ever calls
        ''' RaisePropertyChanged and the event fires only if a derived class calls it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept with the same protected shape as the other classes, so a derived class that adds
        ''' members can notify in the same way.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' When no handler is attached, RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisFacilityType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes child for the gis facility record; Nothing until assigned, and left
        ''' out of the output while Nothing.
        ''' </summary>
        Private attributesField As AeGisFacilityTypeAttributes
        
        ''' <summary>
        ''' Holds the details child; its type's members are not part of this class, so this wrapper
        ''' only stores and reports the reference.
        ''' </summary>
        Private detailsField As AeGisFacilityTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeGisFacilityTypeAttributes
            Get
                ' Returns the shared reference; edits made through it raise events on the inner
                ' object, not on this wrapper.
                Return Me.attributesField
            End Get
            Set
                ' Assigned before notifying, matching AeBFacEUdfType, so handlers see the new
                ' attributes object.
                Me.attributesField = value
                ' Raised even when the same object is assigned again.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeGisFacilityTypeDetails
            Get
                ' Order:=1 keeps details after attributes in the written element.
                Return Me.detailsField
            End Get
            Set
                ' Replacing details does not unhook listeners from the previous object.
                Me.detailsField = value
                ' Literal must stay equal to the property name for bindings to update.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' This wrapper's event reports only swaps of its two children, never changes inside them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is this wrapper, so shared handlers can tell records apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisFacilityTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First of four gis id slots. The properties carry no Order value, so moving a declaration
        ''' can change the order in which elements are written.
        ''' </summary>
        Private gisId1Field As AttributeType
        
        Private gisId2Field As AttributeType
        
        ''' <summary>
        ''' Same slot name as in AeBFacEUdfTypeAttributes, but the two classes are unrelated types;
        ''' copying between them is done property by property.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Declared between editClerk and gisId3 in this class; the getter returns it as stored,
        ''' and nothing here increments or checks it.
        ''' </summary>
        Private seqField As AttributeType
        
        ''' <summary>
        ''' gisId3 and gisId4 come after seq in declaration order, so they are not grouped with
        ''' gisId1 and gisId2 in this class.
        ''' </summary>
        Private gisId3Field As AttributeType
        
        Private gisId4Field As AttributeType
        
        '''<remarks/>
        Public Property gisId1() As AttributeType
            Get
                Return Me.gisId1Field
            End Get
            Set
                Me.gisId1Field = value
                ' Raises "gisId1" with the same assign-then-notify order as every other setter in
                ' this file.
                Me.RaisePropertyChanged("gisId1")
            End Set
        End Property
        
        '''<remarks/>
        Public Property gisId2() As AttributeType
            Get
                Return Me.gisId2Field
            End Get
            Set
                Me.gisId2Field = value
                Me.RaisePropertyChanged("gisId2")
            End Set
        End Property
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                ' Changing facId raises only "facId"; gisId slots that may be read together with
                ' it are not re-announced.
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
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
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                ' Example: setting seq to a new object once raises exactly one event named "seq",
                ' and the getter then returns that object.
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property gisId3() As AttributeType
            Get
                Return Me.gisId3Field
            End Get
            Set
                Me.gisId3Field = value
                Me.RaisePropertyChanged("gisId3")
            End Set
        End Property
        
        '''<remarks/>
        Public Property gisId4() As AttributeType
            Get
                Return Me.gisId4Field
            End Get
            Set
                Me.gisId4Field = value
                ' Last slot of this class; its event name, like every other one, must track the
                ' property name if it is ever renamed.
                Me.RaisePropertyChanged("gisId4")
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of the wrapper's event; subscribe here to see slot-level changes of a gis
        ''' facility record.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' No handlers means no effect beyond building the event arguments; the sender is
            ' always this attributes object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
