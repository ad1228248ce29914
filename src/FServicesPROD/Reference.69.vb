' Defines the XML data classes for three kinds of asset record: a base asset's attributes, a
' child-asset link, and a virtual child meter link. AeAAssetChildType and AeAAssetVirtualChildType
' each wrap an attributes object and a details object, which are written as nested elements,
' attributes first and details second. The attribute classes hold only AttributeType values, and
' the details classes carry no data members here. Every setter stores the new value and then
' raises PropertyChanged with the property's own name, so bound listeners stay in step. Instances
' share no state, and the properties can be set in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetBTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for assetTag. Every field in this class starts at its type's default value
        ''' and should change only through its property, because assigning a field directly skips
        ''' the change notification.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private seqField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private locationField As AttributeType
        
        Private locIdField As AttributeType
        
        Private usageFactorField As AttributeType
        
        Private endDateField As AttributeType
        
        Private startDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Each property below follows the same pattern: the getter returns the field, and the
        ''' setter assigns the field and then notifies. The setter raises the event even when the
        ''' new value equals the old one, because nothing compares the two values first.
        ''' </summary>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                ' The event is raised after the assignment, so a handler that reads assetTag back
                ' sees the new value. The string must match the property name exactly: if the
                ' property is renamed and this literal is not, listeners that filter by name stop
                ' updating.
                Me.RaisePropertyChanged("assetTag")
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
        
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        Public Property location() As AttributeType
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
                Me.RaisePropertyChanged("location")
            End Set
        End Property
        
        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                Me.RaisePropertyChanged("locId")
            End Set
        End Property
        
        Public Property usageFactor() As AttributeType
            Get
                Return Me.usageFactorField
            End Get
            Set
                Me.usageFactorField = value
                Me.RaisePropertyChanged("usageFactor")
            End Set
        End Property
        
        ''' <summary>
        ''' endDate and startDate are declared in that order with no Order setting, so the XML
        ''' element sequence follows member order. Reordering these properties can change the order
        ''' of elements written.
        ''' </summary>
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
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
        ''' Implements INotifyPropertyChanged. Handlers receive this instance as the sender, and the
        ''' event args carry the name of the property that changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass or another part of this partial class can raise notifications
        ''' for members it adds, using the same sender and event shape as the setters here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setting a
            ' property on an unbound instance needs no null check.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetBTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declares no data members, only the notification plumbing. An instance serializes as an
        ''' empty element unless another part of this partial class adds members.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' No setter in this class calls this method. It exists so that members added elsewhere
            ' can notify in the same way as the other classes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetChildType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the child-link attribute values. Serialization writes this element first, as set
        ''' by Order 0 on its property.
        ''' </summary>
        Private attributesField As AeAAssetChildTypeAttributes
        
        Private detailsField As AeAAssetChildTypeDetails
        
        ''' <summary>
        ''' Order 0 and Order 1 fix the element sequence as attributes, then details. This holds
        ''' whatever order the properties were assigned in. XmlSerializer requires Order on every
        ''' serialized member once one member uses it, so any property added here needs its own
        ''' Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetChildTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' For example, assigning attributes and then details on a new instance raises
                ' "attributes" and then "details". Assigning them in reverse order reverses the
                ' events but not the XML element order.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places details after attributes, so a reader that expects that sequence depends
        ''' on these numbers staying distinct and increasing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetChildTypeDetails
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetChildTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Together with childAssetTag, this ties a parent to a child. Both are AttributeType
        ''' values like every other field here, so all of this class's data follows the same
        ''' representation.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private childAssetTagField As AttributeType
        
        Private assetOrderField As AttributeType
        
        Private meterTypeField As AttributeType
        
        Private quantityField As AttributeType
        
        Private usagePercentField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Same store-then-notify pattern as the base asset class. The notification name is the
        ''' literal "assetTag", shared with the other classes but raised only from this instance.
        ''' </summary>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this raises "childAssetTag". Bound code that tracks the child reference must
        ''' subscribe to this name, not to "assetTag".
        ''' </summary>
        Public Property childAssetTag() As AttributeType
            Get
                Return Me.childAssetTagField
            End Get
            Set
                Me.childAssetTagField = value
                Me.RaisePropertyChanged("childAssetTag")
            End Set
        End Property
        
        ''' <summary>
        ''' assetOrder is held as an AttributeType, so no numeric ordering or range is enforced
        ''' here. Any sequencing rule is left to the code that fills or reads it.
        ''' </summary>
        Public Property assetOrder() As AttributeType
            Get
                Return Me.assetOrderField
            End Get
            Set
                Me.assetOrderField = value
                Me.RaisePropertyChanged("assetOrder")
            End Set
        End Property
        
        Public Property meterType() As AttributeType
            Get
                Return Me.meterTypeField
            End Get
            Set
                Me.meterTypeField = value
                Me.RaisePropertyChanged("meterType")
            End Set
        End Property
        
        Public Property quantity() As AttributeType
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                Me.RaisePropertyChanged("quantity")
            End Set
        End Property
        
        ''' <summary>
        ''' usagePercent is stored as given, with no check that it falls between 0 and 100 or that
        ''' child percentages add up to any total.
        ''' </summary>
        Public Property usagePercent() As AttributeType
            Get
                Return Me.usagePercentField
            End Get
            Set
                Me.usagePercentField = value
                Me.RaisePropertyChanged("usagePercent")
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
        ''' Each class declares its own event, so a listener attached to a wrapper object is not
        ''' told when a property changes on the attributes object it holds. That listener must
        ''' subscribe to the inner object separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event args are created fresh on every call, so each notification carries only
            ' the single property name passed in.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetChildTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the base asset details class, this holds no data members, only the event and the
        ''' raise helper.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetVirtualChildType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Mirrors AeAAssetChildType, but it pairs virtual-meter attributes with their own details
        ''' type. Its two properties also use Order 0 and Order 1, so the same sequencing rule
        ''' applies.
        ''' </summary>
        Private attributesField As AeAAssetVirtualChildTypeAttributes
        
        Private detailsField As AeAAssetVirtualChildTypeDetails
        
        ''' <summary>
        ''' attributes is written before details. Any property added to this class must also carry
        ''' an Order value to keep serialization valid.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetVirtualChildTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting details raises "details" on this wrapper only. Changes inside the held details
        ''' object are not forwarded.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetVirtualChildTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The event is raised after the store, so handlers see the assigned object, which
                ' may be Nothing if Nothing was assigned.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetVirtualChildTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has five fields. It shares the assetTag, editDate and editClerk names with
        ''' the other attribute classes, but it declares its own independent copies.
        ''' </summary>
        Private assetTagField As AttributeType
        
        ''' <summary>
        ''' In place of the childAssetTag and quantity fields of the child-link class, this record
        ''' carries a childVirtualMeter value and a meterOrder.
        ''' </summary>
        Private childVirtualMeterField As AttributeType
        
        ''' <summary>
        ''' meterOrder is stored without validation. Like assetOrder in the child-link class, any
        ''' uniqueness or sequencing rule belongs to the caller.
        ''' </summary>
        Private meterOrderField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' The getter returns the field as it stands, and the setter assigns it and then raises
        ''' "assetTag" on this instance.
        ''' </summary>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        Public Property childVirtualMeter() As AttributeType
            Get
                Return Me.childVirtualMeterField
            End Get
            Set
                Me.childVirtualMeterField = value
                ' The notification name is "childVirtualMeter", so subscribers that filter by name
                ' must use this exact string.
                Me.RaisePropertyChanged("childVirtualMeter")
            End Set
        End Property
        
        Public Property meterOrder() As AttributeType
            Get
                Return Me.meterOrderField
            End Get
            Set
                Me.meterOrderField = value
                Me.RaisePropertyChanged("meterOrder")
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
                ' Last setter in the class. As with the others, it raises the event
                ' unconditionally after storing the value.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate event declaration for this class. Listeners must be attached to each attributes
        ''' instance individually.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes this instance as the sender, so one handler shared across several records can
            ' tell which record changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetVirtualChildTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The details class for virtual child links has no data members. It serializes as an empty
        ''' element nested under its wrapper's details element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Unused by any setter in this class, and kept so that added members can raise
        ''' notifications consistently.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
