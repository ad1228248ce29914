' Defines data classes for an XML web service, each keeping its data in private fields behind
' public properties and reporting changes through INotifyPropertyChanged. AeLShpEqpType and
' AeLShpEUdfType each pair an attributes object with a details object, which XmlSerializer writes
' as two child elements in a fixed order. The attributes classes hold only AttributeType values,
' one per property. Every setter stores the new value first and then raises PropertyChanged with
' the property's own name, so a handler that reads the property sees the new value. No class
' checks its input: Nothing and repeated values are stored as given.
Namespace FServicesPROD

''' <summary>
''' AnonymousType:=true makes XmlSerializer write this class as the inline content of whatever
''' element refers to it, rather than as a separately named type in the schema.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each field backs one property of the same name minus the Field suffix. XmlSerializer goes
    ''' through the public properties, so code inside the class that assigns a field directly raises
    ''' no PropertyChanged.
    ''' </summary>
    Private shopField As AttributeType

    Private shopPersonField As AttributeType

    Private dateFromField As AttributeType

    Private dateToField As AttributeType

    Private seqField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    Private linkTranxNumField As AttributeType

    ''' <summary>
    ''' This property has no XmlElementAttribute, so its element name is the property name as
    ''' spelled. For example, shop is read and written as a shop element, and renaming the property
    ''' changes the XML the service expects.
    ''' </summary>
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            ' The event fires on every assignment, even when the new value is the same object as
            ' the old one, so handlers can run when nothing has changed.
            Me.RaisePropertyChanged("shop")
        End Set
    End Property

    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property

    ''' <summary>
    ''' dateFrom and dateTo are both stored without comparison; nothing here enforces that one comes
    ''' before the other.
    ''' </summary>
    Public Property dateFrom() As AttributeType
        Get
            Return Me.dateFromField
        End Get
        Set
            Me.dateFromField = value
            Me.RaisePropertyChanged("dateFrom")
        End Set
    End Property

    Public Property dateTo() As AttributeType
        Get
            Return Me.dateToField
        End Get
        Set
            Me.dateToField = value
            Me.RaisePropertyChanged("dateTo")
        End Set
    End Property

    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property

    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property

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
    ''' Unlike the wrapper classes, these properties carry no Order value, so no element sequence is
    ''' pinned by attributes here.
    ''' </summary>
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property

    ''' <summary>
    ''' VB's RaiseEvent skips the call when no handler is attached, so setting a property before
    ''' anyone subscribes only stores the value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The name passed in must match the property name exactly, because listeners such as data
    ''' bindings compare it against property names.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This class declares no data properties, so an instance serializes as an empty element and no
''' code in the class ever raises PropertyChanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This class has no AnonymousType flag, so it is a named XML type in the service namespace and can
''' be referenced by name elsewhere in the schema.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpEqpType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeLShpEqpTypeAttributes

    Private detailsField As AeLShpEqpTypeDetails

    ''' <summary>
    ''' Order:=0 and Order:=1 put attributes before details when writing and expect that sequence
    ''' when reading. Once one member has an Order, XmlSerializer requires one on every element
    ''' member of the class, so any new property here needs its own Order as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeLShpEqpTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Assigning replaces the whole child object. Later edits inside that child raise the
            ' child's own PropertyChanged, not this wrapper's.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeLShpEqpTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Like AeLShpDTypeAttributes, this is an anonymous type holding AttributeType values, but it has a
''' shorter set of properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpEqpTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private shopField As AttributeType

    Private roleIdField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
        End Set
    End Property

    ''' <summary>
    ''' roleId is the only property here that has no counterpart in AeLShpDTypeAttributes; the other
    ''' three share their names and element names with that class.
    ''' </summary>
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
            Me.RaisePropertyChanged("roleId")
        End Set
    End Property

    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property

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

''' <summary>
''' This class has no data properties, so a details element under AeLShpEqpType always serializes
''' empty, and its event is never raised from inside the class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpEqpTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This class has the same structure as AeLShpEqpType, pairing an attributes object with a details
''' object under fixed element positions 0 and 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeLShpEUdfTypeAttributes

    Private detailsField As AeLShpEUdfTypeDetails

    ''' <summary>
    ''' Order:=0 keeps attributes as the first child element. Changing these numbers reorders the
    ''' XML this type writes and expects to read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeLShpEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeLShpEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Setting details to Nothing is accepted, and the event still fires. XmlSerializer
            ' then omits the details element when writing.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This method is Protected so a derived class can raise the event for properties it adds,
    ''' using the same name-matching rule as the setters above.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
