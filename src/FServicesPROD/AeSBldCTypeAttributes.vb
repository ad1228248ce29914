Namespace FServicesPROD
    
    ''' <summary>
    ''' The attributes and members here mirror the service's schema. Changing a name, type or order
    ''' by hand breaks the match with what the service sends and expects. Updating the service
    ''' reference rewrites this file.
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
        ''' Every backing field starts as Nothing, and no constructor or property fills them.
        ''' XmlSerializer omits an element whose reference is Nothing, so any value the caller does
        ''' not set is left out of the message entirely.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        ''' <summary>
        ''' The backing fields are private, so XmlSerializer never reads them directly. It reads and
        ''' writes the public property with the same stem, which means a field's name never appears
        ''' in the XML and only the property name matters on the wire.
        ''' </summary>
        Private facIdField As AttributeType
        
        ''' <summary>
        ''' The class carries SerializableAttribute, so a runtime binary formatter would store these
        ''' private fields under their own names. Renaming a field such as bldgField would leave the
        ''' XML unchanged but would stop older binary data from loading into it.
        ''' </summary>
        Private bldgField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private bldgStatusField As AttributeType
        
        Private bldgClassField As AttributeType
        
        Private propTypeField As AttributeType
        
        ''' <summary>
        ''' entryDate is typed as AttributeType like every other field, not as DateTime. This class
        ''' does no date parsing, conversion or time-zone adjustment on it.
        ''' </summary>
        Private entryDateField As AttributeType
        
        Private entryClerkField As AttributeType
        
        ''' <summary>
        ''' addr1Field and addr2Field are separate slots. Nothing here splits a long address across
        ''' them or joins them back together.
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
        
        ''' <summary>
        ''' The cost and value fields share the AttributeType type with the text fields. This class
        ''' does no arithmetic, rounding or currency handling on them.
        ''' </summary>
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
        
        Private clliField As AttributeType
        
        Private smartBldgField As AttributeType
        
        Private redundantField As AttributeType
        
        Private nonassignableSqftField As AttributeType
        
        Private userAssignableField As AttributeType
        
        Private circulationSqftField As AttributeType
        
        Private occupiedSqftField As AttributeType
        
        ''' <summary>
        ''' latitudeField and longitudeField are independent. One can hold a value while the other
        ''' is still Nothing, and then only the one that was set is written.
        ''' </summary>
        Private latitudeField As AttributeType
        
        Private longitudeField As AttributeType
        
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
        ''' blobIdField stores whatever AttributeType the caller assigns. This class loads and
        ''' fetches nothing on its own behalf.
        ''' </summary>
        Private blobIdField As AttributeType
        
        ''' <summary>
        ''' This field's stem follows the property name baselneUsgSqft as written. The field could
        ''' be renamed without touching the XML, but the property could not.
        ''' </summary>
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
        
        ''' <summary>
        ''' The square-footage fields from here to userNonassignableSqftField each stand alone. No
        ''' field is a total of, or a share of, another.
        ''' </summary>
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
        ''' af1Field through af16Field are sixteen separate fields. Assigning one never writes into
        ''' a neighbouring slot.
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
        
        Private af13Field As AttributeType
        
        Private af14Field As AttributeType
        
        Private af15Field As AttributeType
        
        Private af16Field As AttributeType
        
        ''' <summary>
        ''' deprFactorField is stored as given. This class computes no depreciation from it or from
        ''' the cost fields.
        ''' </summary>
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
        ''' climateZoneField is the last backing field. A new property needs its own field declared
        ''' here and a setter that passes its exact property name to RaisePropertyChanged.
        ''' </summary>
        Private climateZoneField As AttributeType
        
        ''' <summary>
        ''' Browsable(False) keeps the event out of designer property grids.
        ''' </summary>
        <System.ComponentModel.Browsable(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every property below follows one pattern: the getter returns the backing field and the
        ''' setter stores the value and then raises PropertyChanged. Only replacing the whole
        ''' AttributeType reference goes through the setter. Changes made inside an AttributeType
        ''' that is already stored raise nothing from this class.
        ''' </summary>
        Public Property regionCode() As AttributeType
            Get
                ' The getter returns Nothing until a caller assigns the property or XmlSerializer
                ' fills it from a response. Callers must test the result for Nothing before using
                ' any of its members.
                Return Me.regionCodeField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads the
                ' property back sees the new value. Swapping these two lines would make listeners
                ' read the old value.
                Me.regionCodeField = value
                ' The event is raised on every set, even when the same reference or Nothing is
                ' assigned again, because there is no equality check. Listeners that do costly
                ' work should expect repeated notifications for one logical value.
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class requires facId or bldg to be set before the record is serialized.
        ''' Any required-field rule is enforced elsewhere, if at all.
        ''' </summary>
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                ' When XmlSerializer reads a response it creates the object itself and assigns
                ' each element it finds through setters like this one. No handler can be attached
                ' before those assignments run, so deserialization raises events that nobody
                ' receives.
                Me.facIdField = value
                ' The literal "facId" is the name listeners receive, and the compiler does not
                ' check it. If the property is renamed, this string must be changed by hand, or
                ' bindings to the new name will stop refreshing.
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                ' Example: with one subscriber, x.bldg = b first makes bldgField hold b. The
                ' handler is then called with sender x and PropertyName "bldg". With no
                ' subscribers, only the assignment happens.
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                ' Assigning Nothing is how a caller drops a description it set earlier. The event
                ' still fires with "description", so listeners must be ready to read Nothing back.
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Property bldgStatus() As AttributeType
            Get
                Return Me.bldgStatusField
            End Get
            Set
                Me.bldgStatusField = value
                ' Handlers run before this setter returns. A handler that assigns bldgStatus again
                ' re-enters the setter and raises a nested event, and a handler that reassigns on
                ' every call would never stop.
                Me.RaisePropertyChanged("bldgStatus")
            End Set
        End Property
        
        Public Property bldgClass() As AttributeType
            Get
                ' Reading the property raises no event and changes nothing. Repeated reads,
                ' including those XmlSerializer makes while writing a request, are free of
                ' notifications.
                Return Me.bldgClassField
            End Get
            Set
                Me.bldgClassField = value
                Me.RaisePropertyChanged("bldgClass")
            End Set
        End Property
        
        Public Property propType() As AttributeType
            Get
                Return Me.propTypeField
            End Get
            Set
                ' The sender passed with this event is the record itself. One handler can
                ' therefore serve many records by casting sender back to AeSBldCTypeAttributes and
                ' reading propType from it.
                Me.propTypeField = value
                Me.RaisePropertyChanged("propType")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here fills entryDate, entryClerk, editDate or editClerk automatically. They
        ''' carry only what a caller assigns or what was read back from the service.
        ''' </summary>
        Public Property entryDate() As AttributeType
            Get
                Return Me.entryDateField
            End Get
            Set
                ' The AttributeType is kept exactly as assigned. An entry date read back from the
                ' service is returned unchanged through the getter, with no normalising step in
                ' between.
                Me.entryDateField = value
                Me.RaisePropertyChanged("entryDate")
            End Set
        End Property
        
        Public Property entryClerk() As AttributeType
            Get
                Return Me.entryClerkField
            End Get
            Set
                Me.entryClerkField = value
                ' Listeners that filter on the event name must compare against "entryClerk"
                ' exactly as spelled here, including case. "EntryClerk" would never match.
                Me.RaisePropertyChanged("entryClerk")
            End Set
        End Property
        
        Public Property addr1() As AttributeType
            Get
                Return Me.addr1Field
            End Get
            Set
                ' Setting addr1 leaves addr2 as it was. Each address line raises its own event, so
                ' a caller that changes both gets two notifications, addr1 first if it is assigned
                ' first.
                Me.addr1Field = value
                Me.RaisePropertyChanged("addr1")
            End Set
        End Property
        
        Public Property addr2() As AttributeType
            Get
                Return Me.addr2Field
            End Get
            Set
                Me.addr2Field = value
                ' If addr2 is never assigned, the getter keeps returning Nothing. Only addr1 then
                ' reaches the wire, and a response without an addr2 element leaves this property
                ' Nothing as well.
                Me.RaisePropertyChanged("addr2")
            End Set
        End Property
        
        Public Property bldgCity() As AttributeType
            Get
                Return Me.bldgCityField
            End Get
            Set
                ' Because the class is marked DebuggerStepThrough, stepping into this setter in
                ' the debugger passes over it. A PropertyChanged handler is a convenient place to
                ' stop and see each assignment.
                Me.bldgCityField = value
                Me.RaisePropertyChanged("bldgCity")
            End Set
        End Property
        
        Public Property bldgCounty() As AttributeType
            Get
                Return Me.bldgCountyField
            End Get
            Set
                ' Handlers run synchronously on the caller's thread. A setter called from a worker
                ' thread raises its event on that same thread, so UI listeners must marshal back
                ' themselves.
                Me.bldgCountyField = value
                Me.RaisePropertyChanged("bldgCounty")
            End Set
        End Property
        
        Public Property bldgStateCode() As AttributeType
            Get
                Return Me.bldgStateCodeField
            End Get
            Set
                ' The state code is stored as given, with no check against any list of codes. The
                ' event name passed is "bldgStateCode", not the shorter field stem.
                Me.bldgStateCodeField = value
                Me.RaisePropertyChanged("bldgStateCode")
            End Set
        End Property
        
        Public Property bldgZip() As AttributeType
            Get
                Return Me.bldgZipField
            End Get
            Set
                ' A zip value assigned here is not reformatted, padded or trimmed before it is
                ' stored or later serialized.
                Me.bldgZipField = value
                Me.RaisePropertyChanged("bldgZip")
            End Set
        End Property
        
        Public Property country() As AttributeType
            Get
                Return Me.countryField
            End Get
            Set
                ' country and bldgStateCode are not cross-checked. Any pairing the caller assigns
                ' is kept and sent.
                Me.countryField = value
                Me.RaisePropertyChanged("country")
            End Set
        End Property
        
        Public Property ownedLeased() As AttributeType
            Get
                ' The getter returns the field directly, so after a response is read this reflects
                ' whatever the service's ownedLeased element held. It is Nothing if that element
                ' was absent.
                Return Me.ownedLeasedField
            End Get
            Set
                Me.ownedLeasedField = value
                Me.RaisePropertyChanged("ownedLeased")
            End Set
        End Property
        
        Public Property dateOccupied() As AttributeType
            Get
                Return Me.dateOccupiedField
            End Get
            Set
                ' Example: assigning dateOccupied once and then the same object again raises
                ' "dateOccupied" twice, and the field holds that object after both calls.
                Me.dateOccupiedField = value
                Me.RaisePropertyChanged("dateOccupied")
            End Set
        End Property
        
        Public Property datePurchased() As AttributeType
            Get
                Return Me.datePurchasedField
            End Get
            Set
                ' datePurchased is not compared with dateBuilt or dateOccupied. Dates in any order
                ' are accepted.
                Me.datePurchasedField = value
                Me.RaisePropertyChanged("datePurchased")
            End Set
        End Property
        
        ''' <summary>
        ''' Cost and value properties are stored without validation. A negative, empty or missing
        ''' amount is accepted here and passed on unchanged.
        ''' </summary>
        Public Property purchasePrice() As AttributeType
            Get
                Return Me.purchasePriceField
            End Get
            Set
                ' If a handler throws, the exception leaves through this setter with
                ' purchasePriceField already updated. A caller that catches it should treat the
                ' new price as stored.
                Me.purchasePriceField = value
                Me.RaisePropertyChanged("purchasePrice")
            End Set
        End Property
        
        Public Property acres() As AttributeType
            Get
                Return Me.acresField
            End Get
            Set
                ' The acres value is kept as an AttributeType, not converted from or to square
                ' feet. No other property is updated when it changes.
                Me.acresField = value
                Me.RaisePropertyChanged("acres")
            End Set
        End Property
        
        Public Property parking() As AttributeType
            Get
                Return Me.parkingField
            End Get
            Set
                ' parking is separate from clientParking, employeeParking and otherParking.
                ' Setting it neither sums nor splits those values.
                Me.parkingField = value
                Me.RaisePropertyChanged("parking")
            End Set
        End Property
        
        Public Property maxCost() As AttributeType
            Get
                Return Me.maxCostField
            End Get
            Set
                ' maxCost is not compared with costOfLand, costOfBldg or any value property. No
                ' limit is enforced by storing it.
                Me.maxCostField = value
                Me.RaisePropertyChanged("maxCost")
            End Set
        End Property
        
        Public Property dateBuilt() As AttributeType
            Get
                Return Me.dateBuiltField
            End Get
            Set
                ' dateBuilt and usefulLife are independent. No end-of-life date is derived from
                ' the pair.
                Me.dateBuiltField = value
                Me.RaisePropertyChanged("dateBuilt")
            End Set
        End Property
        
        Public Property usefulLife() As AttributeType
            Get
                Return Me.usefulLifeField
            End Get
            Set
                ' The event for this property carries the name "usefulLife". A handler keyed on a
                ' different spelling misses it.
                Me.usefulLifeField = value
                Me.RaisePropertyChanged("usefulLife")
            End Set
        End Property
        
        Public Property costOfLand() As AttributeType
            Get
                Return Me.costOfLandField
            End Get
            Set
                ' costOfLand and costOfBldg are not added together anywhere in this class. A
                ' total, if one is needed, must come from the caller or the service.
                Me.costOfLandField = value
                Me.RaisePropertyChanged("costOfLand")
            End Set
        End Property
        
        Public Property costOfBldg() As AttributeType
            Get
                Return Me.costOfBldgField
            End Get
            Set
                ' The assignment overwrites any earlier costOfBldg reference. The previous object
                ' is no longer reachable through this record.
                Me.costOfBldgField = value
                Me.RaisePropertyChanged("costOfBldg")
            End Set
        End Property
        
        Public Property apprValue() As AttributeType
            Get
                Return Me.apprValueField
            End Get
            Set
                ' apprValue, estValue and bookValue are three unrelated slots. Setting one raises
                ' only its own event.
                Me.apprValueField = value
                Me.RaisePropertyChanged("apprValue")
            End Set
        End Property
        
        Public Property estValue() As AttributeType
            Get
                Return Me.estValueField
            End Get
            Set
                ' An estValue read from a response comes back unchanged through the getter. Any
                ' rounding the caller sees comes from the AttributeType contents, not from this
                ' class.
                Me.estValueField = value
                Me.RaisePropertyChanged("estValue")
            End Set
        End Property
        
        Public Property bookValue() As AttributeType
            Get
                Return Me.bookValueField
            End Get
            Set
                ' bookValue is not recalculated from deprFactor, usefulLife or costs. It holds
                ' exactly what was assigned.
                Me.bookValueField = value
                Me.RaisePropertyChanged("bookValue")
            End Set
        End Property
        
        Public Property clli() As AttributeType
            Get
                ' The getter is the member XmlSerializer reads when it writes the clli element. A
                ' Nothing result leaves that element out of the request.
                Return Me.clliField
            End Get
            Set
                Me.clliField = value
                Me.RaisePropertyChanged("clli")
            End Set
        End Property
        
        Public Property smartBldg() As AttributeType
            Get
                Return Me.smartBldgField
            End Get
            Set
                ' The event is raised with "smartBldg". A data-bound control showing this property
                ' refreshes only when the name matches exactly.
                Me.smartBldgField = value
                Me.RaisePropertyChanged("smartBldg")
            End Set
        End Property
        
        Public Property redundant() As AttributeType
            Get
                Return Me.redundantField
            End Get
            Set
                ' The redundant flag is stored without interpretation. Any meaning it has is
                ' applied by callers or the service.
                Me.redundantField = value
                Me.RaisePropertyChanged("redundant")
            End Set
        End Property
        
        Public Property nonassignableSqft() As AttributeType
            Get
                Return Me.nonassignableSqftField
            End Get
            Set
                ' nonassignableSqft is not the difference of grossSqft and assignableSqft here. It
                ' is stored independently, and userNonassignableSqft is a separate slot again.
                Me.nonassignableSqftField = value
                Me.RaisePropertyChanged("nonassignableSqft")
            End Set
        End Property
        
        Public Property userAssignable() As AttributeType
            Get
                Return Me.userAssignableField
            End Get
            Set
                ' userAssignable and assignableSqft are different elements. Setting one leaves the
                ' other as it was.
                Me.userAssignableField = value
                Me.RaisePropertyChanged("userAssignable")
            End Set
        End Property
        
        Public Property circulationSqft() As AttributeType
            Get
                Return Me.circulationSqftField
            End Get
            Set
                ' circulationSqft is not added into occupiedSqft or any gross figure. Each area
                ' value is sent only as assigned.
                Me.circulationSqftField = value
                Me.RaisePropertyChanged("circulationSqft")
            End Set
        End Property
        
        Public Property occupiedSqft() As AttributeType
            Get
                Return Me.occupiedSqftField
            End Get
            Set
                ' Example: setting occupiedSqft, then circulationSqft, raises "occupiedSqft"
                ' followed by "circulationSqft", and only those two fields change.
                Me.occupiedSqftField = value
                Me.RaisePropertyChanged("occupiedSqft")
            End Set
        End Property
        
        ''' <summary>
        ''' No range or format check is done on latitude or longitude, or on any other property.
        ''' Whatever AttributeType is assigned, including Nothing, is stored as is.
        ''' </summary>
        Public Property latitude() As AttributeType
            Get
                Return Me.latitudeField
            End Get
            Set
                ' Setting latitude does not set longitude. A listener that needs a complete
                ' position must wait until both events have arrived, or read both properties
                ' itself.
                Me.latitudeField = value
                Me.RaisePropertyChanged("latitude")
            End Set
        End Property
        
        Public Property longitude() As AttributeType
            Get
                Return Me.longitudeField
            End Get
            Set
                ' Whatever AttributeType is assigned for longitude is kept as is. Sign and
                ' hemisphere are left to the contents.
                Me.longitudeField = value
                Me.RaisePropertyChanged("longitude")
            End Set
        End Property
        
        Public Property structureOwned() As AttributeType
            Get
                Return Me.structureOwnedField
            End Get
            Set
                ' structureOwned is not derived from ownedLeased. The two are stored and sent
                ' independently.
                Me.structureOwnedField = value
                Me.RaisePropertyChanged("structureOwned")
            End Set
        End Property
        
        Public Property landOwned() As AttributeType
            Get
                Return Me.landOwnedField
            End Get
            Set
                ' landOwned is not tied to structureOwned. Any combination of the two is accepted.
                Me.landOwnedField = value
                Me.RaisePropertyChanged("landOwned")
            End Set
        End Property
        
        Public Property coClass() As AttributeType
            Get
                Return Me.coClassField
            End Get
            Set
                ' The name passed, "coClass", must stay identical to the property name.
                ' RaisePropertyChanged forwards it unchanged.
                Me.coClassField = value
                Me.RaisePropertyChanged("coClass")
            End Set
        End Property
        
        Public Property bfmsCode() As AttributeType
            Get
                Return Me.bfmsCodeField
            End Get
            Set
                ' The code is stored as given, with no lookup or validation against any list.
                Me.bfmsCodeField = value
                Me.RaisePropertyChanged("bfmsCode")
            End Set
        End Property
        
        Public Property cableVault() As AttributeType
            Get
                Return Me.cableVaultField
            End Get
            Set
                ' The assignment happens before the event. A handler reading cableVault inside its
                ' callback already sees this value.
                Me.cableVaultField = value
                Me.RaisePropertyChanged("cableVault")
            End Set
        End Property
        
        Public Property taxCode() As AttributeType
            Get
                Return Me.taxCodeField
            End Get
            Set
                ' taxCode is independent of the cost and value properties. Nothing here applies
                ' tax to any amount.
                Me.taxCodeField = value
                Me.RaisePropertyChanged("taxCode")
            End Set
        End Property
        
        Public Property tower() As AttributeType
            Get
                Return Me.towerField
            End Get
            Set
                ' Reading tower after a response has been deserialized gives the service's
                ' element, or Nothing when the response omitted it.
                Me.towerField = value
                Me.RaisePropertyChanged("tower")
            End Set
        End Property
        
        Public Property standbyPower() As AttributeType
            Get
                Return Me.standbyPowerField
            End Get
            Set
                ' Each set raises "standbyPower" once, in subscription order across all handlers.
                Me.standbyPowerField = value
                Me.RaisePropertyChanged("standbyPower")
            End Set
        End Property
        
        Public Property clientParking() As AttributeType
            Get
                Return Me.clientParkingField
            End Get
            Set
                ' clientParking and employeeParking are separate slots. Neither is summed into
                ' parking.
                Me.clientParkingField = value
                Me.RaisePropertyChanged("clientParking")
            End Set
        End Property
        
        Public Property employeeParking() As AttributeType
            Get
                Return Me.employeeParkingField
            End Get
            Set
                ' Assigning Nothing clears employeeParking. The next request then omits it, and
                ' the event still fires so listeners can react to the cleared value.
                Me.employeeParkingField = value
                Me.RaisePropertyChanged("employeeParking")
            End Set
        End Property
        
        Public Property clientParkMat() As AttributeType
            Get
                Return Me.clientParkMatField
            End Get
            Set
                ' clientParkMat is a separate element from clientParking. Changing one does not
                ' touch the other.
                Me.clientParkMatField = value
                Me.RaisePropertyChanged("clientParkMat")
            End Set
        End Property
        
        Public Property empParkMat() As AttributeType
            Get
                Return Me.empParkMatField
            End Get
            Set
                ' The literal "empParkMat" is what handlers receive. It matches this property's
                ' name exactly as declared.
                Me.empParkMatField = value
                Me.RaisePropertyChanged("empParkMat")
            End Set
        End Property
        
        Public Property otherParking() As AttributeType
            Get
                Return Me.otherParkingField
            End Get
            Set
                ' otherParking is not a remainder computed from the other parking properties. It
                ' is whatever was assigned.
                Me.otherParkingField = value
                Me.RaisePropertyChanged("otherParking")
            End Set
        End Property
        
        Public Property clientSecurity() As AttributeType
            Get
                Return Me.clientSecurityField
            End Get
            Set
                ' clientSecurity, empSecurity and bldgSecurity are three independent slots. Each
                ' raises only its own event.
                Me.clientSecurityField = value
                Me.RaisePropertyChanged("clientSecurity")
            End Set
        End Property
        
        Public Property empSecurity() As AttributeType
            Get
                Return Me.empSecurityField
            End Get
            Set
                ' A handler that throws here leaves empSecurityField already set to the new value,
                ' because the field is assigned first.
                Me.empSecurityField = value
                Me.RaisePropertyChanged("empSecurity")
            End Set
        End Property
        
        Public Property bldgSecurity() As AttributeType
            Get
                Return Me.bldgSecurityField
            End Get
            Set
                ' bldgSecurity is stored without reference to the other two security properties.
                Me.bldgSecurityField = value
                Me.RaisePropertyChanged("bldgSecurity")
            End Set
        End Property
        
        Public Property sechrsOpr() As AttributeType
            Get
                Return Me.sechrsOprField
            End Get
            Set
                ' The event name passed is "sechrsOpr" exactly as the property is spelled.
                Me.sechrsOprField = value
                Me.RaisePropertyChanged("sechrsOpr")
            End Set
        End Property
        
        Public Property foundationType() As AttributeType
            Get
                Return Me.foundationTypeField
            End Get
            Set
                ' The getter returns what was last stored. foundationType has no default, so it
                ' stays Nothing on a new record.
                Me.foundationTypeField = value
                Me.RaisePropertyChanged("foundationType")
            End Set
        End Property
        
        Public Property sscMaterial() As AttributeType
            Get
                Return Me.sscMaterialField
            End Get
            Set
                ' sscMaterial and sscSystem are separate elements. Setting one leaves the other
                ' untouched.
                Me.sscMaterialField = value
                Me.RaisePropertyChanged("sscMaterial")
            End Set
        End Property
        
        Public Property sscSystem() As AttributeType
            Get
                Return Me.sscSystemField
            End Get
            Set
                ' Listeners receive "sscSystem", so a handler filtering on the ssc prefix must
                ' still match the whole name.
                Me.sscSystemField = value
                Me.RaisePropertyChanged("sscSystem")
            End Set
        End Property
        
        Public Property bldgEnvelope() As AttributeType
            Get
                Return Me.bldgEnvelopeField
            End Get
            Set
                ' bldgEnvelope is stored as given, and no other property is derived from it.
                Me.bldgEnvelopeField = value
                Me.RaisePropertyChanged("bldgEnvelope")
            End Set
        End Property
        
        Public Property vintageYear() As AttributeType
            Get
                Return Me.vintageYearField
            End Get
            Set
                ' vintageYear is not compared with dateBuilt. Mismatched years are accepted and
                ' passed on unchanged.
                Me.vintageYearField = value
                Me.RaisePropertyChanged("vintageYear")
            End Set
        End Property
        
        Public Property roofType() As AttributeType
            Get
                Return Me.roofTypeField
            End Get
            Set
                ' roofType is a plain slot. The event fires even if the same roofType object is
                ' assigned again.
                Me.roofTypeField = value
                Me.RaisePropertyChanged("roofType")
            End Set
        End Property
        
        Public Property blobId() As AttributeType
            Get
                Return Me.blobIdField
            End Get
            Set
                ' blobId is stored as assigned. Nothing here reads or validates what the
                ' identifier refers to.
                Me.blobIdField = value
                Me.RaisePropertyChanged("blobId")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name on the wire is taken from this identifier. It must stay spelled exactly
        ''' as it is to keep matching the service.
        ''' </summary>
        Public Property baselneUsgSqft() As AttributeType
            Get
                Return Me.baselneUsgSqftField
            End Get
            Set
                ' The event name is "baselneUsgSqft", matching the property name as written. A
                ' listener expecting any other spelling will not see it.
                Me.baselneUsgSqftField = value
                Me.RaisePropertyChanged("baselneUsgSqft")
            End Set
        End Property
        
        Public Property baselineCostSqft() As AttributeType
            Get
                Return Me.baselineCostSqftField
            End Get
            Set
                ' baselineCostSqft is not multiplied by any area here. The cost per square foot is
                ' stored alone.
                Me.baselineCostSqftField = value
                Me.RaisePropertyChanged("baselineCostSqft")
            End Set
        End Property
        
        Public Property benchUsgSqft() As AttributeType
            Get
                Return Me.benchUsgSqftField
            End Get
            Set
                ' benchUsgSqft is independent of baselneUsgSqft. Comparing the bench and baseline
                ' figures is left to callers.
                Me.benchUsgSqftField = value
                Me.RaisePropertyChanged("benchUsgSqft")
            End Set
        End Property
        
        Public Property benchCostSqft() As AttributeType
            Get
                Return Me.benchCostSqftField
            End Get
            Set
                ' benchCostSqft is stored without reference to bnchUom. Unit conversion is not
                ' done here.
                Me.benchCostSqftField = value
                Me.RaisePropertyChanged("benchCostSqft")
            End Set
        End Property
        
        Public Property baseUom() As AttributeType
            Get
                Return Me.baseUomField
            End Get
            Set
                ' baseUom labels nothing automatically. Changing it does not rescale any stored
                ' area or cost.
                Me.baseUomField = value
                Me.RaisePropertyChanged("baseUom")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other properties, this name is the element name on the wire, so keep it as
        ''' written.
        ''' </summary>
        Public Property bnchUom() As AttributeType
            Get
                Return Me.bnchUomField
            End Get
            Set
                ' Assigning bnchUom raises "bnchUom" only. The bench figures it relates to are not
                ' re-sent or re-notified.
                Me.bnchUomField = value
                Me.RaisePropertyChanged("bnchUom")
            End Set
        End Property
        
        Public Property userGross() As AttributeType
            Get
                Return Me.userGrossField
            End Get
            Set
                ' userGross is separate from grossSqft and locationGrossSqft. Each keeps its own
                ' value.
                Me.userGrossField = value
                Me.RaisePropertyChanged("userGross")
            End Set
        End Property
        
        Public Property userRentable() As AttributeType
            Get
                Return Me.userRentableField
            End Get
            Set
                ' userRentable is not compared with rentableSqft. Both may be set to different
                ' values and both are sent.
                Me.userRentableField = value
                Me.RaisePropertyChanged("userRentable")
            End Set
        End Property
        
        Public Property userUseable() As AttributeType
            Get
                Return Me.userUseableField
            End Get
            Set
                ' The event literal "userUseable" matches the property as declared, which differs
                ' from usableSqft's stem. Listeners must use each name as written.
                Me.userUseableField = value
                Me.RaisePropertyChanged("userUseable")
            End Set
        End Property
        
        Public Property cadDrawing() As AttributeType
            Get
                Return Me.cadDrawingField
            End Get
            Set
                ' cadDrawing holds only the assigned AttributeType. No drawing data is opened or
                ' loaded by this class.
                Me.cadDrawingField = value
                Me.RaisePropertyChanged("cadDrawing")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting any other property does not touch editDate. A caller that wants the edit time or
        ''' clerk sent must set them explicitly.
        ''' </summary>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' editDate is not stamped when a setter runs. A record edited in memory keeps its
                ' old editDate until a caller assigns a new one.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                ' editClerk is independent of entryClerk. Setting one never copies into the other.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' No property here is derived from another. Setting one area value does not update or
        ''' check the related gross, rentable, usable, assignable or survey values. No event is
        ''' raised for those others either.
        ''' </summary>
        Public Property grossSqft() As AttributeType
            Get
                Return Me.grossSqftField
            End Get
            Set
                ' Example: setting grossSqft to a value smaller than usableSqft is accepted. Both
                ' are stored and sent as given, and only "grossSqft" is raised.
                Me.grossSqftField = value
                Me.RaisePropertyChanged("grossSqft")
            End Set
        End Property
        
        Public Property rentableSqft() As AttributeType
            Get
                Return Me.rentableSqftField
            End Get
            Set
                ' The event carries "rentableSqft". A handler that recomputes totals must re-read
                ' the other area properties itself.
                Me.rentableSqftField = value
                Me.RaisePropertyChanged("rentableSqft")
            End Set
        End Property
        
        Public Property usableSqft() As AttributeType
            Get
                Return Me.usableSqftField
            End Get
            Set
                ' usableSqft is stored as given. The getter for userUseable is unaffected by it.
                Me.usableSqftField = value
                Me.RaisePropertyChanged("usableSqft")
            End Set
        End Property
        
        Public Property assignableSqft() As AttributeType
            Get
                Return Me.assignableSqftField
            End Get
            Set
                ' assignableSqft and userAssignable remain separate elements on the wire.
                Me.assignableSqftField = value
                Me.RaisePropertyChanged("assignableSqft")
            End Set
        End Property
        
        Public Property locationGrossSqft() As AttributeType
            Get
                Return Me.locationGrossSqftField
            End Get
            Set
                ' locationGrossSqft is not summed from grossSqft values. It holds what was
                ' assigned or read back.
                Me.locationGrossSqftField = value
                Me.RaisePropertyChanged("locationGrossSqft")
            End Set
        End Property
        
        Public Property userNonassignableSqft() As AttributeType
            Get
                Return Me.userNonassignableSqftField
            End Get
            Set
                ' userNonassignableSqft is a different element from nonassignableSqft, and this
                ' setter changes only its own field.
                Me.userNonassignableSqftField = value
                Me.RaisePropertyChanged("userNonassignableSqft")
            End Set
        End Property
        
        Public Property bldgDirections() As AttributeType
            Get
                Return Me.bldgDirectionsField
            End Get
            Set
                ' bldgDirections is stored as given, with no length limit applied in this class.
                Me.bldgDirectionsField = value
                Me.RaisePropertyChanged("bldgDirections")
            End Set
        End Property
        
        Public Property fireDept() As AttributeType
            Get
                Return Me.fireDeptField
            End Get
            Set
                ' fireDept and fireDeptPhone are set separately. Assigning one leaves the other
                ' unchanged and raises one event.
                Me.fireDeptField = value
                Me.RaisePropertyChanged("fireDept")
            End Set
        End Property
        
        Public Property fireDeptPhone() As AttributeType
            Get
                Return Me.fireDeptPhoneField
            End Get
            Set
                ' The phone value is not reformatted or validated here.
                Me.fireDeptPhoneField = value
                Me.RaisePropertyChanged("fireDeptPhone")
            End Set
        End Property
        
        Public Property police() As AttributeType
            Get
                Return Me.policeField
            End Get
            Set
                ' police and policePhone are independent, like the fire department pair.
                Me.policeField = value
                Me.RaisePropertyChanged("police")
            End Set
        End Property
        
        Public Property policePhone() As AttributeType
            Get
                Return Me.policePhoneField
            End Get
            Set
                ' The event name "policePhone" lets a listener tell this change apart from
                ' "police".
                Me.policePhoneField = value
                Me.RaisePropertyChanged("policePhone")
            End Set
        End Property
        
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                ' linkTranxNum is kept as assigned. Nothing here generates or increments it.
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        Public Property docId() As AttributeType
            Get
                Return Me.docIdField
            End Get
            Set
                ' docId is stored without any check for uniqueness across records.
                Me.docIdField = value
                Me.RaisePropertyChanged("docId")
            End Set
        End Property
        
        ''' <summary>
        ''' af1 through af16 are sixteen properties with the same shape. Each name is its own
        ''' element on the wire, so they cannot be renumbered or merged into a collection without
        ''' changing the messages.
        ''' </summary>
        Public Property af1() As AttributeType
            Get
                Return Me.af1Field
            End Get
            Set
                ' Example: x.af1 = v stores v only in af1Field and raises "af1". af2 through af16
                ' keep their prior values.
                Me.af1Field = value
                Me.RaisePropertyChanged("af1")
            End Set
        End Property
        
        Public Property af2() As AttributeType
            Get
                Return Me.af2Field
            End Get
            Set
                ' Each af property raises its own name. A listener that cares about all sixteen
                ' must match "af1" through "af16" individually.
                Me.af2Field = value
                Me.RaisePropertyChanged("af2")
            End Set
        End Property
        
        Public Property af3() As AttributeType
            Get
                Return Me.af3Field
            End Get
            Set
                ' Unset af properties stay Nothing and are omitted, so a request can carry any
                ' subset of the sixteen.
                Me.af3Field = value
                Me.RaisePropertyChanged("af3")
            End Set
        End Property
        
        Public Property af4() As AttributeType
            Get
                Return Me.af4Field
            End Get
            Set
                ' The literal "af4" must match the property name. Copying a setter to make a new
                ' af property requires changing both the field and this string.
                Me.af4Field = value
                Me.RaisePropertyChanged("af4")
            End Set
        End Property
        
        Public Property af5() As AttributeType
            Get
                Return Me.af5Field
            End Get
            Set
                ' af5 holds whatever was assigned, and the class applies no meaning to its
                ' contents.
                Me.af5Field = value
                Me.RaisePropertyChanged("af5")
            End Set
        End Property
        
        Public Property af6() As AttributeType
            Get
                Return Me.af6Field
            End Get
            Set
                ' Assigning Nothing to af6 removes it from the next request, and "af6" is still
                ' raised.
                Me.af6Field = value
                Me.RaisePropertyChanged("af6")
            End Set
        End Property
        
        Public Property af7() As AttributeType
            Get
                Return Me.af7Field
            End Get
            Set
                ' As with every setter, af7Field is written before the handlers run.
                Me.af7Field = value
                Me.RaisePropertyChanged("af7")
            End Set
        End Property
        
        Public Property af8() As AttributeType
            Get
                Return Me.af8Field
            End Get
            Set
                ' af8 is not linked to any other af slot.
                Me.af8Field = value
                Me.RaisePropertyChanged("af8")
            End Set
        End Property
        
        Public Property af9() As AttributeType
            Get
                Return Me.af9Field
            End Get
            Set
                ' A response lacking an af9 element leaves this property Nothing after
                ' deserialization.
                Me.af9Field = value
                Me.RaisePropertyChanged("af9")
            End Set
        End Property
        
        Public Property af10() As AttributeType
            Get
                Return Me.af10Field
            End Get
            Set
                ' Two-digit names like "af10" are distinct strings. A listener matching on a "af1"
                ' prefix would also catch af10 through af16.
                Me.af10Field = value
                Me.RaisePropertyChanged("af10")
            End Set
        End Property
        
        Public Property af11() As AttributeType
            Get
                Return Me.af11Field
            End Get
            Set
                ' af11 is stored and notified exactly like the others in the group.
                Me.af11Field = value
                Me.RaisePropertyChanged("af11")
            End Set
        End Property
        
        Public Property af12() As AttributeType
            Get
                Return Me.af12Field
            End Get
            Set
                ' Reassigning af12 with the same object still raises "af12".
                Me.af12Field = value
                Me.RaisePropertyChanged("af12")
            End Set
        End Property
        
        Public Property af13() As AttributeType
            Get
                Return Me.af13Field
            End Get
            Set
                ' af13 keeps its value until another assignment replaces it. Nothing resets it.
                Me.af13Field = value
                Me.RaisePropertyChanged("af13")
            End Set
        End Property
        
        Public Property af14() As AttributeType
            Get
                Return Me.af14Field
            End Get
            Set
                ' The event name passed is "af14".
                Me.af14Field = value
                Me.RaisePropertyChanged("af14")
            End Set
        End Property
        
        Public Property af15() As AttributeType
            Get
                Return Me.af15Field
            End Get
            Set
                ' af15 is independent of af16 and of the lower-numbered slots.
                Me.af15Field = value
                Me.RaisePropertyChanged("af15")
            End Set
        End Property
        
        Public Property af16() As AttributeType
            Get
                Return Me.af16Field
            End Get
            Set
                ' af16 is the last of the group. A further af slot would need its own field,
                ' property and name literal.
                Me.af16Field = value
                Me.RaisePropertyChanged("af16")
            End Set
        End Property
        
        Public Property deprFactor() As AttributeType
            Get
                Return Me.deprFactorField
            End Get
            Set
                ' deprFactor is stored without range checking. A factor above one or below zero is
                ' kept as given.
                Me.deprFactorField = value
                Me.RaisePropertyChanged("deprFactor")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class computes this value. It holds whatever the caller or the service
        ''' put in it.
        ''' </summary>
        Public Property surveySqftRollup() As AttributeType
            Get
                Return Me.surveySqftRollupField
            End Get
            Set
                ' The setter stores the rollup without reading any other area property, and other
                ' area values do not change it.
                Me.surveySqftRollupField = value
                Me.RaisePropertyChanged("surveySqftRollup")
            End Set
        End Property
        
        Public Property hvacType() As AttributeType
            Get
                Return Me.hvacTypeField
            End Get
            Set
                ' hvacType is stored as given, with no lookup against permitted types.
                Me.hvacTypeField = value
                Me.RaisePropertyChanged("hvacType")
            End Set
        End Property
        
        Public Property housekeepingCode() As AttributeType
            Get
                Return Me.housekeepingCodeField
            End Get
            Set
                ' The event carries "housekeepingCode". The code itself is not validated.
                Me.housekeepingCodeField = value
                Me.RaisePropertyChanged("housekeepingCode")
            End Set
        End Property
        
        Public Property exposureValue() As AttributeType
            Get
                Return Me.exposureValueField
            End Get
            Set
                ' exposureValue and exposureHazard are separate. Setting one raises only its own
                ' name.
                Me.exposureValueField = value
                Me.RaisePropertyChanged("exposureValue")
            End Set
        End Property
        
        Public Property exposureHazard() As AttributeType
            Get
                Return Me.exposureHazardField
            End Get
            Set
                ' exposureHazard is not derived from exposureValue or fireProtectionClass.
                Me.exposureHazardField = value
                Me.RaisePropertyChanged("exposureHazard")
            End Set
        End Property
        
        Public Property fireProtectionClass() As AttributeType
            Get
                Return Me.fireProtectionClassField
            End Get
            Set
                ' fireProtectionClass is stored as assigned, and no class table is consulted.
                Me.fireProtectionClassField = value
                Me.RaisePropertyChanged("fireProtectionClass")
            End Set
        End Property
        
        Public Property constructionType() As AttributeType
            Get
                Return Me.constructionTypeField
            End Get
            Set
                ' constructionType is independent of foundationType, roofType and the ssc
                ' properties.
                Me.constructionTypeField = value
                Me.RaisePropertyChanged("constructionType")
            End Set
        End Property
        
        Public Property gisLayer() As AttributeType
            Get
                Return Me.gisLayerField
            End Get
            Set
                ' gisLayer holds what was assigned. latitude and longitude are not read or updated
                ' when it changes.
                Me.gisLayerField = value
                Me.RaisePropertyChanged("gisLayer")
            End Set
        End Property
        
        Public Property angle() As AttributeType
            Get
                Return Me.angleField
            End Get
            Set
                ' angle is stored without unit conversion or range wrapping.
                Me.angleField = value
                Me.RaisePropertyChanged("angle")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last property, so its element is written after all the others. A property
        ''' added below it would be serialized after this one.
        ''' </summary>
        Public Property climateZone() As AttributeType
            Get
                Return Me.climateZoneField
            End Get
            Set
                ' Example: after a response is read, climateZone reflects the service's element,
                ' or Nothing if that element was missing. Assigning it raises "climateZone".
                Me.climateZoneField = value
                Me.RaisePropertyChanged("climateZone")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the only place the event is raised. It is Protected so a derived class can
        ''' signal a change of its own, with the same rule that the name must match a property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread that called the setter, and in subscription
            ' order. If a handler throws, the exception leaves the setter after the field has
            ' already been assigned, so the new value stays stored even though the caller sees a
            ' failure. With no subscribers, RaiseEvent does nothing and the set still succeeds.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
