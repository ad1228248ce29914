Option Strict On
Option Explicit On

Imports System

Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds the values for an AeMoE record as 28 AttributeType slots, one per property, and
    ''' reports every property assignment through INotifyPropertyChanged. XmlType with
    ''' AnonymousType:=true tells XmlSerializer that this class has no named schema type of its own,
    ''' so its element name comes from whichever member holds it. Serializable allows runtime
    ''' serialization of the instance. DebuggerStepThrough makes the debugger step over these
    ''' accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the 28 private fields below backs exactly one public property of the same stem.
        ''' None is initialized, so each holds Nothing until a setter runs or the deserializer fills
        ''' it. XmlSerializer leaves the field at Nothing when its element is absent from the input.
        ''' </summary>
        Private moveIdField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private statusCodeField As AttributeType
        
        Private moTypeField As AttributeType
        
        ''' <summary>
        ''' Typed as AttributeType like every sibling, so this class does not parse or check dates.
        ''' Any format rule lives in AttributeType or in the caller.
        ''' </summary>
        Private reviewDateField As AttributeType
        
        Private companyIdField As AttributeType
        
        Private deptIdField As AttributeType
        
        Private ocCodeField As AttributeType
        
        Private requestorField As AttributeType
        
        Private contactField As AttributeType
        
        Private contactPhField As AttributeType
        
        Private contactMcField As AttributeType
        
        Private managerCompanyIdField As AttributeType
        
        Private managerDeptIdField As AttributeType
        
        Private managerOcCodeField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        ''' <summary>
        ''' First of four est* slots (Labor, Material, Equipment, Contract). Nothing here totals
        ''' them or ties them together, so each is set and serialized on its own.
        ''' </summary>
        Private estLaborField As AttributeType
        
        Private estMaterialField As AttributeType
        
        Private estEquipmentField As AttributeType
        
        Private estContractField As AttributeType
        
        ''' <summary>
        ''' entDate and entClerk are separate slots. Setting one never touches the other, so callers
        ''' must keep the pair consistent themselves.
        ''' </summary>
        Private entDateField As AttributeType
        
        Private entClerkField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private longDescField As AttributeType
        
        ''' <summary>
        ''' The editDate and editClerk pair mirrors the ent* pair and is likewise independent.
        ''' AeMoEmployeeDTypeAttributes has its own separate editDate and editClerk.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Has no Xml attribute, so XmlSerializer writes it as a child element named moveId in the
        ''' class namespace. A Nothing value is omitted from the output rather than written as an
        ''' empty element.
        ''' </summary>
        Public Property moveId() As AttributeType
            Get
                Return Me.moveIdField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads moveId
                ' inside PropertyChanged already sees the new value.
                Me.moveIdField = value
                ' The literal must match the property name exactly; renaming the property without
                ' editing this string leaves listeners watching a name that no longer fires. There
                ' is no comparison with the old value, so assigning the same value again still
                ' raises the event.
                Me.RaisePropertyChanged("moveId")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same store-then-notify shape as moveId. Every setter in this class repeats it,
        ''' so a change to the notification pattern has to be made in each of the 28 setters.
        ''' </summary>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                ' Replaces the held reference outright; the previous value is not kept, so nothing
                ' here can undo the change.
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Property statusCode() As AttributeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        Public Property moType() As AttributeType
            Get
                Return Me.moTypeField
            End Get
            Set
                Me.moTypeField = value
                Me.RaisePropertyChanged("moType")
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored reference directly. Changes made inside that object do not
        ''' pass through this setter and so raise no PropertyChanged here.
        ''' </summary>
        Public Property reviewDate() As AttributeType
            Get
                Return Me.reviewDateField
            End Get
            Set
                Me.reviewDateField = value
                Me.RaisePropertyChanged("reviewDate")
            End Set
        End Property
        
        Public Property companyId() As AttributeType
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
                Me.RaisePropertyChanged("companyId")
            End Set
        End Property
        
        Public Property deptId() As AttributeType
            Get
                Return Me.deptIdField
            End Get
            Set
                Me.deptIdField = value
                Me.RaisePropertyChanged("deptId")
            End Set
        End Property
        
        Public Property ocCode() As AttributeType
            Get
                Return Me.ocCodeField
            End Get
            Set
                Me.ocCodeField = value
                Me.RaisePropertyChanged("ocCode")
            End Set
        End Property
        
        Public Property requestor() As AttributeType
            Get
                Return Me.requestorField
            End Get
            Set
                Me.requestorField = value
                Me.RaisePropertyChanged("requestor")
            End Set
        End Property
        
        Public Property contact() As AttributeType
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
                Me.RaisePropertyChanged("contact")
            End Set
        End Property
        
        Public Property contactPh() As AttributeType
            Get
                Return Me.contactPhField
            End Get
            Set
                Me.contactPhField = value
                Me.RaisePropertyChanged("contactPh")
            End Set
        End Property
        
        Public Property contactMc() As AttributeType
            Get
                Return Me.contactMcField
            End Get
            Set
                Me.contactMcField = value
                Me.RaisePropertyChanged("contactMc")
            End Set
        End Property
        
        Public Property managerCompanyId() As AttributeType
            Get
                Return Me.managerCompanyIdField
            End Get
            Set
                Me.managerCompanyIdField = value
                Me.RaisePropertyChanged("managerCompanyId")
            End Set
        End Property
        
        Public Property managerDeptId() As AttributeType
            Get
                Return Me.managerDeptIdField
            End Get
            Set
                Me.managerDeptIdField = value
                Me.RaisePropertyChanged("managerDeptId")
            End Set
        End Property
        
        Public Property managerOcCode() As AttributeType
            Get
                Return Me.managerOcCodeField
            End Get
            Set
                Me.managerOcCodeField = value
                Me.RaisePropertyChanged("managerOcCode")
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
        
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an estLabor element. Assigning Nothing makes the element disappear from
        ''' the next serialized output while still raising PropertyChanged for estLabor.
        ''' </summary>
        Public Property estLabor() As AttributeType
            Get
                Return Me.estLaborField
            End Get
            Set
                Me.estLaborField = value
                Me.RaisePropertyChanged("estLabor")
            End Set
        End Property
        
        Public Property estMaterial() As AttributeType
            Get
                Return Me.estMaterialField
            End Get
            Set
                Me.estMaterialField = value
                Me.RaisePropertyChanged("estMaterial")
            End Set
        End Property
        
        Public Property estEquipment() As AttributeType
            Get
                Return Me.estEquipmentField
            End Get
            Set
                Me.estEquipmentField = value
                Me.RaisePropertyChanged("estEquipment")
            End Set
        End Property
        
        Public Property estContract() As AttributeType
            Get
                Return Me.estContractField
            End Get
            Set
                Me.estContractField = value
                Me.RaisePropertyChanged("estContract")
            End Set
        End Property
        
        Public Property entDate() As AttributeType
            Get
                Return Me.entDateField
            End Get
            Set
                Me.entDateField = value
                Me.RaisePropertyChanged("entDate")
            End Set
        End Property
        
        Public Property entClerk() As AttributeType
            Get
                Return Me.entClerkField
            End Get
            Set
                Me.entClerkField = value
                Me.RaisePropertyChanged("entClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same pattern. Listeners receive "linkTranxNum" verbatim, including its
        ''' casing, so string comparisons on PropertyName must match it exactly.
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
        
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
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
        ''' Last of the 28 properties. Any new property should copy this setter shape, including its
        ''' own RaisePropertyChanged call, or binding listeners will miss changes to it.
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
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged so data-binding code can subscribe. Every setter above
        ''' routes through RaisePropertyChanged to reach it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise notifications for its own members. VB RaiseEvent
        ''' does nothing when no handler is attached. Handlers run synchronously on the setter's
        ''' thread, and an exception thrown by a handler leaves the setter after the field has
        ''' already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds a fresh PropertyChangedEventArgs on each call and passes Me as the sender, so
            ' one handler attached to several instances can tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups three repeatable child collections of an AeMoE record: employee rows, asset rows and
    ''' AeMoEUdf rows. Like the attributes class, it is anonymous in the XML schema and raises
    ''' PropertyChanged only when a whole array is replaced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until it is set or deserialized. A wrapper element present but empty
        ''' yields a zero-length array instead, so callers must handle both cases.
        ''' </summary>
        Private aeMoEmployeeDListField() As AeMoEmployeeDType
        
        ''' <summary>
        ''' Holds AeMoAssetDType rows in the same way as the employee array. The three arrays are
        ''' independent, and nothing keeps their lengths related.
        ''' </summary>
        Private aeMoAssetDListField() As AeMoAssetDType
        
        ''' <summary>
        ''' AeMoEUdfType is used only as the element type here, so its shape is defined outside this
        ''' class.
        ''' </summary>
        Private aeMoEUdfListField() As AeMoEUdfType
        
        ''' <summary>
        ''' XmlArrayItem makes the XML a wrapper aeMoEmployeeDList element containing one
        ''' aeMoEmployeeD element per entry, for example two entries give two aeMoEmployeeD
        ''' children. IsNullable:=false means a Nothing entry is written with no nil marker.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeMoEmployeeD", IsNullable:=false)>  _
        Public Property aeMoEmployeeDList() As AeMoEmployeeDType()
            Get
                Return Me.aeMoEmployeeDListField
            End Get
            Set
                ' Only replacing the whole array fires PropertyChanged. Writing into an existing
                ' slot such as arr(0) = x changes the data without any notification.
                Me.aeMoEmployeeDListField = value
                ' The notification names the property, not an index, so listeners must re-read the
                ' whole array.
                Me.RaisePropertyChanged("aeMoEmployeeDList")
            End Set
        End Property
        
        ''' <summary>
        ''' Produces an aeMoAssetDList wrapper with one aeMoAssetD child per AeMoAssetDType entry.
        ''' Element order follows array order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeMoAssetD", IsNullable:=false)>  _
        Public Property aeMoAssetDList() As AeMoAssetDType()
            Get
                Return Me.aeMoAssetDListField
            End Get
            Set
                Me.aeMoAssetDListField = value
                Me.RaisePropertyChanged("aeMoAssetDList")
            End Set
        End Property
        
        ''' <summary>
        ''' The item element name aeMoEUdf must match what the service sends, or XmlSerializer will
        ''' skip those children and leave the array empty or Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeMoEUdf", IsNullable:=false)>  _
        Public Property aeMoEUdfList() As AeMoEUdfType()
            Get
                Return Me.aeMoEUdfListField
            End Get
            Set
                ' Stores the caller's array reference itself, so later edits the caller makes to
                ' that array show up here without an event.
                Me.aeMoEUdfListField = value
                Me.RaisePropertyChanged("aeMoEUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' Same INotifyPropertyChanged contract as the attributes class, raised only by the three
        ''' array setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical helper to the one in AeMoETypeAttributes. Each class declares its own, so a
        ''' change to one does not affect the others.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One employee row, split into an attributes part and a details part. Unlike its parts,
    ''' XmlType here omits AnonymousType, so it has a named schema type, which lets AeMoETypeDetails
    ''' use it as an array item type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoEmployeeDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the flat values of the row. Nothing until assigned, and then omitted from XML
        ''' output.
        ''' </summary>
        Private attributesField As AeMoEmployeeDTypeAttributes
        
        ''' <summary>
        ''' Holds the nested details part of the row. AeMoEmployeeDTypeDetails declares no data
        ''' properties, so this part carries no values.
        ''' </summary>
        Private detailsField As AeMoEmployeeDTypeDetails
        
        ''' <summary>
        ''' Order:=0 places the attributes element before details. Once any member carries Order,
        ''' XmlSerializer requires it on every element member, so a new property here also needs an
        ''' Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeMoEmployeeDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 means that on read a details element arriving before attributes breaks the
        ''' expected sequence. Keep these two numbers distinct and in this order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeMoEmployeeDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Replacing the details object notifies listeners, but changes inside the existing
                ' details object do not reach this class.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets a binding watch which of the two parts was swapped. The event reports only
        ''' "attributes" or "details".
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised by the two setters above, with the same synchronous, no-handler-safe behaviour as
        ''' the other helpers in this namespace.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Flat values of one employee row, stored as 23 AttributeType slots with the same
    ''' store-then-notify setters. It is anonymous in the schema, so it serializes only as the
    ''' attributes element of AeMoEmployeeDType.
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
        ''' moveId appears here as well as on AeMoETypeAttributes. The two are separate fields, and
        ''' nothing copies or checks one against the other.
        ''' </summary>
        Private moveIdField As AttributeType
        
        ''' <summary>
        ''' seq is held like any other slot. No uniqueness or ordering across rows is enforced here,
        ''' so duplicate values pass through unchanged.
        ''' </summary>
        Private seqField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private descriptionField As AttributeType
        
        ''' <summary>
        ''' Start of the five from* location slots (RegionCode, FacId, Bldg, LocationCode, LocId).
        ''' The to* group below has the same five stems.
        ''' </summary>
        Private fromRegionCodeField As AttributeType
        
        Private fromFacIdField As AttributeType
        
        Private fromBldgField As AttributeType
        
        Private fromLocationCodeField As AttributeType
        
        Private fromLocIdField As AttributeType
        
        ''' <summary>
        ''' The to* group parallels from*. The two groups share no validation, so a row may fill one
        ''' and leave the other at Nothing.
        ''' </summary>
        Private toRegionCodeField As AttributeType
        
        Private toFacIdField As AttributeType
        
        Private toBldgField As AttributeType
        
        Private toLocationCodeField As AttributeType
        
        Private toLocIdField As AttributeType
        
        ''' <summary>
        ''' requestedDate, estimatedDate and actualDate are independent slots. No ordering between
        ''' the three dates is enforced by this class.
        ''' </summary>
        Private requestedDateField As AttributeType
        
        Private estimatedDateField As AttributeType
        
        Private actualDateField As AttributeType
        
        Private fromStartDateField As AttributeType
        
        Private fromTranxNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' percentOccupancy and sqft are typed as AttributeType like the rest, so any numeric range
        ''' check happens outside this class.
        ''' </summary>
        Private percentOccupancyField As AttributeType
        
        Private sqftField As AttributeType
        
        ''' <summary>
        ''' Same pattern as the other setters: the field is written first, then an event names the
        ''' property. The element name on the wire is moveId.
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
        ''' Read and write leave the paired toRegionCode untouched. Notification fires only for
        ''' "fromRegionCode".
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
        ''' Mirrors fromRegionCode. Code that copies a row's destination must set all five to*
        ''' properties, and each one raises its own event.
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
        ''' Five events fire if a caller sets five properties in a row. There is no batching or
        ''' suspension of notifications in this class.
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
        ''' Declared per class; handlers attached here never see changes made on the parent
        ''' AeMoEmployeeDType.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper shared by all 23 setters in this class. Every property name string
        ''' passed in is a literal in the matching setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no data members, so it serializes as an empty details element, and any child
    ''' elements inside details on input have no property to land in. It still implements
    ''' INotifyPropertyChanged, so it can be bound like its siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoEmployeeDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no properties declared here, the event can only be raised through
        ''' RaisePropertyChanged from a derived class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass that adds members can notify through this helper using the same
        ''' argument shape as the other classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One asset row, shaped like AeMoEmployeeDType: an attributes part then a details part. It has
    ''' a named schema type so that AeMoETypeDetails can list it under aeMoAssetDList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoAssetDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeMoAssetDTypeAttributes is referenced only by type here, so which values an asset row
        ''' carries is defined outside this class.
        ''' </summary>
        Private attributesField As AeMoAssetDTypeAttributes
        
        ''' <summary>
        ''' Nothing until set. A Nothing details part drops its element from the output while the
        ''' attributes element can still be written.
        ''' </summary>
        Private detailsField As AeMoAssetDTypeDetails
        
        ''' <summary>
        ''' Order:=0, so the attributes element must come first in the row. As in the employee row,
        ''' every element member needs an Order once one has it.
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
        ''' Order:=1 keeps details after attributes. Adding a third member means giving it an Order
        ''' value that does not collide with these two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeMoAssetDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Swapping in a new details object fires "details", but edits inside the previous
                ' object are no longer observed through this row.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Reports only the names "attributes" and "details". Changes deeper in the row are
        ''' reported, if at all, by the part objects' own events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The same protected helper again, one copy per class. A listener must subscribe at each
        ''' level it cares about.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this row, not the part object, so a handler sees which row replaced a
            ' part but not the old value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
	
End Namespace
