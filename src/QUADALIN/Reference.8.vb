' Defines XML-serializable data classes for three record shapes, AeGisLocationType,
' AeSLocGrantType and AeSLocGrantOccType, each split into an attributes part and a details part.
' Each record class holds one attributes object and one details object, written as child elements
' in a fixed order. Its attributes class holds one AttributeType value per named field, and the
' grant details class holds two arrays of nested records. Every class follows one pattern: a
' private backing field per property, a setter that stores the value and then raises
' PropertyChanged with the property's name, and a protected RaisePropertyChanged helper. No setter
' validates or compares the incoming value.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisLocationType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for the attributes part. It stays Nothing until a caller or the
        ''' XmlSerializer assigns it, and a Nothing reference is left out of the serialized XML
        ''' rather than written as an empty element.
        ''' </summary>
        Private attributesField As AeGisLocationTypeAttributes
        
        ''' <summary>
        ''' Backing store for the details part. It starts as Nothing, like attributesField, and is
        ''' only filled by the setter or by deserialization.
        ''' </summary>
        Private detailsField As AeGisLocationTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeGisLocationTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The event fires after the field is assigned, so a handler that reads the
                ' property sees the new value. It fires on every assignment, even when the same
                ' value is set again, including during deserialization.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeGisLocationTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers are notified with the property name as text. In Visual Basic, RaiseEvent
        ''' does nothing when no handler is attached, so setters work without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter passes a literal name to this helper, so renaming a property without
        ''' changing the string would notify listeners under the old name. Being Protected, it lets
        ''' derived classes raise the same event for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisLocationTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' gisId1Field through gisId4Field are four independent slots of the same type. None is
        ''' derived from another, and each may stay Nothing.
        ''' </summary>
        Private gisId1Field As AttributeType
        
        Private gisId2Field As AttributeType
        
        Private gisId3Field As AttributeType
        
        Private gisId4Field As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private locIdField As AttributeType
        
        Private seqField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property gisId1() As AttributeType
            Get
                Return Me.gisId1Field
            End Get
            Set
                Me.gisId1Field = value
                ' Same notify-after-assign rule as the record class: the value is stored first,
                ' then listeners get the name gisId1.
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
                ' The string must match the property name exactly, gisId4, for data-binding
                ' listeners to refresh the right member.
                Me.RaisePropertyChanged("gisId4")
            End Set
        End Property
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                ' The same regionCode name also appears on the grant attributes class, but the two
                ' properties live in separate classes and raise events only on their own instance.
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
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                Me.RaisePropertyChanged("locId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                ' seq is stored and notified like every other member. Nothing in this class orders
                ' or numbers records by it.
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' editDate and editClerk are stored as plain AttributeType values. No timestamp or
                ' user is filled in automatically on any set.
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
        
        ''' <summary>
        ''' This event is separate from the one on AeGisLocationType. A change here does not reach
        ''' listeners of the owning record unless they subscribe to this object as well.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on every call, so a batch of assignments
            ' produces one event per property set.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisLocationTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The event exists to satisfy INotifyPropertyChanged. No code in this class raises it,
        ''' because there are no setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The helper is kept so the class matches the pattern of its siblings and so derived
        ''' classes can raise notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSLocGrantType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes part; it is Nothing until assigned and omitted from the XML when
        ''' Nothing.
        ''' </summary>
        Private attributesField As AeSLocGrantTypeAttributes
        
        Private detailsField As AeSLocGrantTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSLocGrantTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Replacing the attributes object raises a notification here, but later edits
                ' inside that object raise events only on the attributes instance itself.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSLocGrantTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Notifies under the name details after the reference is swapped. Listeners that
                ' hooked the previous details object keep listening to the old instance.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSLocGrantTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field holds one attribute value. None is computed from another, so percentUsage and
        ''' sqft, for example, are never cross-checked here.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private locationCodeField As AttributeType
        
        Private locIdField As AttributeType
        
        Private grantNoField As AttributeType
        
        ''' <summary>
        ''' percentUsage is stored as AttributeType like every other field. No range or sum rule is
        ''' enforced in this class.
        ''' </summary>
        Private percentUsageField As AttributeType
        
        Private sqftField As AttributeType
        
        ''' <summary>
        ''' startDate and endDate are independent. No check ensures the end falls after the start.
        ''' </summary>
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' seq is declared last here but third-to-last in the GIS class. Element names, not
        ''' positions, tie each value to its XML.
        ''' </summary>
        Private seqField As AttributeType
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                ' Each setter in this class repeats the store-then-notify sequence with its own
                ' property name.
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
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationCode() As AttributeType
            Get
                Return Me.locationCodeField
            End Get
            Set
                Me.locationCodeField = value
                Me.RaisePropertyChanged("locationCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                Me.RaisePropertyChanged("locId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property grantNo() As AttributeType
            Get
                Return Me.grantNoField
            End Get
            Set
                Me.grantNoField = value
                Me.RaisePropertyChanged("grantNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property percentUsage() As AttributeType
            Get
                Return Me.percentUsageField
            End Get
            Set
                Me.percentUsageField = value
                ' Assigning percentUsage raises a change only for percentUsage. Nothing else is
                ' recalculated or re-notified.
                Me.RaisePropertyChanged("percentUsage")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sqft() As AttributeType
            Get
                Return Me.sqftField
            End Get
            Set
                Me.sqftField = value
                Me.RaisePropertyChanged("sqft")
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
                ' Setting endDate does not touch startDate, and no event is raised for startDate.
                Me.RaisePropertyChanged("endDate")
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
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is raised once per setter call with one of this class's property names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is Me, so a shared handler can tell which attributes instance changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSLocGrantTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array of occurrence records. Nothing means the aeSLocGrantOccList wrapper element is
        ''' left out of the XML.
        ''' </summary>
        Private aeSLocGrantOccListField() As AeSLocGrantOccType
        
        ''' <summary>
        ''' Array of AeSLocGrantUdfType entries, handled the same way as the occurrence array.
        ''' </summary>
        Private aeSLocGrantUdfListField() As AeSLocGrantUdfType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocGrantOcc", IsNullable:=false)>  _
        Public Property aeSLocGrantOccList() As AeSLocGrantOccType()
            Get
                ' The getter returns the stored array itself, so writing to an element of it
                ' changes this object's data without raising PropertyChanged.
                Return Me.aeSLocGrantOccListField
            End Get
            Set
                Me.aeSLocGrantOccListField = value
                ' Only replacing the whole array raises this notification. Resizing requires
                ' building a new array and assigning it.
                Me.RaisePropertyChanged("aeSLocGrantOccList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocGrantUdf", IsNullable:=false)>  _
        Public Property aeSLocGrantUdfList() As AeSLocGrantUdfType()
            Get
                Return Me.aeSLocGrantUdfListField
            End Get
            Set
                Me.aeSLocGrantUdfListField = value
                ' Same rule as the occurrence list: the notification fires only when the array
                ' reference is reassigned.
                Me.RaisePropertyChanged("aeSLocGrantUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only for the two array properties, and only when they are reassigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is Me, so listeners can tell which details instance raised the event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSLocGrantOccType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The attributes part of one occurrence; it is Nothing until assigned.
        ''' </summary>
        Private attributesField As AeSLocGrantOccTypeAttributes
        
        ''' <summary>
        ''' The details part of one occurrence; it is Nothing until assigned.
        ''' </summary>
        Private detailsField As AeSLocGrantOccTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSLocGrantOccTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Notifies only this occurrence's listeners. The parent details array does not
                ' raise anything when this changes.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSLocGrantOccTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Raised after the details reference is replaced, as in the other record classes.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each occurrence in the array has its own event. A handler must subscribe to every
        ''' element to observe them all.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new args object is created on each notification, carrying the name given by the
            ' setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
