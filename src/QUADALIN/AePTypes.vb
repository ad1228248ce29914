' Defines XML-serializable data classes. Two wrapper types, AePProSType and AePPmsMeasureType,
' each pair an attributes object with a details object. Each attributes class holds a set of
' AttributeType-valued properties, while the details classes hold no data properties. On
' serialization, the XmlSerializer walks from a wrapper into its attributes element and then its
' details element, and each attributes property becomes a child element. Every setter stores its
' value in a private backing field and then calls its own class's RaisePropertyChanged, so
' listeners learn of each assignment by property name. Each instance owns its fields and its
' event.
Namespace QUADALIN

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePProSType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for the attributes element. It stays Nothing until assigned, and while it is
    ''' Nothing the XmlSerializer writes no attributes element, because the member is not marked
    ''' nullable.
    ''' </summary>
    Private attributesField As AePProSTypeAttributes
    
    ''' <summary>
    ''' Backing store for the details element. It starts as Nothing, just like attributesField.
    ''' </summary>
    Private detailsField As AePProSTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePProSTypeAttributes
        Get
            ' Returns the stored object itself, so editing its properties raises that object's own
            ' PropertyChanged, not this wrapper's. Only replacing the whole object through the
            ' setter notifies here.
            Return Me.attributesField
        End Get
        Set
            ' The field is written before the event fires, so a handler that reads attributes
            ' inside its callback already sees the new object.
            Me.attributesField = value
            ' The new value is never compared with the old one, so assigning the same object twice
            ' raises two notifications. Deserialization also goes through this setter, though a
            ' freshly created instance has no handlers to receive it.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePProSTypeDetails
        Get
            ' The Order values 0 and 1 on the two wrapper properties make the serializer write and
            ' expect attributes first and details second. Because Order is in use, any further
            ' serialized member added to this class also needs an explicit Order.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each instance keeps its own handler list. RaiseEvent in Visual Basic skips the call when no
    ''' handler is attached, so setters work with no subscribers.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so subclasses can raise the event too. The argument must equal the property name
    ''' exactly, since binding clients match on that text; a property renamed while its string stays
    ''' the same stops updating them.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on the thread that ran the setter. If a handler throws, the
        ' exception leaves the setter with the new field value already stored.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePProSTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Marked as an anonymous XML type, so this class has no schema type name and appears only
    ''' inline inside the wrapper's attributes element. None of its nine properties carries an
    ''' XmlElement attribute, so each element takes the property name exactly, case included.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private primaryYnField As AttributeType
    
    Private entClerkField As AttributeType
    
    Private entrydateField As AttributeType
    
    Private certifiedYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            ' The same pattern holds for every property below: store, then announce the name. No
            ' setter checks the incoming value, so Nothing is accepted and later leaves that
            ' element out of the XML.
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property primaryYn() As AttributeType
        Get
            Return Me.primaryYnField
        End Get
        Set
            Me.primaryYnField = value
            ' This literal must keep matching the property name primaryYn character for character,
            ' including the lowercase n, or listeners keyed on the name miss the change.
            Me.RaisePropertyChanged("primaryYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entClerk() As AttributeType
        Get
            Return Me.entClerkField
        End Get
        Set
            Me.entClerkField = value
            Me.RaisePropertyChanged("entClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entrydate() As AttributeType
        Get
            Return Me.entrydateField
        End Get
        Set
            Me.entrydateField = value
            Me.RaisePropertyChanged("entrydate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property certifiedYn() As AttributeType
        Get
            Return Me.certifiedYnField
        End Get
        Set
            Me.certifiedYnField = value
            Me.RaisePropertyChanged("certifiedYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' editDate and editClerk appear in all three attributes classes, but each class has
            ' separate fields and derives only from Object. Code that fills them for several
            ' record kinds must set each type's copy on its own.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The event is raised with Me as sender, so a listener attached to both a wrapper and its
        ' attributes object can tell the two notifications apart by sender as well as by name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePProSTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' With only the event and its raiser declared, a non-null instance writes out as an empty
    ''' details element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Nothing in this class calls this method, so the event can only come from a subclass.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPhsOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Eleven AttributeType fields back the offset attributes. proposal and sortCode lead, as in
    ''' the other attributes classes, followed by the offset members.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private offsetfundingCodeField As AttributeType
    
    Private offsetsubCodeField As AttributeType
    
    Private seqField As AttributeType
    
    Private subLedgerField As AttributeType
    
    ''' <summary>
    ''' startDate and endDate are stored exactly as given. No setter compares them, so an end before
    ''' a start passes through unchanged.
    ''' </summary>
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property offsetfundingCode() As AttributeType
        Get
            Return Me.offsetfundingCodeField
        End Get
        Set
            Me.offsetfundingCodeField = value
            Me.RaisePropertyChanged("offsetfundingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property offsetsubCode() As AttributeType
        Get
            Return Me.offsetsubCodeField
        End Get
        Set
            Me.offsetsubCodeField = value
            Me.RaisePropertyChanged("offsetsubCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            ' seq is held as an AttributeType rather than a numeric type, so nothing here
            ' increments, compares or validates it; whatever the caller assigns is serialized as
            ' is.
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subLedger() As AttributeType
        Get
            Return Me.subLedgerField
        End Get
        Set
            Me.subLedgerField = value
            Me.RaisePropertyChanged("subLedger")
        End Set
    End Property
    
    '''<remarks/>
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property endDate() As AttributeType
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each class repeats this raiser instead of sharing one, since every class here derives
        ' directly from Object.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPhsOffsetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like AePProSTypeDetails, this class carries only change notification and no data of its own.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPmsMeasureType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The measure wrapper mirrors AePProSType: one attributes object and one details object, each
    ''' Nothing until assigned.
    ''' </summary>
    Private attributesField As AePPmsMeasureTypeAttributes
    
    Private detailsField As AePPmsMeasureTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPmsMeasureTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Changes to a nested measure attribute do not reach this event. A listener that needs
            ' both levels must subscribe to the wrapper and to each attributes object, and
            ' re-subscribe whenever attributes is replaced.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPmsMeasureTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' For example, setting details to a new AePPmsMeasureTypeDetails and then assigning
            ' that same reference again raises PropertyChanged with the name "details" twice, once
            ' per assignment.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPmsMeasureTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Eight AttributeType members. The first two and last two names match those in the other
    ''' attributes classes, but the types are unrelated, so each must be handled as its own type.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private pmiBasicField As AttributeType
    
    Private checkPointField As AttributeType
    
    Private pmMeasureField As AttributeType
    
    Private longDescField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property pmiBasic() As AttributeType
        Get
            Return Me.pmiBasicField
        End Get
        Set
            Me.pmiBasicField = value
            Me.RaisePropertyChanged("pmiBasic")
        End Set
    End Property
    
    '''<remarks/>
    Public Property checkPoint() As AttributeType
        Get
            Return Me.checkPointField
        End Get
        Set
            Me.checkPointField = value
            Me.RaisePropertyChanged("checkPoint")
        End Set
    End Property
    
    '''<remarks/>
    Public Property pmMeasure() As AttributeType
        Get
            Return Me.pmMeasureField
        End Get
        Set
            Me.pmMeasureField = value
            Me.RaisePropertyChanged("pmMeasure")
        End Set
    End Property
    
    '''<remarks/>
    Public Property longDesc() As AttributeType
        Get
            ' longDesc is an AttributeType like its neighbours. No length or content limit is
            ' applied when it is set.
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPmsMeasureTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like the other details classes, this one has no data properties, so a serialized measure
    ''' record carries all its values in the attributes element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
