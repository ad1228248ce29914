' Defines data classes that XmlSerializer maps to and from a web service's XML messages.
' AeCApiDTypeDetails holds two record arrays, and each AeCApiDUdfType or AeCApoESubDetType record
' pairs an attributes object with a details object in a fixed element order. Each public
' property's setter writes its private backing field and then raises PropertyChanged with the
' property's name. Listeners therefore hear when a whole value or array is replaced, but not when
' something inside an array or a nested object changes. No state is shared between instances; each
' object only holds references to its children.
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
    ''' Container serialized as an anonymous schema type, so it appears only as inline content of
    ''' its parent element and has no type name of its own. Its two arrays are independent: either
    ''' can be Nothing while the other holds records, and nothing here ties their lengths or item
    ''' positions together.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiDTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing array for aeCApiDUdfList. It stays Nothing until a caller assigns it or the
        ''' serializer fills it. The serializer writes it as a wrapper element with one aeCApiDUdf
        ''' child per item.
        ''' </summary>
        Private aeCApiDUdfListField() As AeCApiDUdfType
        
        ''' <summary>
        ''' Backing array for aeCApoESubDetList. It follows the same rules as the array above, with
        ''' items written as aeCApoESubDet elements.
        ''' </summary>
        Private aeCApoESubDetListField() As AeCApoESubDetType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiDUdf", IsNullable:=false)>  _
        Public Property aeCApiDUdfList() As AeCApiDUdfType()
            Get
                ' Returns the stored array reference itself, not a copy. Writing into its slots
                ' through this getter changes the object's contents without passing through the
                ' setter, so no PropertyChanged event fires for such edits.
                Return Me.aeCApiDUdfListField
            End Get
            Set
                ' The field is assigned before the event is raised. Handlers that read
                ' aeCApiDUdfList back from the sender see the new array; raising first would hand
                ' them the old one.
                Me.aeCApiDUdfListField = value
                ' Raised on every assignment, with no comparison against the old value. Assigning
                ' the same array again, or Nothing over Nothing, still notifies listeners. The
                ' string literal must match the property name exactly, or name-based binding will
                ' not find the property.
                Me.RaisePropertyChanged("aeCApiDUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDet", IsNullable:=false)>  _
        Public Property aeCApoESubDetList() As AeCApoESubDetType()
            Get
                ' Returns the live array reference. As with the other list, replacing an element
                ' in it goes unnoticed by PropertyChanged listeners.
                Return Me.aeCApoESubDetListField
            End Get
            Set
                ' Because IsNullable is false on the item attribute, the serializer skips Nothing
                ' entries when writing. For example, a three-slot array with its middle slot set
                ' to Nothing is written as two aeCApoESubDet elements and reads back as a
                ' two-element array, so indexes shift.
                Me.aeCApoESubDetListField = value
                ' Notifies with the literal "aeCApoESubDetList". If the property is renamed, this
                ' literal must be changed with it or listeners receive a name that no longer
                ' exists.
                Me.RaisePropertyChanged("aeCApoESubDetList")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged. Each setter in this class raises this event, passing
        ''' this instance as sender and the changed property's name in the event args.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can announce changes to its own properties with the same
        ''' event. The name is passed through unchecked; an empty or wrong string reaches handlers
        ''' as is.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Otherwise handlers run
            ' synchronously on the setter's thread, in the order they were added. An exception
            ' thrown by a handler propagates out of the setter after the backing field has already
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiDUdfType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds this record's attributes object. Order 0 on its property makes the serializer
        ''' write this element before details.
        ''' </summary>
        Private attributesField As AeCApiDUdfTypeAttributes
        
        ''' <summary>
        ''' Holds this record's details object, written second because its property carries Order 1.
        ''' </summary>
        Private detailsField As AeCApiDUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApiDUdfTypeAttributes
            Get
                ' Returns the stored reference. Setting properties on the returned object raises
                ' that object's own PropertyChanged, not this record's event.
                Return Me.attributesField
            End Get
            Set
                ' Stores the new attributes object. The previous object is simply dropped from
                ' this record, and no handlers are moved from the old object to the new one.
                Me.attributesField = value
                ' Fires after the store, so a handler reading attributes sees the replacement.
                ' Assigning Nothing also raises the event.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApiDUdfTypeDetails
            Get
                ' Returns the stored details object, which is Nothing until it is assigned or
                ' deserialized.
                Return Me.detailsField
            End Get
            Set
                ' Stores the new details object. Once the Order attribute is used on any
                ' serialized member, XmlSerializer requires an Order on every serialized public
                ' member of the class. A property added here without one makes building the
                ' serializer fail.
                Me.detailsField = value
                ' Raised unconditionally after each store. A handler that sets details again from
                ' inside this event raises it again, recursing with each nested assignment.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Event for this record alone; it is separate from the events of the attributes and
        ''' details objects it contains.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification helper as in the other classes, kept per class because none of these
        ''' types inherit from one another.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds a new PropertyChangedEventArgs on each call, even when no handler is
            ' attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiDUdfTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First of 64 AttributeType backing fields. The corresponding properties carry no
        ''' XmlElement attribute, so each element name equals its property name and elements are
        ''' written in declaration order. Moving a property changes the element order on the wire.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        ''' <summary>
        ''' Backing field for lineSeq, serialized second, right after tranxNo.
        ''' </summary>
        Private lineSeqField As AttributeType
        
        ''' <summary>
        ''' Begins sixty numbered fields, custom001 through custom060, each backing one property
        ''' with the same name minus the Field suffix.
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
        
        ''' <summary>
        ''' custom030 sits halfway through the numbered block; its element is the 32nd of 64
        ''' written, after tranxNo, lineSeq and custom001 to custom029.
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
        ''' Last numbered field. Its element is the 62nd written, leaving only editDate and
        ''' editClerk after it.
        ''' </summary>
        Private custom060Field As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk follow the numbered block and are serialized last, in that order.
        ''' </summary>
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' Final backing field; editClerk's element closes the sequence of 64 written elements.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                ' Returns the stored AttributeType reference, Nothing until assigned or read from
                ' XML.
                Return Me.tranxNoField
            End Get
            Set
                ' Every setter in this class follows the same two steps: store the value, then
                ' notify using the property's own name.
                Me.tranxNoField = value
                ' Notification names are literal strings. A mismatch here would leave tranxNo
                ' changes reported under the wrong name without any compile-time error.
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
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' With 64 separate literals in this class, copying a setter without updating its
                ' string is easy. Each literal must equal the property that contains it, as
                ' "custom001" does here.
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
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                ' The last numbered property notifies as "custom060", matching its name exactly
                ' like the fifty-nine before it.
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' Raised even when editDate is set to the same reference it already holds.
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
                ' Notifies after the store, so a handler reading editClerk gets the new value.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves all 64 properties; handlers tell them apart only by the PropertyName
        ''' string in the args.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared helper for all 64 setters; callers supply the name, and nothing checks it against
        ''' the class's properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises synchronously. With many handlers attached, each of the 64 setters pays the
            ' cost of running all of them on every assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiDUdfTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This anonymous type declares no data properties, so the serializer writes it as an
        ''' element with no content, and any child elements in incoming XML are not mapped to
        ''' members.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept so that derived classes share the notification pattern of the other types; no
        ''' member of this class calls it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Does nothing when no handler is attached, as in every other class here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes object of this sub-detail record. Order 0 puts its element first.
        ''' </summary>
        Private attributesField As AeCApoESubDetTypeAttributes
        
        ''' <summary>
        ''' Holds the details object, written second because of Order 1 on its property.
        ''' </summary>
        Private detailsField As AeCApoESubDetTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApoESubDetTypeAttributes
            Get
                ' Returns the stored reference without copying it.
                Return Me.attributesField
            End Get
            Set
                ' Stores the new attributes object before notifying, so handlers see the current
                ' value.
                Me.attributesField = value
                ' Raised on every set, including when the same object is assigned again.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApoESubDetTypeDetails
            Get
                ' Returns the stored details object, which is Nothing until it is assigned.
                Return Me.detailsField
            End Get
            Set
                ' Stores the new details object. As in AeCApiDUdfType, any serialized member added
                ' to this class also needs an explicit Order value.
                Me.detailsField = value
                ' Notifies with the literal "details", which is also used by AeCApiDUdfType.
                ' Handlers attached to both kinds of record must check the sender to tell them
                ' apart.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Per-instance event raised by the two setters above.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can reuse it for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously; an exception in one of them reaches the caller of the
            ' setter after the field has already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
