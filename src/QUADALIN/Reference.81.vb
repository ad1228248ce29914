' Defines XML-serializable data holders for move records, where each record splits into an
' "attributes" part and a "details" part. The two wrapper classes (AeMoAssetDType and
' AeMoEUdfType) each hold one attributes object and one details object, and XmlSerializer writes
' them in that fixed order. The attributes classes keep their values as AttributeType references,
' one per element, and do no parsing or validation of their own. Every property setter stores the
' incoming reference and then raises PropertyChanged with the property's own name, so bound views
' and listeners see each assignment as it happens. No state is shared between instances, and the
' classes do not require their setters to be called in any particular order.
Namespace QUADALIN

    ''' <summary>
    ''' Holds the attributes of an employee move entry. AnonymousType:=true makes XmlSerializer
    ''' treat this as the inline type of an enclosing element rather than a named schema type, so
    ''' its XML shape comes from the element that contains it. DebuggerStepThrough makes the
    ''' debugger step over these accessors, so set breakpoints in callers to watch values change.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoEmployeeDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each backing field starts as Nothing and holds exactly the reference its setter last
        ''' received. XmlSerializer leaves a field out of the output while it is Nothing, so an
        ''' unset value produces no element at all rather than an empty one.
        ''' </summary>
        Private moveIdField As AttributeType

        Private seqField As AttributeType

        Private shopPersonField As AttributeType

        Private descriptionField As AttributeType

        Private fromRegionCodeField As AttributeType

        Private fromFacIdField As AttributeType

        Private fromBldgField As AttributeType

        Private fromLocationCodeField As AttributeType

        Private fromLocIdField As AttributeType

        Private toRegionCodeField As AttributeType

        Private toFacIdField As AttributeType

        Private toBldgField As AttributeType

        Private toLocationCodeField As AttributeType

        Private toLocIdField As AttributeType

        Private requestedDateField As AttributeType

        Private estimatedDateField As AttributeType

        Private actualDateField As AttributeType

        Private fromStartDateField As AttributeType

        Private fromTranxNoField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Private percentOccupancyField As AttributeType

        Private sqftField As AttributeType

        ''' <summary>
        ''' None of these properties has an XmlElement or XmlAttribute override, so each one
        ''' serializes as a child element named exactly after the property. Because XML names are
        ''' case-sensitive, renaming a property (even changing its case) changes the wire format and
        ''' stops incoming data from binding to it.
        ''' </summary>
        Public Property moveId() As AttributeType
            Get
                Return Me.moveIdField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back gets the new value. The setter never compares old and new values,
                ' so assigning the same reference again still raises PropertyChanged.
                Me.moveIdField = value
                ' The string passed here has to match the property name exactly, because binding
                ' code uses it to decide which value to refresh; a misspelled name leaves
                ' listeners out of date without any error.
                Me.RaisePropertyChanged("moveId")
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

        ''' <summary>
        ''' shopPerson is specific to the employee variant. The asset attributes class has assetTag
        ''' in this position instead, and the two classes are otherwise not interchangeable.
        ''' </summary>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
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
        ''' The from* properties (region, facility, building, location code, location id) describe
        ''' the origin of the move and pair one-to-one with the to* properties further down. Nothing
        ''' in this class checks that the pairs are consistent or that both sides are filled in.
        ''' </summary>
        Public Property fromRegionCode() As AttributeType
            Get
                Return Me.fromRegionCodeField
            End Get
            Set
                Me.fromRegionCodeField = value
                Me.RaisePropertyChanged("fromRegionCode")
            End Set
        End Property

        Public Property fromFacId() As AttributeType
            Get
                Return Me.fromFacIdField
            End Get
            Set
                Me.fromFacIdField = value
                Me.RaisePropertyChanged("fromFacId")
            End Set
        End Property

        Public Property fromBldg() As AttributeType
            Get
                Return Me.fromBldgField
            End Get
            Set
                Me.fromBldgField = value
                Me.RaisePropertyChanged("fromBldg")
            End Set
        End Property

        Public Property fromLocationCode() As AttributeType
            Get
                Return Me.fromLocationCodeField
            End Get
            Set
                Me.fromLocationCodeField = value
                Me.RaisePropertyChanged("fromLocationCode")
            End Set
        End Property

        Public Property fromLocId() As AttributeType
            Get
                Return Me.fromLocIdField
            End Get
            Set
                Me.fromLocIdField = value
                Me.RaisePropertyChanged("fromLocId")
            End Set
        End Property

        ''' <summary>
        ''' The to* group mirrors the from* group name for name, so a maintainer adding a location
        ''' field on one side normally adds its counterpart on the other to keep the shapes
        ''' parallel.
        ''' </summary>
        Public Property toRegionCode() As AttributeType
            Get
                Return Me.toRegionCodeField
            End Get
            Set
                Me.toRegionCodeField = value
                Me.RaisePropertyChanged("toRegionCode")
            End Set
        End Property

        Public Property toFacId() As AttributeType
            Get
                Return Me.toFacIdField
            End Get
            Set
                Me.toFacIdField = value
                Me.RaisePropertyChanged("toFacId")
            End Set
        End Property

        Public Property toBldg() As AttributeType
            Get
                Return Me.toBldgField
            End Get
            Set
                Me.toBldgField = value
                Me.RaisePropertyChanged("toBldg")
            End Set
        End Property

        Public Property toLocationCode() As AttributeType
            Get
                Return Me.toLocationCodeField
            End Get
            Set
                Me.toLocationCodeField = value
                Me.RaisePropertyChanged("toLocationCode")
            End Set
        End Property

        Public Property toLocId() As AttributeType
            Get
                Return Me.toLocIdField
            End Get
            Set
                Me.toLocIdField = value
                Me.RaisePropertyChanged("toLocId")
            End Set
        End Property

        ''' <summary>
        ''' The dates are AttributeType values rather than DateTime, so this class does no date
        ''' parsing or ordering checks. For example, an actualDate earlier than requestedDate is
        ''' stored exactly as given.
        ''' </summary>
        Public Property requestedDate() As AttributeType
            Get
                Return Me.requestedDateField
            End Get
            Set
                Me.requestedDateField = value
                Me.RaisePropertyChanged("requestedDate")
            End Set
        End Property

        Public Property estimatedDate() As AttributeType
            Get
                Return Me.estimatedDateField
            End Get
            Set
                Me.estimatedDateField = value
                Me.RaisePropertyChanged("estimatedDate")
            End Set
        End Property

        Public Property actualDate() As AttributeType
            Get
                Return Me.actualDateField
            End Get
            Set
                Me.actualDateField = value
                Me.RaisePropertyChanged("actualDate")
            End Set
        End Property

        ''' <summary>
        ''' fromStartDate and fromTranxNo appear only in the employee variant. The asset attributes
        ''' class has no equivalent, so code that copies between the two must skip these.
        ''' </summary>
        Public Property fromStartDate() As AttributeType
            Get
                Return Me.fromStartDateField
            End Get
            Set
                Me.fromStartDateField = value
                Me.RaisePropertyChanged("fromStartDate")
            End Set
        End Property

        Public Property fromTranxNo() As AttributeType
            Get
                Return Me.fromTranxNoField
            End Get
            Set
                Me.fromTranxNoField = value
                Me.RaisePropertyChanged("fromTranxNo")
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
        ''' percentOccupancy and sqft are also employee-only and, like every other value here, are
        ''' stored without range checks. Any bounds on occupancy or area must be enforced by the
        ''' caller or by the service.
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
        ''' A single event carries notifications for every property, and handlers tell the
        ''' properties apart through PropertyChangedEventArgs.PropertyName.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter in this class funnels through this method. RaiseEvent does nothing when no
        ''' handler is attached, so setters are cheap without subscribers. Handlers run
        ''' synchronously on the setter's thread, and an exception thrown by a handler propagates
        ''' out of the setter after the field has already changed. Protected access lets derived
        ''' classes raise notifications for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no data members, only the change-notification plumbing. XmlSerializer therefore writes
    ''' it as an empty element and ignores any child content when reading, but a non-Nothing
    ''' instance still signals that the details element is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeMoEmployeeDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing in this class raises the event yet; it exists so the class satisfies
        ''' INotifyPropertyChanged in the same way as its siblings.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wraps one asset move record as an attributes object followed by a details object. Unlike its
    ''' parts, it is a named XML type (AnonymousType is not set), so other schema types can refer to
    ''' it by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeMoAssetDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Both parts start as Nothing. A wrapper built in code with only attributes set serializes
        ''' without any details element.
        ''' </summary>
        Private attributesField As AeMoAssetDTypeAttributes

        Private detailsField As AeMoAssetDTypeDetails

        ''' <summary>
        ''' Order:=0 fixes attributes as the first child element. With XmlSerializer, once one
        ''' element member has an explicit Order, every element member of the class needs one, so a
        ''' new property added here must also be given an Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeMoAssetDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Order:=1 places details after attributes. When deserializing, input that has details
        ''' first does not match this declared sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeMoAssetDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Replacing the whole details object raises a single "details" notification.
                ' Changes made later inside the new object are not forwarded through this wrapper,
                ' so listeners who care about inner values must subscribe to that object directly.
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
    ''' Holds the attributes of an asset move entry. It has the same move, location, date and edit
    ''' fields as the employee variant, swaps shopPerson for assetTag, and drops the employee-only
    ''' start date, transaction number, occupancy and area values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeMoAssetDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' As in the employee class, each field stays Nothing until it is set and is left out of
        ''' serialized output while it is Nothing.
        ''' </summary>
        Private moveIdField As AttributeType

        Private seqField As AttributeType

        Private assetTagField As AttributeType

        Private descriptionField As AttributeType

        Private fromRegionCodeField As AttributeType

        Private fromFacIdField As AttributeType

        Private fromBldgField As AttributeType

        Private fromLocationCodeField As AttributeType

        Private fromLocIdField As AttributeType

        Private toRegionCodeField As AttributeType

        Private toFacIdField As AttributeType

        Private toBldgField As AttributeType

        Private toLocationCodeField As AttributeType

        Private toLocIdField As AttributeType

        Private requestedDateField As AttributeType

        Private estimatedDateField As AttributeType

        Private actualDateField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' moveId and seq are plain AttributeType values. Nothing here generates, increments or
        ''' checks them for uniqueness, so duplicates across entries are not caught by this class.
        ''' </summary>
        Public Property moveId() As AttributeType
            Get
                Return Me.moveIdField
            End Get
            Set
                Me.moveIdField = value
                Me.RaisePropertyChanged("moveId")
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

        ''' <summary>
        ''' assetTag is serialized as an element called assetTag; any code mapping between asset and
        ''' employee entries has to handle this field separately, since the employee class has no
        ''' such member.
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

        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property

        Public Property fromRegionCode() As AttributeType
            Get
                Return Me.fromRegionCodeField
            End Get
            Set
                Me.fromRegionCodeField = value
                Me.RaisePropertyChanged("fromRegionCode")
            End Set
        End Property

        Public Property fromFacId() As AttributeType
            Get
                Return Me.fromFacIdField
            End Get
            Set
                Me.fromFacIdField = value
                Me.RaisePropertyChanged("fromFacId")
            End Set
        End Property

        Public Property fromBldg() As AttributeType
            Get
                Return Me.fromBldgField
            End Get
            Set
                Me.fromBldgField = value
                Me.RaisePropertyChanged("fromBldg")
            End Set
        End Property

        Public Property fromLocationCode() As AttributeType
            Get
                Return Me.fromLocationCodeField
            End Get
            Set
                Me.fromLocationCodeField = value
                Me.RaisePropertyChanged("fromLocationCode")
            End Set
        End Property

        Public Property fromLocId() As AttributeType
            Get
                Return Me.fromLocIdField
            End Get
            Set
                Me.fromLocIdField = value
                Me.RaisePropertyChanged("fromLocId")
            End Set
        End Property

        Public Property toRegionCode() As AttributeType
            Get
                Return Me.toRegionCodeField
            End Get
            Set
                Me.toRegionCodeField = value
                Me.RaisePropertyChanged("toRegionCode")
            End Set
        End Property

        Public Property toFacId() As AttributeType
            Get
                Return Me.toFacIdField
            End Get
            Set
                Me.toFacIdField = value
                Me.RaisePropertyChanged("toFacId")
            End Set
        End Property

        Public Property toBldg() As AttributeType
            Get
                Return Me.toBldgField
            End Get
            Set
                Me.toBldgField = value
                Me.RaisePropertyChanged("toBldg")
            End Set
        End Property

        Public Property toLocationCode() As AttributeType
            Get
                Return Me.toLocationCodeField
            End Get
            Set
                Me.toLocationCodeField = value
                Me.RaisePropertyChanged("toLocationCode")
            End Set
        End Property

        Public Property toLocId() As AttributeType
            Get
                Return Me.toLocIdField
            End Get
            Set
                Me.toLocIdField = value
                Me.RaisePropertyChanged("toLocId")
            End Set
        End Property

        ''' <summary>
        ''' As in the employee class, the three move dates are stored independently, with no check
        ''' that they are in any order.
        ''' </summary>
        Public Property requestedDate() As AttributeType
            Get
                Return Me.requestedDateField
            End Get
            Set
                Me.requestedDateField = value
                Me.RaisePropertyChanged("requestedDate")
            End Set
        End Property

        Public Property estimatedDate() As AttributeType
            Get
                Return Me.estimatedDateField
            End Get
            Set
                Me.estimatedDateField = value
                Me.RaisePropertyChanged("estimatedDate")
            End Set
        End Property

        Public Property actualDate() As AttributeType
            Get
                Return Me.actualDateField
            End Get
            Set
                Me.actualDateField = value
                Me.RaisePropertyChanged("actualDate")
            End Set
        End Property

        ''' <summary>
        ''' editDate and editClerk are ordinary settable values. This class does not stamp them
        ''' automatically when other properties change.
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

        ''' <summary>
        ''' Listeners attached here receive one notification per setter call, named after the
        ''' property that changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Behaves the same as the employee variant: it does nothing when no handler is attached,
        ''' runs handlers synchronously, and lets handler exceptions escape from the setter after
        ''' the store has happened.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' An empty details companion for the asset entry. It serializes as an empty element, and an
    ''' instance still marks the presence of the element in contrast to leaving details as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeMoAssetDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wraps one user-defined-field record for a move in the same attributes-then-details shape as
    ''' AeMoAssetDType. The shape of its parts is set entirely by AeMoEUdfTypeAttributes and
    ''' AeMoEUdfTypeDetails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeMoEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private attributesField As AeMoEUdfTypeAttributes

        Private detailsField As AeMoEUdfTypeDetails

        ''' <summary>
        ''' Order:=0 keeps attributes first in the element sequence, matching the other wrapper so
        ''' that code producing either record writes its children in the same order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeMoEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Order:=1 puts details second. Any new element member added to this class needs its own
        ''' Order value above 1 to keep the sequence explicit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeMoEUdfTypeDetails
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
        ''' Shared by both setters in this wrapper, so a caller that assigns attributes and then
        ''' details receives two notifications in that order.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
