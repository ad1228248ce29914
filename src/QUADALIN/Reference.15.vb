' Declares the XML-mapped data classes that XmlSerializer reads and writes, all in one XML
' namespace. Option Strict Off allows implicit narrowing conversions and late binding in this
' file, and Option Explicit On still requires every variable to be declared. AeSBldShpSupType and
' AeSFlrDType are wrappers: each holds an attributes object and a details object, written as child
' elements in a fixed order. The attributes classes hold one AttributeType per named column, and
' the three details classes hold no data members. Every class implements INotifyPropertyChanged
' the same way: a setter stores the value in its private field and then raises PropertyChanged
' with the property's name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Anonymous XML type with no properties, so XmlSerializer writes it as an empty element. On
    ''' read, any child content is not stored; the serializer skips it and reports it through its
    ''' unknown-node events. AnonymousType:=true keeps it out of a generated schema as a named type,
    ''' so it only has meaning nested inside the element that declares it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldPTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no subscribers, RaiseEvent does nothing, so none of the setters need a null check
        ''' before raising.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own members. The name passed
        ''' is not checked against real properties, so it must match the property name exactly for
        ''' data binding to react to it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named XML type that pairs an AeSBldShpSupTypeAttributes block with an
    ''' AeSBldShpSupTypeDetails block. Because it is not anonymous, other schema types can refer to
    ''' it by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeSBldShpSupType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both fields start as Nothing. XmlSerializer leaves a null child element out on write, so
        ''' an instance whose fields were never set serializes with neither an attributes nor a
        ''' details child.
        ''' </summary>
        Private attributesField As AeSBldShpSupTypeAttributes
        
        Private detailsField As AeSBldShpSupTypeDetails
        
        ''' <summary>
        ''' Order:=0 and Order:=1 make attributes come before details in the written XML. Once Order
        ''' is used on one serialized member of a type, XmlSerializer requires it on all of them. A
        ''' new property here therefore needs its own value, for example Order:=2, or building the
        ''' serializer fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBldShpSupTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads attributes
                ' sees the new object. The event is raised even when the same reference is set
                ' again.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Must keep a higher Order than attributes. Swapping the two values reverses the element
        ''' order the serializer writes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBldShpSupTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Same event pattern as every class in this file; with no subscribers, nothing is invoked.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called only from this class's setters, each after its field has been updated.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Anonymous type with eight AttributeType properties. None of them carries an XML mapping
    ''' attribute, so each is written as a child element named exactly like the property, in the
    ''' type's namespace. Renaming a property therefore renames its XML element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldShpSupTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field stays Nothing until a setter or the deserializer assigns it. Fields
        ''' left unset are omitted from the serialized output.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private shopField As AttributeType
        
        Private editDateField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Each property follows one pattern: the getter returns the field directly, and the setter
        ''' stores the value and raises PropertyChanged with a literal name. When adding a property,
        ''' copy this pattern and keep the literal equal to the property name.
        ''' </summary>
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
        
        ''' <summary>
        ''' Holds its value independently of bldg and facId. Nothing here checks that the three
        ''' values describe one consistent record.
        ''' </summary>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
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
        
        ''' <summary>
        ''' No check relates startDate to endDate. Any ordering between them is up to the code that
        ''' fills the object.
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
        ''' Like editDate, this is set only through the setter. No property in the class updates it
        ''' when another property changes.
        ''' </summary>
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
        
        ''' <summary>
        ''' The event argument is built fresh on every call, so each change produces its own
        ''' PropertyChangedEventArgs.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty anonymous details type for AeSBldShpSupType. It round-trips only as an empty element,
    ''' in the same way as AeSBldPTypeDetails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeSBldShpSupTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Present for the INotifyPropertyChanged pattern, but no member of this class calls it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same two-part layout as AeSBldShpSupType, using AeSFlrDTypeAttributes and
    ''' AeSFlrDTypeDetails. The same Order rule applies to any member added here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSFlrDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing, like details. A deserialized document without an attributes element
        ''' leaves it Nothing.
        ''' </summary>
        Private attributesField As AeSFlrDTypeAttributes
        
        Private detailsField As AeSFlrDTypeDetails
        
        ''' <summary>
        ''' Order:=0 fixes attributes as the first child element of an AeSFlrDType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSFlrDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places details after attributes. Any new serialized member needs an Order value
        ''' as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSFlrDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Replacing details swaps the whole object. Observers of the old details object
                ' get no notice from this class.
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
    ''' Anonymous type with thirty-one AttributeType properties, the most of any class here. Each is
    ''' written as a child element named after its property, in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeSFlrDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All thirty-one backing fields default to Nothing, and unset ones are omitted from the
        ''' XML written.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private flrIdField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private sprinklerCoverageField As AttributeType
        
        Private wetdrySprinklersField As AttributeType
        
        Private halonSystemField As AttributeType
        
        Private nonassignableSqftField As AttributeType
        
        Private userAssignableField As AttributeType
        
        Private circulationSqftField As AttributeType
        
        Private occupiedSqftField As AttributeType
        
        Private userGrossField As AttributeType
        
        Private userRentableField As AttributeType
        
        Private userUseableField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private floorHandleField As AttributeType
        
        Private grossSqftField As AttributeType
        
        Private rentableSqftField As AttributeType
        
        Private usableSqftField As AttributeType
        
        Private assignableSqftField As AttributeType
        
        Private locationGrossSqftField As AttributeType
        
        Private userNonassignableSqftField As AttributeType
        
        Private docIdField As AttributeType
        
        Private basementYnField As AttributeType
        
        Private cadDrawingField As AttributeType
        
        Private surveySqftRollupField As AttributeType
        
        Private activeYnField As AttributeType
        
        Private elevationField As AttributeType
        
        Private heightField As AttributeType
        
        ''' <summary>
        ''' Setters are independent of one another. Setting one property raises exactly one
        ''' PropertyChanged, carrying that property's name.
        ''' </summary>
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
        
        ''' <summary>
        ''' Stored separately from floorHandle. Neither value is derived from the other within this
        ''' class.
        ''' </summary>
        Public Property flrId() As AttributeType
            Get
                Return Me.flrIdField
            End Get
            Set
                Me.flrIdField = value
                Me.RaisePropertyChanged("flrId")
            End Set
        End Property
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        ''' <summary>
        ''' sprinklerCoverage, wetdrySprinklers and halonSystem are separate values. Setting one
        ''' does not affect the others.
        ''' </summary>
        Public Property sprinklerCoverage() As AttributeType
            Get
                Return Me.sprinklerCoverageField
            End Get
            Set
                Me.sprinklerCoverageField = value
                Me.RaisePropertyChanged("sprinklerCoverage")
            End Set
        End Property
        
        Public Property wetdrySprinklers() As AttributeType
            Get
                Return Me.wetdrySprinklersField
            End Get
            Set
                Me.wetdrySprinklersField = value
                Me.RaisePropertyChanged("wetdrySprinklers")
            End Set
        End Property
        
        Public Property halonSystem() As AttributeType
            Get
                Return Me.halonSystemField
            End Get
            Set
                Me.halonSystemField = value
                Me.RaisePropertyChanged("halonSystem")
            End Set
        End Property
        
        ''' <summary>
        ''' Each square-foot property holds its own value, and no property here is computed from
        ''' another. Changing nonassignableSqft leaves grossSqft unchanged and raises only
        ''' nonassignableSqft's event.
        ''' </summary>
        Public Property nonassignableSqft() As AttributeType
            Get
                Return Me.nonassignableSqftField
            End Get
            Set
                Me.nonassignableSqftField = value
                Me.RaisePropertyChanged("nonassignableSqft")
            End Set
        End Property
        
        Public Property userAssignable() As AttributeType
            Get
                Return Me.userAssignableField
            End Get
            Set
                Me.userAssignableField = value
                Me.RaisePropertyChanged("userAssignable")
            End Set
        End Property
        
        Public Property circulationSqft() As AttributeType
            Get
                Return Me.circulationSqftField
            End Get
            Set
                Me.circulationSqftField = value
                Me.RaisePropertyChanged("circulationSqft")
            End Set
        End Property
        
        Public Property occupiedSqft() As AttributeType
            Get
                Return Me.occupiedSqftField
            End Get
            Set
                Me.occupiedSqftField = value
                Me.RaisePropertyChanged("occupiedSqft")
            End Set
        End Property
        
        ''' <summary>
        ''' userGross, userRentable and userUseable sit beside grossSqft, rentableSqft and
        ''' usableSqft. The two sets are stored separately, and neither set overwrites the other.
        ''' </summary>
        Public Property userGross() As AttributeType
            Get
                Return Me.userGrossField
            End Get
            Set
                Me.userGrossField = value
                Me.RaisePropertyChanged("userGross")
            End Set
        End Property
        
        Public Property userRentable() As AttributeType
            Get
                Return Me.userRentableField
            End Get
            Set
                Me.userRentableField = value
                Me.RaisePropertyChanged("userRentable")
            End Set
        End Property
        
        Public Property userUseable() As AttributeType
            Get
                Return Me.userUseableField
            End Get
            Set
                Me.userUseableField = value
                Me.RaisePropertyChanged("userUseable")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate and editClerk are not updated automatically when other properties change. The
        ''' caller must set them.
        ''' </summary>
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
        
        Public Property floorHandle() As AttributeType
            Get
                Return Me.floorHandleField
            End Get
            Set
                Me.floorHandleField = value
                Me.RaisePropertyChanged("floorHandle")
            End Set
        End Property
        
        ''' <summary>
        ''' The literal passed to RaisePropertyChanged matches the property name. A handler
        ''' filtering on "grossSqft" sees only this setter.
        ''' </summary>
        Public Property grossSqft() As AttributeType
            Get
                Return Me.grossSqftField
            End Get
            Set
                Me.grossSqftField = value
                Me.RaisePropertyChanged("grossSqft")
            End Set
        End Property
        
        Public Property rentableSqft() As AttributeType
            Get
                Return Me.rentableSqftField
            End Get
            Set
                Me.rentableSqftField = value
                Me.RaisePropertyChanged("rentableSqft")
            End Set
        End Property
        
        Public Property usableSqft() As AttributeType
            Get
                Return Me.usableSqftField
            End Get
            Set
                Me.usableSqftField = value
                Me.RaisePropertyChanged("usableSqft")
            End Set
        End Property
        
        Public Property assignableSqft() As AttributeType
            Get
                Return Me.assignableSqftField
            End Get
            Set
                Me.assignableSqftField = value
                Me.RaisePropertyChanged("assignableSqft")
            End Set
        End Property
        
        Public Property locationGrossSqft() As AttributeType
            Get
                Return Me.locationGrossSqftField
            End Get
            Set
                Me.locationGrossSqftField = value
                Me.RaisePropertyChanged("locationGrossSqft")
            End Set
        End Property
        
        Public Property userNonassignableSqft() As AttributeType
            Get
                Return Me.userNonassignableSqftField
            End Get
            Set
                Me.userNonassignableSqftField = value
                Me.RaisePropertyChanged("userNonassignableSqft")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other fields, docId is not validated or checked for duplicates in this class.
        ''' </summary>
        Public Property docId() As AttributeType
            Get
                Return Me.docIdField
            End Get
            Set
                Me.docIdField = value
                Me.RaisePropertyChanged("docId")
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as AttributeType like the rest, so this class performs no Boolean conversion. The
        ''' same holds for activeYn.
        ''' </summary>
        Public Property basementYn() As AttributeType
            Get
                Return Me.basementYnField
            End Get
            Set
                Me.basementYnField = value
                Me.RaisePropertyChanged("basementYn")
            End Set
        End Property
        
        Public Property cadDrawing() As AttributeType
            Get
                Return Me.cadDrawingField
            End Get
            Set
                Me.cadDrawingField = value
                Me.RaisePropertyChanged("cadDrawing")
            End Set
        End Property
        
        ''' <summary>
        ''' surveySqftRollup is a stored value only. No rollup across properties or objects is
        ''' performed here.
        ''' </summary>
        Public Property surveySqftRollup() As AttributeType
            Get
                Return Me.surveySqftRollupField
            End Get
            Set
                Me.surveySqftRollupField = value
                Me.RaisePropertyChanged("surveySqftRollup")
            End Set
        End Property
        
        Public Property activeYn() As AttributeType
            Get
                Return Me.activeYnField
            End Get
            Set
                Me.activeYnField = value
                Me.RaisePropertyChanged("activeYn")
            End Set
        End Property
        
        ''' <summary>
        ''' elevation and height are stored separately. Setting one does not adjust the other.
        ''' </summary>
        Public Property elevation() As AttributeType
            Get
                Return Me.elevationField
            End Get
            Set
                Me.elevationField = value
                Me.RaisePropertyChanged("elevation")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last property in declaration order, so its element is the final child
        ''' written for this type.
        ''' </summary>
        Public Property height() As AttributeType
            Get
                Return Me.heightField
            End Get
            Set
                Me.heightField = value
                Me.RaisePropertyChanged("height")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all thirty-one setters. Each call passes the one name of the property just
        ''' assigned.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty anonymous details type for AeSFlrDType. Child content in its element is skipped on
    ''' read and not kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeSFlrDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged, but no property in this class raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Present for the common pattern. It would be reached only from a derived class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
