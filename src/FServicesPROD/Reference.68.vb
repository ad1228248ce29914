' Holds asset detail data as objects that XmlSerializer reads from and writes to XML for a SOAP
' web service. AeAAssetETypeDetails carries twenty-four typed arrays of child records.
' AeAAssetAttrType and AeAAssetBType each pair an attributes object with a details object. The
' serializer fills an object by calling each property setter, and it writes one out by reading
' each getter. Every setter stores the value and then raises PropertyChanged with the property's
' name, so bound listeners see changes from both deserialization and later edits. Instances share
' no state, and the only ordering that matters is the element order in the XML.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeAAssetETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each array field backs one property below and starts as Nothing. It stays Nothing until
        ''' a setter runs, or until the serializer finds the matching wrapper element, so readers
        ''' must check for Nothing before iterating.
        ''' </summary>
        Private aeAAssetAttrListField() As AeAAssetAttrType
        
        Private aeAAssetBListField() As AeAAssetBType
        
        Private aeAAssetChildListField() As AeAAssetChildType
        
        Private aeAAssetVirtualChildListField() As AeAAssetVirtualChildType
        
        Private aeAAssetDurableListField() As AeAAssetDurableType
        
        Private aeAAssetEquipListField() As AeAAssetEquipType
        
        Private aeAAssetEPriceListField() As AeAAssetEPriceType
        
        Private aeAAssetEUdfListField() As AeAAssetEUdfType
        
        ''' <summary>
        ''' The doubled "List" is deliberate. The property name becomes the wrapper element
        ''' aeAAssetPartsListList, and its items are written as aeAAssetPartsList.
        ''' </summary>
        Private aeAAssetPartsListListField() As AeAAssetPartsListType
        
        Private aeAAssetProcItemsListField() As AeAAssetProcItemsType
        
        Private aeAAstAccountsListField() As AeAAstAccountsType
        
        Private aeAAstFuelTypesListField() As AeAAstFuelTypesType
        
        Private aeAAstFundListField() As AeAAstFundType
        
        Private aeAAstLocHistListField() As AeAAstLocHistType
        
        Private aeAAstOffsetListField() As AeAAstOffsetType
        
        Private aeAAstOrgListField() As AeAAstOrgType
        
        Private aeAAstVehicleListField() As AeAAstVehicleType
        
        Private aeAAstWarrantyListField() As AeAAstWarrantyType
        
        Private aeGisAssetListField() As AeGisAssetType
        
        Private aeRmAssetAttrListField() As AeRmAssetAttrType
        
        Private aeRmAssetDListField() As AeRmAssetDType
        
        Private aeUmAssetDistListField() As AeUmAssetDistType
        
        Private aeUmAssetDistOffsetListField() As AeUmAssetDistOffsetType
        
        ''' <summary>
        ''' This field is declared last and its property is also last. No Order is set on these
        ''' array properties, so moving declarations can change the sequence in which the wrapper
        ''' elements are written.
        ''' </summary>
        Private aeAAssetEClassListField() As AeAAssetEClassType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetAttr", IsNullable:=false)>  _
        Public Property aeAAssetAttrList() As AeAAssetAttrType()
            Get
                ' Returns the stored array itself, not a copy. Changing an element in place
                ' therefore raises no PropertyChanged; only assigning an array through the setter
                ' does.
                Return Me.aeAAssetAttrListField
            End Get
            Set
                ' Accepts any array, including Nothing or one of zero length. With Nothing the
                ' serializer writes no aeAAssetAttrList element at all; with zero length it writes
                ' an empty wrapper element.
                Me.aeAAssetAttrListField = value
                ' Raised after the field is updated, so a handler that reads the property sees the
                ' new array. It fires even when the same array is assigned again, because no
                ' comparison is made.
                Me.RaisePropertyChanged("aeAAssetAttrList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetB", IsNullable:=false)>  _
        Public Property aeAAssetBList() As AeAAssetBType()
            Get
                Return Me.aeAAssetBListField
            End Get
            Set
                ' Items are written as aeAAssetB elements inside the wrapper. Because IsNullable
                ' is false, a Nothing item is skipped rather than written as a nil element. For
                ' example, an array of three with a Nothing in the middle writes two elements and
                ' reads back as an array of two.
                Me.aeAAssetBListField = value
                Me.RaisePropertyChanged("aeAAssetBList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetChild", IsNullable:=false)>  _
        Public Property aeAAssetChildList() As AeAAssetChildType()
            Get
                Return Me.aeAAssetChildListField
            End Get
            Set
                ' When reading XML, the serializer gathers all aeAAssetChild items first and then
                ' assigns the finished array through this setter. A single PropertyChanged is
                ' therefore raised for the list, not one per item.
                Me.aeAAssetChildListField = value
                Me.RaisePropertyChanged("aeAAssetChildList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetVirtualChild", IsNullable:=false)>  _
        Public Property aeAAssetVirtualChildList() As AeAAssetVirtualChildType()
            Get
                Return Me.aeAAssetVirtualChildListField
            End Get
            Set
                ' The string must match the property name exactly. If the property is renamed
                ' without updating this string, handlers that filter by name will miss the change.
                Me.aeAAssetVirtualChildListField = value
                Me.RaisePropertyChanged("aeAAssetVirtualChildList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetDurable", IsNullable:=false)>  _
        Public Property aeAAssetDurableList() As AeAAssetDurableType()
            Get
                Return Me.aeAAssetDurableListField
            End Get
            Set
                Me.aeAAssetDurableListField = value
                Me.RaisePropertyChanged("aeAAssetDurableList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEquip", IsNullable:=false)>  _
        Public Property aeAAssetEquipList() As AeAAssetEquipType()
            Get
                Return Me.aeAAssetEquipListField
            End Get
            Set
                ' Assigning replaces the whole list. To add one item, build a larger array (for
                ' example with ReDim Preserve on a copy) and assign it here so that listeners are
                ' notified.
                Me.aeAAssetEquipListField = value
                Me.RaisePropertyChanged("aeAAssetEquipList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEPrice", IsNullable:=false)>  _
        Public Property aeAAssetEPriceList() As AeAAssetEPriceType()
            Get
                Return Me.aeAAssetEPriceListField
            End Get
            Set
                ' Handlers run synchronously on the setting thread before the setter returns. If a
                ' handler throws, the exception leaves the setter, but the field already holds the
                ' new array.
                Me.aeAAssetEPriceListField = value
                Me.RaisePropertyChanged("aeAAssetEPriceList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEUdf", IsNullable:=false)>  _
        Public Property aeAAssetEUdfList() As AeAAssetEUdfType()
            Get
                Return Me.aeAAssetEUdfListField
            End Get
            Set
                Me.aeAAssetEUdfListField = value
                Me.RaisePropertyChanged("aeAAssetEUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetPartsList", IsNullable:=false)>  _
        Public Property aeAAssetPartsListList() As AeAAssetPartsListType()
            Get
                ' Returns the same reference that was last assigned, or Nothing if no
                ' aeAAssetPartsListList element was read.
                Return Me.aeAAssetPartsListListField
            End Get
            Set
                Me.aeAAssetPartsListListField = value
                Me.RaisePropertyChanged("aeAAssetPartsListList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetProcItems", IsNullable:=false)>  _
        Public Property aeAAssetProcItemsList() As AeAAssetProcItemsType()
            Get
                Return Me.aeAAssetProcItemsListField
            End Get
            Set
                Me.aeAAssetProcItemsListField = value
                Me.RaisePropertyChanged("aeAAssetProcItemsList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstAccounts", IsNullable:=false)>  _
        Public Property aeAAstAccountsList() As AeAAstAccountsType()
            Get
                Return Me.aeAAstAccountsListField
            End Get
            Set
                ' No validation is done. The caller's array is kept by reference, so later writes
                ' through either reference are seen by both the caller and this object.
                Me.aeAAstAccountsListField = value
                Me.RaisePropertyChanged("aeAAstAccountsList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstFuelTypes", IsNullable:=false)>  _
        Public Property aeAAstFuelTypesList() As AeAAstFuelTypesType()
            Get
                Return Me.aeAAstFuelTypesListField
            End Get
            Set
                Me.aeAAstFuelTypesListField = value
                Me.RaisePropertyChanged("aeAAstFuelTypesList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstFund", IsNullable:=false)>  _
        Public Property aeAAstFundList() As AeAAstFundType()
            Get
                Return Me.aeAAstFundListField
            End Get
            Set
                Me.aeAAstFundListField = value
                Me.RaisePropertyChanged("aeAAstFundList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstLocHist", IsNullable:=false)>  _
        Public Property aeAAstLocHistList() As AeAAstLocHistType()
            Get
                Return Me.aeAAstLocHistListField
            End Get
            Set
                ' Stores the new location-history array before notifying. Without this order, a
                ' listener reading aeAAstLocHistList would see the old value.
                Me.aeAAstLocHistListField = value
                Me.RaisePropertyChanged("aeAAstLocHistList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstOffset", IsNullable:=false)>  _
        Public Property aeAAstOffsetList() As AeAAstOffsetType()
            Get
                Return Me.aeAAstOffsetListField
            End Get
            Set
                Me.aeAAstOffsetListField = value
                Me.RaisePropertyChanged("aeAAstOffsetList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstOrg", IsNullable:=false)>  _
        Public Property aeAAstOrgList() As AeAAstOrgType()
            Get
                Return Me.aeAAstOrgListField
            End Get
            Set
                Me.aeAAstOrgListField = value
                Me.RaisePropertyChanged("aeAAstOrgList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstVehicle", IsNullable:=false)>  _
        Public Property aeAAstVehicleList() As AeAAstVehicleType()
            Get
                Return Me.aeAAstVehicleListField
            End Get
            Set
                ' Like the other array setters, this does not check the element types. Any
                ' AeAAstVehicleType instances, including Nothing entries, are stored as given, and
                ' Nothing entries are dropped on serialization.
                Me.aeAAstVehicleListField = value
                Me.RaisePropertyChanged("aeAAstVehicleList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstWarranty", IsNullable:=false)>  _
        Public Property aeAAstWarrantyList() As AeAAstWarrantyType()
            Get
                Return Me.aeAAstWarrantyListField
            End Get
            Set
                Me.aeAAstWarrantyListField = value
                Me.RaisePropertyChanged("aeAAstWarrantyList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeGisAsset", IsNullable:=false)>  _
        Public Property aeGisAssetList() As AeGisAssetType()
            Get
                Return Me.aeGisAssetListField
            End Get
            Set
                ' Replaces the GIS asset array and notifies with the exact name aeGisAssetList.
                Me.aeGisAssetListField = value
                Me.RaisePropertyChanged("aeGisAssetList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeRmAssetAttr", IsNullable:=false)>  _
        Public Property aeRmAssetAttrList() As AeRmAssetAttrType()
            Get
                Return Me.aeRmAssetAttrListField
            End Get
            Set
                Me.aeRmAssetAttrListField = value
                Me.RaisePropertyChanged("aeRmAssetAttrList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeRmAssetD", IsNullable:=false)>  _
        Public Property aeRmAssetDList() As AeRmAssetDType()
            Get
                Return Me.aeRmAssetDListField
            End Get
            Set
                Me.aeRmAssetDListField = value
                Me.RaisePropertyChanged("aeRmAssetDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeUmAssetDist", IsNullable:=false)>  _
        Public Property aeUmAssetDistList() As AeUmAssetDistType()
            Get
                Return Me.aeUmAssetDistListField
            End Get
            Set
                ' An empty array and Nothing behave differently here. Listeners receive the same
                ' event for both, but the XML written differs: an empty wrapper element versus no
                ' element.
                Me.aeUmAssetDistListField = value
                Me.RaisePropertyChanged("aeUmAssetDistList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeUmAssetDistOffset", IsNullable:=false)>  _
        Public Property aeUmAssetDistOffsetList() As AeUmAssetDistOffsetType()
            Get
                Return Me.aeUmAssetDistOffsetListField
            End Get
            Set
                Me.aeUmAssetDistOffsetListField = value
                Me.RaisePropertyChanged("aeUmAssetDistOffsetList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEClass", IsNullable:=false)>  _
        Public Property aeAAssetEClassList() As AeAAssetEClassType()
            Get
                ' Last of the twenty-four list getters. It returns Nothing until either a setter
                ' call or deserialization supplies an array.
                Return Me.aeAAssetEClassListField
            End Get
            Set
                ' Items are written as aeAAssetEClass elements under an aeAAssetEClassList
                ' wrapper, following the same rules as the other lists.
                Me.aeAAssetEClassListField = value
                Me.RaisePropertyChanged("aeAAssetEClassList")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged. XmlSerializer writes only public fields and
        ''' properties, so subscriptions are never part of the XML and are not restored when an
        ''' object is read back.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can notify for its own properties through the same
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handlers attached, RaiseEvent does nothing, so no null check is needed. The
            ' args carry only the name, so handlers must read the property to get the new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeAAssetAttrType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The attributes and details parts are independent references. Either may be Nothing, and
        ''' if so its element is omitted when writing.
        ''' </summary>
        Private attributesField As AeAAssetAttrTypeAttributes
        
        Private detailsField As AeAAssetAttrTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetAttrTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Order 0 places the attributes element before details, which has Order 1, in the
                ' XML written.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetAttrTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Once any member of a type carries an Order value, XmlSerializer requires every
                ' serialized member of that type to carry one. A property added here needs its own
                ' Order, for example 2, or building the serializer fails.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Used only by the two setters above, each passing its own property name.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeAAssetAttrTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every property of this type is an AttributeType rather than a plain value. None of them
        ''' carries an XML attribute marking, so each is written as a child element named after its
        ''' property.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private assetTypeField As AttributeType
        
        Private assetGroupField As AttributeType
        
        Private attrIdField As AttributeType
        
        Private attrValueField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private sequenceField As AttributeType
        
        '''<remarks/>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                ' Stores the reference without checking it. A Nothing value means the assetTag
                ' element is omitted when writing.
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetType() As AttributeType
            Get
                Return Me.assetTypeField
            End Get
            Set
                Me.assetTypeField = value
                Me.RaisePropertyChanged("assetType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetGroup() As AttributeType
            Get
                Return Me.assetGroupField
            End Get
            Set
                Me.assetGroupField = value
                Me.RaisePropertyChanged("assetGroup")
            End Set
        End Property
        
        '''<remarks/>
        Public Property attrId() As AttributeType
            Get
                Return Me.attrIdField
            End Get
            Set
                ' Notifies after the change, like every other setter in this type. Handlers keyed
                ' on "attrId" will not see updates to the other seven properties.
                Me.attrIdField = value
                Me.RaisePropertyChanged("attrId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property attrValue() As AttributeType
            Get
                Return Me.attrValueField
            End Get
            Set
                ' Replaces the whole attrValue object. Changing members inside an AttributeType
                ' already stored here raises no event from this class.
                Me.attrValueField = value
                Me.RaisePropertyChanged("attrValue")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' The field is set before the event is raised, so handlers read the new editDate.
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
        Public Property sequence() As AttributeType
            Get
                ' Returns the stored AttributeType for sequence, or Nothing if it was never set or
                ' was absent from the XML.
                Return Me.sequenceField
            End Get
            Set
                ' Last of the eight element properties. With no Order set, its position in the
                ' declarations governs where the serializer places its element.
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event for this attributes object only. The owning AeAAssetAttrType raises
        ''' nothing when members of this object change.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeAAssetAttrTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This type declares no properties, so an instance serializes as an empty details element.
        ''' Any child elements found while reading are not stored in it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This type defines no setters, so nothing within it calls this method.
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
    Public Class AeAAssetBType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The same attributes-then-details pairing as AeAAssetAttrType, but with its own types for
        ''' each part, so the two record kinds cannot be swapped.
        ''' </summary>
        Private attributesField As AeAAssetBTypeAttributes
        
        Private detailsField As AeAAssetBTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetBTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Assigning a new attributes object notifies listeners of the AeAAssetBType
                ' itself. Edits made inside the attributes object are reported only by that
                ' object's own event, if it has one.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetBTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Order 1 keeps details after attributes in the XML written. Like its sibling, it
                ' may be Nothing, in which case the element is omitted.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each record object has its own event. A listener must subscribe to each array item to
        ''' observe changes within that item.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Called by both setters after the field update, with the literal property name as the
            ' only payload.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
