' Defines serializable data classes for one part of an XML web-service message: a building-level
' details container, the location record it lists, and that record's attribute block and nested
' details container. XmlSerializer maps each public property to an element in the service
' namespace named on each class. It fills objects through the setters and writes them through the
' getters, so property names and attribute arguments form the wire contract. Data nests downward:
' AeSBldCTypeDetails holds arrays of AeBLocDType, each AeBLocDType holds one AeBLocDTypeAttributes
' and one AeBLocDTypeDetails, and the latter holds further arrays. Each class has its own
' PropertyChanged event, fired from every setter, and no class validates what it stores.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Container for the building's child collections. AnonymousType:=true tells XmlSerializer that
    ''' this class matches an unnamed schema type defined inline under its parent element, so it has
    ''' no type name of its own on the wire. Serializable also allows runtime serialization.
    ''' DebuggerStepThrough makes the debugger step over these accessors rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldCTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field starts as Nothing. A list never assigned, and not present in received
        ''' XML, stays Nothing rather than becoming an empty array, so readers must check for
        ''' Nothing before looping.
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
        ''' The array is written as a wrapper element named after the property, with one aeBLocD
        ''' child per entry. For example, two entries produce an aeBLocDList element holding two
        ''' aeBLocD elements. A Nothing property omits the wrapper, and an empty array writes an
        ''' empty wrapper. With IsNullable:=false, Nothing entries are skipped, so {a, Nothing, b}
        ''' round-trips as two items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocD", IsNullable:=false)>  _
        Public Property aeBLocDList() As AeBLocDType()
            Get
                ' Returns the stored array reference itself. Changing an element of that array
                ' through the reference does not run the setter, so it raises no PropertyChanged.
                Return Me.aeBLocDListField
            End Get
            Set
                ' The field is stored before the event fires, so handlers that read the property
                ' see the new array. There is no equality check, so assigning the same array twice
                ' raises two notifications.
                Me.aeBLocDListField = value
                ' The string passed must match the property name exactly, because listeners
                ' compare it against property names. If the property is renamed without this
                ' string, bindings silently stop updating. The same holds for every setter in this
                ' file.
                Me.RaisePropertyChanged("aeBLocDList")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same wrapper-and-item pattern as aeBLocDList, with items named aeGisBldg.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeGisBldg", IsNullable:=false)>  _
        Public Property aeGisBldgList() As AeGisBldgType()
            Get
                Return Me.aeGisBldgListField
            End Get
            Set
                Me.aeGisBldgListField = value
                Me.RaisePropertyChanged("aeGisBldgList")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldAccounts", IsNullable:=false)>  _
        Public Property aeSBldAccountsList() As AeSBldAccountsType()
            Get
                Return Me.aeSBldAccountsListField
            End Get
            Set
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
        ''' The wrapper and item names both come from the code itself. Renaming this property or its
        ''' XmlArrayItem argument changes the XML it reads and writes.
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
        ''' The pattern continues for each list: Nothing means absent, empty means a present but
        ''' empty wrapper, and null items are dropped when written.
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
        ''' Implements INotifyPropertyChanged so that data-binding frameworks can watch these
        ''' objects. The handlers are held by the instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own members with the same
        ''' sender and argument shape.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters are safe to call on
            ' a freshly created or deserialized object. Handlers run synchronously on the setter's
            ' thread, in attach order, before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One located-space record, split into a scalar attribute block and a details block of child
    ''' lists. Unlike its two parts, it is a named schema type, because AnonymousType is not set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeBLocDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both fields default to Nothing. An element missing from the XML therefore leaves the
        ''' matching property Nothing instead of an empty object.
        ''' </summary>
        Private attributesField As AeBLocDTypeAttributes
        
        Private detailsField As AeBLocDTypeDetails
        
        ''' <summary>
        ''' Order:=0 and Order:=1 fix the output sequence: attributes is always written before
        ''' details. Once Order is used on one member, XmlSerializer requires it on every serialized
        ''' element member of the class, so any new property added here also needs an Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeBLocDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The whole attributes object is replaced here. Changes made later inside that
                ' object raise its own PropertyChanged, not this class's.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places details after attributes in the XML sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeBLocDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Replacing details swaps the whole child-list container. Lists held by the
                ' previous object are not merged into the new one.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the events of the nested attributes and details objects. Listening here
        ''' reports only reassignment of those two properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reports only reassignment of attributes or details, never edits inside them.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Flat attribute block of a location record. Every member has the same AttributeType, and no
    ''' Order is set. XmlSerializer therefore uses its default member order, and each element takes
    ''' the same name as its property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeBLocDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field defaults to Nothing. An unset property is simply omitted from the output,
        ''' which lets a caller send only the attributes it has filled in.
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
        ''' Like every property in this class, the getter returns the stored object and the setter
        ''' stores the value and then notifies under the property's own name. Nothing checks for
        ''' Nothing or rejects a value.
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
        
        ''' <summary>
        ''' The property name is also the XML element name. Renaming it, here or anywhere in this
        ''' class, changes the message format unless an XmlElement name is added.
        ''' </summary>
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
        ''' The square-foot properties that follow are independent. Nothing here ties them together,
        ''' so setting one never recomputes or checks another.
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
        ''' Setting this property is only a store plus a notification. No value is stamped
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
        
        Public Property spaceType() As AttributeType
            Get
                Return Me.spaceTypeField
            End Get
            Set
                Me.spaceTypeField = value
                Me.RaisePropertyChanged("spaceType")
            End Set
        End Property
        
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
        ''' Latitude, longitude and altitude are stored separately with no range checks, so any
        ''' AttributeType value, including Nothing, is accepted.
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
        ''' Subscribers attached here see changes to any of the scalar properties above, each
        ''' reported under its own name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses the same notification pattern as the other classes, and does nothing when no
            ' handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Child-list container of a location record. It uses the same anonymous-type and wrapper-array
    ''' mapping as AeSBldCTypeDetails, one level further down the nesting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeBLocDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All list fields start as Nothing. A list is created only by assignment or by finding its
        ''' wrapper element during deserialization.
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
        ''' Writes an aeBLocContactsList wrapper containing one aeBLocContacts child per entry that
        ''' is not Nothing. If the property is Nothing, the wrapper is left out entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocContacts", IsNullable:=false)>  _
        Public Property aeBLocContactsList() As AeBLocContactsType()
            Get
                Return Me.aeBLocContactsListField
            End Get
            Set
                ' Stores the new array reference directly, with no copy. Later changes to the
                ' caller's array are visible here without any notification.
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
        
        ''' <summary>
        ''' Follows the same pattern with items named aeSLocGrant. An empty array still writes an
        ''' empty wrapper, unlike Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' aeUmLocDistList and aeUmLocDistOffsetList are separate, unrelated arrays. Nothing here
        ''' keeps their lengths or contents in step.
        ''' </summary>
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
        ''' Fires for reassignment of any of the list properties in this class, never for changes to
        ''' elements within them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Creates a new PropertyChangedEventArgs on each call, even when no handler is
            ' attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
