
''' <summary>
''' Holds one record of 115 named values, each an AttributeType, and lets XmlSerializer map it to
''' and from an anonymous XML type in a fixed namespace, with change notification for data binding.
''' XmlSerializer creates the object through the public parameterless constructor, then fills it by
''' calling the public property setters, one per XML element whose name matches the property name.
''' Each property is a plain read and write of its private backing field. Each setter then calls
''' RaisePropertyChanged with the property's own name, so bound views or other listeners learn which
''' single value changed. No property reads or updates another, so the class holds no rules linking
''' its values.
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
    ''' Each private field backs the property with the same name minus the Field suffix, and every
    ''' field has type AttributeType. A new instance holds the default AttributeType value in every
    ''' field until a setter or the deserializer assigns one. For a reference-typed AttributeType, a
    ''' property left as Nothing is written as no element at all, because no IsNullable option is
    ''' declared. Renaming a field has no effect on XML or binding, because both work through the
    ''' public properties.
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
    
    Private clliField As AttributeType
    
    Private smartBldgField As AttributeType
    
    Private redundantField As AttributeType
    
    Private nonassignableSqftField As AttributeType
    
    Private userAssignableField As AttributeType
    
    Private circulationSqftField As AttributeType
    
    Private occupiedSqftField As AttributeType
    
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
    ''' The sixteen numbered fields af1Field to af16Field are handled exactly like the named ones,
    ''' with no shared array or loop. Adding or removing one means adding or removing its field, its
    ''' property and its notification string together.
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
    
    Private climateZoneField As AttributeType
    
    ''' <summary>
    ''' XmlSerializer requires a public parameterless constructor to create instances during
    ''' deserialization, so this must stay public and take no arguments. It sets nothing, which
    ''' leaves every value at its default until assigned.
    ''' </summary>
    Public Sub New()
        ' This calls Object's constructor explicitly. Because the class only inherits Object, this
        ' has no effect beyond what an implicit call would do.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Every property follows this pattern. The getter returns the backing field as stored. The
    ''' setter stores the incoming value and then raises PropertyChanged. There is no equality
    ''' check, so assigning the same value twice raises two notifications. Assigning Nothing also
    ''' raises one. If AttributeType is a reference type, changing members of the returned object
    ''' does not pass through this setter and raises nothing here.
    ''' </summary>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            ' The field is assigned before the event is raised. A handler that reads regionCode
            ' during the notification therefore sees the new value, not the old one. Reversing
            ' these two lines would give listeners stale data.
            Me.regionCodeField = value
            ' The string must match the property name exactly, because binding engines compare it
            ' with the property they watch. If the property is renamed without changing this
            ' literal, bound controls stop refreshing. A rename also changes the XML element name
            ' the serializer reads and writes.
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
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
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
            Me.RaisePropertyChanged("bldgStatus")
        End Set
    End Property
    
    Public Property bldgClass() As AttributeType
        Get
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
            Me.propTypeField = value
            Me.RaisePropertyChanged("propType")
        End Set
    End Property
    
    ''' <summary>
    ''' entryDate is stored as an AttributeType like every other member. No date parsing or range
    ''' check happens here, and nothing in this class fills it in automatically when the record is
    ''' created.
    ''' </summary>
    Public Property entryDate() As AttributeType
        Get
            Return Me.entryDateField
        End Get
        Set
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
            Me.RaisePropertyChanged("entryClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' addr1 and addr2 are independent. Setting one neither clears nor shifts the other, and each
    ''' raises only its own notification.
    ''' </summary>
    Public Property addr1() As AttributeType
        Get
            Return Me.addr1Field
        End Get
        Set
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
            Me.RaisePropertyChanged("addr2")
        End Set
    End Property
    
    Public Property bldgCity() As AttributeType
        Get
            Return Me.bldgCityField
        End Get
        Set
            Me.bldgCityField = value
            Me.RaisePropertyChanged("bldgCity")
        End Set
    End Property
    
    Public Property bldgCounty() As AttributeType
        Get
            Return Me.bldgCountyField
        End Get
        Set
            Me.bldgCountyField = value
            Me.RaisePropertyChanged("bldgCounty")
        End Set
    End Property
    
    Public Property bldgStateCode() As AttributeType
        Get
            Return Me.bldgStateCodeField
        End Get
        Set
            Me.bldgStateCodeField = value
            Me.RaisePropertyChanged("bldgStateCode")
        End Set
    End Property
    
    Public Property bldgZip() As AttributeType
        Get
            Return Me.bldgZipField
        End Get
        Set
            Me.bldgZipField = value
            Me.RaisePropertyChanged("bldgZip")
        End Set
    End Property
    
    Public Property country() As AttributeType
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
            Me.RaisePropertyChanged("country")
        End Set
    End Property
    
    Public Property ownedLeased() As AttributeType
        Get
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
            Me.dateOccupiedField = value
            Me.RaisePropertyChanged("dateOccupied")
        End Set
    End Property
    
    Public Property datePurchased() As AttributeType
        Get
            Return Me.datePurchasedField
        End Get
        Set
            Me.datePurchasedField = value
            Me.RaisePropertyChanged("datePurchased")
        End Set
    End Property
    
    ''' <summary>
    ''' purchasePrice accepts any AttributeType value without a numeric or sign check. Any
    ''' validation of amounts has to happen in AttributeType itself or in the code that assigns it.
    ''' </summary>
    Public Property purchasePrice() As AttributeType
        Get
            Return Me.purchasePriceField
        End Get
        Set
            Me.purchasePriceField = value
            Me.RaisePropertyChanged("purchasePrice")
        End Set
    End Property
    
    Public Property acres() As AttributeType
        Get
            Return Me.acresField
        End Get
        Set
            Me.acresField = value
            Me.RaisePropertyChanged("acres")
        End Set
    End Property
    
    Public Property parking() As AttributeType
        Get
            Return Me.parkingField
        End Get
        Set
            Me.parkingField = value
            Me.RaisePropertyChanged("parking")
        End Set
    End Property
    
    Public Property maxCost() As AttributeType
        Get
            Return Me.maxCostField
        End Get
        Set
            Me.maxCostField = value
            Me.RaisePropertyChanged("maxCost")
        End Set
    End Property
    
    Public Property dateBuilt() As AttributeType
        Get
            Return Me.dateBuiltField
        End Get
        Set
            Me.dateBuiltField = value
            Me.RaisePropertyChanged("dateBuilt")
        End Set
    End Property
    
    Public Property usefulLife() As AttributeType
        Get
            Return Me.usefulLifeField
        End Get
        Set
            Me.usefulLifeField = value
            Me.RaisePropertyChanged("usefulLife")
        End Set
    End Property
    
    ''' <summary>
    ''' costOfLand and costOfBldg are not summed or compared with any other value here. Changing
    ''' either raises only its own notification, so a listener showing a derived total must
    ''' recompute it on both names.
    ''' </summary>
    Public Property costOfLand() As AttributeType
        Get
            Return Me.costOfLandField
        End Get
        Set
            Me.costOfLandField = value
            Me.RaisePropertyChanged("costOfLand")
        End Set
    End Property
    
    Public Property costOfBldg() As AttributeType
        Get
            Return Me.costOfBldgField
        End Get
        Set
            Me.costOfBldgField = value
            Me.RaisePropertyChanged("costOfBldg")
        End Set
    End Property
    
    Public Property apprValue() As AttributeType
        Get
            Return Me.apprValueField
        End Get
        Set
            Me.apprValueField = value
            Me.RaisePropertyChanged("apprValue")
        End Set
    End Property
    
    Public Property estValue() As AttributeType
        Get
            Return Me.estValueField
        End Get
        Set
            Me.estValueField = value
            Me.RaisePropertyChanged("estValue")
        End Set
    End Property
    
    Public Property bookValue() As AttributeType
        Get
            Return Me.bookValueField
        End Get
        Set
            Me.bookValueField = value
            Me.RaisePropertyChanged("bookValue")
        End Set
    End Property
    
    Public Property clli() As AttributeType
        Get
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
            Me.smartBldgField = value
            Me.RaisePropertyChanged("smartBldg")
        End Set
    End Property
    
    Public Property redundant() As AttributeType
        Get
            Return Me.redundantField
        End Get
        Set
            Me.redundantField = value
            Me.RaisePropertyChanged("redundant")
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
    
    ''' <summary>
    ''' latitude and longitude are set by separate calls. Between the two assignments, a listener
    ''' reacting to the first notification sees a new latitude paired with the old longitude. Code
    ''' that needs a consistent position should act after both have changed.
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
    
    Public Property structureOwned() As AttributeType
        Get
            Return Me.structureOwnedField
        End Get
        Set
            Me.structureOwnedField = value
            Me.RaisePropertyChanged("structureOwned")
        End Set
    End Property
    
    Public Property landOwned() As AttributeType
        Get
            Return Me.landOwnedField
        End Get
        Set
            Me.landOwnedField = value
            Me.RaisePropertyChanged("landOwned")
        End Set
    End Property
    
    Public Property coClass() As AttributeType
        Get
            Return Me.coClassField
        End Get
        Set
            Me.coClassField = value
            Me.RaisePropertyChanged("coClass")
        End Set
    End Property
    
    Public Property bfmsCode() As AttributeType
        Get
            Return Me.bfmsCodeField
        End Get
        Set
            Me.bfmsCodeField = value
            Me.RaisePropertyChanged("bfmsCode")
        End Set
    End Property
    
    Public Property cableVault() As AttributeType
        Get
            Return Me.cableVaultField
        End Get
        Set
            Me.cableVaultField = value
            Me.RaisePropertyChanged("cableVault")
        End Set
    End Property
    
    Public Property taxCode() As AttributeType
        Get
            Return Me.taxCodeField
        End Get
        Set
            Me.taxCodeField = value
            Me.RaisePropertyChanged("taxCode")
        End Set
    End Property
    
    Public Property tower() As AttributeType
        Get
            Return Me.towerField
        End Get
        Set
            Me.towerField = value
            Me.RaisePropertyChanged("tower")
        End Set
    End Property
    
    Public Property standbyPower() As AttributeType
        Get
            Return Me.standbyPowerField
        End Get
        Set
            Me.standbyPowerField = value
            Me.RaisePropertyChanged("standbyPower")
        End Set
    End Property
    
    ''' <summary>
    ''' The parking-related properties, clientParking through otherParking, are unrelated to the
    ''' earlier parking property in this class. Setting one does not update or notify on the others.
    ''' </summary>
    Public Property clientParking() As AttributeType
        Get
            Return Me.clientParkingField
        End Get
        Set
            Me.clientParkingField = value
            Me.RaisePropertyChanged("clientParking")
        End Set
    End Property
    
    Public Property employeeParking() As AttributeType
        Get
            Return Me.employeeParkingField
        End Get
        Set
            Me.employeeParkingField = value
            Me.RaisePropertyChanged("employeeParking")
        End Set
    End Property
    
    Public Property clientParkMat() As AttributeType
        Get
            Return Me.clientParkMatField
        End Get
        Set
            Me.clientParkMatField = value
            Me.RaisePropertyChanged("clientParkMat")
        End Set
    End Property
    
    Public Property empParkMat() As AttributeType
        Get
            Return Me.empParkMatField
        End Get
        Set
            Me.empParkMatField = value
            Me.RaisePropertyChanged("empParkMat")
        End Set
    End Property
    
    Public Property otherParking() As AttributeType
        Get
            Return Me.otherParkingField
        End Get
        Set
            Me.otherParkingField = value
            Me.RaisePropertyChanged("otherParking")
        End Set
    End Property
    
    Public Property clientSecurity() As AttributeType
        Get
            Return Me.clientSecurityField
        End Get
        Set
            Me.clientSecurityField = value
            Me.RaisePropertyChanged("clientSecurity")
        End Set
    End Property
    
    Public Property empSecurity() As AttributeType
        Get
            Return Me.empSecurityField
        End Get
        Set
            Me.empSecurityField = value
            Me.RaisePropertyChanged("empSecurity")
        End Set
    End Property
    
    Public Property bldgSecurity() As AttributeType
        Get
            Return Me.bldgSecurityField
        End Get
        Set
            Me.bldgSecurityField = value
            Me.RaisePropertyChanged("bldgSecurity")
        End Set
    End Property
    
    Public Property sechrsOpr() As AttributeType
        Get
            Return Me.sechrsOprField
        End Get
        Set
            Me.sechrsOprField = value
            Me.RaisePropertyChanged("sechrsOpr")
        End Set
    End Property
    
    Public Property foundationType() As AttributeType
        Get
            Return Me.foundationTypeField
        End Get
        Set
            Me.foundationTypeField = value
            Me.RaisePropertyChanged("foundationType")
        End Set
    End Property
    
    Public Property sscMaterial() As AttributeType
        Get
            Return Me.sscMaterialField
        End Get
        Set
            Me.sscMaterialField = value
            Me.RaisePropertyChanged("sscMaterial")
        End Set
    End Property
    
    Public Property sscSystem() As AttributeType
        Get
            Return Me.sscSystemField
        End Get
        Set
            Me.sscSystemField = value
            Me.RaisePropertyChanged("sscSystem")
        End Set
    End Property
    
    Public Property bldgEnvelope() As AttributeType
        Get
            Return Me.bldgEnvelopeField
        End Get
        Set
            Me.bldgEnvelopeField = value
            Me.RaisePropertyChanged("bldgEnvelope")
        End Set
    End Property
    
    Public Property vintageYear() As AttributeType
        Get
            Return Me.vintageYearField
        End Get
        Set
            Me.vintageYearField = value
            Me.RaisePropertyChanged("vintageYear")
        End Set
    End Property
    
    Public Property roofType() As AttributeType
        Get
            Return Me.roofTypeField
        End Get
        Set
            Me.roofTypeField = value
            Me.RaisePropertyChanged("roofType")
        End Set
    End Property
    
    Public Property blobId() As AttributeType
        Get
            Return Me.blobIdField
        End Get
        Set
            Me.blobIdField = value
            Me.RaisePropertyChanged("blobId")
        End Set
    End Property
    
    ''' <summary>
    ''' baselneUsgSqft keeps exactly the spelling used in its property name and notification string.
    ''' That spelling is also the XML element name it maps to, so altering it changes which element
    ''' is read and written and breaks existing bindings.
    ''' </summary>
    Public Property baselneUsgSqft() As AttributeType
        Get
            Return Me.baselneUsgSqftField
        End Get
        Set
            Me.baselneUsgSqftField = value
            Me.RaisePropertyChanged("baselneUsgSqft")
        End Set
    End Property
    
    Public Property baselineCostSqft() As AttributeType
        Get
            Return Me.baselineCostSqftField
        End Get
        Set
            Me.baselineCostSqftField = value
            Me.RaisePropertyChanged("baselineCostSqft")
        End Set
    End Property
    
    Public Property benchUsgSqft() As AttributeType
        Get
            Return Me.benchUsgSqftField
        End Get
        Set
            Me.benchUsgSqftField = value
            Me.RaisePropertyChanged("benchUsgSqft")
        End Set
    End Property
    
    Public Property benchCostSqft() As AttributeType
        Get
            Return Me.benchCostSqftField
        End Get
        Set
            Me.benchCostSqftField = value
            Me.RaisePropertyChanged("benchCostSqft")
        End Set
    End Property
    
    Public Property baseUom() As AttributeType
        Get
            Return Me.baseUomField
        End Get
        Set
            Me.baseUomField = value
            Me.RaisePropertyChanged("baseUom")
        End Set
    End Property
    
    Public Property bnchUom() As AttributeType
        Get
            Return Me.bnchUomField
        End Get
        Set
            Me.bnchUomField = value
            Me.RaisePropertyChanged("bnchUom")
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
    ''' editDate and editClerk are plain stored values. No setter in this class stamps them when
    ''' another property changes, so keeping them current is the job of the code that modifies the
    ''' record.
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
    ''' grossSqft, rentableSqft, usableSqft, assignableSqft and the other area values are stored
    ''' independently. None is derived from another or checked against another; for example,
    ''' usableSqft may be set larger than grossSqft without complaint.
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
    
    Public Property bldgDirections() As AttributeType
        Get
            Return Me.bldgDirectionsField
        End Get
        Set
            Me.bldgDirectionsField = value
            Me.RaisePropertyChanged("bldgDirections")
        End Set
    End Property
    
    Public Property fireDept() As AttributeType
        Get
            Return Me.fireDeptField
        End Get
        Set
            Me.fireDeptField = value
            Me.RaisePropertyChanged("fireDept")
        End Set
    End Property
    
    Public Property fireDeptPhone() As AttributeType
        Get
            Return Me.fireDeptPhoneField
        End Get
        Set
            Me.fireDeptPhoneField = value
            Me.RaisePropertyChanged("fireDeptPhone")
        End Set
    End Property
    
    Public Property police() As AttributeType
        Get
            Return Me.policeField
        End Get
        Set
            Me.policeField = value
            Me.RaisePropertyChanged("police")
        End Set
    End Property
    
    Public Property policePhone() As AttributeType
        Get
            Return Me.policePhoneField
        End Get
        Set
            Me.policePhoneField = value
            Me.RaisePropertyChanged("policePhone")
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
    ''' af1 through af16 repeat the same getter and setter pattern. Each raises its own name, from
    ''' "af1" to "af16", so listeners can tell them apart.
    ''' </summary>
    Public Property af1() As AttributeType
        Get
            Return Me.af1Field
        End Get
        Set
            Me.af1Field = value
            Me.RaisePropertyChanged("af1")
        End Set
    End Property
    
    Public Property af2() As AttributeType
        Get
            Return Me.af2Field
        End Get
        Set
            Me.af2Field = value
            Me.RaisePropertyChanged("af2")
        End Set
    End Property
    
    Public Property af3() As AttributeType
        Get
            Return Me.af3Field
        End Get
        Set
            Me.af3Field = value
            Me.RaisePropertyChanged("af3")
        End Set
    End Property
    
    Public Property af4() As AttributeType
        Get
            Return Me.af4Field
        End Get
        Set
            Me.af4Field = value
            Me.RaisePropertyChanged("af4")
        End Set
    End Property
    
    Public Property af5() As AttributeType
        Get
            Return Me.af5Field
        End Get
        Set
            Me.af5Field = value
            Me.RaisePropertyChanged("af5")
        End Set
    End Property
    
    Public Property af6() As AttributeType
        Get
            Return Me.af6Field
        End Get
        Set
            Me.af6Field = value
            Me.RaisePropertyChanged("af6")
        End Set
    End Property
    
    Public Property af7() As AttributeType
        Get
            Return Me.af7Field
        End Get
        Set
            Me.af7Field = value
            Me.RaisePropertyChanged("af7")
        End Set
    End Property
    
    Public Property af8() As AttributeType
        Get
            Return Me.af8Field
        End Get
        Set
            Me.af8Field = value
            Me.RaisePropertyChanged("af8")
        End Set
    End Property
    
    Public Property af9() As AttributeType
        Get
            Return Me.af9Field
        End Get
        Set
            Me.af9Field = value
            Me.RaisePropertyChanged("af9")
        End Set
    End Property
    
    Public Property af10() As AttributeType
        Get
            Return Me.af10Field
        End Get
        Set
            Me.af10Field = value
            Me.RaisePropertyChanged("af10")
        End Set
    End Property
    
    Public Property af11() As AttributeType
        Get
            Return Me.af11Field
        End Get
        Set
            Me.af11Field = value
            Me.RaisePropertyChanged("af11")
        End Set
    End Property
    
    Public Property af12() As AttributeType
        Get
            Return Me.af12Field
        End Get
        Set
            Me.af12Field = value
            Me.RaisePropertyChanged("af12")
        End Set
    End Property
    
    Public Property af13() As AttributeType
        Get
            Return Me.af13Field
        End Get
        Set
            Me.af13Field = value
            Me.RaisePropertyChanged("af13")
        End Set
    End Property
    
    Public Property af14() As AttributeType
        Get
            Return Me.af14Field
        End Get
        Set
            Me.af14Field = value
            Me.RaisePropertyChanged("af14")
        End Set
    End Property
    
    Public Property af15() As AttributeType
        Get
            Return Me.af15Field
        End Get
        Set
            Me.af15Field = value
            Me.RaisePropertyChanged("af15")
        End Set
    End Property
    
    Public Property af16() As AttributeType
        Get
            Return Me.af16Field
        End Get
        Set
            Me.af16Field = value
            Me.RaisePropertyChanged("af16")
        End Set
    End Property
    
    Public Property deprFactor() As AttributeType
        Get
            Return Me.deprFactorField
        End Get
        Set
            Me.deprFactorField = value
            Me.RaisePropertyChanged("deprFactor")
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
    
    Public Property hvacType() As AttributeType
        Get
            Return Me.hvacTypeField
        End Get
        Set
            Me.hvacTypeField = value
            Me.RaisePropertyChanged("hvacType")
        End Set
    End Property
    
    Public Property housekeepingCode() As AttributeType
        Get
            Return Me.housekeepingCodeField
        End Get
        Set
            Me.housekeepingCodeField = value
            Me.RaisePropertyChanged("housekeepingCode")
        End Set
    End Property
    
    Public Property exposureValue() As AttributeType
        Get
            Return Me.exposureValueField
        End Get
        Set
            Me.exposureValueField = value
            Me.RaisePropertyChanged("exposureValue")
        End Set
    End Property
    
    Public Property exposureHazard() As AttributeType
        Get
            Return Me.exposureHazardField
        End Get
        Set
            Me.exposureHazardField = value
            Me.RaisePropertyChanged("exposureHazard")
        End Set
    End Property
    
    Public Property fireProtectionClass() As AttributeType
        Get
            Return Me.fireProtectionClassField
        End Get
        Set
            Me.fireProtectionClassField = value
            Me.RaisePropertyChanged("fireProtectionClass")
        End Set
    End Property
    
    Public Property constructionType() As AttributeType
        Get
            Return Me.constructionTypeField
        End Get
        Set
            Me.constructionTypeField = value
            Me.RaisePropertyChanged("constructionType")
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
    
    Public Property angle() As AttributeType
        Get
            Return Me.angleField
        End Get
        Set
            Me.angleField = value
            Me.RaisePropertyChanged("angle")
        End Set
    End Property
    
    ''' <summary>
    ''' climateZone is the last property. When no order attributes are present, XmlSerializer
    ''' typically writes elements in property declaration order, so moving properties around can
    ''' change the element order of the XML produced.
    ''' </summary>
    Public Property climateZone() As AttributeType
        Get
            Return Me.climateZoneField
        End Get
        Set
            Me.climateZoneField = value
            Me.RaisePropertyChanged("climateZone")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the single event that every setter reaches through RaisePropertyChanged. It
    ''' implements INotifyPropertyChanged, which data-binding frameworks subscribe to. Handlers
    ''' attached here run synchronously inside whichever setter triggered them.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each call builds a new PropertyChangedEventArgs carrying the given name. It is Protected, so
    ''' derived classes can raise notifications for their own properties through the same event.
    ''' Nothing checks that propertyName matches a real property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setters work
        ' during deserialization before anyone subscribes. If a handler throws, the exception
        ' leaves the setter after the field has already been assigned, so the new value stays
        ' stored.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
