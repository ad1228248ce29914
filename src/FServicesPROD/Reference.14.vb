' Defines the XML-serializable data shapes for two service records: a building-shop pairing
' (AeSBldShpSupType) and a floor (AeSFlrDType). Each record holds one attributes object and one
' details object, written as child elements in a fixed order. The attributes classes store
' AttributeType values. Every setter stores its value and then raises PropertyChanged with the
' property's name, so bound views or listeners learn of each assignment. The details classes and
' AeSBldPTypeDetails declare no data members, so they serialize as empty elements and contain only
' the change-notification hook. No class validates, converts or cross-checks its values.
Imports System.Xml.Serialization

Namespace FServicesPROD

    ''' <summary>
    ''' AeSBldPTypeDetails has no data members, so an instance serializes as an empty element.
    ''' AnonymousType:=true keeps it from being a named schema type, so it appears only inline under
    ''' the element that holds it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeSBldPTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The event is declared through Implements so binding code that knows only
        ''' INotifyPropertyChanged can subscribe. This class has no settable properties, so nothing
        ''' in it currently causes the event to fire.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The helper is Protected rather than Private so a derived class can announce changes to
        ''' its own properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so an instance with no
            ' listeners raises no error here. The event args carry only the property name, so a
            ' listener must read the new value back through the property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' AeSBldShpSupType is a named schema type that pairs one attributes record with one details
    ''' record. Both members are classes, so either can be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeSBldShpSupType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This is the backing field for attributes. The setter writes it before raising the event,
        ''' so a handler that reads the property sees the new object rather than the old one.
        ''' </summary>
        Private attributesField As AeSBldShpSupTypeAttributes

        Private detailsField As AeSBldShpSupTypeDetails

        ''' <summary>
        ''' Order:=0 and Order:=1 make attributes serialize before details, and deserialization
        ''' expects the same sequence. XmlSerializer requires an Order on every element member once
        ''' any member has one, so a member added to this class needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBldShpSupTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The setter stores the reference exactly as given, with no check. Later changes
                ' made inside the attributes object raise that object's own PropertyChanged, not
                ' this record's.
                Me.attributesField = value
                ' The event fires on every assignment, including re-assigning the same object or
                ' Nothing, because the old value is never compared. The string must match the
                ' property name exactly, or listeners filtering on "attributes" will never see the
                ' change.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBldShpSupTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' This follows the same store-then-notify order as attributes. The assigned
                ' AeSBldShpSupTypeDetails has no members, so it adds only an empty child element
                ' after the attributes element.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class carries its own copy of this helper and its own event instead of sharing a
        ''' base class, so changing how notifications are raised means editing every class in this
        ''' namespace.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' AeSBldShpSupTypeAttributes has eight properties, all of type AttributeType. None has an
    ''' XmlElementAttribute, so each is serialized as a child element named exactly after the
    ''' property, including its lower-case first letter. Renaming a property therefore changes the
    ''' XML it reads and writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeSBldShpSupTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each field holds AttributeType's default value until its setter runs. Nothing here fills
        ''' in region, facility, building or shop values automatically.
        ''' </summary>
        Private regionCodeField As AttributeType

        Private facIdField As AttributeType

        Private bldgField As AttributeType

        Private shopField As AttributeType

        Private editDateField As AttributeType

        Private startDateField As AttributeType

        Private endDateField As AttributeType

        Private editClerkField As AttributeType

        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                ' The name passed here must stay identical to the property name, for the same
                ' reason as in AeSBldShpSupType's setters.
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
        ''' editDate, startDate and endDate are plain AttributeType values like the others. No date
        ''' parsing happens here, and nothing checks that startDate comes before endDate; any such
        ''' rule must be applied by whoever fills the object.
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

        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                ' Assignment order among these setters does not matter; each one touches only its
                ' own field and raises one event naming that property.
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
    ''' AeSBldShpSupTypeDetails is memberless like AeSBldPTypeDetails. Because it is anonymous, it
    ''' has no schema type of its own and appears only as the details element inside
    ''' AeSBldShpSupType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeSBldShpSupTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' AeSFlrDType has the same shape as AeSBldShpSupType: an attributes element at Order 0
    ''' followed by a details element at Order 1, with the same store-then-notify setters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeSFlrDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private attributesField As AeSFlrDTypeAttributes

        Private detailsField As AeSFlrDTypeDetails

        ''' <summary>
        ''' The same all-or-none Order rule applies here, so any new element member must also carry
        ''' an Order.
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSFlrDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Assigning a new AeSFlrDTypeDetails replaces the reference without comparing it
                ' to the old one, so PropertyChanged("details") is raised even when the object is
                ' unchanged.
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
    ''' AeSFlrDTypeAttributes holds thirty-one AttributeType properties for a floor. It shares
    ''' regionCode, facId, bldg, editDate and editClerk with the building-shop attributes, but the
    ''' two classes are separate types with separate fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeSFlrDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private regionCodeField As AttributeType

        Private facIdField As AttributeType

        Private bldgField As AttributeType

        Private flrIdField As AttributeType

        Private descriptionField As AttributeType

        Private sprinklerCoverageField As AttributeType

        Private wetdrySprinklersField As AttributeType

        Private halonSystemField As AttributeType

        ''' <summary>
        ''' The square-footage fields (nonassignable, circulation, occupied, gross, rentable,
        ''' usable, assignable, location gross and their user variants) are independent. Setting one
        ''' never recalculates another, and no sum such as assignable plus nonassignable equalling
        ''' gross is enforced.
        ''' </summary>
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

        ''' <summary>
        ''' basementYn and activeYn are stored as AttributeType, not Boolean, so no conversion or
        ''' check of their contents happens here.
        ''' </summary>
        Private basementYnField As AttributeType

        Private cadDrawingField As AttributeType

        ''' <summary>
        ''' surveySqftRollup is only stored. Nothing in this class adds up other square-footage
        ''' values to produce it.
        ''' </summary>
        Private surveySqftRollupField As AttributeType

        Private activeYnField As AttributeType

        Private elevationField As AttributeType

        Private heightField As AttributeType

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

        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property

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
        ''' Like every setter in this class, this writes the field first and then raises one event
        ''' naming only this property. A listener that needs several related area values must read
        ''' each one itself.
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
        ''' The event name "basementYn" keeps the property's exact casing. Listeners that compare
        ''' names with ordinal string equality would miss a differently cased name.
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
        ''' height is the last declared property. XmlSerializer usually emits members in declaration
        ''' order, and no Order attributes fix the sequence in this class.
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
        ''' This helper is identical to the one in every other class here. Any property added to
        ''' this class must call it with its own exact name to be observable.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' AeSFlrDTypeDetails is memberless and anonymous like the other details classes, so the floor
    ''' record's details element is always empty when serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeSFlrDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Keeping this helper Protected lets a subclass add members and notify through the shared
        ''' event without reaching into the event's backing delegate.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
