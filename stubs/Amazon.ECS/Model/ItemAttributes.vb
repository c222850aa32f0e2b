' Stand-in for the Amazon ECS client library: the item attributes that the samples read.

Namespace Model

    Public Class ItemAttributes
        ''' <summary>
        ''' The list properties in this stub have no IsSet check or fluent With method. The real
        ''' generated model class has both, and its IsSet check is true when the list holds entries.
        ''' </summary>
        <XmlElement()> Public Property Actor As New List(Of String)
        Public Property Address As Address
        Public Function IsSetAddress() As Boolean
            Return Address IsNot Nothing
        End Function
        <XmlElement()> Public Property Age As New List(Of String)
        Public Property AmazonMaximumAge As DecimalWithUnits
        Public Function IsSetAmazonMaximumAge() As Boolean
            Return AmazonMaximumAge IsNot Nothing
        End Function
        Public Property AmazonMinimumAge As DecimalWithUnits
        Public Function IsSetAmazonMinimumAge() As Boolean
            Return AmazonMinimumAge IsNot Nothing
        End Function
        Public Property AnalogVideoFormat As String
        Public Function IsSetAnalogVideoFormat() As Boolean
            Return AnalogVideoFormat IsNot Nothing
        End Function
        Public Property ApertureModes As String
        Public Function IsSetApertureModes() As Boolean
            Return ApertureModes IsNot Nothing
        End Function
        <XmlElement()> Public Property Artist As New List(Of String)
        Public Property AspectRatio As String
        Public Function IsSetAspectRatio() As Boolean
            Return AspectRatio IsNot Nothing
        End Function
        Public Property AssemblyInstructions As String
        Public Function IsSetAssemblyInstructions() As Boolean
            Return AssemblyInstructions IsNot Nothing
        End Function
        Public Property AssemblyRequired As String
        Public Function IsSetAssemblyRequired() As Boolean
            Return AssemblyRequired IsNot Nothing
        End Function
        Public Property AudienceRating As String
        Public Function IsSetAudienceRating() As Boolean
            Return AudienceRating IsNot Nothing
        End Function
        <XmlElement()> Public Property AudioFormat As New List(Of String)
        <XmlElement()> Public Property Author As New List(Of String)
        Public Property BackFinding As String
        Public Function IsSetBackFinding() As Boolean
            Return BackFinding IsNot Nothing
        End Function
        Public Property BandMaterialType As String
        Public Function IsSetBandMaterialType() As Boolean
            Return BandMaterialType IsNot Nothing
        End Function
        Public Property BatteriesIncluded As String
        Public Function IsSetBatteriesIncluded() As Boolean
            Return BatteriesIncluded IsNot Nothing
        End Function
        Public Property BatteriesRequired As String
        Public Function IsSetBatteriesRequired() As Boolean
            Return BatteriesRequired IsNot Nothing
        End Function
        Public Property Batteries As NonNegativeIntegerWithUnits
        Public Function IsSetBatteries() As Boolean
            Return Batteries IsNot Nothing
        End Function
        Public Property BatteryDescription As String
        Public Function IsSetBatteryDescription() As Boolean
            Return BatteryDescription IsNot Nothing
        End Function
        Public Property BatteryType As String
        Public Function IsSetBatteryType() As Boolean
            Return BatteryType IsNot Nothing
        End Function
        Public Property BezelMaterialType As String
        Public Function IsSetBezelMaterialType() As Boolean
            Return BezelMaterialType IsNot Nothing
        End Function
        Public Property Binding As String
        Public Function IsSetBinding() As Boolean
            Return Binding IsNot Nothing
        End Function
        Public Property Brand As String
        Public Function IsSetBrand() As Boolean
            Return Brand IsNot Nothing
        End Function
        Public Property CalendarType As String
        Public Function IsSetCalendarType() As Boolean
            Return CalendarType IsNot Nothing
        End Function
        <XmlElement()> Public Property CameraManualFeatures As New List(Of String)
        Public Property CaseDiameter As DecimalWithUnits
        Public Function IsSetCaseDiameter() As Boolean
            Return CaseDiameter IsNot Nothing
        End Function
        Public Property CaseMaterialType As String
        Public Function IsSetCaseMaterialType() As Boolean
            Return CaseMaterialType IsNot Nothing
        End Function
        Public Property CaseThickness As DecimalWithUnits
        Public Function IsSetCaseThickness() As Boolean
            Return CaseThickness IsNot Nothing
        End Function
        Public Property CaseType As String
        Public Function IsSetCaseType() As Boolean
            Return CaseType IsNot Nothing
        End Function
        Public Property CatalogNumber As String
        Public Function IsSetCatalogNumber() As Boolean
            Return CatalogNumber IsNot Nothing
        End Function
        <XmlElement()> Public Property Category As New List(Of String)
        <XmlElement()> Public Property CategoryBin As New List(Of String)
        Public Property CDRWDescription As String
        Public Function IsSetCDRWDescription() As Boolean
            Return CDRWDescription IsNot Nothing
        End Function
        Public Property ChainType As String
        Public Function IsSetChainType() As Boolean
            Return ChainType IsNot Nothing
        End Function
        <XmlElement()> Public Property Character As New List(Of String)
        Public Property CEROAgeRating As String
        Public Function IsSetCEROAgeRating() As Boolean
            Return CEROAgeRating IsNot Nothing
        End Function
        Public Property ClaspType As String
        Public Function IsSetClaspType() As Boolean
            Return ClaspType IsNot Nothing
        End Function
        Public Property ClothingSize As String
        Public Function IsSetClothingSize() As Boolean
            Return ClothingSize IsNot Nothing
        End Function
        Public Property ClubType As String
        Public Function IsSetClubType() As Boolean
            Return ClubType IsNot Nothing
        End Function
        Public Property Color As String
        Public Function IsSetColor() As Boolean
            Return Color IsNot Nothing
        End Function
        Public Property Compatibility As String
        Public Function IsSetCompatibility() As Boolean
            Return Compatibility IsNot Nothing
        End Function
        <XmlElement()> Public Property CompatibleDevices As New List(Of String)
        Public Property ComputerHardwareType As String
        Public Function IsSetComputerHardwareType() As Boolean
            Return ComputerHardwareType IsNot Nothing
        End Function
        Public Property ComputerPlatform As String
        Public Function IsSetComputerPlatform() As Boolean
            Return ComputerPlatform IsNot Nothing
        End Function
        Public Property Connectivity As String
        Public Function IsSetConnectivity() As Boolean
            Return Connectivity IsNot Nothing
        End Function
        Public Property ContinuousShootingSpeed As DecimalWithUnits
        Public Function IsSetContinuousShootingSpeed() As Boolean
            Return ContinuousShootingSpeed IsNot Nothing
        End Function
        Public Property Country As String
        Public Function IsSetCountry() As Boolean
            Return Country IsNot Nothing
        End Function
        Public Property CPUManufacturer As String
        Public Function IsSetCPUManufacturer() As Boolean
            Return CPUManufacturer IsNot Nothing
        End Function
        Public Property CPUSpeed As DecimalWithUnits
        Public Function IsSetCPUSpeed() As Boolean
            Return CPUSpeed IsNot Nothing
        End Function
        Public Property CPUType As String
        Public Function IsSetCPUType() As Boolean
            Return CPUType IsNot Nothing
        End Function
        <XmlElement()> Public Property Creator As New List(Of Creator)
        Public Property Cuisine As String
        Public Function IsSetCuisine() As Boolean
            Return Cuisine IsNot Nothing
        End Function
        <XmlElement()> Public Property DataLinkProtocol As New List(Of String)
        Public Property DeliveryOption As String
        Public Function IsSetDeliveryOption() As Boolean
            Return DeliveryOption IsNot Nothing
        End Function
        Public Property DelayBetweenShots As DecimalWithUnits
        Public Function IsSetDelayBetweenShots() As Boolean
            Return DelayBetweenShots IsNot Nothing
        End Function
        Public Property Department As String
        Public Function IsSetDepartment() As Boolean
            Return Department IsNot Nothing
        End Function
        Public Property DeweyDecimalNumber As String
        Public Function IsSetDeweyDecimalNumber() As Boolean
            Return DeweyDecimalNumber IsNot Nothing
        End Function
        Public Property DialColor As String
        Public Function IsSetDialColor() As Boolean
            Return DialColor IsNot Nothing
        End Function
        Public Property DialWindowMaterialType As String
        Public Function IsSetDialWindowMaterialType() As Boolean
            Return DialWindowMaterialType IsNot Nothing
        End Function
        Public Property DigitalZoom As DecimalWithUnits
        Public Function IsSetDigitalZoom() As Boolean
            Return DigitalZoom IsNot Nothing
        End Function
        <XmlElement()> Public Property Director As New List(Of String)
        Public Property DisplayColorSupport As String
        Public Function IsSetDisplayColorSupport() As Boolean
            Return DisplayColorSupport IsNot Nothing
        End Function
        Public Property DisplaySize As DecimalWithUnits
        Public Function IsSetDisplaySize() As Boolean
            Return DisplaySize IsNot Nothing
        End Function
        Public Property DrumSetPieceQuantity As String
        Public Function IsSetDrumSetPieceQuantity() As Boolean
            Return DrumSetPieceQuantity IsNot Nothing
        End Function
        Public Property DVDLayers As String
        Public Function IsSetDVDLayers() As Boolean
            Return DVDLayers IsNot Nothing
        End Function
        Public Property DVDRWDescription As String
        Public Function IsSetDVDRWDescription() As Boolean
            Return DVDRWDescription IsNot Nothing
        End Function
        Public Property DVDSides As String
        Public Function IsSetDVDSides() As Boolean
            Return DVDSides IsNot Nothing
        End Function
        Public Property DPCI As String
        Public Function IsSetDPCI() As Boolean
            Return DPCI IsNot Nothing
        End Function
        Public Property EAN As String
        Public Function IsSetEAN() As Boolean
            Return EAN IsNot Nothing
        End Function
        Public Property Edition As String
        Public Function IsSetEdition() As Boolean
            Return Edition IsNot Nothing
        End Function
        <XmlElement()> Public Property EducationalFocus As New List(Of String)
        <XmlElement()> Public Property Ethnicity As New List(Of String)
        Public Property ESRBAgeRating As String
        Public Function IsSetESRBAgeRating() As Boolean
            Return ESRBAgeRating IsNot Nothing
        End Function
        Public Property ExternalDisplaySupportDescription As String
        Public Function IsSetExternalDisplaySupportDescription() As Boolean
            Return ExternalDisplaySupportDescription IsNot Nothing
        End Function
        Public Property FabricType As String
        Public Function IsSetFabricType() As Boolean
            Return FabricType IsNot Nothing
        End Function
        Public Property FaxNumber As String
        Public Function IsSetFaxNumber() As Boolean
            Return FaxNumber IsNot Nothing
        End Function
        <XmlElement()> Public Property Feature As New List(Of String)
        Public Property FilmColorType As String
        Public Function IsSetFilmColorType() As Boolean
            Return FilmColorType IsNot Nothing
        End Function
        Public Property FirstIssueLeadTime As StringWithUnits
        Public Function IsSetFirstIssueLeadTime() As Boolean
            Return FirstIssueLeadTime IsNot Nothing
        End Function
        Public Property FlavorName As String
        Public Function IsSetFlavorName() As Boolean
            Return FlavorName IsNot Nothing
        End Function
        Public Property FloppyDiskDriveDescription As String
        Public Function IsSetFloppyDiskDriveDescription() As Boolean
            Return FloppyDiskDriveDescription IsNot Nothing
        End Function
        <XmlElement()> Public Property Format As New List(Of String)
        <XmlElement()> Public Property FormFactor As New List(Of String)
        Public Property GemType As String
        Public Function IsSetGemType() As Boolean
            Return GemType IsNot Nothing
        End Function
        <XmlElement()> Public Property GemTypeSetElement As New List(Of String)
        <XmlElement()> Public Property Gender As New List(Of String)
        Public Property Genre As String
        Public Function IsSetGenre() As Boolean
            Return Genre IsNot Nothing
        End Function
        Public Property GLProductGroup As String
        Public Function IsSetGLProductGroup() As Boolean
            Return GLProductGroup IsNot Nothing
        End Function
        Public Property GolfClubFlex As String
        Public Function IsSetGolfClubFlex() As Boolean
            Return GolfClubFlex IsNot Nothing
        End Function
        Public Property GolfClubLoft As String
        Public Function IsSetGolfClubLoft() As Boolean
            Return GolfClubLoft IsNot Nothing
        End Function
        Public Property GraphicsCardInterface As String
        Public Function IsSetGraphicsCardInterface() As Boolean
            Return GraphicsCardInterface IsNot Nothing
        End Function
        Public Property GraphicsDescription As String
        Public Function IsSetGraphicsDescription() As Boolean
            Return GraphicsDescription IsNot Nothing
        End Function
        Public Property GraphicsMemorySize As DecimalWithUnits
        Public Function IsSetGraphicsMemorySize() As Boolean
            Return GraphicsMemorySize IsNot Nothing
        End Function
        Public Property GuitarAttribute As String
        Public Function IsSetGuitarAttribute() As Boolean
            Return GuitarAttribute IsNot Nothing
        End Function
        Public Property GuitarBridgeSystem As String
        Public Function IsSetGuitarBridgeSystem() As Boolean
            Return GuitarBridgeSystem IsNot Nothing
        End Function
        Public Property GuitarPickThickness As String
        Public Function IsSetGuitarPickThickness() As Boolean
            Return GuitarPickThickness IsNot Nothing
        End Function
        Public Property GuitarPickupConfiguration As String
        Public Function IsSetGuitarPickupConfiguration() As Boolean
            Return GuitarPickupConfiguration IsNot Nothing
        End Function
        Public Property HandOrientation As String
        Public Function IsSetHandOrientation() As Boolean
            Return HandOrientation IsNot Nothing
        End Function
        Public Property HardDiskCount As String
        Public Function IsSetHardDiskCount() As Boolean
            Return HardDiskCount IsNot Nothing
        End Function
        Public Property HardDiskSize As DecimalWithUnits
        Public Function IsSetHardDiskSize() As Boolean
            Return HardDiskSize IsNot Nothing
        End Function
        Public Property HardDiskInterface As String
        Public Function IsSetHardDiskInterface() As Boolean
            Return HardDiskInterface IsNot Nothing
        End Function
        Public Property HardwarePlatform As String
        Public Function IsSetHardwarePlatform() As Boolean
            Return HardwarePlatform IsNot Nothing
        End Function
        Public Property HasAutoFocus As String
        Public Function IsSetHasAutoFocus() As Boolean
            Return HasAutoFocus IsNot Nothing
        End Function
        Public Property HasBurstMode As String
        Public Function IsSetHasBurstMode() As Boolean
            Return HasBurstMode IsNot Nothing
        End Function
        Public Property HasInCameraEditing As String
        Public Function IsSetHasInCameraEditing() As Boolean
            Return HasInCameraEditing IsNot Nothing
        End Function
        Public Property HasRedEyeReduction As String
        Public Function IsSetHasRedEyeReduction() As Boolean
            Return HasRedEyeReduction IsNot Nothing
        End Function
        Public Property HasSelfTimer As String
        Public Function IsSetHasSelfTimer() As Boolean
            Return HasSelfTimer IsNot Nothing
        End Function
        Public Property HasTripodMount As String
        Public Function IsSetHasTripodMount() As Boolean
            Return HasTripodMount IsNot Nothing
        End Function
        Public Property HasVideoOut As String
        Public Function IsSetHasVideoOut() As Boolean
            Return HasVideoOut IsNot Nothing
        End Function
        Public Property HasViewfinder As String
        Public Function IsSetHasViewfinder() As Boolean
            Return HasViewfinder IsNot Nothing
        End Function
        Public Property HazardousMaterialType As String
        Public Function IsSetHazardousMaterialType() As Boolean
            Return HazardousMaterialType IsNot Nothing
        End Function
        Public Property HoursOfOperation As String
        Public Function IsSetHoursOfOperation() As Boolean
            Return HoursOfOperation IsNot Nothing
        End Function
        Public Property IncludedSoftware As String
        Public Function IsSetIncludedSoftware() As Boolean
            Return IncludedSoftware IsNot Nothing
        End Function
        Public Property IncludesMp3Player As String
        Public Function IsSetIncludesMp3Player() As Boolean
            Return IncludesMp3Player IsNot Nothing
        End Function
        Public Property Ingredients As String
        Public Function IsSetIngredients() As Boolean
            Return Ingredients IsNot Nothing
        End Function
        <XmlElement()> Public Property IngredientsSetElement As New List(Of String)
        Public Property InstrumentKey As String
        Public Function IsSetInstrumentKey() As Boolean
            Return InstrumentKey IsNot Nothing
        End Function
        <XmlElement()> Public Property Interest As New List(Of String)
        Public Property IsAdultProduct As String
        Public Function IsSetIsAdultProduct() As Boolean
            Return IsAdultProduct IsNot Nothing
        End Function
        Public Property IsAutographed As String
        Public Function IsSetIsAutographed() As Boolean
            Return IsAutographed IsNot Nothing
        End Function
        Public Property ISBN As String
        Public Function IsSetISBN() As Boolean
            Return ISBN IsNot Nothing
        End Function
        Public Property IsFragile As String
        Public Function IsSetIsFragile() As Boolean
            Return IsFragile IsNot Nothing
        End Function
        Public Property IsLabCreated As String
        Public Function IsSetIsLabCreated() As Boolean
            Return IsLabCreated IsNot Nothing
        End Function
        Public Property IsMemorabilia As String
        Public Function IsSetIsMemorabilia() As Boolean
            Return IsMemorabilia IsNot Nothing
        End Function
        Public Property ISOEquivalent As NonNegativeIntegerWithUnits
        Public Function IsSetISOEquivalent() As Boolean
            Return ISOEquivalent IsNot Nothing
        End Function
        Public Property IsPreannounce As String
        Public Function IsSetIsPreannounce() As Boolean
            Return IsPreannounce IsNot Nothing
        End Function
        Public Property IssuesPerYear As String
        Public Function IsSetIssuesPerYear() As Boolean
            Return IssuesPerYear IsNot Nothing
        End Function
        Public Property ItemDimensions As ItemDimensions
        Public Function IsSetItemDimensions() As Boolean
            Return ItemDimensions IsNot Nothing
        End Function
        Public Property KeyboardDescription As String
        Public Function IsSetKeyboardDescription() As Boolean
            Return KeyboardDescription IsNot Nothing
        End Function
        Public Property Label As String
        Public Function IsSetLabel() As Boolean
            Return Label IsNot Nothing
        End Function
        <XmlElement()> Public Property LanguageName As New List(Of String)
        Public Property Languages As Languages
        Public Function IsSetLanguages() As Boolean
            Return Languages IsNot Nothing
        End Function
        Public Property LegalDisclaimer As String
        Public Function IsSetLegalDisclaimer() As Boolean
            Return LegalDisclaimer IsNot Nothing
        End Function
        Public Property LensType As String
        Public Function IsSetLensType() As Boolean
            Return LensType IsNot Nothing
        End Function
        Public Property LineVoltage As String
        Public Function IsSetLineVoltage() As Boolean
            Return LineVoltage IsNot Nothing
        End Function
        Public Property ListPrice As Price
        Public Function IsSetListPrice() As Boolean
            Return ListPrice IsNot Nothing
        End Function
        Public Property MacroFocusRange As String
        Public Function IsSetMacroFocusRange() As Boolean
            Return MacroFocusRange IsNot Nothing
        End Function
        Public Property MagazineType As String
        Public Function IsSetMagazineType() As Boolean
            Return MagazineType IsNot Nothing
        End Function
        Public Property MalletHardness As String
        Public Function IsSetMalletHardness() As Boolean
            Return MalletHardness IsNot Nothing
        End Function
        Public Property Manufacturer As String
        Public Function IsSetManufacturer() As Boolean
            Return Manufacturer IsNot Nothing
        End Function
        Public Property ManufacturerLaborWarrantyDescription As String
        Public Function IsSetManufacturerLaborWarrantyDescription() As Boolean
            Return ManufacturerLaborWarrantyDescription IsNot Nothing
        End Function
        Public Property ManufacturerMaximumAge As DecimalWithUnits
        Public Function IsSetManufacturerMaximumAge() As Boolean
            Return ManufacturerMaximumAge IsNot Nothing
        End Function
        Public Property ManufacturerMinimumAge As DecimalWithUnits
        Public Function IsSetManufacturerMinimumAge() As Boolean
            Return ManufacturerMinimumAge IsNot Nothing
        End Function
        Public Property ManufacturerPartsWarrantyDescription As String
        Public Function IsSetManufacturerPartsWarrantyDescription() As Boolean
            Return ManufacturerPartsWarrantyDescription IsNot Nothing
        End Function
        Public Property MaterialType As String
        Public Function IsSetMaterialType() As Boolean
            Return MaterialType IsNot Nothing
        End Function
        <XmlElement()> Public Property MaterialTypeSetElement As New List(Of String)
        Public Property MaximumAperture As DecimalWithUnits
        Public Function IsSetMaximumAperture() As Boolean
            Return MaximumAperture IsNot Nothing
        End Function
        Public Property MaximumColorDepth As String
        Public Function IsSetMaximumColorDepth() As Boolean
            Return MaximumColorDepth IsNot Nothing
        End Function
        Public Property MaximumFocalLength As DecimalWithUnits
        Public Function IsSetMaximumFocalLength() As Boolean
            Return MaximumFocalLength IsNot Nothing
        End Function
        Public Property MaximumHighResolutionImages As NonNegativeIntegerWithUnits
        Public Function IsSetMaximumHighResolutionImages() As Boolean
            Return MaximumHighResolutionImages IsNot Nothing
        End Function
        Public Property MaximumHorizontalResolution As NonNegativeIntegerWithUnits
        Public Function IsSetMaximumHorizontalResolution() As Boolean
            Return MaximumHorizontalResolution IsNot Nothing
        End Function
        Public Property MaximumLowResolutionImages As String
        Public Function IsSetMaximumLowResolutionImages() As Boolean
            Return MaximumLowResolutionImages IsNot Nothing
        End Function
        Public Property MaximumResolution As DecimalWithUnits
        Public Function IsSetMaximumResolution() As Boolean
            Return MaximumResolution IsNot Nothing
        End Function
        Public Property MaximumShutterSpeed As DecimalWithUnits
        Public Function IsSetMaximumShutterSpeed() As Boolean
            Return MaximumShutterSpeed IsNot Nothing
        End Function
        Public Property MaximumVerticalResolution As NonNegativeIntegerWithUnits
        Public Function IsSetMaximumVerticalResolution() As Boolean
            Return MaximumVerticalResolution IsNot Nothing
        End Function
        Public Property MaximumWeightRecommendation As DecimalWithUnits
        Public Function IsSetMaximumWeightRecommendation() As Boolean
            Return MaximumWeightRecommendation IsNot Nothing
        End Function
        Public Property MediaType As String
        Public Function IsSetMediaType() As Boolean
            Return MediaType IsNot Nothing
        End Function
        Public Property MemorySlotsAvailable As String
        Public Function IsSetMemorySlotsAvailable() As Boolean
            Return MemorySlotsAvailable IsNot Nothing
        End Function
        Public Property MetalStamp As String
        Public Function IsSetMetalStamp() As Boolean
            Return MetalStamp IsNot Nothing
        End Function
        Public Property MetalType As String
        Public Function IsSetMetalType() As Boolean
            Return MetalType IsNot Nothing
        End Function
        Public Property MiniMovieDescription As String
        Public Function IsSetMiniMovieDescription() As Boolean
            Return MiniMovieDescription IsNot Nothing
        End Function
        Public Property MinimumFocalLength As DecimalWithUnits
        Public Function IsSetMinimumFocalLength() As Boolean
            Return MinimumFocalLength IsNot Nothing
        End Function
        Public Property MinimumShutterSpeed As DecimalWithUnits
        Public Function IsSetMinimumShutterSpeed() As Boolean
            Return MinimumShutterSpeed IsNot Nothing
        End Function
        Public Property Model As String
        Public Function IsSetModel() As Boolean
            Return Model IsNot Nothing
        End Function
        Public Property ModelYear As String
        Public Function IsSetModelYear() As Boolean
            Return ModelYear IsNot Nothing
        End Function
        Public Property ModemDescription As String
        Public Function IsSetModemDescription() As Boolean
            Return ModemDescription IsNot Nothing
        End Function
        Public Property MonitorSize As DecimalWithUnits
        Public Function IsSetMonitorSize() As Boolean
            Return MonitorSize IsNot Nothing
        End Function
        Public Property MonitorViewableDiagonalSize As DecimalWithUnits
        Public Function IsSetMonitorViewableDiagonalSize() As Boolean
            Return MonitorViewableDiagonalSize IsNot Nothing
        End Function
        Public Property MouseDescription As String
        Public Function IsSetMouseDescription() As Boolean
            Return MouseDescription IsNot Nothing
        End Function
        Public Property MPN As String
        Public Function IsSetMPN() As Boolean
            Return MPN IsNot Nothing
        End Function
        Public Property MusicalStyle As String
        Public Function IsSetMusicalStyle() As Boolean
            Return MusicalStyle IsNot Nothing
        End Function
        Public Property NativeResolution As String
        Public Function IsSetNativeResolution() As Boolean
            Return NativeResolution IsNot Nothing
        End Function
        Public Property Neighborhood As String
        Public Function IsSetNeighborhood() As Boolean
            Return Neighborhood IsNot Nothing
        End Function
        Public Property NetworkInterfaceDescription As String
        Public Function IsSetNetworkInterfaceDescription() As Boolean
            Return NetworkInterfaceDescription IsNot Nothing
        End Function
        Public Property NotebookDisplayTechnology As String
        Public Function IsSetNotebookDisplayTechnology() As Boolean
            Return NotebookDisplayTechnology IsNot Nothing
        End Function
        Public Property NotebookPointingDeviceDescription As String
        Public Function IsSetNotebookPointingDeviceDescription() As Boolean
            Return NotebookPointingDeviceDescription IsNot Nothing
        End Function
        Public Property NumberOfDiscs As String
        Public Function IsSetNumberOfDiscs() As Boolean
            Return NumberOfDiscs IsNot Nothing
        End Function
        Public Property NumberOfIssues As String
        Public Function IsSetNumberOfIssues() As Boolean
            Return NumberOfIssues IsNot Nothing
        End Function
        Public Property NumberOfItems As String
        Public Function IsSetNumberOfItems() As Boolean
            Return NumberOfItems IsNot Nothing
        End Function
        Public Property NumberOfKeys As String
        Public Function IsSetNumberOfKeys() As Boolean
            Return NumberOfKeys IsNot Nothing
        End Function
        Public Property NumberOfPages As String
        Public Function IsSetNumberOfPages() As Boolean
            Return NumberOfPages IsNot Nothing
        End Function
        Public Property NumberOfPearls As String
        Public Function IsSetNumberOfPearls() As Boolean
            Return NumberOfPearls IsNot Nothing
        End Function
        Public Property NumberOfRapidFireShots As String
        Public Function IsSetNumberOfRapidFireShots() As Boolean
            Return NumberOfRapidFireShots IsNot Nothing
        End Function
        Public Property NumberOfStones As String
        Public Function IsSetNumberOfStones() As Boolean
            Return NumberOfStones IsNot Nothing
        End Function
        Public Property NumberOfStrings As String
        Public Function IsSetNumberOfStrings() As Boolean
            Return NumberOfStrings IsNot Nothing
        End Function
        Public Property NumberOfTracks As String
        Public Function IsSetNumberOfTracks() As Boolean
            Return NumberOfTracks IsNot Nothing
        End Function
        Public Property OperatingSystem As String
        Public Function IsSetOperatingSystem() As Boolean
            Return OperatingSystem IsNot Nothing
        End Function
        Public Property OpticalSensorResolution As DecimalWithUnits
        Public Function IsSetOpticalSensorResolution() As Boolean
            Return OpticalSensorResolution IsNot Nothing
        End Function
        Public Property OpticalZoom As DecimalWithUnits
        Public Function IsSetOpticalZoom() As Boolean
            Return OpticalZoom IsNot Nothing
        End Function
        Public Property OriginalReleaseDate As String
        Public Function IsSetOriginalReleaseDate() As Boolean
            Return OriginalReleaseDate IsNot Nothing
        End Function
        Public Property OutputWattage As String
        Public Function IsSetOutputWattage() As Boolean
            Return OutputWattage IsNot Nothing
        End Function
        Public Property PackageDimensions As PackageDimensions
        Public Function IsSetPackageDimensions() As Boolean
            Return PackageDimensions IsNot Nothing
        End Function
        Public Property PackageQuantity As String
        Public Function IsSetPackageQuantity() As Boolean
            Return PackageQuantity IsNot Nothing
        End Function
        <XmlElement()> Public Property PantLength As New List(Of String)
        <XmlElement()> Public Property PantSize As New List(Of String)
        Public Property PearlLustre As String
        Public Function IsSetPearlLustre() As Boolean
            Return PearlLustre IsNot Nothing
        End Function
        Public Property PearlMinimumColor As String
        Public Function IsSetPearlMinimumColor() As Boolean
            Return PearlMinimumColor IsNot Nothing
        End Function
        Public Property PearlShape As String
        Public Function IsSetPearlShape() As Boolean
            Return PearlShape IsNot Nothing
        End Function
        Public Property PearlStringingMethod As String
        Public Function IsSetPearlStringingMethod() As Boolean
            Return PearlStringingMethod IsNot Nothing
        End Function
        Public Property PearlSurfaceBlemishes As String
        Public Function IsSetPearlSurfaceBlemishes() As Boolean
            Return PearlSurfaceBlemishes IsNot Nothing
        End Function
        Public Property PearlType As String
        Public Function IsSetPearlType() As Boolean
            Return PearlType IsNot Nothing
        End Function
        Public Property PearlUniformity As String
        Public Function IsSetPearlUniformity() As Boolean
            Return PearlUniformity IsNot Nothing
        End Function
        Public Property PhoneNumber As String
        Public Function IsSetPhoneNumber() As Boolean
            Return PhoneNumber IsNot Nothing
        End Function
        <XmlElement()> Public Property PhotoFlashType As New List(Of String)
        <XmlElement()> Public Property PictureFormat As New List(Of String)
        <XmlElement()> Public Property Platform As New List(Of String)
        Public Property PriceRating As String
        Public Function IsSetPriceRating() As Boolean
            Return PriceRating IsNot Nothing
        End Function
        <XmlElement()> Public Property PrimaryColor As New List(Of String)
        Public Property ProcessorCount As String
        Public Function IsSetProcessorCount() As Boolean
            Return ProcessorCount IsNot Nothing
        End Function
        Public Property ProductGroup As String
        Public Function IsSetProductGroup() As Boolean
            Return ProductGroup IsNot Nothing
        End Function
        Public Property ProductSiteLaunchDate As String
        Public Function IsSetProductSiteLaunchDate() As Boolean
            Return ProductSiteLaunchDate IsNot Nothing
        End Function
        Public Property ProductTypeName As String
        Public Function IsSetProductTypeName() As Boolean
            Return ProductTypeName IsNot Nothing
        End Function
        Public Property ProductTypeSubcategory As String
        Public Function IsSetProductTypeSubcategory() As Boolean
            Return ProductTypeSubcategory IsNot Nothing
        End Function
        Public Property PromotionalTag As String
        Public Function IsSetPromotionalTag() As Boolean
            Return PromotionalTag IsNot Nothing
        End Function
        Public Property PublicationDate As String
        Public Function IsSetPublicationDate() As Boolean
            Return PublicationDate IsNot Nothing
        End Function
        Public Property Publisher As String
        Public Function IsSetPublisher() As Boolean
            Return Publisher IsNot Nothing
        End Function
        Public Property POBoxShippingExcluded As String
        Public Function IsSetPOBoxShippingExcluded() As Boolean
            Return POBoxShippingExcluded IsNot Nothing
        End Function
        Public Property ReadingLevel As String
        Public Function IsSetReadingLevel() As Boolean
            Return ReadingLevel IsNot Nothing
        End Function
        <XmlElement()> Public Property ReturnMethod As New List(Of String)
        Public Property RecorderTrackCount As String
        Public Function IsSetRecorderTrackCount() As Boolean
            Return RecorderTrackCount IsNot Nothing
        End Function
        Public Property RegionCode As String
        Public Function IsSetRegionCode() As Boolean
            Return RegionCode IsNot Nothing
        End Function
        Public Property RegionOfOrigin As String
        Public Function IsSetRegionOfOrigin() As Boolean
            Return RegionOfOrigin IsNot Nothing
        End Function
        Public Property ReturnPolicy As String
        Public Function IsSetReturnPolicy() As Boolean
            Return ReturnPolicy IsNot Nothing
        End Function
        Public Property ReleaseDate As String
        Public Function IsSetReleaseDate() As Boolean
            Return ReleaseDate IsNot Nothing
        End Function
        Public Property RemovableMemory As String
        Public Function IsSetRemovableMemory() As Boolean
            Return RemovableMemory IsNot Nothing
        End Function
        Public Property RemovableStorage As String
        Public Function IsSetRemovableStorage() As Boolean
            Return RemovableStorage IsNot Nothing
        End Function
        Public Property RequiredVoltageRange As String
        Public Function IsSetRequiredVoltageRange() As Boolean
            Return RequiredVoltageRange IsNot Nothing
        End Function
        Public Property ResolutionModes As String
        Public Function IsSetResolutionModes() As Boolean
            Return ResolutionModes IsNot Nothing
        End Function
        Public Property RingSize As String
        Public Function IsSetRingSize() As Boolean
            Return RingSize IsNot Nothing
        End Function
        Public Property RunningTime As DecimalWithUnits
        Public Function IsSetRunningTime() As Boolean
            Return RunningTime IsNot Nothing
        End Function
        Public Property ScentName As String
        Public Function IsSetScentName() As Boolean
            Return ScentName IsNot Nothing
        End Function
        Public Property SecondaryCacheSize As NonNegativeIntegerWithUnits
        Public Function IsSetSecondaryCacheSize() As Boolean
            Return SecondaryCacheSize IsNot Nothing
        End Function
        Public Property SettingType As String
        Public Function IsSetSettingType() As Boolean
            Return SettingType IsNot Nothing
        End Function
        Public Property ShaftMaterialType As String
        Public Function IsSetShaftMaterialType() As Boolean
            Return ShaftMaterialType IsNot Nothing
        End Function
        <XmlElement()> Public Property ShoeSize As New List(Of String)
        Public Property Size As String
        Public Function IsSetSize() As Boolean
            Return Size IsNot Nothing
        End Function
        Public Property SizePerPearl As String
        Public Function IsSetSizePerPearl() As Boolean
            Return SizePerPearl IsNot Nothing
        End Function
        Public Property SkillLevel As String
        Public Function IsSetSkillLevel() As Boolean
            Return SkillLevel IsNot Nothing
        End Function
        Public Property SKU As String
        Public Function IsSetSKU() As Boolean
            Return SKU IsNot Nothing
        End Function
        Public Property SoldInStores As String
        Public Function IsSetSoldInStores() As Boolean
            Return SoldInStores IsNot Nothing
        End Function
        Public Property SoundCardDescription As String
        Public Function IsSetSoundCardDescription() As Boolean
            Return SoundCardDescription IsNot Nothing
        End Function
        Public Property SpeakerCount As String
        Public Function IsSetSpeakerCount() As Boolean
            Return SpeakerCount IsNot Nothing
        End Function
        Public Property SpeakerDescription As String
        Public Function IsSetSpeakerDescription() As Boolean
            Return SpeakerDescription IsNot Nothing
        End Function
        <XmlElement()> Public Property SpecialFeatures As New List(Of String)
        Public Property StoneClarity As String
        Public Function IsSetStoneClarity() As Boolean
            Return StoneClarity IsNot Nothing
        End Function
        Public Property StoneColor As String
        Public Function IsSetStoneColor() As Boolean
            Return StoneColor IsNot Nothing
        End Function
        Public Property StoneCut As String
        Public Function IsSetStoneCut() As Boolean
            Return StoneCut IsNot Nothing
        End Function
        Public Property StoneShape As String
        Public Function IsSetStoneShape() As Boolean
            Return StoneShape IsNot Nothing
        End Function
        Public Property StoneWeight As DecimalWithUnits
        Public Function IsSetStoneWeight() As Boolean
            Return StoneWeight IsNot Nothing
        End Function
        Public Property Studio As String
        Public Function IsSetStudio() As Boolean
            Return Studio IsNot Nothing
        End Function
        Public Property Style As String
        Public Function IsSetStyle() As Boolean
            Return Style IsNot Nothing
        End Function
        Public Property SubscriptionLength As NonNegativeIntegerWithUnits
        Public Function IsSetSubscriptionLength() As Boolean
            Return SubscriptionLength IsNot Nothing
        End Function
        <XmlElement()> Public Property SupportedImageType As New List(Of String)
        Public Property SupportedMediaSize As String
        Public Function IsSetSupportedMediaSize() As Boolean
            Return SupportedMediaSize IsNot Nothing
        End Function
        Public Property SystemBusSpeed As DecimalWithUnits
        Public Function IsSetSystemBusSpeed() As Boolean
            Return SystemBusSpeed IsNot Nothing
        End Function
        Public Property SystemMemorySizeMax As DecimalWithUnits
        Public Function IsSetSystemMemorySizeMax() As Boolean
            Return SystemMemorySizeMax IsNot Nothing
        End Function
        Public Property SystemMemorySize As DecimalWithUnits
        Public Function IsSetSystemMemorySize() As Boolean
            Return SystemMemorySize IsNot Nothing
        End Function
        Public Property SystemMemoryType As String
        Public Function IsSetSystemMemoryType() As Boolean
            Return SystemMemoryType IsNot Nothing
        End Function
        <XmlElement()> Public Property TargetBrand As New List(Of String)
        Public Property TellingPageIndicator As String
        Public Function IsSetTellingPageIndicator() As Boolean
            Return TellingPageIndicator IsNot Nothing
        End Function
        Public Property TheatricalReleaseDate As String
        Public Function IsSetTheatricalReleaseDate() As Boolean
            Return TheatricalReleaseDate IsNot Nothing
        End Function
        Public Property Title As String
        Public Function IsSetTitle() As Boolean
            Return Title IsNot Nothing
        End Function
        Public Property TotalDiamondWeight As DecimalWithUnits
        Public Function IsSetTotalDiamondWeight() As Boolean
            Return TotalDiamondWeight IsNot Nothing
        End Function
        Public Property TotalExternalBaysFree As String
        Public Function IsSetTotalExternalBaysFree() As Boolean
            Return TotalExternalBaysFree IsNot Nothing
        End Function
        Public Property TotalFirewirePorts As String
        Public Function IsSetTotalFirewirePorts() As Boolean
            Return TotalFirewirePorts IsNot Nothing
        End Function
        Public Property TotalGemWeight As DecimalWithUnits
        Public Function IsSetTotalGemWeight() As Boolean
            Return TotalGemWeight IsNot Nothing
        End Function
        Public Property TotalInternalBaysFree As String
        Public Function IsSetTotalInternalBaysFree() As Boolean
            Return TotalInternalBaysFree IsNot Nothing
        End Function
        Public Property TotalMetalWeight As DecimalWithUnits
        Public Function IsSetTotalMetalWeight() As Boolean
            Return TotalMetalWeight IsNot Nothing
        End Function
        Public Property TotalNTSCPALPorts As String
        Public Function IsSetTotalNTSCPALPorts() As Boolean
            Return TotalNTSCPALPorts IsNot Nothing
        End Function
        Public Property TotalParallelPorts As String
        Public Function IsSetTotalParallelPorts() As Boolean
            Return TotalParallelPorts IsNot Nothing
        End Function
        Public Property TotalPCCardSlots As String
        Public Function IsSetTotalPCCardSlots() As Boolean
            Return TotalPCCardSlots IsNot Nothing
        End Function
        Public Property TotalPCISlotsFree As String
        Public Function IsSetTotalPCISlotsFree() As Boolean
            Return TotalPCISlotsFree IsNot Nothing
        End Function
        Public Property TotalSerialPorts As String
        Public Function IsSetTotalSerialPorts() As Boolean
            Return TotalSerialPorts IsNot Nothing
        End Function
        Public Property TotalSVideoOutPorts As String
        Public Function IsSetTotalSVideoOutPorts() As Boolean
            Return TotalSVideoOutPorts IsNot Nothing
        End Function
        Public Property TotalUSB2Ports As String
        Public Function IsSetTotalUSB2Ports() As Boolean
            Return TotalUSB2Ports IsNot Nothing
        End Function
        Public Property TotalUSBPorts As String
        Public Function IsSetTotalUSBPorts() As Boolean
            Return TotalUSBPorts IsNot Nothing
        End Function
        Public Property TotalVGAOutPorts As String
        Public Function IsSetTotalVGAOutPorts() As Boolean
            Return TotalVGAOutPorts IsNot Nothing
        End Function
        Public Property UPC As String
        Public Function IsSetUPC() As Boolean
            Return UPC IsNot Nothing
        End Function
        Public Property VariationDenomination As String
        Public Function IsSetVariationDenomination() As Boolean
            Return VariationDenomination IsNot Nothing
        End Function
        Public Property VariationDescription As String
        Public Function IsSetVariationDescription() As Boolean
            Return VariationDescription IsNot Nothing
        End Function
        Public Property Warranty As String
        Public Function IsSetWarranty() As Boolean
            Return Warranty IsNot Nothing
        End Function
        Public Property WatchMovementType As String
        Public Function IsSetWatchMovementType() As Boolean
            Return WatchMovementType IsNot Nothing
        End Function
        Public Property WaterResistanceDepth As DecimalWithUnits
        Public Function IsSetWaterResistanceDepth() As Boolean
            Return WaterResistanceDepth IsNot Nothing
        End Function
        Public Property WEEETaxValue As Price
        Public Function IsSetWEEETaxValue() As Boolean
            Return WEEETaxValue IsNot Nothing
        End Function
        Public Property WirelessMicrophoneFrequency As String
        Public Function IsSetWirelessMicrophoneFrequency() As Boolean
            Return WirelessMicrophoneFrequency IsNot Nothing
        End Function
    End Class

    Public Class MerchantItemAttributes
        ''' <summary>
        ''' The list properties here lack the same IsSet checks and With methods that the real
        ''' merchant attributes class provides.
        ''' </summary>
        <XmlElement()> Public Property Actor As New List(Of String)
        Public Property Address As Address
        Public Function IsSetAddress() As Boolean
            Return Address IsNot Nothing
        End Function
        Public Property AmazonMaximumAge As DecimalWithUnits
        Public Function IsSetAmazonMaximumAge() As Boolean
            Return AmazonMaximumAge IsNot Nothing
        End Function
        Public Property AmazonMinimumAge As DecimalWithUnits
        Public Function IsSetAmazonMinimumAge() As Boolean
            Return AmazonMinimumAge IsNot Nothing
        End Function
        Public Property ApertureModes As String
        Public Function IsSetApertureModes() As Boolean
            Return ApertureModes IsNot Nothing
        End Function
        <XmlElement()> Public Property Artist As New List(Of String)
        Public Property AspectRatio As String
        Public Function IsSetAspectRatio() As Boolean
            Return AspectRatio IsNot Nothing
        End Function
        Public Property AssemblyInstructions As String
        Public Function IsSetAssemblyInstructions() As Boolean
            Return AssemblyInstructions IsNot Nothing
        End Function
        Public Property AssemblyRequired As String
        Public Function IsSetAssemblyRequired() As Boolean
            Return AssemblyRequired IsNot Nothing
        End Function
        Public Property AudienceRating As String
        Public Function IsSetAudienceRating() As Boolean
            Return AudienceRating IsNot Nothing
        End Function
        <XmlElement()> Public Property AudioFormat As New List(Of String)
        <XmlElement()> Public Property Author As New List(Of String)
        Public Property BackFinding As String
        Public Function IsSetBackFinding() As Boolean
            Return BackFinding IsNot Nothing
        End Function
        Public Property BandMaterialType As String
        Public Function IsSetBandMaterialType() As Boolean
            Return BandMaterialType IsNot Nothing
        End Function
        Public Property BatteriesIncluded As String
        Public Function IsSetBatteriesIncluded() As Boolean
            Return BatteriesIncluded IsNot Nothing
        End Function
        Public Property BatteriesRequired As String
        Public Function IsSetBatteriesRequired() As Boolean
            Return BatteriesRequired IsNot Nothing
        End Function
        Public Property Batteries As NonNegativeIntegerWithUnits
        Public Function IsSetBatteries() As Boolean
            Return Batteries IsNot Nothing
        End Function
        Public Property BatteryDescription As String
        Public Function IsSetBatteryDescription() As Boolean
            Return BatteryDescription IsNot Nothing
        End Function
        Public Property BatteryType As String
        Public Function IsSetBatteryType() As Boolean
            Return BatteryType IsNot Nothing
        End Function
        Public Property BezelMaterialType As String
        Public Function IsSetBezelMaterialType() As Boolean
            Return BezelMaterialType IsNot Nothing
        End Function
        Public Property Binding As String
        Public Function IsSetBinding() As Boolean
            Return Binding IsNot Nothing
        End Function
        Public Property Brand As String
        Public Function IsSetBrand() As Boolean
            Return Brand IsNot Nothing
        End Function
        Public Property CalendarType As String
        Public Function IsSetCalendarType() As Boolean
            Return CalendarType IsNot Nothing
        End Function
        <XmlElement()> Public Property CameraManualFeatures As New List(Of String)
        Public Property CaseDiameter As DecimalWithUnits
        Public Function IsSetCaseDiameter() As Boolean
            Return CaseDiameter IsNot Nothing
        End Function
        Public Property CaseMaterialType As String
        Public Function IsSetCaseMaterialType() As Boolean
            Return CaseMaterialType IsNot Nothing
        End Function
        Public Property CaseThickness As DecimalWithUnits
        Public Function IsSetCaseThickness() As Boolean
            Return CaseThickness IsNot Nothing
        End Function
        Public Property CaseType As String
        Public Function IsSetCaseType() As Boolean
            Return CaseType IsNot Nothing
        End Function
        Public Property CatalogNumber As String
        Public Function IsSetCatalogNumber() As Boolean
            Return CatalogNumber IsNot Nothing
        End Function
        Public Property CDRWDescription As String
        Public Function IsSetCDRWDescription() As Boolean
            Return CDRWDescription IsNot Nothing
        End Function
        Public Property ChainType As String
        Public Function IsSetChainType() As Boolean
            Return ChainType IsNot Nothing
        End Function
        Public Property ClaspType As String
        Public Function IsSetClaspType() As Boolean
            Return ClaspType IsNot Nothing
        End Function
        Public Property ClothingSize As String
        Public Function IsSetClothingSize() As Boolean
            Return ClothingSize IsNot Nothing
        End Function
        Public Property Color As String
        Public Function IsSetColor() As Boolean
            Return Color IsNot Nothing
        End Function
        Public Property Compatibility As String
        Public Function IsSetCompatibility() As Boolean
            Return Compatibility IsNot Nothing
        End Function
        Public Property ComputerHardwareType As String
        Public Function IsSetComputerHardwareType() As Boolean
            Return ComputerHardwareType IsNot Nothing
        End Function
        Public Property ComputerPlatform As String
        Public Function IsSetComputerPlatform() As Boolean
            Return ComputerPlatform IsNot Nothing
        End Function
        Public Property Connectivity As String
        Public Function IsSetConnectivity() As Boolean
            Return Connectivity IsNot Nothing
        End Function
        Public Property ContinuousShootingSpeed As DecimalWithUnits
        Public Function IsSetContinuousShootingSpeed() As Boolean
            Return ContinuousShootingSpeed IsNot Nothing
        End Function
        Public Property Country As String
        Public Function IsSetCountry() As Boolean
            Return Country IsNot Nothing
        End Function
        Public Property CountryOfOrigin As String
        Public Function IsSetCountryOfOrigin() As Boolean
            Return CountryOfOrigin IsNot Nothing
        End Function
        Public Property CPUManufacturer As String
        Public Function IsSetCPUManufacturer() As Boolean
            Return CPUManufacturer IsNot Nothing
        End Function
        Public Property CPUSpeed As DecimalWithUnits
        Public Function IsSetCPUSpeed() As Boolean
            Return CPUSpeed IsNot Nothing
        End Function
        Public Property CPUType As String
        Public Function IsSetCPUType() As Boolean
            Return CPUType IsNot Nothing
        End Function
        <XmlElement()> Public Property Creator As New List(Of Creator)
        Public Property Cuisine As String
        Public Function IsSetCuisine() As Boolean
            Return Cuisine IsNot Nothing
        End Function
        Public Property Customizable As String
        Public Function IsSetCustomizable() As Boolean
            Return Customizable IsNot Nothing
        End Function
        Public Property DelayBetweenShots As DecimalWithUnits
        Public Function IsSetDelayBetweenShots() As Boolean
            Return DelayBetweenShots IsNot Nothing
        End Function
        Public Property DeliveryOption As String
        Public Function IsSetDeliveryOption() As Boolean
            Return DeliveryOption IsNot Nothing
        End Function
        Public Property Department As String
        Public Function IsSetDepartment() As Boolean
            Return Department IsNot Nothing
        End Function
        Public Property Description As String
        Public Function IsSetDescription() As Boolean
            Return Description IsNot Nothing
        End Function
        Public Property DeweyDecimalNumber As String
        Public Function IsSetDeweyDecimalNumber() As Boolean
            Return DeweyDecimalNumber IsNot Nothing
        End Function
        Public Property DialColor As String
        Public Function IsSetDialColor() As Boolean
            Return DialColor IsNot Nothing
        End Function
        Public Property DialWindowMaterialType As String
        Public Function IsSetDialWindowMaterialType() As Boolean
            Return DialWindowMaterialType IsNot Nothing
        End Function
        Public Property DigitalZoom As DecimalWithUnits
        Public Function IsSetDigitalZoom() As Boolean
            Return DigitalZoom IsNot Nothing
        End Function
        <XmlElement()> Public Property Director As New List(Of String)
        Public Property DisplaySize As DecimalWithUnits
        Public Function IsSetDisplaySize() As Boolean
            Return DisplaySize IsNot Nothing
        End Function
        Public Property DrumSetPieceQuantity As String
        Public Function IsSetDrumSetPieceQuantity() As Boolean
            Return DrumSetPieceQuantity IsNot Nothing
        End Function
        Public Property DVDLayers As String
        Public Function IsSetDVDLayers() As Boolean
            Return DVDLayers IsNot Nothing
        End Function
        Public Property DVDRWDescription As String
        Public Function IsSetDVDRWDescription() As Boolean
            Return DVDRWDescription IsNot Nothing
        End Function
        Public Property DVDSides As String
        Public Function IsSetDVDSides() As Boolean
            Return DVDSides IsNot Nothing
        End Function
        Public Property DPCI As String
        Public Function IsSetDPCI() As Boolean
            Return DPCI IsNot Nothing
        End Function
        Public Property EAN As String
        Public Function IsSetEAN() As Boolean
            Return EAN IsNot Nothing
        End Function
        Public Property Edition As String
        Public Function IsSetEdition() As Boolean
            Return Edition IsNot Nothing
        End Function
        Public Property ESRBAgeRating As String
        Public Function IsSetESRBAgeRating() As Boolean
            Return ESRBAgeRating IsNot Nothing
        End Function
        Public Property ExternalDisplaySupportDescription As String
        Public Function IsSetExternalDisplaySupportDescription() As Boolean
            Return ExternalDisplaySupportDescription IsNot Nothing
        End Function
        Public Property FabricType As String
        Public Function IsSetFabricType() As Boolean
            Return FabricType IsNot Nothing
        End Function
        Public Property FaxNumber As String
        Public Function IsSetFaxNumber() As Boolean
            Return FaxNumber IsNot Nothing
        End Function
        <XmlElement()> Public Property Feature As New List(Of String)
        Public Property FirstIssueLeadTime As StringWithUnits
        Public Function IsSetFirstIssueLeadTime() As Boolean
            Return FirstIssueLeadTime IsNot Nothing
        End Function
        Public Property FloppyDiskDriveDescription As String
        Public Function IsSetFloppyDiskDriveDescription() As Boolean
            Return FloppyDiskDriveDescription IsNot Nothing
        End Function
        <XmlElement()> Public Property Format As New List(Of String)
        Public Property FixedShippingCharge As Price
        Public Function IsSetFixedShippingCharge() As Boolean
            Return FixedShippingCharge IsNot Nothing
        End Function
        Public Property GemType As String
        Public Function IsSetGemType() As Boolean
            Return GemType IsNot Nothing
        End Function
        Public Property GraphicsCardInterface As String
        Public Function IsSetGraphicsCardInterface() As Boolean
            Return GraphicsCardInterface IsNot Nothing
        End Function
        Public Property GraphicsDescription As String
        Public Function IsSetGraphicsDescription() As Boolean
            Return GraphicsDescription IsNot Nothing
        End Function
        Public Property GraphicsMemorySize As DecimalWithUnits
        Public Function IsSetGraphicsMemorySize() As Boolean
            Return GraphicsMemorySize IsNot Nothing
        End Function
        Public Property GuitarAttribute As String
        Public Function IsSetGuitarAttribute() As Boolean
            Return GuitarAttribute IsNot Nothing
        End Function
        Public Property GuitarBridgeSystem As String
        Public Function IsSetGuitarBridgeSystem() As Boolean
            Return GuitarBridgeSystem IsNot Nothing
        End Function
        Public Property GuitarPickThickness As String
        Public Function IsSetGuitarPickThickness() As Boolean
            Return GuitarPickThickness IsNot Nothing
        End Function
        Public Property GuitarPickupConfiguration As String
        Public Function IsSetGuitarPickupConfiguration() As Boolean
            Return GuitarPickupConfiguration IsNot Nothing
        End Function
        Public Property HardDiskCount As String
        Public Function IsSetHardDiskCount() As Boolean
            Return HardDiskCount IsNot Nothing
        End Function
        Public Property HardDiskSize As NonNegativeIntegerWithUnits
        Public Function IsSetHardDiskSize() As Boolean
            Return HardDiskSize IsNot Nothing
        End Function
        Public Property HasAutoFocus As String
        Public Function IsSetHasAutoFocus() As Boolean
            Return HasAutoFocus IsNot Nothing
        End Function
        Public Property HasBurstMode As String
        Public Function IsSetHasBurstMode() As Boolean
            Return HasBurstMode IsNot Nothing
        End Function
        Public Property HasInCameraEditing As String
        Public Function IsSetHasInCameraEditing() As Boolean
            Return HasInCameraEditing IsNot Nothing
        End Function
        Public Property HasRedEyeReduction As String
        Public Function IsSetHasRedEyeReduction() As Boolean
            Return HasRedEyeReduction IsNot Nothing
        End Function
        Public Property HasSelfTimer As String
        Public Function IsSetHasSelfTimer() As Boolean
            Return HasSelfTimer IsNot Nothing
        End Function
        Public Property HasTripodMount As String
        Public Function IsSetHasTripodMount() As Boolean
            Return HasTripodMount IsNot Nothing
        End Function
        Public Property HasVideoOut As String
        Public Function IsSetHasVideoOut() As Boolean
            Return HasVideoOut IsNot Nothing
        End Function
        Public Property HasViewfinder As String
        Public Function IsSetHasViewfinder() As Boolean
            Return HasViewfinder IsNot Nothing
        End Function
        Public Property HazardousMaterialType As String
        Public Function IsSetHazardousMaterialType() As Boolean
            Return HazardousMaterialType IsNot Nothing
        End Function
        Public Property HoursOfOperation As String
        Public Function IsSetHoursOfOperation() As Boolean
            Return HoursOfOperation IsNot Nothing
        End Function
        Public Property IncludedSoftware As String
        Public Function IsSetIncludedSoftware() As Boolean
            Return IncludedSoftware IsNot Nothing
        End Function
        Public Property IncludesMp3Player As String
        Public Function IsSetIncludesMp3Player() As Boolean
            Return IncludesMp3Player IsNot Nothing
        End Function
        Public Property Indications As String
        Public Function IsSetIndications() As Boolean
            Return Indications IsNot Nothing
        End Function
        Public Property Ingredients As String
        Public Function IsSetIngredients() As Boolean
            Return Ingredients IsNot Nothing
        End Function
        Public Property InstrumentKey As String
        Public Function IsSetInstrumentKey() As Boolean
            Return InstrumentKey IsNot Nothing
        End Function
        Public Property IsAutographed As String
        Public Function IsSetIsAutographed() As Boolean
            Return IsAutographed IsNot Nothing
        End Function
        Public Property ISBN As String
        Public Function IsSetISBN() As Boolean
            Return ISBN IsNot Nothing
        End Function
        Public Property IsFragile As String
        Public Function IsSetIsFragile() As Boolean
            Return IsFragile IsNot Nothing
        End Function
        Public Property IsLabCreated As String
        Public Function IsSetIsLabCreated() As Boolean
            Return IsLabCreated IsNot Nothing
        End Function
        Public Property IsMemorabilia As String
        Public Function IsSetIsMemorabilia() As Boolean
            Return IsMemorabilia IsNot Nothing
        End Function
        Public Property ISOEquivalent As NonNegativeIntegerWithUnits
        Public Function IsSetISOEquivalent() As Boolean
            Return ISOEquivalent IsNot Nothing
        End Function
        Public Property IssuesPerYear As String
        Public Function IsSetIssuesPerYear() As Boolean
            Return IssuesPerYear IsNot Nothing
        End Function
        Public Property ItemDimensions As ItemDimensions
        Public Function IsSetItemDimensions() As Boolean
            Return ItemDimensions IsNot Nothing
        End Function
        Public Property KeyboardDescription As String
        Public Function IsSetKeyboardDescription() As Boolean
            Return KeyboardDescription IsNot Nothing
        End Function
        Public Property Label As String
        Public Function IsSetLabel() As Boolean
            Return Label IsNot Nothing
        End Function
        Public Property Languages As Languages
        Public Function IsSetLanguages() As Boolean
            Return Languages IsNot Nothing
        End Function
        Public Property LegalDisclaimer As String
        Public Function IsSetLegalDisclaimer() As Boolean
            Return LegalDisclaimer IsNot Nothing
        End Function
        Public Property LineVoltage As String
        Public Function IsSetLineVoltage() As Boolean
            Return LineVoltage IsNot Nothing
        End Function
        Public Property ListPrice As Price
        Public Function IsSetListPrice() As Boolean
            Return ListPrice IsNot Nothing
        End Function
        Public Property MacroFocusRange As String
        Public Function IsSetMacroFocusRange() As Boolean
            Return MacroFocusRange IsNot Nothing
        End Function
        Public Property MagazineType As String
        Public Function IsSetMagazineType() As Boolean
            Return MagazineType IsNot Nothing
        End Function
        Public Property MalletHardness As String
        Public Function IsSetMalletHardness() As Boolean
            Return MalletHardness IsNot Nothing
        End Function
        Public Property Manufacturer As String
        Public Function IsSetManufacturer() As Boolean
            Return Manufacturer IsNot Nothing
        End Function
        Public Property ManufacturerLaborWarrantyDescription As String
        Public Function IsSetManufacturerLaborWarrantyDescription() As Boolean
            Return ManufacturerLaborWarrantyDescription IsNot Nothing
        End Function
        Public Property ManufacturerMaximumAge As DecimalWithUnits
        Public Function IsSetManufacturerMaximumAge() As Boolean
            Return ManufacturerMaximumAge IsNot Nothing
        End Function
        Public Property ManufacturerMinimumAge As DecimalWithUnits
        Public Function IsSetManufacturerMinimumAge() As Boolean
            Return ManufacturerMinimumAge IsNot Nothing
        End Function
        Public Property ManufacturerPartsWarrantyDescription As String
        Public Function IsSetManufacturerPartsWarrantyDescription() As Boolean
            Return ManufacturerPartsWarrantyDescription IsNot Nothing
        End Function
        Public Property MaterialType As String
        Public Function IsSetMaterialType() As Boolean
            Return MaterialType IsNot Nothing
        End Function
        Public Property MaximumAperture As DecimalWithUnits
        Public Function IsSetMaximumAperture() As Boolean
            Return MaximumAperture IsNot Nothing
        End Function
        Public Property MaximumColorDepth As String
        Public Function IsSetMaximumColorDepth() As Boolean
            Return MaximumColorDepth IsNot Nothing
        End Function
        Public Property MaximumFocalLength As DecimalWithUnits
        Public Function IsSetMaximumFocalLength() As Boolean
            Return MaximumFocalLength IsNot Nothing
        End Function
        Public Property MaximumHighResolutionImages As NonNegativeIntegerWithUnits
        Public Function IsSetMaximumHighResolutionImages() As Boolean
            Return MaximumHighResolutionImages IsNot Nothing
        End Function
        Public Property MaximumHorizontalResolution As NonNegativeIntegerWithUnits
        Public Function IsSetMaximumHorizontalResolution() As Boolean
            Return MaximumHorizontalResolution IsNot Nothing
        End Function
        Public Property MaximumLowResolutionImages As String
        Public Function IsSetMaximumLowResolutionImages() As Boolean
            Return MaximumLowResolutionImages IsNot Nothing
        End Function
        Public Property MaximumResolution As DecimalWithUnits
        Public Function IsSetMaximumResolution() As Boolean
            Return MaximumResolution IsNot Nothing
        End Function
        Public Property MaximumShutterSpeed As DecimalWithUnits
        Public Function IsSetMaximumShutterSpeed() As Boolean
            Return MaximumShutterSpeed IsNot Nothing
        End Function
        Public Property MaximumVerticalResolution As NonNegativeIntegerWithUnits
        Public Function IsSetMaximumVerticalResolution() As Boolean
            Return MaximumVerticalResolution IsNot Nothing
        End Function
        Public Property MaximumWeightRecommendation As DecimalWithUnits
        Public Function IsSetMaximumWeightRecommendation() As Boolean
            Return MaximumWeightRecommendation IsNot Nothing
        End Function
        Public Property MemorySlotsAvailable As String
        Public Function IsSetMemorySlotsAvailable() As Boolean
            Return MemorySlotsAvailable IsNot Nothing
        End Function
        Public Property MetalStamp As String
        Public Function IsSetMetalStamp() As Boolean
            Return MetalStamp IsNot Nothing
        End Function
        Public Property MetalType As String
        Public Function IsSetMetalType() As Boolean
            Return MetalType IsNot Nothing
        End Function
        Public Property MiniMovieDescription As String
        Public Function IsSetMiniMovieDescription() As Boolean
            Return MiniMovieDescription IsNot Nothing
        End Function
        Public Property MinimumFocalLength As DecimalWithUnits
        Public Function IsSetMinimumFocalLength() As Boolean
            Return MinimumFocalLength IsNot Nothing
        End Function
        Public Property MinimumShutterSpeed As DecimalWithUnits
        Public Function IsSetMinimumShutterSpeed() As Boolean
            Return MinimumShutterSpeed IsNot Nothing
        End Function
        Public Property Model As String
        Public Function IsSetModel() As Boolean
            Return Model IsNot Nothing
        End Function
        Public Property ModelYear As String
        Public Function IsSetModelYear() As Boolean
            Return ModelYear IsNot Nothing
        End Function
        Public Property ModemDescription As String
        Public Function IsSetModemDescription() As Boolean
            Return ModemDescription IsNot Nothing
        End Function
        Public Property MonitorSize As DecimalWithUnits
        Public Function IsSetMonitorSize() As Boolean
            Return MonitorSize IsNot Nothing
        End Function
        Public Property MonitorViewableDiagonalSize As DecimalWithUnits
        Public Function IsSetMonitorViewableDiagonalSize() As Boolean
            Return MonitorViewableDiagonalSize IsNot Nothing
        End Function
        Public Property MouseDescription As String
        Public Function IsSetMouseDescription() As Boolean
            Return MouseDescription IsNot Nothing
        End Function
        Public Property MPN As String
        Public Function IsSetMPN() As Boolean
            Return MPN IsNot Nothing
        End Function
        Public Property MusicalStyle As String
        Public Function IsSetMusicalStyle() As Boolean
            Return MusicalStyle IsNot Nothing
        End Function
        Public Property NativeResolution As String
        Public Function IsSetNativeResolution() As Boolean
            Return NativeResolution IsNot Nothing
        End Function
        Public Property Neighborhood As String
        Public Function IsSetNeighborhood() As Boolean
            Return Neighborhood IsNot Nothing
        End Function
        Public Property NetworkInterfaceDescription As String
        Public Function IsSetNetworkInterfaceDescription() As Boolean
            Return NetworkInterfaceDescription IsNot Nothing
        End Function
        Public Property NotebookDisplayTechnology As String
        Public Function IsSetNotebookDisplayTechnology() As Boolean
            Return NotebookDisplayTechnology IsNot Nothing
        End Function
        Public Property NotebookPointingDeviceDescription As String
        Public Function IsSetNotebookPointingDeviceDescription() As Boolean
            Return NotebookPointingDeviceDescription IsNot Nothing
        End Function
        Public Property NumberOfDiscs As String
        Public Function IsSetNumberOfDiscs() As Boolean
            Return NumberOfDiscs IsNot Nothing
        End Function
        Public Property NumberOfIssues As String
        Public Function IsSetNumberOfIssues() As Boolean
            Return NumberOfIssues IsNot Nothing
        End Function
        Public Property NumberOfItems As String
        Public Function IsSetNumberOfItems() As Boolean
            Return NumberOfItems IsNot Nothing
        End Function
        Public Property NumberOfKeys As String
        Public Function IsSetNumberOfKeys() As Boolean
            Return NumberOfKeys IsNot Nothing
        End Function
        Public Property NumberOfPages As String
        Public Function IsSetNumberOfPages() As Boolean
            Return NumberOfPages IsNot Nothing
        End Function
        Public Property NumberOfPearls As String
        Public Function IsSetNumberOfPearls() As Boolean
            Return NumberOfPearls IsNot Nothing
        End Function
        Public Property NumberOfRapidFireShots As String
        Public Function IsSetNumberOfRapidFireShots() As Boolean
            Return NumberOfRapidFireShots IsNot Nothing
        End Function
        Public Property NumberOfStones As String
        Public Function IsSetNumberOfStones() As Boolean
            Return NumberOfStones IsNot Nothing
        End Function
        Public Property NumberOfStrings As String
        Public Function IsSetNumberOfStrings() As Boolean
            Return NumberOfStrings IsNot Nothing
        End Function
        Public Property NumberOfTracks As String
        Public Function IsSetNumberOfTracks() As Boolean
            Return NumberOfTracks IsNot Nothing
        End Function
        Public Property OpticalZoom As DecimalWithUnits
        Public Function IsSetOpticalZoom() As Boolean
            Return OpticalZoom IsNot Nothing
        End Function
        Public Property OriginalReleaseDate As String
        Public Function IsSetOriginalReleaseDate() As Boolean
            Return OriginalReleaseDate IsNot Nothing
        End Function
        Public Property OutputWattage As String
        Public Function IsSetOutputWattage() As Boolean
            Return OutputWattage IsNot Nothing
        End Function
        Public Property PackageDimensions As PackageDimensions
        Public Function IsSetPackageDimensions() As Boolean
            Return PackageDimensions IsNot Nothing
        End Function
        Public Property PearlLustre As String
        Public Function IsSetPearlLustre() As Boolean
            Return PearlLustre IsNot Nothing
        End Function
        Public Property PearlMinimumColor As String
        Public Function IsSetPearlMinimumColor() As Boolean
            Return PearlMinimumColor IsNot Nothing
        End Function
        Public Property PearlShape As String
        Public Function IsSetPearlShape() As Boolean
            Return PearlShape IsNot Nothing
        End Function
        Public Property PearlStringingMethod As String
        Public Function IsSetPearlStringingMethod() As Boolean
            Return PearlStringingMethod IsNot Nothing
        End Function
        Public Property PearlSurfaceBlemishes As String
        Public Function IsSetPearlSurfaceBlemishes() As Boolean
            Return PearlSurfaceBlemishes IsNot Nothing
        End Function
        Public Property PearlType As String
        Public Function IsSetPearlType() As Boolean
            Return PearlType IsNot Nothing
        End Function
        Public Property PearlUniformity As String
        Public Function IsSetPearlUniformity() As Boolean
            Return PearlUniformity IsNot Nothing
        End Function
        Public Property PhoneNumber As String
        Public Function IsSetPhoneNumber() As Boolean
            Return PhoneNumber IsNot Nothing
        End Function
        <XmlElement()> Public Property PhotoFlashType As New List(Of String)
        <XmlElement()> Public Property PictureFormat As New List(Of String)
        <XmlElement()> Public Property Platform As New List(Of String)
        Public Property PriceRating As String
        Public Function IsSetPriceRating() As Boolean
            Return PriceRating IsNot Nothing
        End Function
        Public Property ProcessorCount As String
        Public Function IsSetProcessorCount() As Boolean
            Return ProcessorCount IsNot Nothing
        End Function
        Public Property ProductGroup As String
        Public Function IsSetProductGroup() As Boolean
            Return ProductGroup IsNot Nothing
        End Function
        Public Property PromotionalTag As String
        Public Function IsSetPromotionalTag() As Boolean
            Return PromotionalTag IsNot Nothing
        End Function
        Public Property POBoxShippingExcluded As String
        Public Function IsSetPOBoxShippingExcluded() As Boolean
            Return POBoxShippingExcluded IsNot Nothing
        End Function
        Public Property PublicationDate As String
        Public Function IsSetPublicationDate() As Boolean
            Return PublicationDate IsNot Nothing
        End Function
        Public Property Publisher As String
        Public Function IsSetPublisher() As Boolean
            Return Publisher IsNot Nothing
        End Function
        <XmlElement()> Public Property PurchasingChannel As New List(Of String)
        Public Property ReadingLevel As String
        Public Function IsSetReadingLevel() As Boolean
            Return ReadingLevel IsNot Nothing
        End Function
        Public Property RecorderTrackCount As String
        Public Function IsSetRecorderTrackCount() As Boolean
            Return RecorderTrackCount IsNot Nothing
        End Function
        Public Property RegionCode As String
        Public Function IsSetRegionCode() As Boolean
            Return RegionCode IsNot Nothing
        End Function
        Public Property RegionOfOrigin As String
        Public Function IsSetRegionOfOrigin() As Boolean
            Return RegionOfOrigin IsNot Nothing
        End Function
        Public Property ReleaseDate As String
        Public Function IsSetReleaseDate() As Boolean
            Return ReleaseDate IsNot Nothing
        End Function
        <XmlElement()> Public Property ReturnMethod As New List(Of String)
        Public Property RemovableMemory As String
        Public Function IsSetRemovableMemory() As Boolean
            Return RemovableMemory IsNot Nothing
        End Function
        Public Property ResolutionModes As String
        Public Function IsSetResolutionModes() As Boolean
            Return ResolutionModes IsNot Nothing
        End Function
        Public Property ReturnPolicy As String
        Public Function IsSetReturnPolicy() As Boolean
            Return ReturnPolicy IsNot Nothing
        End Function
        Public Property RingSize As String
        Public Function IsSetRingSize() As Boolean
            Return RingSize IsNot Nothing
        End Function
        Public Property SafetyWarning As String
        Public Function IsSetSafetyWarning() As Boolean
            Return SafetyWarning IsNot Nothing
        End Function
        Public Property SalesRestriction As String
        Public Function IsSetSalesRestriction() As Boolean
            Return SalesRestriction IsNot Nothing
        End Function
        Public Property SecondaryCacheSize As NonNegativeIntegerWithUnits
        Public Function IsSetSecondaryCacheSize() As Boolean
            Return SecondaryCacheSize IsNot Nothing
        End Function
        Public Property SettingType As String
        Public Function IsSetSettingType() As Boolean
            Return SettingType IsNot Nothing
        End Function
        Public Property Size As String
        Public Function IsSetSize() As Boolean
            Return Size IsNot Nothing
        End Function
        Public Property SKU As String
        Public Function IsSetSKU() As Boolean
            Return SKU IsNot Nothing
        End Function
        Public Property SoldInStores As String
        Public Function IsSetSoldInStores() As Boolean
            Return SoldInStores IsNot Nothing
        End Function
        Public Property SizePerPearl As String
        Public Function IsSetSizePerPearl() As Boolean
            Return SizePerPearl IsNot Nothing
        End Function
        Public Property SkillLevel As String
        Public Function IsSetSkillLevel() As Boolean
            Return SkillLevel IsNot Nothing
        End Function
        Public Property SoundCardDescription As String
        Public Function IsSetSoundCardDescription() As Boolean
            Return SoundCardDescription IsNot Nothing
        End Function
        Public Property SpeakerCount As String
        Public Function IsSetSpeakerCount() As Boolean
            Return SpeakerCount IsNot Nothing
        End Function
        Public Property SpeakerDescription As String
        Public Function IsSetSpeakerDescription() As Boolean
            Return SpeakerDescription IsNot Nothing
        End Function
        <XmlElement()> Public Property SpecialFeatures As New List(Of String)
        Public Property StoneClarity As String
        Public Function IsSetStoneClarity() As Boolean
            Return StoneClarity IsNot Nothing
        End Function
        Public Property StoneColor As String
        Public Function IsSetStoneColor() As Boolean
            Return StoneColor IsNot Nothing
        End Function
        Public Property StoneCut As String
        Public Function IsSetStoneCut() As Boolean
            Return StoneCut IsNot Nothing
        End Function
        Public Property StoneShape As String
        Public Function IsSetStoneShape() As Boolean
            Return StoneShape IsNot Nothing
        End Function
        Public Property StoneWeight As DecimalWithUnits
        Public Function IsSetStoneWeight() As Boolean
            Return StoneWeight IsNot Nothing
        End Function
        Public Property Studio As String
        Public Function IsSetStudio() As Boolean
            Return Studio IsNot Nothing
        End Function
        Public Property SubscriptionLength As NonNegativeIntegerWithUnits
        Public Function IsSetSubscriptionLength() As Boolean
            Return SubscriptionLength IsNot Nothing
        End Function
        <XmlElement()> Public Property SupportedImageType As New List(Of String)
        Public Property SystemBusSpeed As DecimalWithUnits
        Public Function IsSetSystemBusSpeed() As Boolean
            Return SystemBusSpeed IsNot Nothing
        End Function
        Public Property SystemMemorySizeMax As DecimalWithUnits
        Public Function IsSetSystemMemorySizeMax() As Boolean
            Return SystemMemorySizeMax IsNot Nothing
        End Function
        Public Property SystemMemorySize As DecimalWithUnits
        Public Function IsSetSystemMemorySize() As Boolean
            Return SystemMemorySize IsNot Nothing
        End Function
        Public Property SystemMemoryType As String
        Public Function IsSetSystemMemoryType() As Boolean
            Return SystemMemoryType IsNot Nothing
        End Function
        Public Property TellingPageIndicator As String
        Public Function IsSetTellingPageIndicator() As Boolean
            Return TellingPageIndicator IsNot Nothing
        End Function
        Public Property TheatricalReleaseDate As String
        Public Function IsSetTheatricalReleaseDate() As Boolean
            Return TheatricalReleaseDate IsNot Nothing
        End Function
        Public Property Title As String
        Public Function IsSetTitle() As Boolean
            Return Title IsNot Nothing
        End Function
        Public Property TotalDiamondWeight As DecimalWithUnits
        Public Function IsSetTotalDiamondWeight() As Boolean
            Return TotalDiamondWeight IsNot Nothing
        End Function
        Public Property TotalExternalBaysFree As String
        Public Function IsSetTotalExternalBaysFree() As Boolean
            Return TotalExternalBaysFree IsNot Nothing
        End Function
        Public Property TotalFirewirePorts As String
        Public Function IsSetTotalFirewirePorts() As Boolean
            Return TotalFirewirePorts IsNot Nothing
        End Function
        Public Property TotalGemWeight As DecimalWithUnits
        Public Function IsSetTotalGemWeight() As Boolean
            Return TotalGemWeight IsNot Nothing
        End Function
        Public Property TotalInternalBaysFree As String
        Public Function IsSetTotalInternalBaysFree() As Boolean
            Return TotalInternalBaysFree IsNot Nothing
        End Function
        Public Property TotalMetalWeight As DecimalWithUnits
        Public Function IsSetTotalMetalWeight() As Boolean
            Return TotalMetalWeight IsNot Nothing
        End Function
        Public Property TotalNTSCPALPorts As String
        Public Function IsSetTotalNTSCPALPorts() As Boolean
            Return TotalNTSCPALPorts IsNot Nothing
        End Function
        Public Property TotalParallelPorts As String
        Public Function IsSetTotalParallelPorts() As Boolean
            Return TotalParallelPorts IsNot Nothing
        End Function
        Public Property TotalPCCardSlots As String
        Public Function IsSetTotalPCCardSlots() As Boolean
            Return TotalPCCardSlots IsNot Nothing
        End Function
        Public Property TotalPCISlotsFree As String
        Public Function IsSetTotalPCISlotsFree() As Boolean
            Return TotalPCISlotsFree IsNot Nothing
        End Function
        Public Property TotalSerialPorts As String
        Public Function IsSetTotalSerialPorts() As Boolean
            Return TotalSerialPorts IsNot Nothing
        End Function
        Public Property TotalSVideoOutPorts As String
        Public Function IsSetTotalSVideoOutPorts() As Boolean
            Return TotalSVideoOutPorts IsNot Nothing
        End Function
        Public Property TotalUSB2Ports As String
        Public Function IsSetTotalUSB2Ports() As Boolean
            Return TotalUSB2Ports IsNot Nothing
        End Function
        Public Property TotalUSBPorts As String
        Public Function IsSetTotalUSBPorts() As Boolean
            Return TotalUSBPorts IsNot Nothing
        End Function
        Public Property TotalVGAOutPorts As String
        Public Function IsSetTotalVGAOutPorts() As Boolean
            Return TotalVGAOutPorts IsNot Nothing
        End Function
        Public Property UPC As String
        Public Function IsSetUPC() As Boolean
            Return UPC IsNot Nothing
        End Function
        Public Property VariationDenomination As String
        Public Function IsSetVariationDenomination() As Boolean
            Return VariationDenomination IsNot Nothing
        End Function
        Public Property VariationDescription As String
        Public Function IsSetVariationDescription() As Boolean
            Return VariationDescription IsNot Nothing
        End Function
        Public Property VendorRebate As VendorRebate
        Public Function IsSetVendorRebate() As Boolean
            Return VendorRebate IsNot Nothing
        End Function
        Public Property Warranty As String
        Public Function IsSetWarranty() As Boolean
            Return Warranty IsNot Nothing
        End Function
        Public Property WatchMovementType As String
        Public Function IsSetWatchMovementType() As Boolean
            Return WatchMovementType IsNot Nothing
        End Function
        Public Property WebsiteBuyability As String
        Public Function IsSetWebsiteBuyability() As Boolean
            Return WebsiteBuyability IsNot Nothing
        End Function
        Public Property WaterResistanceDepth As DecimalWithUnits
        Public Function IsSetWaterResistanceDepth() As Boolean
            Return WaterResistanceDepth IsNot Nothing
        End Function
        Public Property WirelessMicrophoneFrequency As String
        Public Function IsSetWirelessMicrophoneFrequency() As Boolean
            Return WirelessMicrophoneFrequency IsNot Nothing
        End Function
    End Class

End Namespace
