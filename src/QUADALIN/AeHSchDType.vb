' Defines data classes that the .NET XmlSerializer maps to and from XML elements in one
' web-service namespace, and each class raises PropertyChanged whenever a property is assigned.
' Two wrapper types, AeHSchDType and AeHTrnDType, each hold an attributes object and a details
' object and fix the order those two elements are written in. The attributes classes carry one
' AttributeType value per property, while the details classes declare no properties at all. Values
' enter only through property setters, which store first and notify second. Nothing here
' validates, compares or defaults a value, so any member never assigned stays Nothing.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType makes the serializer treat this class as the inline type of an element rather
    ''' than a named schema type. Its properties carry no XmlElement attribute, so each is read and
    ''' written as a child element named exactly like the property, in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeHSchDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every backing field starts as Nothing. The serializer leaves a Nothing member out of the
        ''' output entirely rather than writing an empty element.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private seqField As AttributeType
        
        Private workDayField As AttributeType
        
        Private workShiftCodeField As AttributeType
        
        Private lunchShiftCodeField As AttributeType
        
        Private fromDateField As AttributeType
        
        Private toDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' The property name is also the XML element name, and the setter repeats it as a literal
        ''' string. Renaming the property therefore changes the wire format, and the string must be
        ''' changed with it or listeners are told about a name that no longer exists.
        ''' </summary>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' shopPerson during the event already sees the new value.
                Me.shopPersonField = Value
                ' This fires on every assignment, including when the same reference or Nothing is
                ' assigned again. There is no equality check, so listeners must tolerate repeated
                ' notifications.
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = Value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property workDay() As AttributeType
            Get
                Return Me.workDayField
            End Get
            Set
                ' The value is stored exactly as given; no range or format check is applied to it.
                Me.workDayField = Value
                Me.RaisePropertyChanged("workDay")
            End Set
        End Property
        
        Public Property workShiftCode() As AttributeType
            Get
                Return Me.workShiftCodeField
            End Get
            Set
                Me.workShiftCodeField = Value
                Me.RaisePropertyChanged("workShiftCode")
            End Set
        End Property
        
        Public Property lunchShiftCode() As AttributeType
            Get
                Return Me.lunchShiftCodeField
            End Get
            Set
                Me.lunchShiftCodeField = Value
                Me.RaisePropertyChanged("lunchShiftCode")
            End Set
        End Property
        
        Public Property fromDate() As AttributeType
            Get
                Return Me.fromDateField
            End Get
            Set
                ' fromDate and toDate are stored independently. Nothing here requires one to
                ' precede the other, so any such rule belongs to the calling code.
                Me.fromDateField = Value
                Me.RaisePropertyChanged("fromDate")
            End Set
        End Property
        
        Public Property toDate() As AttributeType
            Get
                Return Me.toDateField
            End Get
            Set
                Me.toDateField = Value
                Me.RaisePropertyChanged("toDate")
            End Set
        End Property
        
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = Value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = Value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Because this implements INotifyPropertyChanged.PropertyChanged, data-binding code that
        ''' works through the interface receives it. No code shown here attaches a handler.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected so a derived class can notify for its own members. A misspelled name
        ''' is not rejected: the event still fires, but it names a property that does not exist.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' subscribers. A fresh PropertyChangedEventArgs is allocated on every call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeHSchDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no properties, an instance serializes as an empty element. On read, any child
        ''' content under it has no member to map to and is ignored by the serializer.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' No member of this class calls this, so it raises nothing until a property or derived
        ''' class starts using it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeHSchDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the inner classes, AeHSchDType is a named XML type, because its XmlType attribute
        ''' omits AnonymousType.
        ''' </summary>
        Private attributesField As AeHSchDTypeAttributes
        
        ''' <summary>
        ''' This may be Nothing. In that case no details element is written, and reading XML without
        ''' one leaves the field Nothing.
        ''' </summary>
        Private detailsField As AeHSchDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHSchDTypeAttributes
            Get
                ' Order 0 here and Order 1 on details make attributes come before details. Once
                ' one member of a class specifies Order, XmlSerializer requires every serialized
                ' public member to specify one, so any new property here needs its own Order
                ' value.
                Return Me.attributesField
            End Get
            Set
                ' Assigning replaces the whole child object. Changes made later inside that child
                ' raise only the child's own event, never this class's PropertyChanged.
                Me.attributesField = Value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHSchDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' The reference is stored, not copied. Edits made through the caller's reference
                ' change what this object holds without raising any event here.
                Me.detailsField = Value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This follows the same contract as the other classes: one notification per setter call,
        ''' carrying the literal property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeHTrnDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This has the same shape and element order as AeHSchDType but wraps the AeHTrnDType
        ''' attribute and details classes. The two wrappers share no base type and cannot stand in
        ''' for each other.
        ''' </summary>
        Private attributesField As AeHTrnDTypeAttributes
        
        Private detailsField As AeHTrnDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHTrnDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' If attributes is left Nothing, no attributes element is written, so a consumer
                ' of the output must handle its absence.
                Me.attributesField = Value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHTrnDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Setting details to Nothing is allowed and simply drops the element from the
                ' output.
                Me.detailsField = Value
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeHTrnDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' seq is declared first here, whereas AeHSchDTypeAttributes declares shopPerson first. The
        ''' classes share several property names but no base type, so code that handles both must
        ''' treat them separately.
        ''' </summary>
        Private seqField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private trnCourseField As AttributeType
        
        ''' <summary>
        ''' This is typed as AttributeType like every other member, so its content is neither
        ''' converted nor checked here; interpreting it is up to whatever code reads it.
        ''' </summary>
        Private certifiedYnField As AttributeType
        
        Private certNumField As AttributeType
        
        ''' <summary>
        ''' trnSDate and trnEDate are independent fields, and no ordering between the two dates is
        ''' enforced.
        ''' </summary>
        Private trnSDateField As AttributeType
        
        Private trnEDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private schedCodeField As AttributeType
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = Value
                ' Each setter passes its own name as a literal. Copying a setter block to add a
                ' property without editing this string would report the wrong property to
                ' listeners.
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = Value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property trnCourse() As AttributeType
            Get
                Return Me.trnCourseField
            End Get
            Set
                Me.trnCourseField = Value
                Me.RaisePropertyChanged("trnCourse")
            End Set
        End Property
        
        '''<remarks/>
        Public Property certifiedYn() As AttributeType
            Get
                Return Me.certifiedYnField
            End Get
            Set
                Me.certifiedYnField = Value
                Me.RaisePropertyChanged("certifiedYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property certNum() As AttributeType
            Get
                Return Me.certNumField
            End Get
            Set
                Me.certNumField = Value
                Me.RaisePropertyChanged("certNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property trnSDate() As AttributeType
            Get
                Return Me.trnSDateField
            End Get
            Set
                Me.trnSDateField = Value
                Me.RaisePropertyChanged("trnSDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property trnEDate() As AttributeType
            Get
                Return Me.trnEDateField
            End Get
            Set
                Me.trnEDateField = Value
                ' As with every setter here, notification happens even when the assigned value is
                ' Nothing.
                Me.RaisePropertyChanged("trnEDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = Value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = Value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property schedCode() As AttributeType
            Get
                Return Me.schedCodeField
            End Get
            Set
                ' schedCode has no counterpart in AeHSchDTypeAttributes. Code that moves values
                ' between the two attribute classes must decide what to do with it.
                Me.schedCodeField = Value
                Me.RaisePropertyChanged("schedCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers belong to a single instance. An object created by deserialization starts with
        ''' no subscribers, even if the instance it was written from had some.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This runs synchronously on the caller's thread, so a slow or throwing handler delays
            ' or aborts the setter that triggered it, after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeHTrnDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like AeHSchDTypeDetails, this declares no properties. Any child elements found under it
        ''' on read have nowhere to go and are discarded by the serializer.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeHPcnHistTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class holds ten AttributeType fields. It declares seq last, while
        ''' AeHTrnDTypeAttributes declares it first.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private pcnField As AttributeType
        
        ''' <summary>
        ''' startDate and endDate are stored independently, and nothing here requires endDate to
        ''' follow startDate.
        ''' </summary>
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' companyId, deptId and ocCode are each stored as given; the class does not check that
        ''' they are consistent with one another.
        ''' </summary>
        Private companyIdField As AttributeType
        
        Private deptIdField As AttributeType
        
        Private ocCodeField As AttributeType
        
        Private seqField As AttributeType
        
        '''<remarks/>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = Value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property pcn() As AttributeType
            Get
                Return Me.pcnField
            End Get
            Set
                Me.pcnField = Value
                Me.RaisePropertyChanged("pcn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = Value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = Value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = Value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = Value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property companyId() As AttributeType
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = Value
                Me.RaisePropertyChanged("companyId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property deptId() As AttributeType
            Get
                Return Me.deptIdField
            End Get
            Set
                Me.deptIdField = Value
                Me.RaisePropertyChanged("deptId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ocCode() As AttributeType
            Get
                Return Me.ocCodeField
            End Get
            Set
                Me.ocCodeField = Value
                Me.RaisePropertyChanged("ocCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = Value
                ' If the value is unchanged, listeners are still notified, because the setter
                ' never compares old and new values.
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        ''' <summary>
        ''' This is declared separately in each class rather than inherited, so each class has its
        ''' own event and its own set of handlers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A derived class calling this with an empty or unknown name still raises the event,
            ' with whatever name it passes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeHPcnHistTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no properties, this serializes as an empty element, and any content read into it is
        ''' dropped.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Nothing in this class calls this method, so the event is never raised unless derived
            ' code does so.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
