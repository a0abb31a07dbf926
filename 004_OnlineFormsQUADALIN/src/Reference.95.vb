''' <summary>
''' Defines plain data records that XmlSerializer maps to anonymous XML types in one fixed service
''' namespace, so each class's property names are the element names exchanged with that service. The
''' Attributes classes hold flat sets of AttributeType values, with one private field behind each
''' public property. The Details classes either carry arrays of child record types, as
''' AeSBldCTypeDetails does with fifteen lists, or carry no data at all. Every setter first stores
''' the new value and then calls the class's protected RaisePropertyChanged, which raises
''' INotifyPropertyChanged.PropertyChanged with the property name as a string literal. No class
''' validates, converts or links its values, and instances share no state with one another.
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
    ''' Backing store for regionCode. Like every field in these classes it is private, so
    ''' XmlSerializer never touches it directly and reads and writes it only through the public
    ''' property. The setter, and with it the change event, therefore also runs for each element
    ''' read during deserialization.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    ''' <summary>
    ''' Holds Nothing until a value is assigned, because the explicit constructor below only calls
    ''' the base constructor and sets no field.
    ''' </summary>
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private bldgStatusField As AttributeType
    
    Private bldgClassField As AttributeType
    
    Private propTypeField As AttributeType
    
    ''' <summary>
    ''' Held as AttributeType rather than Date, so this class parses and checks nothing. A missing
    ''' or malformed date passes through unchanged, and turning it into a real date is left to
    ''' whoever reads the value.
    ''' </summary>
    Private entryDateField As AttributeType
    
    Private entryClerkField As AttributeType
    
    ''' <summary>
    ''' addr1 and addr2 are two independent slots with no ordering or fallback between them. Setting
    ''' addr2 while addr1 is Nothing is accepted as is.
    ''' </summary>
    Private addr1Field As AttributeType
    
    Private addr2Field As AttributeType
    
    Private bldgCityField As AttributeType
    
    Private bldgCountyField As AttributeType
    
    Private bldgStateCodeField As AttributeType
    
    Private bldgZipField As AttributeType
    
    Private countryField As AttributeType
    
    ''' <summary>
    ''' Stored exactly as received. No property here is derived from it, so changing it raises a
    ''' notification for ownedLeased alone.
    ''' </summary>
    Private ownedLeasedField As AttributeType
    
    Private dateOccupiedField As AttributeType
    
    Private datePurchasedField As AttributeType
    
    ''' <summary>
    ''' Monetary values such as this one, costOfLand, costOfBldg, apprValue, estValue and bookValue
    ''' have no sign, scale or currency checks. A negative amount is kept as given.
    ''' </summary>
    Private purchasePriceField As AttributeType
    
    Private acresField As AttributeType
    
    Private parkingField As AttributeType
    
    Private maxCostField As AttributeType
    
    ''' <summary>
    ''' dateBuilt, usefulLife and deprFactor are unrelated storage as far as this class goes.
    ''' Nothing computes an age, an end of life or a depreciated value from them.
    ''' </summary>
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
    ''' Latitude and longitude are separate AttributeType slots with no range check, so a value such
    ''' as 200 for latitude is stored and serialized unchanged.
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
    
    ''' <summary>
    ''' The parking and security groups that follow are each flat, independent fields. No total or
    ''' consistency between client, employee and other parking values is kept.
    ''' </summary>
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
    
    ''' <summary>
    ''' The class applies no year range or format. Any AttributeType content is accepted, including
    ''' a value later than dateBuilt.
    ''' </summary>
    Private vintageYearField As AttributeType
    
    Private roofTypeField As AttributeType
    
    Private blobIdField As AttributeType
    
    ''' <summary>
    ''' The spelling baselneUsgSqft is carried into the property name and therefore into the XML
    ''' element name. Renaming only the field is harmless, but renaming the property would change
    ''' the element the service exchanges and would also require the RaisePropertyChanged literal to
    ''' change.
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
    ''' The square-footage slots from here through userNonassignableSqft keep no relation to one
    ''' another. For example, grossSqft 1000 with rentableSqft 1200 is accepted, and changing one
    ''' never raises a notification for another.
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
    ''' af1 through af16 are sixteen separate fields, not an array. Adding an af17 would need a new
    ''' field, a new property and a matching name literal in its setter, and it would also add a new
    ''' XML element.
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
    ''' Kept as AttributeType like every other value here, so no numeric range such as 0 to 1 is
    ''' enforced on it.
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
    ''' Last field of this record. Any field added after it needs its own property, because
    ''' XmlSerializer ignores private fields.
    ''' </summary>
    Private climateZoneField As AttributeType
    
    ''' <summary>
    ''' Public parameterless constructor that XmlSerializer needs in order to create instances while
    ''' reading XML. Replacing it with a constructor that takes parameters, without keeping one that
    ''' takes none, would make deserialization of this type fail.
    ''' </summary>
    Public Sub New()
        ' Calls only Object's constructor and initializes nothing else, so a fresh instance has
        ' every property equal to Nothing until it is set or filled from XML.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' With no XmlElement attribute, the property name regionCode is used verbatim as the child
    ''' element name, so renaming the property changes the XML contract.
    ''' </summary>
    Public Property regionCode() As AttributeType
        Get
            ' Returns the stored value as is, with no lazy creation and no default, so a caller
            ' reading this before any assignment gets Nothing.
            Return Me.regionCodeField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads regionCode
            ' inside its callback already sees the new value. Swapping the two lines would let
            ' handlers observe the old value.
            Me.regionCodeField = value
            ' The literal must match the property name exactly, including case. For example, a
            ' handler that filters on e.PropertyName = "regionCode" would stop firing if this
            ' string were changed to "RegionCode".
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            ' There is no equality check before assigning. Assigning the same facId object twice
            ' in a row stores it twice and raises two notifications.
            Me.facIdField = value
            ' Raised on every assignment, including an assignment of Nothing. A listener cannot
            ' tell from the event alone whether the value was cleared or replaced.
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            ' Assignment to Nothing is allowed. This class keeps no required-field rule, even for
            ' values that look like identifiers.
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
            ' Each call builds a new PropertyChangedEventArgs, so setting a property in a loop of
            ' 1000 iterations allocates 1000 argument objects, even when no handler is attached.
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
    
    Public Property entryDate() As AttributeType
        Get
            Return Me.entryDateField
        End Get
        Set
            Me.entryDateField = value
            ' entryDate and entryClerk are set independently. Assigning one never changes or
            ' clears the other.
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
    
    Public Property addr1() As AttributeType
        Get
            Return Me.addr1Field
        End Get
        Set
            Me.addr1Field = value
            ' The handler's sender is this instance, so a single handler attached to several
            ' records can tell which record's addr1 changed.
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
            ' No normalization happens between the setter and the event, so the value a handler
            ' reads back is exactly the object that was assigned.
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
    
    Public Property purchasePrice() As AttributeType
        Get
            Return Me.purchasePriceField
        End Get
        Set
            Me.purchasePriceField = value
            ' Because the field is written before the event, a handler that throws leaves
            ' purchasePrice already updated while the exception propagates back to the caller of
            ' the setter. During deserialization, that caller is XmlSerializer.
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
            ' Changing dateBuilt raises only "dateBuilt". Listeners that display values worked out
            ' from dateBuilt and usefulLife must react to both names themselves.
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
            ' apprValue, estValue and bookValue are independent. Setting estValue here does not
            ' refresh or recompute either of the others.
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
    
    Public Property latitude() As AttributeType
        Get
            Return Me.latitudeField
        End Get
        Set
            Me.latitudeField = value
            ' Setting latitude and then longitude produces two separate notifications. A handler
            ' that runs on the first one sees the new latitude paired with the old longitude.
            Me.RaisePropertyChanged("latitude")
        End Set
    End Property
    
    Public Property longitude() As AttributeType
        Get
            Return Me.longitudeField
        End Get
        Set
            Me.longitudeField = value
            ' Raised after longitude is stored. This is the point at which both coordinates hold
            ' new values, if latitude was set first.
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
            ' Stored as received. The class neither loads nor validates whatever blobId refers to.
            Me.RaisePropertyChanged("blobId")
        End Set
    End Property
    
    Public Property baselneUsgSqft() As AttributeType
        Get
            Return Me.baselneUsgSqftField
        End Get
        Set
            Me.baselneUsgSqftField = value
            ' The literal repeats the property's own spelling, baselneUsgSqft, which is what keeps
            ' it in step with the property name.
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
            ' bnchUom and baseUom are separate slots. No unit conversion between baseline and
            ' bench values is done here.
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
    
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' editDate is not touched automatically when other properties change. Editing addr1,
            ' for instance, leaves editDate at whatever was last assigned to it.
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            ' Likewise, editClerk changes only through this setter and is not filled in by any
            ' other member of the class.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Property grossSqft() As AttributeType
        Get
            Return Me.grossSqftField
        End Get
        Set
            Me.grossSqftField = value
            ' Only "grossSqft" is announced. No roll-up into locationGrossSqft or surveySqftRollup
            ' is triggered.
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
    
    Public Property af1() As AttributeType
        Get
            Return Me.af1Field
        End Get
        Set
            Me.af1Field = value
            ' Each af slot raises its own name, so "af1" notifications cannot be confused with
            ' "af10" through "af16". Matching on the full string is enough to tell them apart.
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
            ' Last of the sixteen af slots. Its literal "af16" must stay equal to the property
            ' name, as with every setter here.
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
            ' No unit or range such as 0 to 360 is applied to angle before it is stored or
            ' announced.
            Me.RaisePropertyChanged("angle")
        End Set
    End Property
    
    Public Property climateZone() As AttributeType
        Get
            Return Me.climateZoneField
        End Get
        Set
            Me.climateZoneField = value
            ' Final property setter of the class. It follows the same store-then-notify order as
            ' all the others.
            Me.RaisePropertyChanged("climateZone")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged so that binding code can observe changes. Handlers run
    ''' synchronously on the thread that called the setter, before the setter returns.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that a derived class can announce its own properties through the same event.
    ''' Each call produces exactly one event with the given name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Passes Me as sender. In Visual Basic, RaiseEvent does nothing when no handler is
        ' attached, so a record with no subscribers needs no null check here.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the child collections for one record as fifteen arrays, one per child type. Each array is
''' written as a wrapper element named after the property, with one item element per entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=True)> _
Public Class AeSBldCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing. When serialized, a Nothing array produces no wrapper element at all,
    ''' while an empty array produces an empty wrapper element, so callers should choose between the
    ''' two deliberately.
    ''' </summary>
    Private aeBLocDListField() As AeBLocDType
    
    ''' <summary>
    ''' Like each list field here, this holds a plain fixed-length array reference. Growing the list
    ''' means building a new array and assigning it through the property.
    ''' </summary>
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
    ''' Sets the item element name to aeBLocD. IsNullable:=false means a Nothing entry inside the
    ''' array is skipped when writing, rather than written as an empty nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocD", IsNullable:=false)>  _
    Public Property aeBLocDList() As AeBLocDType()
        Get
            ' Returns the live array, not a copy. Changing an element through the returned
            ' reference alters this record's data without raising PropertyChanged.
            Return Me.aeBLocDListField
        End Get
        Set
            ' Stores the caller's array reference. Later changes the caller makes to that same
            ' array show through this property, with no notification.
            Me.aeBLocDListField = value
            ' Fires once per array assignment. For example, replacing a 2-item array with a 3-item
            ' array after adding one entry raises a single "aeBLocDList" event.
            Me.RaisePropertyChanged("aeBLocDList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeGisBldg", IsNullable:=false)>  _
    Public Property aeGisBldgList() As AeGisBldgType()
        Get
            ' The same rules apply to every list property here: a getter returns the shared array,
            ' and only a new assignment raises an event.
            Return Me.aeGisBldgListField
        End Get
        Set
            Me.aeGisBldgListField = value
            ' The name string must match the property name aeGisBldgList, or listeners filtering
            ' on that name will not react.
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
            ' Raised even when value is Nothing. Clearing the accounts list therefore notifies
            ' listeners just as replacing it does.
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
            ' Removing one contact from the array requires assigning a shorter array. This line
            ' then reports the change, for example going from 4 contacts to 3.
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
            ' A listener sees only that the list reference changed, not which entries were added
            ' or removed.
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
            ' Element names for this list come from the attribute on the property, aeSBldH for
            ' each item, and not from the item type's own name.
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
            ' The XML item name aeSBldP and this literal are two separate strings. Renaming the
            ' property does not rename the items.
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
            ' Assigning the same array object again still raises "aeSFlrDList", since the setter
            ' does not compare references.
            Me.RaisePropertyChanged("aeSFlrDList")
        End Set
    End Property
    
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
            ' The Utl and Um distribution lists and their offset lists are four independent
            ' arrays. No entry in one is checked against, or kept in step with, another.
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
            ' Last list property of the record. The order in which the properties are declared is
            ' the order reflection reports them, which XmlSerializer uses when no explicit Order
            ' is given.
            Me.RaisePropertyChanged("aeUmBldDistOffsetList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same INotifyPropertyChanged event as the Attributes class, but a separate event on this
    ''' instance. Subscribing to one record does not observe the other.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no handlers attached this is a no-op, so deserializing a record whose lists nobody
        ' observes costs only the argument allocation.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Flat record of 68 AttributeType values: five leading slots shared with AeSPcoDUdfTypeAttributes,
''' a programCd slot, sixty numbered custom slots and an edit stamp pair. No constructor is written,
''' so Visual Basic provides the public parameterless one that XmlSerializer needs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSLocProgramUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is a distinct field from the regionCode fields in the other classes. Setting it on this
    ''' record never affects a AeSBldCTypeAttributes instance, even though the element names match.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locIdField As AttributeType
    
    ''' <summary>
    ''' seq is held as AttributeType, so no ordering or uniqueness among sequence values is enforced
    ''' across records.
    ''' </summary>
    Private seqField As AttributeType
    
    Private programCdField As AttributeType
    
    ''' <summary>
    ''' The custom slots are zero-padded to three digits, and the padding is part of the element
    ''' name: XML must say custom001, not custom1.
    ''' </summary>
    Private custom001Field As AttributeType
    
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private custom007Field As AttributeType
    
    Private custom008Field As AttributeType
    
    Private custom009Field As AttributeType
    
    Private custom010Field As AttributeType
    
    Private custom011Field As AttributeType
    
    Private custom012Field As AttributeType
    
    Private custom013Field As AttributeType
    
    Private custom014Field As AttributeType
    
    Private custom015Field As AttributeType
    
    Private custom016Field As AttributeType
    
    Private custom017Field As AttributeType
    
    Private custom018Field As AttributeType
    
    Private custom019Field As AttributeType
    
    Private custom020Field As AttributeType
    
    Private custom021Field As AttributeType
    
    Private custom022Field As AttributeType
    
    Private custom023Field As AttributeType
    
    Private custom024Field As AttributeType
    
    Private custom025Field As AttributeType
    
    Private custom026Field As AttributeType
    
    Private custom027Field As AttributeType
    
    Private custom028Field As AttributeType
    
    Private custom029Field As AttributeType
    
    Private custom030Field As AttributeType
    
    Private custom031Field As AttributeType
    
    Private custom032Field As AttributeType
    
    Private custom033Field As AttributeType
    
    Private custom034Field As AttributeType
    
    Private custom035Field As AttributeType
    
    Private custom036Field As AttributeType
    
    Private custom037Field As AttributeType
    
    Private custom038Field As AttributeType
    
    Private custom039Field As AttributeType
    
    Private custom040Field As AttributeType
    
    Private custom041Field As AttributeType
    
    Private custom042Field As AttributeType
    
    Private custom043Field As AttributeType
    
    Private custom044Field As AttributeType
    
    Private custom045Field As AttributeType
    
    Private custom046Field As AttributeType
    
    Private custom047Field As AttributeType
    
    Private custom048Field As AttributeType
    
    Private custom049Field As AttributeType
    
    Private custom050Field As AttributeType
    
    Private custom051Field As AttributeType
    
    Private custom052Field As AttributeType
    
    Private custom053Field As AttributeType
    
    Private custom054Field As AttributeType
    
    Private custom055Field As AttributeType
    
    Private custom056Field As AttributeType
    
    Private custom057Field As AttributeType
    
    Private custom058Field As AttributeType
    
    Private custom059Field As AttributeType
    
    ''' <summary>
    ''' custom060 is the highest numbered slot. A value sent for a slot beyond it has no property to
    ''' land in.
    ''' </summary>
    Private custom060Field As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            ' Returns Nothing until the property is set or read from XML, just like every getter
            ' in this class.
            Return Me.regionCodeField
        End Get
        Set
            ' Written before notifying, so a handler already reads the new regionCode when the
            ' event fires.
            Me.regionCodeField = value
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
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            ' Each of these setters raises exactly one event naming only itself. Setting locId
            ' does not announce any composite identity built from regionCode, facId, bldg and
            ' locId.
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property programCd() As AttributeType
        Get
            ' programCd exists on this record only. AeSPcoDUdfTypeAttributes has the same leading
            ' slots without it.
            Return Me.programCdField
        End Get
        Set
            Me.programCdField = value
            ' The literal "programCd" must stay in step with the property name for name-based
            ' listeners.
            Me.RaisePropertyChanged("programCd")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' Notifications for the custom slots carry the padded name, so a listener comparing
            ' against "custom1" will never match.
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            ' No type or format is attached to any custom slot. The meaning of custom011 is not
            ' fixed by this class.
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            ' Assigning Nothing clears the slot and still raises "custom021".
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            ' As with every setter here, repeated assignment of an unchanged value still produces
            ' a notification each time.
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            ' A handler that throws leaves custom041 already updated, because the field is written
            ' on the line before.
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            ' Each custom slot has its own field, property and literal. Changing the numbering
            ' would have to touch all three, and it would change the XML element name too.
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            ' Final custom slot setter. It announces "custom060".
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' editDate is not refreshed by changes to the custom slots. It changes only when
            ' assigned here.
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
            ' editClerk is likewise set only through this property, never as a side effect of
            ' another setter.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attached here observe only this record's 68 properties.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a subclass can reuse it to announce extra properties under their exact names.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSLocProgramUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSLocProgramUdfTypeDetails carries no data properties, so it serializes as an empty
    ''' element. It still implements INotifyPropertyChanged, which requires this event to be
    ''' declared.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected helper for raising the event. A subclass that adds properties can call it with
    ''' their names.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Namespace:= written without brackets sets the same XmlTypeAttribute property as [Namespace]:= in
''' the classes above, so this type maps into the same XML namespace. The record holds 67
''' AttributeType values, with no programCd slot.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPcoDUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing, since this class relies on the implicit parameterless constructor and
    ''' sets no initial values.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locIdField As AttributeType
    
    ''' <summary>
    ''' seq accepts any AttributeType content. Nothing ties it to the seq of
    ''' AeSLocProgramUdfTypeAttributes.
    ''' </summary>
    Private seqField As AttributeType
    
    ''' <summary>
    ''' First of sixty padded custom slots, named identically to those in
    ''' AeSLocProgramUdfTypeAttributes but stored separately.
    ''' </summary>
    Private custom001Field As AttributeType
    
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private custom007Field As AttributeType
    
    Private custom008Field As AttributeType
    
    Private custom009Field As AttributeType
    
    Private custom010Field As AttributeType
    
    Private custom011Field As AttributeType
    
    Private custom012Field As AttributeType
    
    Private custom013Field As AttributeType
    
    Private custom014Field As AttributeType
    
    Private custom015Field As AttributeType
    
    Private custom016Field As AttributeType
    
    Private custom017Field As AttributeType
    
    Private custom018Field As AttributeType
    
    Private custom019Field As AttributeType
    
    Private custom020Field As AttributeType
    
    Private custom021Field As AttributeType
    
    Private custom022Field As AttributeType
    
    Private custom023Field As AttributeType
    
    Private custom024Field As AttributeType
    
    Private custom025Field As AttributeType
    
    Private custom026Field As AttributeType
    
    Private custom027Field As AttributeType
    
    Private custom028Field As AttributeType
    
    Private custom029Field As AttributeType
    
    Private custom030Field As AttributeType
    
    Private custom031Field As AttributeType
    
    Private custom032Field As AttributeType
    
    Private custom033Field As AttributeType
    
    Private custom034Field As AttributeType
    
    Private custom035Field As AttributeType
    
    Private custom036Field As AttributeType
    
    Private custom037Field As AttributeType
    
    Private custom038Field As AttributeType
    
    Private custom039Field As AttributeType
    
    Private custom040Field As AttributeType
    
    Private custom041Field As AttributeType
    
    Private custom042Field As AttributeType
    
    Private custom043Field As AttributeType
    
    Private custom044Field As AttributeType
    
    Private custom045Field As AttributeType
    
    Private custom046Field As AttributeType
    
    Private custom047Field As AttributeType
    
    Private custom048Field As AttributeType
    
    Private custom049Field As AttributeType
    
    Private custom050Field As AttributeType
    
    Private custom051Field As AttributeType
    
    Private custom052Field As AttributeType
    
    Private custom053Field As AttributeType
    
    Private custom054Field As AttributeType
    
    Private custom055Field As AttributeType
    
    Private custom056Field As AttributeType
    
    Private custom057Field As AttributeType
    
    Private custom058Field As AttributeType
    
    Private custom059Field As AttributeType
    
    Private custom060Field As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' The element name regionCode comes straight from this property name, because no XmlElement
    ''' attribute renames it.
    ''' </summary>
    Public Property regionCode() As AttributeType
        Get
            ' Getter with no side effects. Reading it never raises an event.
            Return Me.regionCodeField
        End Get
        Set
            ' Stores first, then notifies on the next line, which is the same order used by every
            ' setter in the file.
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
    ''' seq is the last of the five leading slots here. The custom slots follow directly, with no
    ''' programCd between them.
    ''' </summary>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' Raises "custom001". Keeping three-digit names consistent between property and
            ' literal is what lets a handler match either one.
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            ' Custom slots are not grouped or validated together. Setting custom012 announces only
            ' custom012.
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            ' A Nothing assignment is stored and reported like any other value.
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            ' No conversion takes place here. The object assigned is the object later returned and
            ' serialized.
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            ' Each assignment allocates a new event-args object inside RaisePropertyChanged,
            ' whether or not anyone is listening.
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            ' Listeners receive this record as sender, which distinguishes it from
            ' AeSLocProgramUdfTypeAttributes instances that raise the same slot names.
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            ' Last custom slot of this record.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' editDate changes only through this setter. It is not stamped when other slots
            ' change.
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            ' editClerk changes only through this setter.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Event required by INotifyPropertyChanged. Handlers run synchronously inside each setter.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so derived classes can announce their own properties through this event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AeSPcoDUdfTypeDetails has no data members, so it reads and writes as an empty element in the
''' shared namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPcoDUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Flat record of 14 AttributeType values, five leading slots followed by usage, area, date and
''' edit fields. It relies on the implicit parameterless constructor for XmlSerializer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPcoUsgDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locIdField As AttributeType
    
    Private seqField As AttributeType
    
    ''' <summary>
    ''' subSeq is independent of seq. Nothing here orders or numbers sub-sequences.
    ''' </summary>
    Private subSeqField As AttributeType
    
    Private usageCodeField As AttributeType
    
    ''' <summary>
    ''' No 0 to 100 range is enforced, and there is no check that percentages across records add up.
    ''' Two records each holding 60 are both accepted.
    ''' </summary>
    Private usagePercentField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private locationCodeField As AttributeType
    
    ''' <summary>
    ''' sqft is stored as given, with no relation to usagePercent. Setting one does not recompute
    ''' the other.
    ''' </summary>
    Private sqftField As AttributeType
    
    ''' <summary>
    ''' startDate and endDate are separate slots. An endDate earlier than startDate is accepted and
    ''' serialized as is.
    ''' </summary>
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            ' Notifies with the literal "regionCode", which matches the property name.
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
    
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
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
    
    Public Property subSeq() As AttributeType
        Get
            Return Me.subSeqField
        End Get
        Set
            Me.subSeqField = value
            ' Reports only "subSeq". A listener that tracks both sequence slots must subscribe to
            ' both names.
            Me.RaisePropertyChanged("subSeq")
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
    
    Public Property usagePercent() As AttributeType
        Get
            Return Me.usagePercentField
        End Get
        Set
            Me.usagePercentField = value
            ' Raised on every assignment, so replacing 50 with 50 still notifies listeners.
            Me.RaisePropertyChanged("usagePercent")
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
    
    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
            ' locationCode is independent of locId. Setting one leaves the other untouched.
            Me.RaisePropertyChanged("locationCode")
        End Set
    End Property
    
    Public Property sqft() As AttributeType
        Get
            Return Me.sqftField
        End Get
        Set
            Me.sqftField = value
            ' Only "sqft" is announced. No totals held elsewhere in this record are updated.
            Me.RaisePropertyChanged("sqft")
        End Set
    End Property
    
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            ' Setting startDate never adjusts or validates endDate.
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    Public Property endDate() As AttributeType
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            ' Last setter of this record. Setting endDate before startDate is allowed, since
            ' neither checks the other.
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Same event contract as the other classes, limited to this record's 14 properties.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Builds one PropertyChangedEventArgs per call and raises it with Me as sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AeSPcoUsgDTypeDetails carries no data properties, so it appears in XML as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPcoUsgDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlOrgDistTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This record begins with seq and has no regionCode, facId or bldg slots. Its 29 values are
    ''' stored independently, with no constructor logic beyond the implicit one.
    ''' </summary>
    Private seqField As AttributeType
    
    Private utilityTypeField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private ocCodeField As AttributeType
    
    ''' <summary>
    ''' lockedDist is only stored. No setter in this class consults it, so assigning other values
    ''' works the same whether or not it is set.
    ''' </summary>
    Private lockedDistField As AttributeType
    
    Private startDateField As AttributeType
    
    ''' <summary>
    ''' expireDate is not compared with startDate. An expiry before the start is accepted.
    ''' </summary>
    Private expireDateField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' subPercent has no range or total check, so a value such as 150 is stored as given.
    ''' </summary>
    Private subPercentField As AttributeType
    
    ''' <summary>
    ''' These af slots are separate from the af slots of AeSBldCTypeAttributes even though their
    ''' names match.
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
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            ' Returns Nothing before the first assignment or deserialization.
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            ' The literal "seq" has to match the property name for name-based listeners.
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property utilityType() As AttributeType
        Get
            Return Me.utilityTypeField
        End Get
        Set
            Me.utilityTypeField = value
            ' Announces only utilityType. Dependent values are not recalculated here.
            Me.RaisePropertyChanged("utilityType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            ' companyId and deptId are not checked against each other. Each raises its own name.
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ocCode() As AttributeType
        Get
            Return Me.ocCodeField
        End Get
        Set
            Me.ocCodeField = value
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            ' Assigning lockedDist raises its event like any other slot, and it does not block
            ' later assignments to other properties.
            Me.RaisePropertyChanged("lockedDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expireDate() As AttributeType
        Get
            Return Me.expireDateField
        End Get
        Set
            Me.expireDateField = value
            ' Raised after expireDate is stored. A handler comparing dates sees the new expiry
            ' against whatever startDate currently holds.
            Me.RaisePropertyChanged("expireDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subPercent() As AttributeType
        Get
            Return Me.subPercentField
        End Get
        Set
            Me.subPercentField = value
            ' Reports "subPercent" alone. No other percentage on this record is adjusted to
            ' compensate.
            Me.RaisePropertyChanged("subPercent")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af1() As AttributeType
        Get
            Return Me.af1Field
        End Get
        Set
            Me.af1Field = value
            ' First af slot setter. It follows the usual store-then-notify order.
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
    Public Property af13() As AttributeType
        Get
            Return Me.af13Field
        End Get
        Set
            Me.af13Field = value
            Me.RaisePropertyChanged("af13")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af14() As AttributeType
        Get
            Return Me.af14Field
        End Get
        Set
            Me.af14Field = value
            Me.RaisePropertyChanged("af14")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af15() As AttributeType
        Get
            Return Me.af15Field
        End Get
        Set
            Me.af15Field = value
            Me.RaisePropertyChanged("af15")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af16() As AttributeType
        Get
            Return Me.af16Field
        End Get
        Set
            Me.af16Field = value
            ' Last af slot. Its literal "af16" must stay equal to the property name.
            Me.RaisePropertyChanged("af16")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' editDate is set only here and is never stamped automatically by other setters.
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
            ' editClerk is set only here, independent of editDate.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged for this record's 29 properties.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected helper shared by all setters above. Visual Basic's RaiseEvent skips the call when
    ''' there are no subscribers.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlOrgDistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeUtlOrgDistTypeDetails has no data properties, so it serializes as an empty element. It
    ''' declares the event because it implements INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Available to subclasses for announcing any properties they add.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
