' Stores 111 values, each of type AttributeType, that XmlSerializer reads from and writes to XML
' elements named after the public properties, all in one fixed XML namespace. Each value lives in
' a private field. Its public property returns the field on read. On write it stores the new value
' and then calls RaisePropertyChanged with the property's own name, which raises the
' INotifyPropertyChanged event. No value is checked, converted or combined with another. Every
' assignment fires one notification, in the order the assignments happen, and that includes the
' assignments the serializer makes while filling a new instance.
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
    ''' XmlType with AnonymousType set to True tells XmlSerializer that this class maps to an
    ''' unnamed schema type nested in an enclosing element. Its Namespace is the XML namespace the
    ''' serializer uses for this type and its child elements. Changing that string changes which
    ''' incoming elements bind to these properties; elements in any other namespace are skipped and
    ''' their properties stay unset. Serializable lets formatter serialization write the private
    ''' fields. DebuggerStepThrough makes the debugger step over these members.
    ''' DesignerCategory("code") keeps Visual Studio from opening the file in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldCTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every backing field is Private, and XmlSerializer works only with public members, so it
        ''' never touches a field directly. It goes through the matching public property, which is
        ''' why each value read during deserialization also passes through the setter's
        ''' notification. Each field holds its type's default value until its property is first
        ''' assigned.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private bldgStatusField As AttributeType
        
        Private bldgClassField As AttributeType
        
        Private propTypeField As AttributeType
        
        Private entryDateField As AttributeType
        
        Private entryClerkField As AttributeType
        
        ''' <summary>
        ''' The fields below follow the same pattern as those above: one private AttributeType per
        ''' public property, named after the property with "Field" appended. No field refers to
        ''' another, so replacing or clearing one never touches its neighbours.
        ''' </summary>
        Private addr1Field As AttributeType
        
        Private addr2Field As AttributeType
        
        Private bldgCityField As AttributeType
        
        Private bldgCountyField As AttributeType
        
        Private bldgStateCodeField As AttributeType
        
        Private bldgZipField As AttributeType
        
        Private countryField As AttributeType
        
        Private ownedLeasedField As AttributeType
        
        Private dateOccupiedField As AttributeType
        
        Private datePurchasedField As AttributeType
        
        Private purchasePriceField As AttributeType
        
        Private acresField As AttributeType
        
        Private parkingField As AttributeType
        
        Private maxCostField As AttributeType
        
        Private dateBuiltField As AttributeType
        
        Private usefulLifeField As AttributeType
        
        Private costOfLandField As AttributeType
        
        Private costOfBldgField As AttributeType
        
        Private apprValueField As AttributeType
        
        Private estValueField As AttributeType
        
        Private bookValueField As AttributeType
        
        ''' <summary>
        ''' The class declares no constructor and no field initializers, so a New instance starts
        ''' with all 111 values at their defaults. Code that reads any property must be ready for
        ''' that unset state.
        ''' </summary>
        Private clliField As AttributeType
        
        Private smartBldgField As AttributeType
        
        Private redundantField As AttributeType
        
        Private nonassignableSqftField As AttributeType
        
        Private userAssignableField As AttributeType
        
        Private circulationSqftField As AttributeType
        
        Private occupiedSqftField As AttributeType
        
        Private latitudeField As AttributeType
        
        Private longitudeField As AttributeType
        
        ''' <summary>
        ''' With the Serializable attribute, formatter serialization writes every one of these
        ''' private fields. The formatter requires each object it reaches to be serializable, so a
        ''' non-Nothing value whose type is not serializable makes that serialization fail.
        ''' </summary>
        Private structureOwnedField As AttributeType
        
        Private landOwnedField As AttributeType
        
        Private coClassField As AttributeType
        
        Private bfmsCodeField As AttributeType
        
        Private cableVaultField As AttributeType
        
        Private taxCodeField As AttributeType
        
        Private towerField As AttributeType
        
        Private standbyPowerField As AttributeType
        
        Private clientParkingField As AttributeType
        
        Private employeeParkingField As AttributeType
        
        Private clientParkMatField As AttributeType
        
        Private empParkMatField As AttributeType
        
        Private otherParkingField As AttributeType
        
        Private clientSecurityField As AttributeType
        
        Private empSecurityField As AttributeType
        
        Private bldgSecurityField As AttributeType
        
        Private sechrsOprField As AttributeType
        
        Private foundationTypeField As AttributeType
        
        Private sscMaterialField As AttributeType
        
        Private sscSystemField As AttributeType
        
        Private bldgEnvelopeField As AttributeType
        
        Private vintageYearField As AttributeType
        
        Private roofTypeField As AttributeType
        
        ''' <summary>
        ''' The class applies no rule to the content of blobId or any other value. What is assigned
        ''' is exactly what is stored and later written out.
        ''' </summary>
        Private blobIdField As AttributeType
        
        Private baselneUsgSqftField As AttributeType
        
        Private baselineCostSqftField As AttributeType
        
        Private benchUsgSqftField As AttributeType
        
        Private benchCostSqftField As AttributeType
        
        Private baseUomField As AttributeType
        
        Private bnchUomField As AttributeType
        
        Private userGrossField As AttributeType
        
        Private userRentableField As AttributeType
        
        Private userUseableField As AttributeType
        
        Private cadDrawingField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private grossSqftField As AttributeType
        
        Private rentableSqftField As AttributeType
        
        Private usableSqftField As AttributeType
        
        Private assignableSqftField As AttributeType
        
        Private locationGrossSqftField As AttributeType
        
        Private userNonassignableSqftField As AttributeType
        
        Private bldgDirectionsField As AttributeType
        
        Private fireDeptField As AttributeType
        
        Private fireDeptPhoneField As AttributeType
        
        Private policeField As AttributeType
        
        Private policePhoneField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private docIdField As AttributeType
        
        ''' <summary>
        ''' af1Field through af12Field are twelve separate fields, not an array. Each maps to its
        ''' own element, af1 to af12, and is reached only through its own property; there is no
        ''' indexer or loop over them.
        ''' </summary>
        Private af1Field As AttributeType
        
        Private af2Field As AttributeType
        
        Private af3Field As AttributeType
        
        Private af4Field As AttributeType
        
        Private af5Field As AttributeType
        
        Private af6Field As AttributeType
        
        Private af7Field As AttributeType
        
        Private af8Field As AttributeType
        
        Private af9Field As AttributeType
        
        Private af10Field As AttributeType
        
        Private af11Field As AttributeType
        
        Private af12Field As AttributeType
        
        Private deprFactorField As AttributeType
        
        Private surveySqftRollupField As AttributeType
        
        Private hvacTypeField As AttributeType
        
        Private housekeepingCodeField As AttributeType
        
        Private exposureValueField As AttributeType
        
        Private exposureHazardField As AttributeType
        
        Private fireProtectionClassField As AttributeType
        
        Private constructionTypeField As AttributeType
        
        Private gisLayerField As AttributeType
        
        Private angleField As AttributeType
        
        ''' <summary>
        ''' climateZoneField is the last of the 111 fields. Adding a value means adding a field, a
        ''' property with the same get/set pattern, and that property's exact name in its
        ''' RaisePropertyChanged call.
        ''' </summary>
        Private climateZoneField As AttributeType
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                ' The getter returns the stored field with no side effects: it raises no event and
                ' creates nothing. Reading regionCode on a fresh instance therefore yields the
                ' default value, not a newly built AttributeType.
                Return Me.regionCodeField
            End Get
            Set
                ' The setter stores the incoming value without comparing it to the current one and
                ' without checking for Nothing, so every assignment takes effect.
                Me.regionCodeField = value
                ' The event is raised only after the field is updated, so a handler that reads
                ' regionCode during the event sees the new value. Swapping these two lines would
                ' give listeners the old value.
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
                ' Example: assigning the same object to facId twice raises PropertyChanged twice,
                ' each time with PropertyName "facId". A listener that must ignore no-op changes
                ' has to compare the values itself.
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
                ' This string is a literal that the compiler does not link to the property. If the
                ' bldg property is renamed and this text is not, listeners receive a name that
                ' matches no property, and bindings to the new name stop refreshing.
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                ' Handlers run synchronously inside this call, on the thread that assigned
                ' description, before the setter returns. If a handler throws, the exception
                ' leaves the setter, but descriptionField keeps the value already stored.
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldgStatus() As AttributeType
            Get
                Return Me.bldgStatusField
            End Get
            Set
                Me.bldgStatusField = value
                Me.RaisePropertyChanged("bldgStatus")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldgClass() As AttributeType
            Get
                Return Me.bldgClassField
            End Get
            Set
                ' Assigning Nothing is accepted like any other value: bldgClassField becomes
                ' Nothing and the notification still fires.
                Me.bldgClassField = value
                Me.RaisePropertyChanged("bldgClass")
            End Set
        End Property
        
        '''<remarks/>
        Public Property propType() As AttributeType
            Get
                Return Me.propTypeField
            End Get
            Set
                Me.propTypeField = value
                Me.RaisePropertyChanged("propType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property entryDate() As AttributeType
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
                ' Only assignment to the property reaches this line. Changes made inside the
                ' object returned by the entryDate getter bypass the setter and raise no
                ' PropertyChanged for entryDate.
                Me.RaisePropertyChanged("entryDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property entryClerk() As AttributeType
            Get
                Return Me.entryClerkField
            End Get
            Set
                Me.entryClerkField = value
                Me.RaisePropertyChanged("entryClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property addr1() As AttributeType
            Get
                Return Me.addr1Field
            End Get
            Set
                Me.addr1Field = value
                ' No XmlElement attribute overrides the name, so the property name as written is
                ' also the XML element name the serializer reads and writes. Renaming addr1 would
                ' leave the addr1 elements of existing documents unread.
                Me.RaisePropertyChanged("addr1")
            End Set
        End Property
        
        '''<remarks/>
        Public Property addr2() As AttributeType
            Get
                Return Me.addr2Field
            End Get
            Set
                Me.addr2Field = value
                Me.RaisePropertyChanged("addr2")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldgCity() As AttributeType
            Get
                Return Me.bldgCityField
            End Get
            Set
                Me.bldgCityField = value
                Me.RaisePropertyChanged("bldgCity")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldgCounty() As AttributeType
            Get
                Return Me.bldgCountyField
            End Get
            Set
                Me.bldgCountyField = value
                Me.RaisePropertyChanged("bldgCounty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldgStateCode() As AttributeType
            Get
                Return Me.bldgStateCodeField
            End Get
            Set
                ' The setter takes no lock. When two threads assign bldgStateCode at the same
                ' time, this class does not order the stores, and the field ends with whichever
                ' store runs last.
                Me.bldgStateCodeField = value
                Me.RaisePropertyChanged("bldgStateCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldgZip() As AttributeType
            Get
                Return Me.bldgZipField
            End Get
            Set
                Me.bldgZipField = value
                Me.RaisePropertyChanged("bldgZip")
            End Set
        End Property
        
        '''<remarks/>
        Public Property country() As AttributeType
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
                Me.RaisePropertyChanged("country")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ownedLeased() As AttributeType
            Get
                Return Me.ownedLeasedField
            End Get
            Set
                ' The class keeps no record of which properties were assigned. A property that was
                ' never set and one that was explicitly set to the default value read back the
                ' same.
                Me.ownedLeasedField = value
                Me.RaisePropertyChanged("ownedLeased")
            End Set
        End Property
        
        '''<remarks/>
        Public Property dateOccupied() As AttributeType
            Get
                Return Me.dateOccupiedField
            End Get
            Set
                Me.dateOccupiedField = value
                Me.RaisePropertyChanged("dateOccupied")
            End Set
        End Property
        
        '''<remarks/>
        Public Property datePurchased() As AttributeType
            Get
                Return Me.datePurchasedField
            End Get
            Set
                Me.datePurchasedField = value
                Me.RaisePropertyChanged("datePurchased")
            End Set
        End Property
        
        '''<remarks/>
        Public Property purchasePrice() As AttributeType
            Get
                Return Me.purchasePriceField
            End Get
            Set
                Me.purchasePriceField = value
                ' This class does no arithmetic, rounding or range check on purchasePrice. It
                ' stores and announces whatever object it is given.
                Me.RaisePropertyChanged("purchasePrice")
            End Set
        End Property
        
        '''<remarks/>
        Public Property acres() As AttributeType
            Get
                Return Me.acresField
            End Get
            Set
                Me.acresField = value
                Me.RaisePropertyChanged("acres")
            End Set
        End Property
        
        '''<remarks/>
        Public Property parking() As AttributeType
            Get
                Return Me.parkingField
            End Get
            Set
                Me.parkingField = value
                Me.RaisePropertyChanged("parking")
            End Set
        End Property
        
        '''<remarks/>
        Public Property maxCost() As AttributeType
            Get
                Return Me.maxCostField
            End Get
            Set
                Me.maxCostField = value
                Me.RaisePropertyChanged("maxCost")
            End Set
        End Property
        
        '''<remarks/>
        Public Property dateBuilt() As AttributeType
            Get
                Return Me.dateBuiltField
            End Get
            Set
                Me.dateBuiltField = value
                ' When XmlSerializer builds a new instance from XML, it calls this setter for each
                ' dateBuilt element it finds, so the notification runs then too. No handler can be
                ' attached to an instance the serializer has just created, and RaiseEvent does
                ' nothing in that case.
                Me.RaisePropertyChanged("dateBuilt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property usefulLife() As AttributeType
            Get
                Return Me.usefulLifeField
            End Get
            Set
                Me.usefulLifeField = value
                Me.RaisePropertyChanged("usefulLife")
            End Set
        End Property
        
        '''<remarks/>
        Public Property costOfLand() As AttributeType
            Get
                Return Me.costOfLandField
            End Get
            Set
                Me.costOfLandField = value
                Me.RaisePropertyChanged("costOfLand")
            End Set
        End Property
        
        '''<remarks/>
        Public Property costOfBldg() As AttributeType
            Get
                Return Me.costOfBldgField
            End Get
            Set
                Me.costOfBldgField = value
                Me.RaisePropertyChanged("costOfBldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property apprValue() As AttributeType
            Get
                Return Me.apprValueField
            End Get
            Set
                Me.apprValueField = value
                Me.RaisePropertyChanged("apprValue")
            End Set
        End Property
        
        '''<remarks/>
        Public Property estValue() As AttributeType
            Get
                Return Me.estValueField
            End Get
            Set
                Me.estValueField = value
                Me.RaisePropertyChanged("estValue")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bookValue() As AttributeType
            Get
                Return Me.bookValueField
            End Get
            Set
                Me.bookValueField = value
                Me.RaisePropertyChanged("bookValue")
            End Set
        End Property
        
        '''<remarks/>
        Public Property clli() As AttributeType
            Get
                Return Me.clliField
            End Get
            Set
                Me.clliField = value
                ' When an instance is written out, XmlSerializer reads clli through its getter.
                ' Because getters have no side effects, serializing an instance never raises
                ' PropertyChanged.
                Me.RaisePropertyChanged("clli")
            End Set
        End Property
        
        '''<remarks/>
        Public Property smartBldg() As AttributeType
            Get
                Return Me.smartBldgField
            End Get
            Set
                Me.smartBldgField = value
                Me.RaisePropertyChanged("smartBldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property redundant() As AttributeType
            Get
                Return Me.redundantField
            End Get
            Set
                Me.redundantField = value
                Me.RaisePropertyChanged("redundant")
            End Set
        End Property
        
        '''<remarks/>
        Public Property nonassignableSqft() As AttributeType
            Get
                Return Me.nonassignableSqftField
            End Get
            Set
                Me.nonassignableSqftField = value
                ' Setting nonassignableSqft and then userAssignable produces two events in that
                ' order, "nonassignableSqft" then "userAssignable". The class never batches,
                ' merges or reorders notifications.
                Me.RaisePropertyChanged("nonassignableSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property userAssignable() As AttributeType
            Get
                Return Me.userAssignableField
            End Get
            Set
                Me.userAssignableField = value
                Me.RaisePropertyChanged("userAssignable")
            End Set
        End Property
        
        '''<remarks/>
        Public Property circulationSqft() As AttributeType
            Get
                Return Me.circulationSqftField
            End Get
            Set
                Me.circulationSqftField = value
                Me.RaisePropertyChanged("circulationSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property occupiedSqft() As AttributeType
            Get
                Return Me.occupiedSqftField
            End Get
            Set
                Me.occupiedSqftField = value
                Me.RaisePropertyChanged("occupiedSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property latitude() As AttributeType
            Get
                Return Me.latitudeField
            End Get
            Set
                Me.latitudeField = value
                ' Assigning latitude raises an event naming only latitude, with nothing about
                ' longitude. A listener that needs both values must wait for both notifications.
                Me.RaisePropertyChanged("latitude")
            End Set
        End Property
        
        '''<remarks/>
        Public Property longitude() As AttributeType
            Get
                Return Me.longitudeField
            End Get
            Set
                Me.longitudeField = value
                Me.RaisePropertyChanged("longitude")
            End Set
        End Property
        
        '''<remarks/>
        Public Property structureOwned() As AttributeType
            Get
                Return Me.structureOwnedField
            End Get
            Set
                Me.structureOwnedField = value
                Me.RaisePropertyChanged("structureOwned")
            End Set
        End Property
        
        '''<remarks/>
        Public Property landOwned() As AttributeType
            Get
                Return Me.landOwnedField
            End Get
            Set
                Me.landOwnedField = value
                Me.RaisePropertyChanged("landOwned")
            End Set
        End Property
        
        '''<remarks/>
        Public Property coClass() As AttributeType
            Get
                Return Me.coClassField
            End Get
            Set
                Me.coClassField = value
                Me.RaisePropertyChanged("coClass")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bfmsCode() As AttributeType
            Get
                Return Me.bfmsCodeField
            End Get
            Set
                Me.bfmsCodeField = value
                Me.RaisePropertyChanged("bfmsCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cableVault() As AttributeType
            Get
                Return Me.cableVaultField
            End Get
            Set
                Me.cableVaultField = value
                Me.RaisePropertyChanged("cableVault")
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxCode() As AttributeType
            Get
                Return Me.taxCodeField
            End Get
            Set
                Me.taxCodeField = value
                Me.RaisePropertyChanged("taxCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tower() As AttributeType
            Get
                Return Me.towerField
            End Get
            Set
                Me.towerField = value
                ' Setters are not Overridable, so a derived class cannot intercept assignments to
                ' tower or any other property here. It can only add properties of its own.
                Me.RaisePropertyChanged("tower")
            End Set
        End Property
        
        '''<remarks/>
        Public Property standbyPower() As AttributeType
            Get
                Return Me.standbyPowerField
            End Get
            Set
                Me.standbyPowerField = value
                Me.RaisePropertyChanged("standbyPower")
            End Set
        End Property
        
        '''<remarks/>
        Public Property clientParking() As AttributeType
            Get
                Return Me.clientParkingField
            End Get
            Set
                Me.clientParkingField = value
                Me.RaisePropertyChanged("clientParking")
            End Set
        End Property
        
        '''<remarks/>
        Public Property employeeParking() As AttributeType
            Get
                Return Me.employeeParkingField
            End Get
            Set
                Me.employeeParkingField = value
                Me.RaisePropertyChanged("employeeParking")
            End Set
        End Property
        
        '''<remarks/>
        Public Property clientParkMat() As AttributeType
            Get
                Return Me.clientParkMatField
            End Get
            Set
                Me.clientParkMatField = value
                Me.RaisePropertyChanged("clientParkMat")
            End Set
        End Property
        
        '''<remarks/>
        Public Property empParkMat() As AttributeType
            Get
                Return Me.empParkMatField
            End Get
            Set
                Me.empParkMatField = value
                Me.RaisePropertyChanged("empParkMat")
            End Set
        End Property
        
        '''<remarks/>
        Public Property otherParking() As AttributeType
            Get
                Return Me.otherParkingField
            End Get
            Set
                Me.otherParkingField = value
                Me.RaisePropertyChanged("otherParking")
            End Set
        End Property
        
        '''<remarks/>
        Public Property clientSecurity() As AttributeType
            Get
                Return Me.clientSecurityField
            End Get
            Set
                Me.clientSecurityField = value
                Me.RaisePropertyChanged("clientSecurity")
            End Set
        End Property
        
        '''<remarks/>
        Public Property empSecurity() As AttributeType
            Get
                Return Me.empSecurityField
            End Get
            Set
                Me.empSecurityField = value
                Me.RaisePropertyChanged("empSecurity")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldgSecurity() As AttributeType
            Get
                Return Me.bldgSecurityField
            End Get
            Set
                Me.bldgSecurityField = value
                Me.RaisePropertyChanged("bldgSecurity")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sechrsOpr() As AttributeType
            Get
                Return Me.sechrsOprField
            End Get
            Set
                Me.sechrsOprField = value
                ' sechrsOpr follows the same store-then-notify order as every other setter, so
                ' listeners see the same timing whichever property changed.
                Me.RaisePropertyChanged("sechrsOpr")
            End Set
        End Property
        
        '''<remarks/>
        Public Property foundationType() As AttributeType
            Get
                Return Me.foundationTypeField
            End Get
            Set
                Me.foundationTypeField = value
                Me.RaisePropertyChanged("foundationType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sscMaterial() As AttributeType
            Get
                Return Me.sscMaterialField
            End Get
            Set
                Me.sscMaterialField = value
                Me.RaisePropertyChanged("sscMaterial")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sscSystem() As AttributeType
            Get
                Return Me.sscSystemField
            End Get
            Set
                Me.sscSystemField = value
                Me.RaisePropertyChanged("sscSystem")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldgEnvelope() As AttributeType
            Get
                Return Me.bldgEnvelopeField
            End Get
            Set
                Me.bldgEnvelopeField = value
                Me.RaisePropertyChanged("bldgEnvelope")
            End Set
        End Property
        
        '''<remarks/>
        Public Property vintageYear() As AttributeType
            Get
                Return Me.vintageYearField
            End Get
            Set
                Me.vintageYearField = value
                Me.RaisePropertyChanged("vintageYear")
            End Set
        End Property
        
        '''<remarks/>
        Public Property roofType() As AttributeType
            Get
                Return Me.roofTypeField
            End Get
            Set
                Me.roofTypeField = value
                Me.RaisePropertyChanged("roofType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property blobId() As AttributeType
            Get
                Return Me.blobIdField
            End Get
            Set
                Me.blobIdField = value
                Me.RaisePropertyChanged("blobId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property baselneUsgSqft() As AttributeType
            Get
                Return Me.baselneUsgSqftField
            End Get
            Set
                Me.baselneUsgSqftField = value
                ' The name baselneUsgSqft appears both as the property name and in this event
                ' string. Listeners and the serializer match it character for character, so any
                ' change must be made in both places.
                Me.RaisePropertyChanged("baselneUsgSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property baselineCostSqft() As AttributeType
            Get
                Return Me.baselineCostSqftField
            End Get
            Set
                Me.baselineCostSqftField = value
                Me.RaisePropertyChanged("baselineCostSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property benchUsgSqft() As AttributeType
            Get
                Return Me.benchUsgSqftField
            End Get
            Set
                Me.benchUsgSqftField = value
                Me.RaisePropertyChanged("benchUsgSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property benchCostSqft() As AttributeType
            Get
                Return Me.benchCostSqftField
            End Get
            Set
                Me.benchCostSqftField = value
                Me.RaisePropertyChanged("benchCostSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property baseUom() As AttributeType
            Get
                Return Me.baseUomField
            End Get
            Set
                Me.baseUomField = value
                Me.RaisePropertyChanged("baseUom")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bnchUom() As AttributeType
            Get
                Return Me.bnchUomField
            End Get
            Set
                Me.bnchUomField = value
                ' bnchUom and baseUom are independent: assigning one never changes or announces
                ' the other.
                Me.RaisePropertyChanged("bnchUom")
            End Set
        End Property
        
        '''<remarks/>
        Public Property userGross() As AttributeType
            Get
                Return Me.userGrossField
            End Get
            Set
                Me.userGrossField = value
                Me.RaisePropertyChanged("userGross")
            End Set
        End Property
        
        '''<remarks/>
        Public Property userRentable() As AttributeType
            Get
                Return Me.userRentableField
            End Get
            Set
                Me.userRentableField = value
                Me.RaisePropertyChanged("userRentable")
            End Set
        End Property
        
        '''<remarks/>
        Public Property userUseable() As AttributeType
            Get
                Return Me.userUseableField
            End Get
            Set
                Me.userUseableField = value
                Me.RaisePropertyChanged("userUseable")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cadDrawing() As AttributeType
            Get
                Return Me.cadDrawingField
            End Get
            Set
                Me.cadDrawingField = value
                Me.RaisePropertyChanged("cadDrawing")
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
        Public Property grossSqft() As AttributeType
            Get
                Return Me.grossSqftField
            End Get
            Set
                Me.grossSqftField = value
                ' No size or cost is derived from another. Setting grossSqft does not update
                ' rentableSqft, usableSqft or assignableSqft, and it raises no event for them.
                Me.RaisePropertyChanged("grossSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property rentableSqft() As AttributeType
            Get
                Return Me.rentableSqftField
            End Get
            Set
                Me.rentableSqftField = value
                Me.RaisePropertyChanged("rentableSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property usableSqft() As AttributeType
            Get
                Return Me.usableSqftField
            End Get
            Set
                Me.usableSqftField = value
                Me.RaisePropertyChanged("usableSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assignableSqft() As AttributeType
            Get
                Return Me.assignableSqftField
            End Get
            Set
                Me.assignableSqftField = value
                Me.RaisePropertyChanged("assignableSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationGrossSqft() As AttributeType
            Get
                Return Me.locationGrossSqftField
            End Get
            Set
                Me.locationGrossSqftField = value
                Me.RaisePropertyChanged("locationGrossSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property userNonassignableSqft() As AttributeType
            Get
                Return Me.userNonassignableSqftField
            End Get
            Set
                Me.userNonassignableSqftField = value
                ' userNonassignableSqft and nonassignableSqft have separate fields and separate
                ' event names, so a listener watching one is not told when the other changes.
                Me.RaisePropertyChanged("userNonassignableSqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldgDirections() As AttributeType
            Get
                Return Me.bldgDirectionsField
            End Get
            Set
                Me.bldgDirectionsField = value
                Me.RaisePropertyChanged("bldgDirections")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fireDept() As AttributeType
            Get
                Return Me.fireDeptField
            End Get
            Set
                Me.fireDeptField = value
                Me.RaisePropertyChanged("fireDept")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fireDeptPhone() As AttributeType
            Get
                Return Me.fireDeptPhoneField
            End Get
            Set
                Me.fireDeptPhoneField = value
                Me.RaisePropertyChanged("fireDeptPhone")
            End Set
        End Property
        
        '''<remarks/>
        Public Property police() As AttributeType
            Get
                Return Me.policeField
            End Get
            Set
                Me.policeField = value
                Me.RaisePropertyChanged("police")
            End Set
        End Property
        
        '''<remarks/>
        Public Property policePhone() As AttributeType
            Get
                Return Me.policePhoneField
            End Get
            Set
                Me.policePhoneField = value
                Me.RaisePropertyChanged("policePhone")
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property docId() As AttributeType
            Get
                Return Me.docIdField
            End Get
            Set
                Me.docIdField = value
                ' Assigning docId replaces whatever object the field held before. The previous
                ' value is not passed to listeners, because PropertyChangedEventArgs carries only
                ' the name.
                Me.RaisePropertyChanged("docId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af1() As AttributeType
            Get
                Return Me.af1Field
            End Get
            Set
                Me.af1Field = value
                ' af1 through af12 each raise their own name, so a listener that cares about all
                ' twelve has to handle twelve different PropertyName strings.
                Me.RaisePropertyChanged("af1")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af2() As AttributeType
            Get
                Return Me.af2Field
            End Get
            Set
                Me.af2Field = value
                Me.RaisePropertyChanged("af2")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af3() As AttributeType
            Get
                Return Me.af3Field
            End Get
            Set
                Me.af3Field = value
                Me.RaisePropertyChanged("af3")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af4() As AttributeType
            Get
                Return Me.af4Field
            End Get
            Set
                Me.af4Field = value
                Me.RaisePropertyChanged("af4")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af5() As AttributeType
            Get
                Return Me.af5Field
            End Get
            Set
                Me.af5Field = value
                Me.RaisePropertyChanged("af5")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af6() As AttributeType
            Get
                Return Me.af6Field
            End Get
            Set
                Me.af6Field = value
                Me.RaisePropertyChanged("af6")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af7() As AttributeType
            Get
                Return Me.af7Field
            End Get
            Set
                Me.af7Field = value
                Me.RaisePropertyChanged("af7")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af8() As AttributeType
            Get
                Return Me.af8Field
            End Get
            Set
                Me.af8Field = value
                ' Worked count: filling every property of one instance raises exactly 111 events,
                ' one per setter call, and nothing here can switch them off for bulk loading.
                Me.RaisePropertyChanged("af8")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af9() As AttributeType
            Get
                Return Me.af9Field
            End Get
            Set
                Me.af9Field = value
                Me.RaisePropertyChanged("af9")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af10() As AttributeType
            Get
                Return Me.af10Field
            End Get
            Set
                Me.af10Field = value
                Me.RaisePropertyChanged("af10")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af11() As AttributeType
            Get
                Return Me.af11Field
            End Get
            Set
                Me.af11Field = value
                Me.RaisePropertyChanged("af11")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af12() As AttributeType
            Get
                Return Me.af12Field
            End Get
            Set
                Me.af12Field = value
                Me.RaisePropertyChanged("af12")
            End Set
        End Property
        
        '''<remarks/>
        Public Property deprFactor() As AttributeType
            Get
                Return Me.deprFactorField
            End Get
            Set
                Me.deprFactorField = value
                ' deprFactor is stored and announced like every other value; nothing in the class
                ' reads it to compute another property.
                Me.RaisePropertyChanged("deprFactor")
            End Set
        End Property
        
        '''<remarks/>
        Public Property surveySqftRollup() As AttributeType
            Get
                Return Me.surveySqftRollupField
            End Get
            Set
                Me.surveySqftRollupField = value
                Me.RaisePropertyChanged("surveySqftRollup")
            End Set
        End Property
        
        '''<remarks/>
        Public Property hvacType() As AttributeType
            Get
                Return Me.hvacTypeField
            End Get
            Set
                Me.hvacTypeField = value
                Me.RaisePropertyChanged("hvacType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property housekeepingCode() As AttributeType
            Get
                Return Me.housekeepingCodeField
            End Get
            Set
                Me.housekeepingCodeField = value
                Me.RaisePropertyChanged("housekeepingCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property exposureValue() As AttributeType
            Get
                Return Me.exposureValueField
            End Get
            Set
                Me.exposureValueField = value
                Me.RaisePropertyChanged("exposureValue")
            End Set
        End Property
        
        '''<remarks/>
        Public Property exposureHazard() As AttributeType
            Get
                Return Me.exposureHazardField
            End Get
            Set
                Me.exposureHazardField = value
                Me.RaisePropertyChanged("exposureHazard")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fireProtectionClass() As AttributeType
            Get
                Return Me.fireProtectionClassField
            End Get
            Set
                Me.fireProtectionClassField = value
                Me.RaisePropertyChanged("fireProtectionClass")
            End Set
        End Property
        
        '''<remarks/>
        Public Property constructionType() As AttributeType
            Get
                Return Me.constructionTypeField
            End Get
            Set
                Me.constructionTypeField = value
                ' Each setter names only its own property, so no event here ever reports several
                ' properties at once.
                Me.RaisePropertyChanged("constructionType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property gisLayer() As AttributeType
            Get
                Return Me.gisLayerField
            End Get
            Set
                Me.gisLayerField = value
                Me.RaisePropertyChanged("gisLayer")
            End Set
        End Property
        
        '''<remarks/>
        Public Property angle() As AttributeType
            Get
                Return Me.angleField
            End Get
            Set
                Me.angleField = value
                Me.RaisePropertyChanged("angle")
            End Set
        End Property
        
        '''<remarks/>
        Public Property climateZone() As AttributeType
            Get
                Return Me.climateZoneField
            End Get
            Set
                Me.climateZoneField = value
                ' climateZone is the last property, and like every setter above it, it passes its
                ' own name to RaisePropertyChanged.
                Me.RaisePropertyChanged("climateZone")
            End Set
        End Property
        
        ''' <summary>
        ''' The Implements clause is how this event satisfies INotifyPropertyChanged. Its handler
        ''' list is empty until a caller attaches a handler with AddHandler or through a WithEvents
        ''' variable, and attached handlers run in the order they were added. The class does not
        ''' override Equals, so two instances holding the same values still compare by reference.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter goes through this one method, so it is the single place to change how
        ''' notifications are sent. It is Protected and not Overridable: subclasses can call it for
        ''' their own properties but cannot replace it. It accepts any string and does not check
        ''' that the name belongs to a real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each call, with Me as the sender. Visual
            ' Basic's RaiseEvent does nothing when no handler is attached, so no Nothing check on
            ' the event is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
