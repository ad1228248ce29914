' Defines a tree of XML-serializable data classes that the XmlSerializer maps to and from elements
' in one service namespace. AeSBldCTypeDetails holds fifteen arrays of record types. One of those
' record types, AeBLocDType, pairs an AeBLocDTypeAttributes object of forty-one AttributeType
' values with an AeBLocDTypeDetails object that holds nine further arrays, so data nests from the
' outer list down through each entry into its own lists. Each class implements
' INotifyPropertyChanged the same way: every setter stores the value in its backing field and then
' calls RaisePropertyChanged with the property's name. Instances share no state, and a property
' that has never been set reads as Nothing.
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
    ''' AnonymousType:=true ties this class to a type declared inline inside its parent element in
    ''' the schema, not to a named type, and the Namespace argument puts every element it reads or
    ''' writes in that XML namespace. Input elements in any other namespace do not match these
    ''' members, so the XmlSerializer leaves those members unset.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeSBldCTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each of the fifteen array fields starts as Nothing and stays that way after reading
        ''' unless its wrapper element is present in the input, so code using these lists must
        ''' handle Nothing as well as an empty array.
        ''' </summary>
        Private aeBLocDListField() As AeBLocDType

        Private aeGisBldgListField() As AeGisBldgType

        Private aeSBldAccountsListField() As AeSBldAccountsType

        Private aeSBldContactsListField() As AeSBldContactsType

        Private aeSBldCUdfListField() As AeSBldCUdfType

        Private aeSBldCZoneCodeListField() As AeSBldCZoneCodeType

        Private aeSBldEListField() As AeSBldEType

        Private aeSBldHListField() As AeSBldHType

        Private aeSBldPListField() As AeSBldPType

        Private aeSBldShpSupListField() As AeSBldShpSupType

        Private aeSFlrDListField() As AeSFlrDType

        Private aeUtlBldDistListField() As AeUtlBldDistType

        Private aeUtlBldDistOffsetListField() As AeUtlBldDistOffsetType

        Private aeUmBldDistListField() As AeUmBldDistType

        Private aeUmBldDistOffsetListField() As AeUmBldDistOffsetType

        ''' <summary>
        ''' XmlArrayItem serializes this property as a wrapper element named aeBLocDList, with one
        ''' aeBLocD child per array entry. IsNullable:=false leaves Nothing entries out instead of
        ''' writing them as nil elements, so an array of three entries with one Nothing becomes two
        ''' child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocD", IsNullable:=false)>  _
        Public Property aeBLocDList() As AeBLocDType()
            Get
                ' Returns the stored array reference itself, so a caller that replaces an element
                ' of the returned array changes this object's contents without any PropertyChanged
                ' being raised.
                Return Me.aeBLocDListField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' aeBLocDList inside its PropertyChanged callback sees the new array; reversing
                ' these two lines would show it the old one.
                Me.aeBLocDListField = value
                ' The string must match the property name exactly, because listeners such as data
                ' bindings compare against this text; renaming the property without changing the
                ' literal leaves its notifications carrying a name that no longer exists.
                Me.RaisePropertyChanged("aeBLocDList")
            End Set
        End Property

        ''' <summary>
        ''' With Nothing assigned, no aeGisBldgList wrapper is written at all, while an empty array
        ''' produces an empty wrapper element, so the two cases stay distinguishable in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeGisBldg", IsNullable:=false)>  _
        Public Property aeGisBldgList() As AeGisBldgType()
            Get
                Return Me.aeGisBldgListField
            End Get
            Set
                Me.aeGisBldgListField = value
                ' The event fires on every assignment, including reassigning the array that is
                ' already stored, because the setter makes no comparison with the current value.
                Me.RaisePropertyChanged("aeGisBldgList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldAccounts", IsNullable:=false)>  _
        Public Property aeSBldAccountsList() As AeSBldAccountsType()
            Get
                Return Me.aeSBldAccountsListField
            End Get
            Set
                ' Assigning replaces the whole list in one step, and the previous array is no
                ' longer referenced by this object.
                Me.aeSBldAccountsListField = value
                Me.RaisePropertyChanged("aeSBldAccountsList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldContacts", IsNullable:=false)>  _
        Public Property aeSBldContactsList() As AeSBldContactsType()
            Get
                Return Me.aeSBldContactsListField
            End Get
            Set
                Me.aeSBldContactsListField = value
                Me.RaisePropertyChanged("aeSBldContactsList")
            End Set
        End Property

        ''' <summary>
        ''' Entries are written as aeSBldCUdf elements inside aeSBldCUdfList, following the same
        ''' wrapper-and-item shape as the other fourteen lists of this class.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCUdf", IsNullable:=false)>  _
        Public Property aeSBldCUdfList() As AeSBldCUdfType()
            Get
                Return Me.aeSBldCUdfListField
            End Get
            Set
                Me.aeSBldCUdfListField = value
                Me.RaisePropertyChanged("aeSBldCUdfList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCZoneCode", IsNullable:=false)>  _
        Public Property aeSBldCZoneCodeList() As AeSBldCZoneCodeType()
            Get
                Return Me.aeSBldCZoneCodeListField
            End Get
            Set
                Me.aeSBldCZoneCodeListField = value
                Me.RaisePropertyChanged("aeSBldCZoneCodeList")
            End Set
        End Property

        ''' <summary>
        ''' There is no add method, so appending an entry means copying the current entries into a
        ''' larger array, for example from 3 elements into 4, and assigning that array back, which
        ''' raises a single notification for aeSBldEList.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldE", IsNullable:=false)>  _
        Public Property aeSBldEList() As AeSBldEType()
            Get
                Return Me.aeSBldEListField
            End Get
            Set
                Me.aeSBldEListField = value
                Me.RaisePropertyChanged("aeSBldEList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldH", IsNullable:=false)>  _
        Public Property aeSBldHList() As AeSBldHType()
            Get
                Return Me.aeSBldHListField
            End Get
            Set
                Me.aeSBldHListField = value
                Me.RaisePropertyChanged("aeSBldHList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldP", IsNullable:=false)>  _
        Public Property aeSBldPList() As AeSBldPType()
            Get
                Return Me.aeSBldPListField
            End Get
            Set
                Me.aeSBldPListField = value
                Me.RaisePropertyChanged("aeSBldPList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldShpSup", IsNullable:=false)>  _
        Public Property aeSBldShpSupList() As AeSBldShpSupType()
            Get
                Return Me.aeSBldShpSupListField
            End Get
            Set
                Me.aeSBldShpSupListField = value
                Me.RaisePropertyChanged("aeSBldShpSupList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeSFlrD", IsNullable:=false)>  _
        Public Property aeSFlrDList() As AeSFlrDType()
            Get
                Return Me.aeSFlrDListField
            End Get
            Set
                Me.aeSFlrDListField = value
                Me.RaisePropertyChanged("aeSFlrDList")
            End Set
        End Property

        ''' <summary>
        ''' aeUtlBldDistList and the aeUtlBldDistOffsetList below are separate arrays with separate
        ''' item types, and nothing in this class keeps their lengths or contents in step.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeUtlBldDist", IsNullable:=false)>  _
        Public Property aeUtlBldDistList() As AeUtlBldDistType()
            Get
                Return Me.aeUtlBldDistListField
            End Get
            Set
                Me.aeUtlBldDistListField = value
                Me.RaisePropertyChanged("aeUtlBldDistList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeUtlBldDistOffset", IsNullable:=false)>  _
        Public Property aeUtlBldDistOffsetList() As AeUtlBldDistOffsetType()
            Get
                Return Me.aeUtlBldDistOffsetListField
            End Get
            Set
                Me.aeUtlBldDistOffsetListField = value
                Me.RaisePropertyChanged("aeUtlBldDistOffsetList")
            End Set
        End Property

        ''' <summary>
        ''' The same holds for aeUmBldDistList and aeUmBldDistOffsetList: each is set, serialized
        ''' and notified on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeUmBldDist", IsNullable:=false)>  _
        Public Property aeUmBldDistList() As AeUmBldDistType()
            Get
                Return Me.aeUmBldDistListField
            End Get
            Set
                Me.aeUmBldDistListField = value
                Me.RaisePropertyChanged("aeUmBldDistList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeUmBldDistOffset", IsNullable:=false)>  _
        Public Property aeUmBldDistOffsetList() As AeUmBldDistOffsetType()
            Get
                Return Me.aeUmBldDistOffsetListField
            End Get
            Set
                Me.aeUmBldDistOffsetListField = value
                Me.RaisePropertyChanged("aeUmBldDistOffsetList")
            End Set
        End Property

        ''' <summary>
        ''' The event is declared with Implements, so binding code that only knows the
        ''' INotifyPropertyChanged interface can subscribe. It belongs to this instance alone, so a
        ''' change made inside an entry of one of the arrays is raised on that entry and is not
        ''' passed up to this object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can raise notifications for its own properties. RaiseEvent
        ''' does nothing when no handler is attached, so setters called during deserialization,
        ''' before anything has subscribed, only store their values.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on each call, and the sender is this
            ' instance, so a single handler attached to many objects can tell them apart.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the other three classes, this one is not marked AnonymousType, so it maps to a named
    ''' type in the service namespace; it serves as the item type of each aeBLocD entry in
    ''' AeSBldCTypeDetails.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeBLocDType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the scalar values of one entry; while it is Nothing, no attributes element is
        ''' written for the entry.
        ''' </summary>
        Private attributesField As AeBLocDTypeAttributes

        ''' <summary>
        ''' Holds that entry's nested lists; it can be Nothing independently of attributes, in which
        ''' case only the attributes element appears.
        ''' </summary>
        Private detailsField As AeBLocDTypeDetails

        ''' <summary>
        ''' Order:=0 and Order:=1 place attributes before details in the XML regardless of
        ''' declaration order. Once any member of a class uses Order, the XmlSerializer requires an
        ''' Order on every serialized member of that class, so a property added here also needs an
        ''' Order value, or creating the serializer fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeBLocDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeBLocDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Subscribers to this event hear only about the attributes and details references being
        ''' replaced, not about edits made inside those objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Also an inline schema type. None of its forty-one properties carries an XML attribute, so
    ''' each one is written as a child element named exactly after the property, and renaming a
    ''' property changes the XML it reads and writes.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeBLocDTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Every field starts as Nothing, and a field that is still Nothing at serialization
        ''' produces no element, so a partly filled object yields a shorter attributes element
        ''' instead of empty placeholders.
        ''' </summary>
        Private regionCodeField As AttributeType

        Private facIdField As AttributeType

        Private bldgField As AttributeType

        Private locationCodeField As AttributeType

        Private flrIdField As AttributeType

        Private locIdField As AttributeType

        Private descriptionField As AttributeType

        Private locTypeField As AttributeType

        Private locStatusField As AttributeType

        Private ocCodeField As AttributeType

        Private companyIdField As AttributeType

        Private deptIdField As AttributeType

        Private usableSqftField As AttributeType

        Private grossSqftField As AttributeType

        Private polySqftField As AttributeType

        Private userGrossField As AttributeType

        Private userRentableField As AttributeType

        Private userUseableField As AttributeType

        Private objectHandleField As AttributeType

        Private roomTextHandleField As AttributeType

        Private hazmatField As AttributeType

        Private confineSpaceField As AttributeType

        Private userAssignableField As AttributeType

        Private grossObjHandleField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Private spaceTypeField As AttributeType

        Private parentLocationCodeField As AttributeType

        Private parentLocIdField As AttributeType

        Private linkTranxNumField As AttributeType

        Private longDescField As AttributeType

        Private capacityField As AttributeType

        Private userNonassignableSqftField As AttributeType

        Private surveySqftRollupField As AttributeType

        Private gisLayerField As AttributeType

        Private latitudeField As AttributeType

        Private longitudeField As AttributeType

        Private altitudeField As AttributeType

        Private usageCodeField As AttributeType

        Private assignmentIdField As AttributeType

        Private docIdField As AttributeType

        ''' <summary>
        ''' Each property of this class follows one pattern: the getter returns its field, and the
        ''' setter stores the value and then raises PropertyChanged with the matching name. Adding a
        ''' member means adding a field, a property and a name string that all agree.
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
        ''' locationCode and locId are stored and notified separately; setting one neither reads nor
        ''' changes the other.
        ''' </summary>
        Public Property locationCode() As AttributeType
            Get
                Return Me.locationCodeField
            End Get
            Set
                Me.locationCodeField = value
                Me.RaisePropertyChanged("locationCode")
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

        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                Me.RaisePropertyChanged("locId")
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

        Public Property locType() As AttributeType
            Get
                Return Me.locTypeField
            End Get
            Set
                Me.locTypeField = value
                Me.RaisePropertyChanged("locType")
            End Set
        End Property

        Public Property locStatus() As AttributeType
            Get
                Return Me.locStatusField
            End Get
            Set
                Me.locStatusField = value
                Me.RaisePropertyChanged("locStatus")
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

        ''' <summary>
        ''' usableSqft, grossSqft, polySqft and the user-prefixed values after them are independent
        ''' AttributeType values; this class computes no totals and performs no checks between them.
        ''' </summary>
        Public Property usableSqft() As AttributeType
            Get
                Return Me.usableSqftField
            End Get
            Set
                Me.usableSqftField = value
                Me.RaisePropertyChanged("usableSqft")
            End Set
        End Property

        Public Property grossSqft() As AttributeType
            Get
                Return Me.grossSqftField
            End Get
            Set
                Me.grossSqftField = value
                Me.RaisePropertyChanged("grossSqft")
            End Set
        End Property

        Public Property polySqft() As AttributeType
            Get
                Return Me.polySqftField
            End Get
            Set
                Me.polySqftField = value
                Me.RaisePropertyChanged("polySqft")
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

        Public Property objectHandle() As AttributeType
            Get
                Return Me.objectHandleField
            End Get
            Set
                Me.objectHandleField = value
                Me.RaisePropertyChanged("objectHandle")
            End Set
        End Property

        Public Property roomTextHandle() As AttributeType
            Get
                Return Me.roomTextHandleField
            End Get
            Set
                Me.roomTextHandleField = value
                Me.RaisePropertyChanged("roomTextHandle")
            End Set
        End Property

        Public Property hazmat() As AttributeType
            Get
                Return Me.hazmatField
            End Get
            Set
                Me.hazmatField = value
                Me.RaisePropertyChanged("hazmat")
            End Set
        End Property

        Public Property confineSpace() As AttributeType
            Get
                Return Me.confineSpaceField
            End Get
            Set
                Me.confineSpaceField = value
                Me.RaisePropertyChanged("confineSpace")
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

        Public Property grossObjHandle() As AttributeType
            Get
                Return Me.grossObjHandleField
            End Get
            Set
                Me.grossObjHandleField = value
                Me.RaisePropertyChanged("grossObjHandle")
            End Set
        End Property

        ''' <summary>
        ''' Typed as AttributeType like every other member here, not as a date type, so this class
        ''' does no parsing or validation of its content.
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

        Public Property spaceType() As AttributeType
            Get
                Return Me.spaceTypeField
            End Get
            Set
                Me.spaceTypeField = value
                Me.RaisePropertyChanged("spaceType")
            End Set
        End Property

        ''' <summary>
        ''' parentLocationCode and parentLocId are plain values; nothing here checks that they refer
        ''' to another entry, so keeping entries consistent is left to the code that fills them.
        ''' </summary>
        Public Property parentLocationCode() As AttributeType
            Get
                Return Me.parentLocationCodeField
            End Get
            Set
                Me.parentLocationCodeField = value
                Me.RaisePropertyChanged("parentLocationCode")
            End Set
        End Property

        Public Property parentLocId() As AttributeType
            Get
                Return Me.parentLocIdField
            End Get
            Set
                Me.parentLocIdField = value
                Me.RaisePropertyChanged("parentLocId")
            End Set
        End Property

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

        Public Property capacity() As AttributeType
            Get
                Return Me.capacityField
            End Get
            Set
                Me.capacityField = value
                Me.RaisePropertyChanged("capacity")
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

        Public Property surveySqftRollup() As AttributeType
            Get
                Return Me.surveySqftRollupField
            End Get
            Set
                Me.surveySqftRollupField = value
                Me.RaisePropertyChanged("surveySqftRollup")
            End Set
        End Property

        Public Property gisLayer() As AttributeType
            Get
                Return Me.gisLayerField
            End Get
            Set
                Me.gisLayerField = value
                Me.RaisePropertyChanged("gisLayer")
            End Set
        End Property

        ''' <summary>
        ''' latitude, longitude and altitude are three separate properties, so setting all three
        ''' raises three events, one per name. A listener that needs the full position must combine
        ''' them.
        ''' </summary>
        Public Property latitude() As AttributeType
            Get
                Return Me.latitudeField
            End Get
            Set
                Me.latitudeField = value
                Me.RaisePropertyChanged("latitude")
            End Set
        End Property

        Public Property longitude() As AttributeType
            Get
                Return Me.longitudeField
            End Get
            Set
                Me.longitudeField = value
                Me.RaisePropertyChanged("longitude")
            End Set
        End Property

        Public Property altitude() As AttributeType
            Get
                Return Me.altitudeField
            End Get
            Set
                Me.altitudeField = value
                Me.RaisePropertyChanged("altitude")
            End Set
        End Property

        Public Property usageCode() As AttributeType
            Get
                Return Me.usageCodeField
            End Get
            Set
                Me.usageCodeField = value
                Me.RaisePropertyChanged("usageCode")
            End Set
        End Property

        Public Property assignmentId() As AttributeType
            Get
                Return Me.assignmentIdField
            End Get
            Set
                Me.assignmentIdField = value
                Me.RaisePropertyChanged("assignmentId")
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
        ''' Raised once per setter call on this object, so filling all forty-one members raises
        ''' forty-one events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Identical in form to the helpers of the other classes, and kept per class because each
        ''' class declares its own event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Carries the child lists of one AeBLocDType entry, one level below AeSBldCTypeDetails. Its
    ''' nine arrays use the same wrapper-and-item XML shape as the lists of that outer class.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeBLocDTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' These arrays belong to a single entry. Two entries share one only if a caller assigns
        ''' the same array reference to both, and in that case an in-place edit shows up in both.
        ''' </summary>
        Private aeBLocContactsListField() As AeBLocContactsType

        Private aeBLocDUdfListField() As AeBLocDUdfType

        Private aeBLocDZoneCodeListField() As AeBLocDZoneCodeType

        Private aeGisLocationListField() As AeGisLocationType

        Private aeSLocGrantListField() As AeSLocGrantType

        Private aeSLocProgramListField() As AeSLocProgramType

        Private aeSPcoDListField() As AeSPcoDType

        Private aeUmLocDistListField() As AeUmLocDistType

        Private aeUmLocDistOffsetListField() As AeUmLocDistOffsetType

        ''' <summary>
        ''' An array of two contacts is written as an aeBLocContactsList element with two
        ''' aeBLocContacts children; Nothing writes no wrapper, and an empty array writes an empty
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocContacts", IsNullable:=false)>  _
        Public Property aeBLocContactsList() As AeBLocContactsType()
            Get
                Return Me.aeBLocContactsListField
            End Get
            Set
                Me.aeBLocContactsListField = value
                Me.RaisePropertyChanged("aeBLocContactsList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocDUdf", IsNullable:=false)>  _
        Public Property aeBLocDUdfList() As AeBLocDUdfType()
            Get
                Return Me.aeBLocDUdfListField
            End Get
            Set
                Me.aeBLocDUdfListField = value
                Me.RaisePropertyChanged("aeBLocDUdfList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocDZoneCode", IsNullable:=false)>  _
        Public Property aeBLocDZoneCodeList() As AeBLocDZoneCodeType()
            Get
                Return Me.aeBLocDZoneCodeListField
            End Get
            Set
                Me.aeBLocDZoneCodeListField = value
                Me.RaisePropertyChanged("aeBLocDZoneCodeList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeGisLocation", IsNullable:=false)>  _
        Public Property aeGisLocationList() As AeGisLocationType()
            Get
                Return Me.aeGisLocationListField
            End Get
            Set
                Me.aeGisLocationListField = value
                Me.RaisePropertyChanged("aeGisLocationList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocGrant", IsNullable:=false)>  _
        Public Property aeSLocGrantList() As AeSLocGrantType()
            Get
                Return Me.aeSLocGrantListField
            End Get
            Set
                Me.aeSLocGrantListField = value
                Me.RaisePropertyChanged("aeSLocGrantList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocProgram", IsNullable:=false)>  _
        Public Property aeSLocProgramList() As AeSLocProgramType()
            Get
                Return Me.aeSLocProgramListField
            End Get
            Set
                Me.aeSLocProgramListField = value
                Me.RaisePropertyChanged("aeSLocProgramList")
            End Set
        End Property

        ''' <summary>
        ''' aeSPcoDList follows the same rules: it is replaced only as a whole array, and element
        ''' edits raise no notification on this object.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSPcoD", IsNullable:=false)>  _
        Public Property aeSPcoDList() As AeSPcoDType()
            Get
                Return Me.aeSPcoDListField
            End Get
            Set
                Me.aeSPcoDListField = value
                Me.RaisePropertyChanged("aeSPcoDList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeUmLocDist", IsNullable:=false)>  _
        Public Property aeUmLocDistList() As AeUmLocDistType()
            Get
                Return Me.aeUmLocDistListField
            End Get
            Set
                Me.aeUmLocDistListField = value
                Me.RaisePropertyChanged("aeUmLocDistList")
            End Set
        End Property

        <System.Xml.Serialization.XmlArrayItemAttribute("aeUmLocDistOffset", IsNullable:=false)>  _
        Public Property aeUmLocDistOffsetList() As AeUmLocDistOffsetType()
            Get
                Return Me.aeUmLocDistOffsetListField
            End Get
            Set
                Me.aeUmLocDistOffsetListField = value
                Me.RaisePropertyChanged("aeUmLocDistOffsetList")
            End Set
        End Property

        ''' <summary>
        ''' Notifications from this object report only which of its nine lists was replaced; changes
        ''' inside individual list entries raise events on those entries alone.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called only from the setters above with literal names, so the names a listener can
        ''' receive are exactly the nine property names of this class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
