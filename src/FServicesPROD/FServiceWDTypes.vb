' Defines data classes that map XML elements in a fixed service namespace, for use with
' XmlSerializer. Each top-level type pairs an attributes object with a details object and writes
' them as two ordered child elements. Each attributes class holds a set of named AttributeType
' values. Every property setter stores the new value and then raises PropertyChanged with the
' property's own name, so a bound UI or other listener sees every assignment. The classes share no
' state with each other and need no particular call order beyond assigning the parts before
' serializing.
Namespace FServicesPROD
''' <summary>
''' Without AnonymousType, this class maps to a named schema type in the service namespace, so it
''' can be referenced by name as a root or element type, unlike the nested attributes and details
''' classes below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AeHSchDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Starts as Nothing, and XmlSerializer leaves it that way when the element is absent on read;
    ''' a null value is left out of the output on write, since no IsNullable is set.
    ''' </summary>
    Private attributesField As AeHSchDTypeAttributes

    ''' <summary>
    ''' Holds the details part; it is serialized after attributes because of the Order values on the
    ''' two properties.
    ''' </summary>
    Private detailsField As AeHSchDTypeDetails

    ''' <summary>
    ''' Order 0 and 1 make the serializer write attributes before details and expect that sequence
    ''' when reading. If another member is added to this class it also needs an Order, because
    ''' XmlSerializer rejects a class where only some elements carry one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property attributes() As AeHSchDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set(value As AeHSchDTypeAttributes)
            ' The field is assigned before the event is raised, so a handler that reads the
            ' property back gets the new value.
            Me.attributesField = value
            ' The notification fires on every assignment, including one that stores the same
            ' reference again, because there is no equality check before it.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property details() As AeHSchDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set(value As AeHSchDTypeDetails)
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    ''' <summary>
    ''' The event declaration is what satisfies INotifyPropertyChanged; listeners attach here to
    ''' hear about any property set on this instance.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so a derived class can raise notifications for its own properties. In Visual
    ''' Basic, RaiseEvent does nothing when no handler is attached, so calling this with no
    ''' listeners is harmless.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType means this class describes a type declared inline inside its parent element rather
''' than a named schema type, so it is only reached through the attributes property of its
''' container.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AeHSchDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each value here is an AttributeType instance, so every field carries whatever AttributeType
    ''' itself defines rather than a plain string or date.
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
    ''' The property name becomes the XML element name, so renaming shopPerson changes the wire
    ''' format, and the string passed to RaisePropertyChanged must be renamed with it.
    ''' </summary>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set(value As AttributeType)
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property

    ''' <summary>
    ''' No Order is given on any member of this class, which is allowed because the rule requiring
    ''' Order applies only when some members in a class use it.
    ''' </summary>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set(value As AttributeType)
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property

    Public Property workDay() As AttributeType
        Get
            Return Me.workDayField
        End Get
        Set(value As AttributeType)
            Me.workDayField = value
            Me.RaisePropertyChanged("workDay")
        End Set
    End Property

    Public Property workShiftCode() As AttributeType
        Get
            Return Me.workShiftCodeField
        End Get
        Set(value As AttributeType)
            Me.workShiftCodeField = value
            Me.RaisePropertyChanged("workShiftCode")
        End Set
    End Property

    Public Property lunchShiftCode() As AttributeType
        Get
            Return Me.lunchShiftCodeField
        End Get
        Set(value As AttributeType)
            Me.lunchShiftCodeField = value
            Me.RaisePropertyChanged("lunchShiftCode")
        End Set
    End Property

    ''' <summary>
    ''' fromDate and toDate are independent AttributeType values, and nothing in this class checks
    ''' that one comes before the other.
    ''' </summary>
    Public Property fromDate() As AttributeType
        Get
            Return Me.fromDateField
        End Get
        Set(value As AttributeType)
            Me.fromDateField = value
            Me.RaisePropertyChanged("fromDate")
        End Set
    End Property

    Public Property toDate() As AttributeType
        Get
            Return Me.toDateField
        End Get
        Set(value As AttributeType)
            Me.toDateField = value
            Me.RaisePropertyChanged("toDate")
        End Set
    End Property

    ''' <summary>
    ''' editDate and editClerk follow the same store-then-notify pattern as every other property and
    ''' get no special handling in this class.
    ''' </summary>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set(value As AttributeType)
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property

    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set(value As AttributeType)
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The class has no properties, so a non-null instance serializes as an empty details element and a
''' null one is left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AeHSchDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The event is declared only to satisfy INotifyPropertyChanged; no property in this class
    ''' raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Built the same way as AeHSchDType: an attributes object and a details object written in that
''' order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AeHTrnDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeHTrnDTypeAttributes

    Private detailsField As AeHTrnDTypeDetails

    ''' <summary>
    ''' As in the other container, Order 0 places the attributes element first; the two Order values
    ''' must stay distinct and consistent for reading and writing to agree.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property attributes() As AeHTrnDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set(value As AeHTrnDTypeAttributes)
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Order 1 keeps details after attributes; a new member placed between them would need an Order
    ''' value that fits into this sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property details() As AeHTrnDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set(value As AeHTrnDTypeDetails)
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AeHTrnDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' This class lists seq before shopPerson, the reverse of the schedule attributes class, so the
    ''' two classes do not share one field order.
    ''' </summary>
    Private seqField As AttributeType

    Private shopPersonField As AttributeType

    Private trnCourseField As AttributeType

    ''' <summary>
    ''' certifiedYn is stored as an AttributeType like the other fields, so nothing here limits it
    ''' to particular values.
    ''' </summary>
    Private certifiedYnField As AttributeType

    Private certNumField As AttributeType

    Private trnSDateField As AttributeType

    Private trnEDateField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' schedCode is the last field declared in this class, and no other class in this namespace has
    ''' a field with this name.
    ''' </summary>
    Private schedCodeField As AttributeType

    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set(value As AttributeType)
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property

    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set(value As AttributeType)
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property

    Public Property trnCourse() As AttributeType
        Get
            Return Me.trnCourseField
        End Get
        Set(value As AttributeType)
            Me.trnCourseField = value
            Me.RaisePropertyChanged("trnCourse")
        End Set
    End Property

    Public Property certifiedYn() As AttributeType
        Get
            Return Me.certifiedYnField
        End Get
        Set(value As AttributeType)
            Me.certifiedYnField = value
            Me.RaisePropertyChanged("certifiedYn")
        End Set
    End Property

    Public Property certNum() As AttributeType
        Get
            Return Me.certNumField
        End Get
        Set(value As AttributeType)
            Me.certNumField = value
            Me.RaisePropertyChanged("certNum")
        End Set
    End Property

    ''' <summary>
    ''' trnSDate and trnEDate are set separately, and the class does not relate one to the other.
    ''' </summary>
    Public Property trnSDate() As AttributeType
        Get
            Return Me.trnSDateField
        End Get
        Set(value As AttributeType)
            Me.trnSDateField = value
            Me.RaisePropertyChanged("trnSDate")
        End Set
    End Property

    Public Property trnEDate() As AttributeType
        Get
            Return Me.trnEDateField
        End Get
        Set(value As AttributeType)
            Me.trnEDateField = value
            Me.RaisePropertyChanged("trnEDate")
        End Set
    End Property

    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set(value As AttributeType)
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property

    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set(value As AttributeType)
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property

    Public Property schedCode() As AttributeType
        Get
            Return Me.schedCodeField
        End Get
        Set(value As AttributeType)
            Me.schedCodeField = value
            Me.RaisePropertyChanged("schedCode")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Like the schedule details class, this one holds no data and reaches the XML only as an empty
''' element when an instance is assigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AeHTrnDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is the only attributes class here without a matching container class in this namespace, so
''' it is reached through a type that is declared outside the namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeHPcnHistTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private shopPersonField As AttributeType

    Private pcnField As AttributeType

    Private startDateField As AttributeType

    Private endDateField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' companyId, deptId and ocCode are separate AttributeType values, and the class does not check
    ''' them against each other.
    ''' </summary>
    Private companyIdField As AttributeType

    Private deptIdField As AttributeType

    Private ocCodeField As AttributeType

    ''' <summary>
    ''' seq is declared last in this class, whereas the training class declares it first.
    ''' </summary>
    Private seqField As AttributeType

    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set(value As AttributeType)
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property

    Public Property pcn() As AttributeType
        Get
            Return Me.pcnField
        End Get
        Set(value As AttributeType)
            Me.pcnField = value
            Me.RaisePropertyChanged("pcn")
        End Set
    End Property

    ''' <summary>
    ''' startDate and endDate are plain stored values, and no check ties endDate to startDate.
    ''' </summary>
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set(value As AttributeType)
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property

    Public Property endDate() As AttributeType
        Get
            Return Me.endDateField
        End Get
        Set(value As AttributeType)
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property

    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set(value As AttributeType)
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property

    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set(value As AttributeType)
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property

    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set(value As AttributeType)
            Me.companyIdField = value
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property

    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set(value As AttributeType)
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
        End Set
    End Property

    Public Property ocCode() As AttributeType
        Get
            Return Me.ocCodeField
        End Get
        Set(value As AttributeType)
            Me.ocCodeField = value
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property

    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set(value As AttributeType)
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property

    ''' <summary>
    ''' Each instance has its own event, so a handler attached to one attributes object does not
    ''' hear about changes made on another.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This class holds no properties, so it adds no data to the XML beyond its own element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeHPcnHistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The method is kept for the same protected notification pattern as the other classes, but
    ''' with no properties here nothing calls it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
