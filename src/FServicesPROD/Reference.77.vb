' Defines XML-serializable data holders for a web service namespace. Wrapper types pair one
' attributes object with one details object and write them as child elements in a fixed order.
' Each attributes class carries a flat set of AttributeType-valued properties. Every class
' implements INotifyPropertyChanged the same way: each property setter stores the new value, then
' calls a protected RaisePropertyChanged with the property's own name. The classes share no state;
' a wrapper only holds the objects assigned to it, so data enters through setters or the
' XmlSerializer and leaves through getters and change notifications.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds no data properties, so an instance adds no child content when serialized; its only
    ''' behaviour is change notification. AnonymousType=true means the serializer treats it as an
    ''' unnamed type defined inline in the service schema under the given namespace, not as a named
    ''' schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared with Implements, so subscribers attached through the INotifyPropertyChanged
        ''' interface, such as data bindings, receive the same event that RaisePropertyChanged
        ''' fires.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Takes the name as a plain string that is never checked against real members. A mistyped
        ''' name still raises the event, but listeners that match on the name will ignore it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so callers
            ' need no null check. Handlers run synchronously on the setter's thread, with Me as
            ' the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A named schema type, unlike the anonymous attribute and detail classes, so the service
    ''' contract can refer to it by name. It pairs one AeHEmpImpairmentTypeAttributes with one
    ''' AeHEmpImpairmentTypeDetails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpImpairmentType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing and the class never creates it, so callers must assign an attributes
        ''' object before reading members through attributes.
        ''' </summary>
        Private attributesField As AeHEmpImpairmentTypeAttributes
        
        Private detailsField As AeHEmpImpairmentTypeDetails
        
        ''' <summary>
        ''' Order 0 and 1 fix attributes before details in the XML sequence. Once one member of a
        ''' class uses Order, XmlSerializer requires every serialized member of that class to use it
        ''' too. A property added here therefore needs its own Order, or building the serializer
        ''' fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHEmpImpairmentTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' No equality check comes before the assignment, so assigning the same object
                ' again still raises PropertyChanged.
                Me.attributesField = value
                ' The literal must match the property name exactly. If the property is renamed and
                ' this string is not, bindings wait for a name that never arrives.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' The element is not marked nullable, so the serializer omits it when details is Nothing;
        ''' the same holds for attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHEmpImpairmentTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called only from the two setters above, each passing its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries five AttributeType values and sets no Order. None of its properties has an
    ''' XmlElementAttribute, so each is written as an element named after the property, in the
    ''' class's namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpImpairmentTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field defaults to Nothing and changes only through its matching setter
        ''' below.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private impairmentCField As AttributeType
        
        Private impairmentRField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' The getter returns the stored value as is, with no lazy creation, so reading before
        ''' assignment yields Nothing.
        ''' </summary>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                ' The value is stored before the notification, so a handler that reads shopPerson
                ' during the event sees the new value.
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        Public Property impairmentC() As AttributeType
            Get
                Return Me.impairmentCField
            End Get
            Set
                Me.impairmentCField = value
                Me.RaisePropertyChanged("impairmentC")
            End Set
        End Property
        
        Public Property impairmentR() As AttributeType
            Get
                Return Me.impairmentRField
            End Get
            Set
                Me.impairmentRField = value
                Me.RaisePropertyChanged("impairmentR")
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
    ''' Empty counterpart used by AeHEmpImpairmentType.details. Assigning an instance makes the
    ''' serializer write a details element with no children; leaving it Nothing drops the element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpImpairmentTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same attributes-then-details layout as AeHEmpImpairmentType, but typed to the location
    ''' attribute and detail classes, so the two wrappers cannot swap their parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpLocationType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeHEmpLocationTypeAttributes
        
        Private detailsField As AeHEmpLocationTypeDetails
        
        ''' <summary>
        ''' Order 0 places attributes ahead of details (Order 1) in the written sequence. The Order
        ''' rule applies here as in every wrapper: each serialized member must carry one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHEmpLocationTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHEmpLocationTypeDetails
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
    ''' The largest attribute holder, with seventeen AttributeType properties. Like the impairment
    ''' attributes it sets no Order, so giving one property an Order would require all seventeen to
    ''' carry one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpLocationTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Fields hold AttributeType objects rather than typed values, so dates, flags and
        ''' percentages get no date or number type here. This class does no conversion or
        ''' validation.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private flrIdField As AttributeType
        
        Private locationCodeField As AttributeType
        
        Private locIdField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private primaryYnField As AttributeType
        
        Private objectHandleField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private occTypeField As AttributeType
        
        Private percentOccupancyField As AttributeType
        
        Private sqftField As AttributeType
        
        ''' <summary>
        ''' All seventeen properties use the same store-then-notify setter. Apart from the field,
        ''' the event name is the only thing that differs from one property to the next.
        ''' </summary>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                Me.tranxNoField = value
                ' Handlers switching on names must use these exact lowercase-first spellings, such
                ' as tranxNo, because the literal is passed through unchanged.
                Me.RaisePropertyChanged("tranxNo")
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
        
        Public Property flrId() As AttributeType
            Get
                Return Me.flrIdField
            End Get
            Set
                Me.flrIdField = value
                Me.RaisePropertyChanged("flrId")
            End Set
        End Property
        
        Public Property locationCode() As AttributeType
            Get
                Return Me.locationCodeField
            End Get
            Set
                Me.locationCodeField = value
                Me.RaisePropertyChanged("locationCode")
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
        ''' startDate and endDate are set independently, and nothing here checks that one comes
        ''' before the other.
        ''' </summary>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        ''' <summary>
        ''' primaryYn accepts any AttributeType. The class enforces no yes/no values and no rule
        ''' that only one location is primary.
        ''' </summary>
        Public Property primaryYn() As AttributeType
            Get
                Return Me.primaryYnField
            End Get
            Set
                Me.primaryYnField = value
                Me.RaisePropertyChanged("primaryYn")
            End Set
        End Property
        
        Public Property objectHandle() As AttributeType
            Get
                Return Me.objectHandleField
            End Get
            Set
                Me.objectHandleField = value
                Me.RaisePropertyChanged("objectHandle")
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
        
        Public Property occType() As AttributeType
            Get
                Return Me.occTypeField
            End Get
            Set
                Me.occTypeField = value
                Me.RaisePropertyChanged("occType")
            End Set
        End Property
        
        ''' <summary>
        ''' There is no range check, so percentOccupancy accepts any AttributeType, including one
        ''' outside 0 to 100.
        ''' </summary>
        Public Property percentOccupancy() As AttributeType
            Get
                Return Me.percentOccupancyField
            End Get
            Set
                Me.percentOccupancyField = value
                Me.RaisePropertyChanged("percentOccupancy")
            End Set
        End Property
        
        Public Property sqft() As AttributeType
            Get
                Return Me.sqftField
            End Get
            Set
                Me.sqftField = value
                Me.RaisePropertyChanged("sqft")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class here inherits directly from Object, so the event and raiser are repeated per
        ''' class. A handler on a wrapper sees only that wrapper's own setters, not changes made
        ''' inside its nested attributes object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty details class for AeHEmpLocationType. When assigned, it serializes as a childless
    ''' element, in the same way as the impairment details class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpLocationTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The attributes here are listed in a different order from its siblings, which does not change
    ''' behaviour. The class follows the same named-type pattern of attributes plus details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeHPcnHistType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both fields start as Nothing, so a freshly constructed instance serializes with no child
        ''' elements until attributes or details is set.
        ''' </summary>
        Private attributesField As AeHPcnHistTypeAttributes
        
        Private detailsField As AeHPcnHistTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHPcnHistTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Assignment replaces the reference, and nothing is copied or merged, so the
                ' previous attributes object is simply no longer held here.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps details after attributes, matching the two other wrappers in this
        ''' namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHPcnHistTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each subscriber is kept reachable through this instance's handler list until it
        ''' detaches, so listeners on a long-lived wrapper live as long as the wrapper.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by both setters after the field is updated, so notifications never report a value
        ''' that has not yet been stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
