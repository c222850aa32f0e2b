Imports Amazon.ECS
Imports Amazon.ECS.Model

Partial Public Class SimilarityLookupSample

    ' ---------------------------------------------------------------------------------
    ' SimilarityLookup
    ' ---------------------------------------------------------------------------------
    Public Shared Sub InvokeSimilarityLookup(ByVal service As AmazonECS, ByVal ParamArray request() As SimilarityLookupRequest)
        Try
            Dim response As SimilarityLookupResponse = service.SimilarityLookup(request)

            Console.WriteLine("Service Response")
            Console.WriteLine("=============================================================================")
            Console.WriteLine()

            Console.WriteLine("        SimilarityLookupResponse")
            If response.IsSetOperationRequest() Then
                Console.WriteLine("            OperationRequest")
                Dim operationRequest As OperationRequest = response.OperationRequest
                If operationRequest.IsSetHTTPHeaders() Then
                    Console.WriteLine("                HTTPHeaders")
                    Dim httpHeaders As HTTPHeaders = operationRequest.HTTPHeaders
                End If
                If operationRequest.IsSetRequestId() Then
                    Console.WriteLine("                RequestId")
                    Console.WriteLine("                    {0}", operationRequest.RequestId)
                End If
                If operationRequest.IsSetArguments() Then
                    Console.WriteLine("                Arguments")
                    Dim arguments As Arguments = operationRequest.Arguments
                End If
                If operationRequest.IsSetRequestProcessingTime() Then
                    Console.WriteLine("                RequestProcessingTime")
                    Console.WriteLine("                    {0}", operationRequest.RequestProcessingTime)
                End If
            End If
            Dim itemsList As List(Of Items) = response.Items
            For Each items As Items In itemsList
                Console.WriteLine("            Items")
                If items.IsSetCorrectedQuery() Then
                    Console.WriteLine("                CorrectedQuery")
                    Dim correctedQuery As CorrectedQuery = items.CorrectedQuery
                    If correctedQuery.IsSetKeywords() Then
                        Console.WriteLine("                    Keywords")
                        Console.WriteLine("                        {0}", correctedQuery.Keywords)
                    End If
                    If correctedQuery.IsSetMessage() Then
                        Console.WriteLine("                    Message")
                        Console.WriteLine("                        {0}", correctedQuery.Message)
                    End If
                End If
                If items.IsSetQid() Then
                    Console.WriteLine("                Qid")
                    Console.WriteLine("                    {0}", items.Qid)
                End If
                If items.IsSetEngineQuery() Then
                    Console.WriteLine("                EngineQuery")
                    Console.WriteLine("                    {0}", items.EngineQuery)
                End If
                If items.IsSetTotalResults() Then
                    Console.WriteLine("                TotalResults")
                    Console.WriteLine("                    {0}", items.TotalResults)
                End If
                If items.IsSetTotalPages() Then
                    Console.WriteLine("                TotalPages")
                    Console.WriteLine("                    {0}", items.TotalPages)
                End If
                If items.IsSetSearchResultsMap() Then
                    Console.WriteLine("                SearchResultsMap")
                    Dim searchResultsMap As SearchResultsMap = items.SearchResultsMap
                    Dim searchIndex As List(Of SearchResultsMapSearchIndex) = searchResultsMap.SearchIndex
                    For Each searchResultsMapSearchIndex As SearchResultsMapSearchIndex In searchIndex
                        Console.WriteLine("                    SearchIndex")
                        If searchResultsMapSearchIndex.IsSetIndexName() Then
                            Console.WriteLine("                        IndexName")
                            Console.WriteLine("                            {0}", searchResultsMapSearchIndex.IndexName)
                        End If
                        If searchResultsMapSearchIndex.IsSetResults() Then
                            Console.WriteLine("                        Results")
                            Console.WriteLine("                            {0}", searchResultsMapSearchIndex.Results)
                        End If
                        If searchResultsMapSearchIndex.IsSetPages() Then
                            Console.WriteLine("                        Pages")
                            Console.WriteLine("                            {0}", searchResultsMapSearchIndex.Pages)
                        End If
                        If searchResultsMapSearchIndex.IsSetCorrectedQuery() Then
                            Console.WriteLine("                        CorrectedQuery")
                            Dim correctedQuery As CorrectedQuery = searchResultsMapSearchIndex.CorrectedQuery
                            If correctedQuery.IsSetKeywords() Then
                                Console.WriteLine("                            Keywords")
                                Console.WriteLine("                                {0}", correctedQuery.Keywords)
                            End If
                            If correctedQuery.IsSetMessage() Then
                                Console.WriteLine("                            Message")
                                Console.WriteLine("                                {0}", correctedQuery.Message)
                            End If
                        End If
                        If searchResultsMapSearchIndex.IsSetRelevanceRank() Then
                            Console.WriteLine("                        RelevanceRank")
                            Console.WriteLine("                            {0}", searchResultsMapSearchIndex.RelevanceRank)
                        End If
                        Dim asinList As List(Of String) = searchResultsMapSearchIndex.ASIN
                        For Each asin As String In asinList
                            Console.WriteLine("                        ASIN")
                            Console.WriteLine("                            {0}", asin)
                        Next asin
                    Next searchResultsMapSearchIndex
                End If
                Dim itemList As List(Of Item) = items.Item
                For Each item As Item In itemList
                    Console.WriteLine("                Item")
                    If item.IsSetAlternateVersions() Then
                        Console.WriteLine("                    AlternateVersions")
                        Dim alternateVersions As AlternateVersions = item.AlternateVersions
                        Dim alternateVersionList As List(Of AlternateVersion) = alternateVersions.AlternateVersion
                        For Each alternateVersion As AlternateVersion In alternateVersionList
                            Console.WriteLine("                        AlternateVersion")
                            If alternateVersion.IsSetASIN() Then
                                Console.WriteLine("                            ASIN")
                                Console.WriteLine("                                {0}", alternateVersion.ASIN)
                            End If
                            If alternateVersion.IsSetTitle() Then
                                Console.WriteLine("                            Title")
                                Console.WriteLine("                                {0}", alternateVersion.Title)
                            End If
                            If alternateVersion.IsSetBinding() Then
                                Console.WriteLine("                            Binding")
                                Console.WriteLine("                                {0}", alternateVersion.Binding)
                            End If
                        Next alternateVersion
                    End If
                    If item.IsSetASIN() Then
                        Console.WriteLine("                    ASIN")
                        Console.WriteLine("                        {0}", item.ASIN)
                    End If
                    If item.IsSetParentASIN() Then
                        Console.WriteLine("                    ParentASIN")
                        Console.WriteLine("                        {0}", item.ParentASIN)
                    End If
                    If item.IsSetDetailPageURL() Then
                        Console.WriteLine("                    DetailPageURL")
                        Console.WriteLine("                        {0}", item.DetailPageURL)
                    End If
                    If item.IsSetSalesRank() Then
                        Console.WriteLine("                    SalesRank")
                        Console.WriteLine("                        {0}", item.SalesRank)
                    End If
                    If item.IsSetSmallImage() Then
                        Console.WriteLine("                    SmallImage")
                        Dim smallImage As Image = item.SmallImage
                        If smallImage.IsSetURL() Then
                            Console.WriteLine("                        URL")
                            Console.WriteLine("                            {0}", smallImage.URL)
                        End If
                        If smallImage.IsSetHeight() Then
                            Console.WriteLine("                        Height")
                            Dim height As DecimalWithUnits = smallImage.Height
                        End If
                        If smallImage.IsSetWidth() Then
                            Console.WriteLine("                        Width")
                            Dim width As DecimalWithUnits = smallImage.Width
                        End If
                        If smallImage.IsSetIsVerified() Then
                            Console.WriteLine("                        IsVerified")
                            Console.WriteLine("                            {0}", smallImage.IsVerified)
                        End If
                    End If
                    If item.IsSetMediumImage() Then
                        Console.WriteLine("                    MediumImage")
                        Dim mediumImage As Image = item.MediumImage
                        If mediumImage.IsSetURL() Then
                            Console.WriteLine("                        URL")
                            Console.WriteLine("                            {0}", mediumImage.URL)
                        End If
                        If mediumImage.IsSetHeight() Then
                            Console.WriteLine("                        Height")
                            Dim height As DecimalWithUnits = mediumImage.Height
                        End If
                        If mediumImage.IsSetWidth() Then
                            Console.WriteLine("                        Width")
                            Dim width As DecimalWithUnits = mediumImage.Width
                        End If
                        If mediumImage.IsSetIsVerified() Then
                            Console.WriteLine("                        IsVerified")
                            Console.WriteLine("                            {0}", mediumImage.IsVerified)
                        End If
                    End If
                    If item.IsSetLargeImage() Then
                        Console.WriteLine("                    LargeImage")
                        Dim largeImage As Image = item.LargeImage
                        If largeImage.IsSetURL() Then
                            Console.WriteLine("                        URL")
                            Console.WriteLine("                            {0}", largeImage.URL)
                        End If
                        If largeImage.IsSetHeight() Then
                            Console.WriteLine("                        Height")
                            Dim height As DecimalWithUnits = largeImage.Height
                        End If
                        If largeImage.IsSetWidth() Then
                            Console.WriteLine("                        Width")
                            Dim width As DecimalWithUnits = largeImage.Width
                        End If
                        If largeImage.IsSetIsVerified() Then
                            Console.WriteLine("                        IsVerified")
                            Console.WriteLine("                            {0}", largeImage.IsVerified)
                        End If
                    End If
                    Dim imageSetsList As List(Of ImageSets) = item.ImageSets
                    For Each imageSets As ImageSets In imageSetsList
                        Console.WriteLine("                    ImageSets")
                        If imageSets.IsSetMerchantId() Then
                            Console.WriteLine("                        MerchantId")
                            Console.WriteLine("                            {0}", imageSets.MerchantId)
                        End If
                        Dim imageSetList As List(Of ImageSet) = imageSets.ImageSet
                        For Each imageSet As ImageSet In imageSetList
                            Console.WriteLine("                        ImageSet")
                            If imageSet.IsSetSwatchImage() Then
                                Console.WriteLine("                            SwatchImage")
                                Dim swatchImage As Image = imageSet.SwatchImage
                                If swatchImage.IsSetURL() Then
                                    Console.WriteLine("                                URL")
                                    Console.WriteLine("                                    {0}", swatchImage.URL)
                                End If
                                If swatchImage.IsSetHeight() Then
                                    Console.WriteLine("                                Height")
                                    Dim height As DecimalWithUnits = swatchImage.Height
                                End If
                                If swatchImage.IsSetWidth() Then
                                    Console.WriteLine("                                Width")
                                    Dim width As DecimalWithUnits = swatchImage.Width
                                End If
                                If swatchImage.IsSetIsVerified() Then
                                    Console.WriteLine("                                IsVerified")
                                    Console.WriteLine("                                    {0}", swatchImage.IsVerified)
                                End If
                            End If
                            If imageSet.IsSetSmallImage() Then
                                Console.WriteLine("                            SmallImage")
                                Dim smallImage As Image = imageSet.SmallImage
                                If smallImage.IsSetURL() Then
                                    Console.WriteLine("                                URL")
                                    Console.WriteLine("                                    {0}", smallImage.URL)
                                End If
                                If smallImage.IsSetHeight() Then
                                    Console.WriteLine("                                Height")
                                    Dim height As DecimalWithUnits = smallImage.Height
                                End If
                                If smallImage.IsSetWidth() Then
                                    Console.WriteLine("                                Width")
                                    Dim width As DecimalWithUnits = smallImage.Width
                                End If
                                If smallImage.IsSetIsVerified() Then
                                    Console.WriteLine("                                IsVerified")
                                    Console.WriteLine("                                    {0}", smallImage.IsVerified)
                                End If
                            End If
                            If imageSet.IsSetThumbnailImage() Then
                                Console.WriteLine("                            ThumbnailImage")
                                Dim thumbnailImage As Image = imageSet.ThumbnailImage
                                If thumbnailImage.IsSetURL() Then
                                    Console.WriteLine("                                URL")
                                    Console.WriteLine("                                    {0}", thumbnailImage.URL)
                                End If
                                If thumbnailImage.IsSetHeight() Then
                                    Console.WriteLine("                                Height")
                                    Dim height As DecimalWithUnits = thumbnailImage.Height
                                End If
                                If thumbnailImage.IsSetWidth() Then
                                    Console.WriteLine("                                Width")
                                    Dim width As DecimalWithUnits = thumbnailImage.Width
                                End If
                                If thumbnailImage.IsSetIsVerified() Then
                                    Console.WriteLine("                                IsVerified")
                                    Console.WriteLine("                                    {0}", thumbnailImage.IsVerified)
                                End If
                            End If
                            If imageSet.IsSetTinyImage() Then
                                Console.WriteLine("                            TinyImage")
                                Dim tinyImage As Image = imageSet.TinyImage
                                If tinyImage.IsSetURL() Then
                                    Console.WriteLine("                                URL")
                                    Console.WriteLine("                                    {0}", tinyImage.URL)
                                End If
                                If tinyImage.IsSetHeight() Then
                                    Console.WriteLine("                                Height")
                                    Dim height As DecimalWithUnits = tinyImage.Height
                                End If
                                If tinyImage.IsSetWidth() Then
                                    Console.WriteLine("                                Width")
                                    Dim width As DecimalWithUnits = tinyImage.Width
                                End If
                                If tinyImage.IsSetIsVerified() Then
                                    Console.WriteLine("                                IsVerified")
                                    Console.WriteLine("                                    {0}", tinyImage.IsVerified)
                                End If
                            End If
                            If imageSet.IsSetMediumImage() Then
                                Console.WriteLine("                            MediumImage")
                                Dim mediumImage As Image = imageSet.MediumImage
                                If mediumImage.IsSetURL() Then
                                    Console.WriteLine("                                URL")
                                    Console.WriteLine("                                    {0}", mediumImage.URL)
                                End If
                                If mediumImage.IsSetHeight() Then
                                    Console.WriteLine("                                Height")
                                    Dim height As DecimalWithUnits = mediumImage.Height
                                End If
                                If mediumImage.IsSetWidth() Then
                                    Console.WriteLine("                                Width")
                                    Dim width As DecimalWithUnits = mediumImage.Width
                                End If
                                If mediumImage.IsSetIsVerified() Then
                                    Console.WriteLine("                                IsVerified")
                                    Console.WriteLine("                                    {0}", mediumImage.IsVerified)
                                End If
                            End If
                            If imageSet.IsSetLargeImage() Then
                                Console.WriteLine("                            LargeImage")
                                Dim largeImage As Image = imageSet.LargeImage
                                If largeImage.IsSetURL() Then
                                    Console.WriteLine("                                URL")
                                    Console.WriteLine("                                    {0}", largeImage.URL)
                                End If
                                If largeImage.IsSetHeight() Then
                                    Console.WriteLine("                                Height")
                                    Dim height As DecimalWithUnits = largeImage.Height
                                End If
                                If largeImage.IsSetWidth() Then
                                    Console.WriteLine("                                Width")
                                    Dim width As DecimalWithUnits = largeImage.Width
                                End If
                                If largeImage.IsSetIsVerified() Then
                                    Console.WriteLine("                                IsVerified")
                                    Console.WriteLine("                                    {0}", largeImage.IsVerified)
                                End If
                            End If
                        Next imageSet
                    Next imageSets
                    If item.IsSetItemAttributes() Then
                        Console.WriteLine("                    ItemAttributes")
                        Dim itemAttributes As ItemAttributes = item.ItemAttributes
                        Dim actor As List(Of String) = itemAttributes.Actor
                        For Each arg As String In actor
                            Console.WriteLine("                        Actor")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetAddress() Then
                            Console.WriteLine("                        Address")
                            Dim address As Address = itemAttributes.Address
                            If address.IsSetName() Then
                                Console.WriteLine("                            Name")
                                Console.WriteLine("                                {0}", address.Name)
                            End If
                            If address.IsSetAddress1() Then
                                Console.WriteLine("                            Address1")
                                Console.WriteLine("                                {0}", address.Address1)
                            End If
                            If address.IsSetAddress2() Then
                                Console.WriteLine("                            Address2")
                                Console.WriteLine("                                {0}", address.Address2)
                            End If
                            If address.IsSetAddress3() Then
                                Console.WriteLine("                            Address3")
                                Console.WriteLine("                                {0}", address.Address3)
                            End If
                            If address.IsSetCity() Then
                                Console.WriteLine("                            City")
                                Console.WriteLine("                                {0}", address.City)
                            End If
                            If address.IsSetState() Then
                                Console.WriteLine("                            State")
                                Console.WriteLine("                                {0}", address.State)
                            End If
                            If address.IsSetPostalCode() Then
                                Console.WriteLine("                            PostalCode")
                                Console.WriteLine("                                {0}", address.PostalCode)
                            End If
                            If address.IsSetCountry() Then
                                Console.WriteLine("                            Country")
                                Console.WriteLine("                                {0}", address.Country)
                            End If
                        End If
                        Dim age As List(Of String) = itemAttributes.Age
                        For Each arg As String In age
                            Console.WriteLine("                        Age")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetAmazonMaximumAge() Then
                            Console.WriteLine("                        AmazonMaximumAge")
                            Dim amazonMaximumAge As DecimalWithUnits = itemAttributes.AmazonMaximumAge
                        End If
                        If itemAttributes.IsSetAmazonMinimumAge() Then
                            Console.WriteLine("                        AmazonMinimumAge")
                            Dim amazonMinimumAge As DecimalWithUnits = itemAttributes.AmazonMinimumAge
                        End If
                        If itemAttributes.IsSetAnalogVideoFormat() Then
                            Console.WriteLine("                        AnalogVideoFormat")
                            Console.WriteLine("                            {0}", itemAttributes.AnalogVideoFormat)
                        End If
                        If itemAttributes.IsSetApertureModes() Then
                            Console.WriteLine("                        ApertureModes")
                            Console.WriteLine("                            {0}", itemAttributes.ApertureModes)
                        End If
                        Dim artist As List(Of String) = itemAttributes.Artist
                        For Each arg As String In artist
                            Console.WriteLine("                        Artist")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetAspectRatio() Then
                            Console.WriteLine("                        AspectRatio")
                            Console.WriteLine("                            {0}", itemAttributes.AspectRatio)
                        End If
                        If itemAttributes.IsSetAssemblyInstructions() Then
                            Console.WriteLine("                        AssemblyInstructions")
                            Console.WriteLine("                            {0}", itemAttributes.AssemblyInstructions)
                        End If
                        If itemAttributes.IsSetAssemblyRequired() Then
                            Console.WriteLine("                        AssemblyRequired")
                            Console.WriteLine("                            {0}", itemAttributes.AssemblyRequired)
                        End If
                        If itemAttributes.IsSetAudienceRating() Then
                            Console.WriteLine("                        AudienceRating")
                            Console.WriteLine("                            {0}", itemAttributes.AudienceRating)
                        End If
                        Dim audioFormat As List(Of String) = itemAttributes.AudioFormat
                        For Each arg As String In audioFormat
                            Console.WriteLine("                        AudioFormat")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        Dim author As List(Of String) = itemAttributes.Author
                        For Each arg As String In author
                            Console.WriteLine("                        Author")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetBackFinding() Then
                            Console.WriteLine("                        BackFinding")
                            Console.WriteLine("                            {0}", itemAttributes.BackFinding)
                        End If
                        If itemAttributes.IsSetBandMaterialType() Then
                            Console.WriteLine("                        BandMaterialType")
                            Console.WriteLine("                            {0}", itemAttributes.BandMaterialType)
                        End If
                        If itemAttributes.IsSetBatteriesIncluded() Then
                            Console.WriteLine("                        BatteriesIncluded")
                            Console.WriteLine("                            {0}", itemAttributes.BatteriesIncluded)
                        End If
                        If itemAttributes.IsSetBatteriesRequired() Then
                            Console.WriteLine("                        BatteriesRequired")
                            Console.WriteLine("                            {0}", itemAttributes.BatteriesRequired)
                        End If
                        If itemAttributes.IsSetBatteries() Then
                            Console.WriteLine("                        Batteries")
                            Dim batteries As NonNegativeIntegerWithUnits = itemAttributes.Batteries
                        End If
                        If itemAttributes.IsSetBatteryDescription() Then
                            Console.WriteLine("                        BatteryDescription")
                            Console.WriteLine("                            {0}", itemAttributes.BatteryDescription)
                        End If
                        If itemAttributes.IsSetBatteryType() Then
                            Console.WriteLine("                        BatteryType")
                            Console.WriteLine("                            {0}", itemAttributes.BatteryType)
                        End If
                        If itemAttributes.IsSetBezelMaterialType() Then
                            Console.WriteLine("                        BezelMaterialType")
                            Console.WriteLine("                            {0}", itemAttributes.BezelMaterialType)
                        End If
                        If itemAttributes.IsSetBinding() Then
                            Console.WriteLine("                        Binding")
                            Console.WriteLine("                            {0}", itemAttributes.Binding)
                        End If
                        If itemAttributes.IsSetBrand() Then
                            Console.WriteLine("                        Brand")
                            Console.WriteLine("                            {0}", itemAttributes.Brand)
                        End If
                        If itemAttributes.IsSetCalendarType() Then
                            Console.WriteLine("                        CalendarType")
                            Console.WriteLine("                            {0}", itemAttributes.CalendarType)
                        End If
                        Dim cameraManualFeatures As List(Of String) = itemAttributes.CameraManualFeatures
                        For Each arg As String In cameraManualFeatures
                            Console.WriteLine("                        CameraManualFeatures")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetCaseDiameter() Then
                            Console.WriteLine("                        CaseDiameter")
                            Dim caseDiameter As DecimalWithUnits = itemAttributes.CaseDiameter
                        End If
                        If itemAttributes.IsSetCaseMaterialType() Then
                            Console.WriteLine("                        CaseMaterialType")
                            Console.WriteLine("                            {0}", itemAttributes.CaseMaterialType)
                        End If
                        If itemAttributes.IsSetCaseThickness() Then
                            Console.WriteLine("                        CaseThickness")
                            Dim caseThickness As DecimalWithUnits = itemAttributes.CaseThickness
                        End If
                        If itemAttributes.IsSetCaseType() Then
                            Console.WriteLine("                        CaseType")
                            Console.WriteLine("                            {0}", itemAttributes.CaseType)
                        End If
                        If itemAttributes.IsSetCatalogNumber() Then
                            Console.WriteLine("                        CatalogNumber")
                            Console.WriteLine("                            {0}", itemAttributes.CatalogNumber)
                        End If
                        Dim category As List(Of String) = itemAttributes.Category
                        For Each arg As String In category
                            Console.WriteLine("                        Category")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        Dim categoryBin As List(Of String) = itemAttributes.CategoryBin
                        For Each arg As String In categoryBin
                            Console.WriteLine("                        CategoryBin")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetCDRWDescription() Then
                            Console.WriteLine("                        CDRWDescription")
                            Console.WriteLine("                            {0}", itemAttributes.CDRWDescription)
                        End If
                        If itemAttributes.IsSetChainType() Then
                            Console.WriteLine("                        ChainType")
                            Console.WriteLine("                            {0}", itemAttributes.ChainType)
                        End If
                        Dim character As List(Of String) = itemAttributes.Character
                        For Each arg As String In character
                            Console.WriteLine("                        Character")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetCEROAgeRating() Then
                            Console.WriteLine("                        CEROAgeRating")
                            Console.WriteLine("                            {0}", itemAttributes.CEROAgeRating)
                        End If
                        If itemAttributes.IsSetClaspType() Then
                            Console.WriteLine("                        ClaspType")
                            Console.WriteLine("                            {0}", itemAttributes.ClaspType)
                        End If
                        If itemAttributes.IsSetClothingSize() Then
                            Console.WriteLine("                        ClothingSize")
                            Console.WriteLine("                            {0}", itemAttributes.ClothingSize)
                        End If
                        If itemAttributes.IsSetClubType() Then
                            Console.WriteLine("                        ClubType")
                            Console.WriteLine("                            {0}", itemAttributes.ClubType)
                        End If
                        If itemAttributes.IsSetColor() Then
                            Console.WriteLine("                        Color")
                            Console.WriteLine("                            {0}", itemAttributes.Color)
                        End If
                        If itemAttributes.IsSetCompatibility() Then
                            Console.WriteLine("                        Compatibility")
                            Console.WriteLine("                            {0}", itemAttributes.Compatibility)
                        End If
                        Dim compatibleDevices As List(Of String) = itemAttributes.CompatibleDevices
                        For Each arg As String In compatibleDevices
                            Console.WriteLine("                        CompatibleDevices")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetComputerHardwareType() Then
                            Console.WriteLine("                        ComputerHardwareType")
                            Console.WriteLine("                            {0}", itemAttributes.ComputerHardwareType)
                        End If
                        If itemAttributes.IsSetComputerPlatform() Then
                            Console.WriteLine("                        ComputerPlatform")
                            Console.WriteLine("                            {0}", itemAttributes.ComputerPlatform)
                        End If
                        If itemAttributes.IsSetConnectivity() Then
                            Console.WriteLine("                        Connectivity")
                            Console.WriteLine("                            {0}", itemAttributes.Connectivity)
                        End If
                        If itemAttributes.IsSetContinuousShootingSpeed() Then
                            Console.WriteLine("                        ContinuousShootingSpeed")
                            Dim continuousShootingSpeed As DecimalWithUnits = itemAttributes.ContinuousShootingSpeed
                        End If
                        If itemAttributes.IsSetCountry() Then
                            Console.WriteLine("                        Country")
                            Console.WriteLine("                            {0}", itemAttributes.Country)
                        End If
                        If itemAttributes.IsSetCPUManufacturer() Then
                            Console.WriteLine("                        CPUManufacturer")
                            Console.WriteLine("                            {0}", itemAttributes.CPUManufacturer)
                        End If
                        If itemAttributes.IsSetCPUSpeed() Then
                            Console.WriteLine("                        CPUSpeed")
                            Dim cpuSpeed As DecimalWithUnits = itemAttributes.CPUSpeed
                        End If
                        If itemAttributes.IsSetCPUType() Then
                            Console.WriteLine("                        CPUType")
                            Console.WriteLine("                            {0}", itemAttributes.CPUType)
                        End If
                        Dim creatorList As List(Of Creator) = itemAttributes.Creator
                        For Each creator As Creator In creatorList
                            Console.WriteLine("                        Creator")
                        Next creator
                        If itemAttributes.IsSetCuisine() Then
                            Console.WriteLine("                        Cuisine")
                            Console.WriteLine("                            {0}", itemAttributes.Cuisine)
                        End If
                        Dim dataLinkProtocol As List(Of String) = itemAttributes.DataLinkProtocol
                        For Each arg As String In dataLinkProtocol
                            Console.WriteLine("                        DataLinkProtocol")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetDeliveryOption() Then
                            Console.WriteLine("                        DeliveryOption")
                            Console.WriteLine("                            {0}", itemAttributes.DeliveryOption)
                        End If
                        If itemAttributes.IsSetDelayBetweenShots() Then
                            Console.WriteLine("                        DelayBetweenShots")
                            Dim delayBetweenShots As DecimalWithUnits = itemAttributes.DelayBetweenShots
                        End If
                        If itemAttributes.IsSetDepartment() Then
                            Console.WriteLine("                        Department")
                            Console.WriteLine("                            {0}", itemAttributes.Department)
                        End If
                        If itemAttributes.IsSetDeweyDecimalNumber() Then
                            Console.WriteLine("                        DeweyDecimalNumber")
                            Console.WriteLine("                            {0}", itemAttributes.DeweyDecimalNumber)
                        End If
                        If itemAttributes.IsSetDialColor() Then
                            Console.WriteLine("                        DialColor")
                            Console.WriteLine("                            {0}", itemAttributes.DialColor)
                        End If
                        If itemAttributes.IsSetDialWindowMaterialType() Then
                            Console.WriteLine("                        DialWindowMaterialType")
                            Console.WriteLine("                            {0}", itemAttributes.DialWindowMaterialType)
                        End If
                        If itemAttributes.IsSetDigitalZoom() Then
                            Console.WriteLine("                        DigitalZoom")
                            Dim digitalZoom As DecimalWithUnits = itemAttributes.DigitalZoom
                        End If
                        Dim director As List(Of String) = itemAttributes.Director
                        For Each arg As String In director
                            Console.WriteLine("                        Director")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetDisplayColorSupport() Then
                            Console.WriteLine("                        DisplayColorSupport")
                            Console.WriteLine("                            {0}", itemAttributes.DisplayColorSupport)
                        End If
                        If itemAttributes.IsSetDisplaySize() Then
                            Console.WriteLine("                        DisplaySize")
                            Dim displaySize As DecimalWithUnits = itemAttributes.DisplaySize
                        End If
                        If itemAttributes.IsSetDrumSetPieceQuantity() Then
                            Console.WriteLine("                        DrumSetPieceQuantity")
                            Console.WriteLine("                            {0}", itemAttributes.DrumSetPieceQuantity)
                        End If
                        If itemAttributes.IsSetDVDLayers() Then
                            Console.WriteLine("                        DVDLayers")
                            Console.WriteLine("                            {0}", itemAttributes.DVDLayers)
                        End If
                        If itemAttributes.IsSetDVDRWDescription() Then
                            Console.WriteLine("                        DVDRWDescription")
                            Console.WriteLine("                            {0}", itemAttributes.DVDRWDescription)
                        End If
                        If itemAttributes.IsSetDVDSides() Then
                            Console.WriteLine("                        DVDSides")
                            Console.WriteLine("                            {0}", itemAttributes.DVDSides)
                        End If
                        If itemAttributes.IsSetDPCI() Then
                            Console.WriteLine("                        DPCI")
                            Console.WriteLine("                            {0}", itemAttributes.DPCI)
                        End If
                        If itemAttributes.IsSetEAN() Then
                            Console.WriteLine("                        EAN")
                            Console.WriteLine("                            {0}", itemAttributes.EAN)
                        End If
                        If itemAttributes.IsSetEdition() Then
                            Console.WriteLine("                        Edition")
                            Console.WriteLine("                            {0}", itemAttributes.Edition)
                        End If
                        Dim educationalFocus As List(Of String) = itemAttributes.EducationalFocus
                        For Each arg As String In educationalFocus
                            Console.WriteLine("                        EducationalFocus")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        Dim ethnicity As List(Of String) = itemAttributes.Ethnicity
                        For Each arg As String In ethnicity
                            Console.WriteLine("                        Ethnicity")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetESRBAgeRating() Then
                            Console.WriteLine("                        ESRBAgeRating")
                            Console.WriteLine("                            {0}", itemAttributes.ESRBAgeRating)
                        End If
                        If itemAttributes.IsSetExternalDisplaySupportDescription() Then
                            Console.WriteLine("                        ExternalDisplaySupportDescription")
                            Console.WriteLine("                            {0}", itemAttributes.ExternalDisplaySupportDescription)
                        End If
                        If itemAttributes.IsSetFabricType() Then
                            Console.WriteLine("                        FabricType")
                            Console.WriteLine("                            {0}", itemAttributes.FabricType)
                        End If
                        If itemAttributes.IsSetFaxNumber() Then
                            Console.WriteLine("                        FaxNumber")
                            Console.WriteLine("                            {0}", itemAttributes.FaxNumber)
                        End If
                        Dim feature As List(Of String) = itemAttributes.Feature
                        For Each arg As String In feature
                            Console.WriteLine("                        Feature")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetFilmColorType() Then
                            Console.WriteLine("                        FilmColorType")
                            Console.WriteLine("                            {0}", itemAttributes.FilmColorType)
                        End If
                        If itemAttributes.IsSetFirstIssueLeadTime() Then
                            Console.WriteLine("                        FirstIssueLeadTime")
                            Dim firstIssueLeadTime As StringWithUnits = itemAttributes.FirstIssueLeadTime
                        End If
                        If itemAttributes.IsSetFlavorName() Then
                            Console.WriteLine("                        FlavorName")
                            Console.WriteLine("                            {0}", itemAttributes.FlavorName)
                        End If
                        If itemAttributes.IsSetFloppyDiskDriveDescription() Then
                            Console.WriteLine("                        FloppyDiskDriveDescription")
                            Console.WriteLine("                            {0}", itemAttributes.FloppyDiskDriveDescription)
                        End If
                        Dim format As List(Of String) = itemAttributes.Format
                        For Each arg As String In format
                            Console.WriteLine("                        Format")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        Dim formFactor As List(Of String) = itemAttributes.FormFactor
                        For Each arg As String In formFactor
                            Console.WriteLine("                        FormFactor")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetGemType() Then
                            Console.WriteLine("                        GemType")
                            Console.WriteLine("                            {0}", itemAttributes.GemType)
                        End If
                        Dim gemTypeSetElement As List(Of String) = itemAttributes.GemTypeSetElement
                        For Each arg As String In gemTypeSetElement
                            Console.WriteLine("                        GemTypeSetElement")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        Dim gender As List(Of String) = itemAttributes.Gender
                        For Each arg As String In gender
                            Console.WriteLine("                        Gender")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetGenre() Then
                            Console.WriteLine("                        Genre")
                            Console.WriteLine("                            {0}", itemAttributes.Genre)
                        End If
                        If itemAttributes.IsSetGLProductGroup() Then
                            Console.WriteLine("                        GLProductGroup")
                            Console.WriteLine("                            {0}", itemAttributes.GLProductGroup)
                        End If
                        If itemAttributes.IsSetGolfClubFlex() Then
                            Console.WriteLine("                        GolfClubFlex")
                            Console.WriteLine("                            {0}", itemAttributes.GolfClubFlex)
                        End If
                        If itemAttributes.IsSetGolfClubLoft() Then
                            Console.WriteLine("                        GolfClubLoft")
                            Console.WriteLine("                            {0}", itemAttributes.GolfClubLoft)
                        End If
                        If itemAttributes.IsSetGraphicsCardInterface() Then
                            Console.WriteLine("                        GraphicsCardInterface")
                            Console.WriteLine("                            {0}", itemAttributes.GraphicsCardInterface)
                        End If
                        If itemAttributes.IsSetGraphicsDescription() Then
                            Console.WriteLine("                        GraphicsDescription")
                            Console.WriteLine("                            {0}", itemAttributes.GraphicsDescription)
                        End If
                        If itemAttributes.IsSetGraphicsMemorySize() Then
                            Console.WriteLine("                        GraphicsMemorySize")
                            Dim graphicsMemorySize As DecimalWithUnits = itemAttributes.GraphicsMemorySize
                        End If
                        If itemAttributes.IsSetGuitarAttribute() Then
                            Console.WriteLine("                        GuitarAttribute")
                            Console.WriteLine("                            {0}", itemAttributes.GuitarAttribute)
                        End If
                        If itemAttributes.IsSetGuitarBridgeSystem() Then
                            Console.WriteLine("                        GuitarBridgeSystem")
                            Console.WriteLine("                            {0}", itemAttributes.GuitarBridgeSystem)
                        End If
                        If itemAttributes.IsSetGuitarPickThickness() Then
                            Console.WriteLine("                        GuitarPickThickness")
                            Console.WriteLine("                            {0}", itemAttributes.GuitarPickThickness)
                        End If
                        If itemAttributes.IsSetGuitarPickupConfiguration() Then
                            Console.WriteLine("                        GuitarPickupConfiguration")
                            Console.WriteLine("                            {0}", itemAttributes.GuitarPickupConfiguration)
                        End If
                        If itemAttributes.IsSetHandOrientation() Then
                            Console.WriteLine("                        HandOrientation")
                            Console.WriteLine("                            {0}", itemAttributes.HandOrientation)
                        End If
                        If itemAttributes.IsSetHardDiskCount() Then
                            Console.WriteLine("                        HardDiskCount")
                            Console.WriteLine("                            {0}", itemAttributes.HardDiskCount)
                        End If
                        If itemAttributes.IsSetHardDiskSize() Then
                            Console.WriteLine("                        HardDiskSize")
                            Dim hardDiskSize As DecimalWithUnits = itemAttributes.HardDiskSize
                        End If
                        If itemAttributes.IsSetHardDiskInterface() Then
                            Console.WriteLine("                        HardDiskInterface")
                            Console.WriteLine("                            {0}", itemAttributes.HardDiskInterface)
                        End If
                        If itemAttributes.IsSetHardwarePlatform() Then
                            Console.WriteLine("                        HardwarePlatform")
                            Console.WriteLine("                            {0}", itemAttributes.HardwarePlatform)
                        End If
                        If itemAttributes.IsSetHasAutoFocus() Then
                            Console.WriteLine("                        HasAutoFocus")
                            Console.WriteLine("                            {0}", itemAttributes.HasAutoFocus)
                        End If
                        If itemAttributes.IsSetHasBurstMode() Then
                            Console.WriteLine("                        HasBurstMode")
                            Console.WriteLine("                            {0}", itemAttributes.HasBurstMode)
                        End If
                        If itemAttributes.IsSetHasInCameraEditing() Then
                            Console.WriteLine("                        HasInCameraEditing")
                            Console.WriteLine("                            {0}", itemAttributes.HasInCameraEditing)
                        End If
                        If itemAttributes.IsSetHasRedEyeReduction() Then
                            Console.WriteLine("                        HasRedEyeReduction")
                            Console.WriteLine("                            {0}", itemAttributes.HasRedEyeReduction)
                        End If
                        If itemAttributes.IsSetHasSelfTimer() Then
                            Console.WriteLine("                        HasSelfTimer")
                            Console.WriteLine("                            {0}", itemAttributes.HasSelfTimer)
                        End If
                        If itemAttributes.IsSetHasTripodMount() Then
                            Console.WriteLine("                        HasTripodMount")
                            Console.WriteLine("                            {0}", itemAttributes.HasTripodMount)
                        End If
                        If itemAttributes.IsSetHasVideoOut() Then
                            Console.WriteLine("                        HasVideoOut")
                            Console.WriteLine("                            {0}", itemAttributes.HasVideoOut)
                        End If
                        If itemAttributes.IsSetHasViewfinder() Then
                            Console.WriteLine("                        HasViewfinder")
                            Console.WriteLine("                            {0}", itemAttributes.HasViewfinder)
                        End If
                        If itemAttributes.IsSetHazardousMaterialType() Then
                            Console.WriteLine("                        HazardousMaterialType")
                            Console.WriteLine("                            {0}", itemAttributes.HazardousMaterialType)
                        End If
                        If itemAttributes.IsSetHoursOfOperation() Then
                            Console.WriteLine("                        HoursOfOperation")
                            Console.WriteLine("                            {0}", itemAttributes.HoursOfOperation)
                        End If
                        If itemAttributes.IsSetIncludedSoftware() Then
                            Console.WriteLine("                        IncludedSoftware")
                            Console.WriteLine("                            {0}", itemAttributes.IncludedSoftware)
                        End If
                        If itemAttributes.IsSetIncludesMp3Player() Then
                            Console.WriteLine("                        IncludesMp3Player")
                            Console.WriteLine("                            {0}", itemAttributes.IncludesMp3Player)
                        End If
                        If itemAttributes.IsSetIngredients() Then
                            Console.WriteLine("                        Ingredients")
                            Console.WriteLine("                            {0}", itemAttributes.Ingredients)
                        End If
                        Dim ingredientsSetElement As List(Of String) = itemAttributes.IngredientsSetElement
                        For Each arg As String In ingredientsSetElement
                            Console.WriteLine("                        IngredientsSetElement")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetInstrumentKey() Then
                            Console.WriteLine("                        InstrumentKey")
                            Console.WriteLine("                            {0}", itemAttributes.InstrumentKey)
                        End If
                        Dim interest As List(Of String) = itemAttributes.Interest
                        For Each arg As String In interest
                            Console.WriteLine("                        Interest")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetIsAdultProduct() Then
                            Console.WriteLine("                        IsAdultProduct")
                            Console.WriteLine("                            {0}", itemAttributes.IsAdultProduct)
                        End If
                        If itemAttributes.IsSetIsAutographed() Then
                            Console.WriteLine("                        IsAutographed")
                            Console.WriteLine("                            {0}", itemAttributes.IsAutographed)
                        End If
                        If itemAttributes.IsSetISBN() Then
                            Console.WriteLine("                        ISBN")
                            Console.WriteLine("                            {0}", itemAttributes.ISBN)
                        End If
                        If itemAttributes.IsSetIsFragile() Then
                            Console.WriteLine("                        IsFragile")
                            Console.WriteLine("                            {0}", itemAttributes.IsFragile)
                        End If
                        If itemAttributes.IsSetIsLabCreated() Then
                            Console.WriteLine("                        IsLabCreated")
                            Console.WriteLine("                            {0}", itemAttributes.IsLabCreated)
                        End If
                        If itemAttributes.IsSetIsMemorabilia() Then
                            Console.WriteLine("                        IsMemorabilia")
                            Console.WriteLine("                            {0}", itemAttributes.IsMemorabilia)
                        End If
                        If itemAttributes.IsSetISOEquivalent() Then
                            Console.WriteLine("                        ISOEquivalent")
                            Dim isoEquivalent As NonNegativeIntegerWithUnits = itemAttributes.ISOEquivalent
                        End If
                        If itemAttributes.IsSetIsPreannounce() Then
                            Console.WriteLine("                        IsPreannounce")
                            Console.WriteLine("                            {0}", itemAttributes.IsPreannounce)
                        End If
                        If itemAttributes.IsSetIssuesPerYear() Then
                            Console.WriteLine("                        IssuesPerYear")
                            Console.WriteLine("                            {0}", itemAttributes.IssuesPerYear)
                        End If
                        If itemAttributes.IsSetItemDimensions() Then
                            Console.WriteLine("                        ItemDimensions")
                            Dim itemDimensions As ItemDimensions = itemAttributes.ItemDimensions
                            If itemDimensions.IsSetHeight() Then
                                Console.WriteLine("                            Height")
                                Dim height As DecimalWithUnits = itemDimensions.Height
                            End If
                            If itemDimensions.IsSetLength() Then
                                Console.WriteLine("                            Length")
                                Dim length As DecimalWithUnits = itemDimensions.Length
                            End If
                            If itemDimensions.IsSetWeight() Then
                                Console.WriteLine("                            Weight")
                                Dim weight As DecimalWithUnits = itemDimensions.Weight
                            End If
                            If itemDimensions.IsSetWidth() Then
                                Console.WriteLine("                            Width")
                                Dim width As DecimalWithUnits = itemDimensions.Width
                            End If
                        End If
                        If itemAttributes.IsSetKeyboardDescription() Then
                            Console.WriteLine("                        KeyboardDescription")
                            Console.WriteLine("                            {0}", itemAttributes.KeyboardDescription)
                        End If
                        If itemAttributes.IsSetLabel() Then
                            Console.WriteLine("                        Label")
                            Console.WriteLine("                            {0}", itemAttributes.Label)
                        End If
                        Dim languageName As List(Of String) = itemAttributes.LanguageName
                        For Each arg As String In languageName
                            Console.WriteLine("                        LanguageName")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetLanguages() Then
                            Console.WriteLine("                        Languages")
                            Dim languages As Languages = itemAttributes.Languages
                            Dim languageList As List(Of Language) = languages.Language
                            For Each language As Language In languageList
                                Console.WriteLine("                            Language")
                                If language.IsSetName() Then
                                    Console.WriteLine("                                Name")
                                    Console.WriteLine("                                    {0}", language.Name)
                                End If
                                If language.IsSetType() Then
                                    Console.WriteLine("                                Type")
                                    Console.WriteLine("                                    {0}", language.Type)
                                End If
                                If language.IsSetAudioFormat() Then
                                    Console.WriteLine("                                AudioFormat")
                                    Console.WriteLine("                                    {0}", language.AudioFormat)
                                End If
                            Next language
                        End If
                        If itemAttributes.IsSetLegalDisclaimer() Then
                            Console.WriteLine("                        LegalDisclaimer")
                            Console.WriteLine("                            {0}", itemAttributes.LegalDisclaimer)
                        End If
                        If itemAttributes.IsSetLensType() Then
                            Console.WriteLine("                        LensType")
                            Console.WriteLine("                            {0}", itemAttributes.LensType)
                        End If
                        If itemAttributes.IsSetLineVoltage() Then
                            Console.WriteLine("                        LineVoltage")
                            Console.WriteLine("                            {0}", itemAttributes.LineVoltage)
                        End If
                        If itemAttributes.IsSetListPrice() Then
                            Console.WriteLine("                        ListPrice")
                            Dim listPrice As Price = itemAttributes.ListPrice
                            If listPrice.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", listPrice.Amount)
                            End If
                            If listPrice.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", listPrice.CurrencyCode)
                            End If
                            If listPrice.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", listPrice.FormattedPrice)
                            End If
                        End If
                        If itemAttributes.IsSetMacroFocusRange() Then
                            Console.WriteLine("                        MacroFocusRange")
                            Console.WriteLine("                            {0}", itemAttributes.MacroFocusRange)
                        End If
                        If itemAttributes.IsSetMagazineType() Then
                            Console.WriteLine("                        MagazineType")
                            Console.WriteLine("                            {0}", itemAttributes.MagazineType)
                        End If
                        If itemAttributes.IsSetMalletHardness() Then
                            Console.WriteLine("                        MalletHardness")
                            Console.WriteLine("                            {0}", itemAttributes.MalletHardness)
                        End If
                        If itemAttributes.IsSetManufacturer() Then
                            Console.WriteLine("                        Manufacturer")
                            Console.WriteLine("                            {0}", itemAttributes.Manufacturer)
                        End If
                        If itemAttributes.IsSetManufacturerLaborWarrantyDescription() Then
                            Console.WriteLine("                        ManufacturerLaborWarrantyDescription")
                            Console.WriteLine("                            {0}", itemAttributes.ManufacturerLaborWarrantyDescription)
                        End If
                        If itemAttributes.IsSetManufacturerMaximumAge() Then
                            Console.WriteLine("                        ManufacturerMaximumAge")
                            Dim manufacturerMaximumAge As DecimalWithUnits = itemAttributes.ManufacturerMaximumAge
                        End If
                        If itemAttributes.IsSetManufacturerMinimumAge() Then
                            Console.WriteLine("                        ManufacturerMinimumAge")
                            Dim manufacturerMinimumAge As DecimalWithUnits = itemAttributes.ManufacturerMinimumAge
                        End If
                        If itemAttributes.IsSetManufacturerPartsWarrantyDescription() Then
                            Console.WriteLine("                        ManufacturerPartsWarrantyDescription")
                            Console.WriteLine("                            {0}", itemAttributes.ManufacturerPartsWarrantyDescription)
                        End If
                        If itemAttributes.IsSetMaterialType() Then
                            Console.WriteLine("                        MaterialType")
                            Console.WriteLine("                            {0}", itemAttributes.MaterialType)
                        End If
                        Dim materialTypeSetElement As List(Of String) = itemAttributes.MaterialTypeSetElement
                        For Each arg As String In materialTypeSetElement
                            Console.WriteLine("                        MaterialTypeSetElement")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetMaximumAperture() Then
                            Console.WriteLine("                        MaximumAperture")
                            Dim maximumAperture As DecimalWithUnits = itemAttributes.MaximumAperture
                        End If
                        If itemAttributes.IsSetMaximumColorDepth() Then
                            Console.WriteLine("                        MaximumColorDepth")
                            Console.WriteLine("                            {0}", itemAttributes.MaximumColorDepth)
                        End If
                        If itemAttributes.IsSetMaximumFocalLength() Then
                            Console.WriteLine("                        MaximumFocalLength")
                            Dim maximumFocalLength As DecimalWithUnits = itemAttributes.MaximumFocalLength
                        End If
                        If itemAttributes.IsSetMaximumHighResolutionImages() Then
                            Console.WriteLine("                        MaximumHighResolutionImages")
                            Dim maximumHighResolutionImages As NonNegativeIntegerWithUnits = itemAttributes.MaximumHighResolutionImages
                        End If
                        If itemAttributes.IsSetMaximumHorizontalResolution() Then
                            Console.WriteLine("                        MaximumHorizontalResolution")
                            Dim maximumHorizontalResolution As NonNegativeIntegerWithUnits = itemAttributes.MaximumHorizontalResolution
                        End If
                        If itemAttributes.IsSetMaximumLowResolutionImages() Then
                            Console.WriteLine("                        MaximumLowResolutionImages")
                            Console.WriteLine("                            {0}", itemAttributes.MaximumLowResolutionImages)
                        End If
                        If itemAttributes.IsSetMaximumResolution() Then
                            Console.WriteLine("                        MaximumResolution")
                            Dim maximumResolution As DecimalWithUnits = itemAttributes.MaximumResolution
                        End If
                        If itemAttributes.IsSetMaximumShutterSpeed() Then
                            Console.WriteLine("                        MaximumShutterSpeed")
                            Dim maximumShutterSpeed As DecimalWithUnits = itemAttributes.MaximumShutterSpeed
                        End If
                        If itemAttributes.IsSetMaximumVerticalResolution() Then
                            Console.WriteLine("                        MaximumVerticalResolution")
                            Dim maximumVerticalResolution As NonNegativeIntegerWithUnits = itemAttributes.MaximumVerticalResolution
                        End If
                        If itemAttributes.IsSetMaximumWeightRecommendation() Then
                            Console.WriteLine("                        MaximumWeightRecommendation")
                            Dim maximumWeightRecommendation As DecimalWithUnits = itemAttributes.MaximumWeightRecommendation
                        End If
                        If itemAttributes.IsSetMediaType() Then
                            Console.WriteLine("                        MediaType")
                            Console.WriteLine("                            {0}", itemAttributes.MediaType)
                        End If
                        If itemAttributes.IsSetMemorySlotsAvailable() Then
                            Console.WriteLine("                        MemorySlotsAvailable")
                            Console.WriteLine("                            {0}", itemAttributes.MemorySlotsAvailable)
                        End If
                        If itemAttributes.IsSetMetalStamp() Then
                            Console.WriteLine("                        MetalStamp")
                            Console.WriteLine("                            {0}", itemAttributes.MetalStamp)
                        End If
                        If itemAttributes.IsSetMetalType() Then
                            Console.WriteLine("                        MetalType")
                            Console.WriteLine("                            {0}", itemAttributes.MetalType)
                        End If
                        If itemAttributes.IsSetMiniMovieDescription() Then
                            Console.WriteLine("                        MiniMovieDescription")
                            Console.WriteLine("                            {0}", itemAttributes.MiniMovieDescription)
                        End If
                        If itemAttributes.IsSetMinimumFocalLength() Then
                            Console.WriteLine("                        MinimumFocalLength")
                            Dim minimumFocalLength As DecimalWithUnits = itemAttributes.MinimumFocalLength
                        End If
                        If itemAttributes.IsSetMinimumShutterSpeed() Then
                            Console.WriteLine("                        MinimumShutterSpeed")
                            Dim minimumShutterSpeed As DecimalWithUnits = itemAttributes.MinimumShutterSpeed
                        End If
                        If itemAttributes.IsSetModel() Then
                            Console.WriteLine("                        Model")
                            Console.WriteLine("                            {0}", itemAttributes.Model)
                        End If
                        If itemAttributes.IsSetModelYear() Then
                            Console.WriteLine("                        ModelYear")
                            Console.WriteLine("                            {0}", itemAttributes.ModelYear)
                        End If
                        If itemAttributes.IsSetModemDescription() Then
                            Console.WriteLine("                        ModemDescription")
                            Console.WriteLine("                            {0}", itemAttributes.ModemDescription)
                        End If
                        If itemAttributes.IsSetMonitorSize() Then
                            Console.WriteLine("                        MonitorSize")
                            Dim monitorSize As DecimalWithUnits = itemAttributes.MonitorSize
                        End If
                        If itemAttributes.IsSetMonitorViewableDiagonalSize() Then
                            Console.WriteLine("                        MonitorViewableDiagonalSize")
                            Dim monitorViewableDiagonalSize As DecimalWithUnits = itemAttributes.MonitorViewableDiagonalSize
                        End If
                        If itemAttributes.IsSetMouseDescription() Then
                            Console.WriteLine("                        MouseDescription")
                            Console.WriteLine("                            {0}", itemAttributes.MouseDescription)
                        End If
                        If itemAttributes.IsSetMPN() Then
                            Console.WriteLine("                        MPN")
                            Console.WriteLine("                            {0}", itemAttributes.MPN)
                        End If
                        If itemAttributes.IsSetMusicalStyle() Then
                            Console.WriteLine("                        MusicalStyle")
                            Console.WriteLine("                            {0}", itemAttributes.MusicalStyle)
                        End If
                        If itemAttributes.IsSetNativeResolution() Then
                            Console.WriteLine("                        NativeResolution")
                            Console.WriteLine("                            {0}", itemAttributes.NativeResolution)
                        End If
                        If itemAttributes.IsSetNeighborhood() Then
                            Console.WriteLine("                        Neighborhood")
                            Console.WriteLine("                            {0}", itemAttributes.Neighborhood)
                        End If
                        If itemAttributes.IsSetNetworkInterfaceDescription() Then
                            Console.WriteLine("                        NetworkInterfaceDescription")
                            Console.WriteLine("                            {0}", itemAttributes.NetworkInterfaceDescription)
                        End If
                        If itemAttributes.IsSetNotebookDisplayTechnology() Then
                            Console.WriteLine("                        NotebookDisplayTechnology")
                            Console.WriteLine("                            {0}", itemAttributes.NotebookDisplayTechnology)
                        End If
                        If itemAttributes.IsSetNotebookPointingDeviceDescription() Then
                            Console.WriteLine("                        NotebookPointingDeviceDescription")
                            Console.WriteLine("                            {0}", itemAttributes.NotebookPointingDeviceDescription)
                        End If
                        If itemAttributes.IsSetNumberOfDiscs() Then
                            Console.WriteLine("                        NumberOfDiscs")
                            Console.WriteLine("                            {0}", itemAttributes.NumberOfDiscs)
                        End If
                        If itemAttributes.IsSetNumberOfIssues() Then
                            Console.WriteLine("                        NumberOfIssues")
                            Console.WriteLine("                            {0}", itemAttributes.NumberOfIssues)
                        End If
                        If itemAttributes.IsSetNumberOfItems() Then
                            Console.WriteLine("                        NumberOfItems")
                            Console.WriteLine("                            {0}", itemAttributes.NumberOfItems)
                        End If
                        If itemAttributes.IsSetNumberOfKeys() Then
                            Console.WriteLine("                        NumberOfKeys")
                            Console.WriteLine("                            {0}", itemAttributes.NumberOfKeys)
                        End If
                        If itemAttributes.IsSetNumberOfPages() Then
                            Console.WriteLine("                        NumberOfPages")
                            Console.WriteLine("                            {0}", itemAttributes.NumberOfPages)
                        End If
                        If itemAttributes.IsSetNumberOfPearls() Then
                            Console.WriteLine("                        NumberOfPearls")
                            Console.WriteLine("                            {0}", itemAttributes.NumberOfPearls)
                        End If
                        If itemAttributes.IsSetNumberOfRapidFireShots() Then
                            Console.WriteLine("                        NumberOfRapidFireShots")
                            Console.WriteLine("                            {0}", itemAttributes.NumberOfRapidFireShots)
                        End If
                        If itemAttributes.IsSetNumberOfStones() Then
                            Console.WriteLine("                        NumberOfStones")
                            Console.WriteLine("                            {0}", itemAttributes.NumberOfStones)
                        End If
                        If itemAttributes.IsSetNumberOfStrings() Then
                            Console.WriteLine("                        NumberOfStrings")
                            Console.WriteLine("                            {0}", itemAttributes.NumberOfStrings)
                        End If
                        If itemAttributes.IsSetNumberOfTracks() Then
                            Console.WriteLine("                        NumberOfTracks")
                            Console.WriteLine("                            {0}", itemAttributes.NumberOfTracks)
                        End If
                        If itemAttributes.IsSetOperatingSystem() Then
                            Console.WriteLine("                        OperatingSystem")
                            Console.WriteLine("                            {0}", itemAttributes.OperatingSystem)
                        End If
                        If itemAttributes.IsSetOpticalSensorResolution() Then
                            Console.WriteLine("                        OpticalSensorResolution")
                            Dim opticalSensorResolution As DecimalWithUnits = itemAttributes.OpticalSensorResolution
                        End If
                        If itemAttributes.IsSetOpticalZoom() Then
                            Console.WriteLine("                        OpticalZoom")
                            Dim opticalZoom As DecimalWithUnits = itemAttributes.OpticalZoom
                        End If
                        If itemAttributes.IsSetOriginalReleaseDate() Then
                            Console.WriteLine("                        OriginalReleaseDate")
                            Console.WriteLine("                            {0}", itemAttributes.OriginalReleaseDate)
                        End If
                        If itemAttributes.IsSetOutputWattage() Then
                            Console.WriteLine("                        OutputWattage")
                            Console.WriteLine("                            {0}", itemAttributes.OutputWattage)
                        End If
                        If itemAttributes.IsSetPackageDimensions() Then
                            Console.WriteLine("                        PackageDimensions")
                            Dim packageDimensions As PackageDimensions = itemAttributes.PackageDimensions
                            If packageDimensions.IsSetHeight() Then
                                Console.WriteLine("                            Height")
                                Dim height As DecimalWithUnits = packageDimensions.Height
                            End If
                            If packageDimensions.IsSetLength() Then
                                Console.WriteLine("                            Length")
                                Dim length As DecimalWithUnits = packageDimensions.Length
                            End If
                            If packageDimensions.IsSetWeight() Then
                                Console.WriteLine("                            Weight")
                                Dim weight As DecimalWithUnits = packageDimensions.Weight
                            End If
                            If packageDimensions.IsSetWidth() Then
                                Console.WriteLine("                            Width")
                                Dim width As DecimalWithUnits = packageDimensions.Width
                            End If
                        End If
                        If itemAttributes.IsSetPackageQuantity() Then
                            Console.WriteLine("                        PackageQuantity")
                            Console.WriteLine("                            {0}", itemAttributes.PackageQuantity)
                        End If
                        Dim pantLength As List(Of String) = itemAttributes.PantLength
                        For Each arg As String In pantLength
                            Console.WriteLine("                        PantLength")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        Dim pantSize As List(Of String) = itemAttributes.PantSize
                        For Each arg As String In pantSize
                            Console.WriteLine("                        PantSize")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetPearlLustre() Then
                            Console.WriteLine("                        PearlLustre")
                            Console.WriteLine("                            {0}", itemAttributes.PearlLustre)
                        End If
                        If itemAttributes.IsSetPearlMinimumColor() Then
                            Console.WriteLine("                        PearlMinimumColor")
                            Console.WriteLine("                            {0}", itemAttributes.PearlMinimumColor)
                        End If
                        If itemAttributes.IsSetPearlShape() Then
                            Console.WriteLine("                        PearlShape")
                            Console.WriteLine("                            {0}", itemAttributes.PearlShape)
                        End If
                        If itemAttributes.IsSetPearlStringingMethod() Then
                            Console.WriteLine("                        PearlStringingMethod")
                            Console.WriteLine("                            {0}", itemAttributes.PearlStringingMethod)
                        End If
                        If itemAttributes.IsSetPearlSurfaceBlemishes() Then
                            Console.WriteLine("                        PearlSurfaceBlemishes")
                            Console.WriteLine("                            {0}", itemAttributes.PearlSurfaceBlemishes)
                        End If
                        If itemAttributes.IsSetPearlType() Then
                            Console.WriteLine("                        PearlType")
                            Console.WriteLine("                            {0}", itemAttributes.PearlType)
                        End If
                        If itemAttributes.IsSetPearlUniformity() Then
                            Console.WriteLine("                        PearlUniformity")
                            Console.WriteLine("                            {0}", itemAttributes.PearlUniformity)
                        End If
                        If itemAttributes.IsSetPhoneNumber() Then
                            Console.WriteLine("                        PhoneNumber")
                            Console.WriteLine("                            {0}", itemAttributes.PhoneNumber)
                        End If
                        Dim photoFlashType As List(Of String) = itemAttributes.PhotoFlashType
                        For Each arg As String In photoFlashType
                            Console.WriteLine("                        PhotoFlashType")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        Dim pictureFormat As List(Of String) = itemAttributes.PictureFormat
                        For Each arg As String In pictureFormat
                            Console.WriteLine("                        PictureFormat")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        Dim platform As List(Of String) = itemAttributes.Platform
                        For Each arg As String In platform
                            Console.WriteLine("                        Platform")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetPriceRating() Then
                            Console.WriteLine("                        PriceRating")
                            Console.WriteLine("                            {0}", itemAttributes.PriceRating)
                        End If
                        Dim primaryColor As List(Of String) = itemAttributes.PrimaryColor
                        For Each arg As String In primaryColor
                            Console.WriteLine("                        PrimaryColor")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetProcessorCount() Then
                            Console.WriteLine("                        ProcessorCount")
                            Console.WriteLine("                            {0}", itemAttributes.ProcessorCount)
                        End If
                        If itemAttributes.IsSetProductGroup() Then
                            Console.WriteLine("                        ProductGroup")
                            Console.WriteLine("                            {0}", itemAttributes.ProductGroup)
                        End If
                        If itemAttributes.IsSetProductSiteLaunchDate() Then
                            Console.WriteLine("                        ProductSiteLaunchDate")
                            Console.WriteLine("                            {0}", itemAttributes.ProductSiteLaunchDate)
                        End If
                        If itemAttributes.IsSetProductTypeName() Then
                            Console.WriteLine("                        ProductTypeName")
                            Console.WriteLine("                            {0}", itemAttributes.ProductTypeName)
                        End If
                        If itemAttributes.IsSetProductTypeSubcategory() Then
                            Console.WriteLine("                        ProductTypeSubcategory")
                            Console.WriteLine("                            {0}", itemAttributes.ProductTypeSubcategory)
                        End If
                        If itemAttributes.IsSetPromotionalTag() Then
                            Console.WriteLine("                        PromotionalTag")
                            Console.WriteLine("                            {0}", itemAttributes.PromotionalTag)
                        End If
                        If itemAttributes.IsSetPublicationDate() Then
                            Console.WriteLine("                        PublicationDate")
                            Console.WriteLine("                            {0}", itemAttributes.PublicationDate)
                        End If
                        If itemAttributes.IsSetPublisher() Then
                            Console.WriteLine("                        Publisher")
                            Console.WriteLine("                            {0}", itemAttributes.Publisher)
                        End If
                        If itemAttributes.IsSetPOBoxShippingExcluded() Then
                            Console.WriteLine("                        POBoxShippingExcluded")
                            Console.WriteLine("                            {0}", itemAttributes.POBoxShippingExcluded)
                        End If
                        If itemAttributes.IsSetReadingLevel() Then
                            Console.WriteLine("                        ReadingLevel")
                            Console.WriteLine("                            {0}", itemAttributes.ReadingLevel)
                        End If
                        Dim returnMethod As List(Of String) = itemAttributes.ReturnMethod
                        For Each arg As String In returnMethod
                            Console.WriteLine("                        ReturnMethod")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetRecorderTrackCount() Then
                            Console.WriteLine("                        RecorderTrackCount")
                            Console.WriteLine("                            {0}", itemAttributes.RecorderTrackCount)
                        End If
                        If itemAttributes.IsSetRegionCode() Then
                            Console.WriteLine("                        RegionCode")
                            Console.WriteLine("                            {0}", itemAttributes.RegionCode)
                        End If
                        If itemAttributes.IsSetRegionOfOrigin() Then
                            Console.WriteLine("                        RegionOfOrigin")
                            Console.WriteLine("                            {0}", itemAttributes.RegionOfOrigin)
                        End If
                        If itemAttributes.IsSetReturnPolicy() Then
                            Console.WriteLine("                        ReturnPolicy")
                            Console.WriteLine("                            {0}", itemAttributes.ReturnPolicy)
                        End If
                        If itemAttributes.IsSetReleaseDate() Then
                            Console.WriteLine("                        ReleaseDate")
                            Console.WriteLine("                            {0}", itemAttributes.ReleaseDate)
                        End If
                        If itemAttributes.IsSetRemovableMemory() Then
                            Console.WriteLine("                        RemovableMemory")
                            Console.WriteLine("                            {0}", itemAttributes.RemovableMemory)
                        End If
                        If itemAttributes.IsSetRemovableStorage() Then
                            Console.WriteLine("                        RemovableStorage")
                            Console.WriteLine("                            {0}", itemAttributes.RemovableStorage)
                        End If
                        If itemAttributes.IsSetRequiredVoltageRange() Then
                            Console.WriteLine("                        RequiredVoltageRange")
                            Console.WriteLine("                            {0}", itemAttributes.RequiredVoltageRange)
                        End If
                        If itemAttributes.IsSetResolutionModes() Then
                            Console.WriteLine("                        ResolutionModes")
                            Console.WriteLine("                            {0}", itemAttributes.ResolutionModes)
                        End If
                        If itemAttributes.IsSetRingSize() Then
                            Console.WriteLine("                        RingSize")
                            Console.WriteLine("                            {0}", itemAttributes.RingSize)
                        End If
                        If itemAttributes.IsSetRunningTime() Then
                            Console.WriteLine("                        RunningTime")
                            Dim runningTime As DecimalWithUnits = itemAttributes.RunningTime
                        End If
                        If itemAttributes.IsSetScentName() Then
                            Console.WriteLine("                        ScentName")
                            Console.WriteLine("                            {0}", itemAttributes.ScentName)
                        End If
                        If itemAttributes.IsSetSecondaryCacheSize() Then
                            Console.WriteLine("                        SecondaryCacheSize")
                            Dim secondaryCacheSize As NonNegativeIntegerWithUnits = itemAttributes.SecondaryCacheSize
                        End If
                        If itemAttributes.IsSetSettingType() Then
                            Console.WriteLine("                        SettingType")
                            Console.WriteLine("                            {0}", itemAttributes.SettingType)
                        End If
                        If itemAttributes.IsSetShaftMaterialType() Then
                            Console.WriteLine("                        ShaftMaterialType")
                            Console.WriteLine("                            {0}", itemAttributes.ShaftMaterialType)
                        End If
                        Dim shoeSize As List(Of String) = itemAttributes.ShoeSize
                        For Each arg As String In shoeSize
                            Console.WriteLine("                        ShoeSize")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetSize() Then
                            Console.WriteLine("                        Size")
                            Console.WriteLine("                            {0}", itemAttributes.Size)
                        End If
                        If itemAttributes.IsSetSizePerPearl() Then
                            Console.WriteLine("                        SizePerPearl")
                            Console.WriteLine("                            {0}", itemAttributes.SizePerPearl)
                        End If
                        If itemAttributes.IsSetSkillLevel() Then
                            Console.WriteLine("                        SkillLevel")
                            Console.WriteLine("                            {0}", itemAttributes.SkillLevel)
                        End If
                        If itemAttributes.IsSetSKU() Then
                            Console.WriteLine("                        SKU")
                            Console.WriteLine("                            {0}", itemAttributes.SKU)
                        End If
                        If itemAttributes.IsSetSoldInStores() Then
                            Console.WriteLine("                        SoldInStores")
                            Console.WriteLine("                            {0}", itemAttributes.SoldInStores)
                        End If
                        If itemAttributes.IsSetSoundCardDescription() Then
                            Console.WriteLine("                        SoundCardDescription")
                            Console.WriteLine("                            {0}", itemAttributes.SoundCardDescription)
                        End If
                        If itemAttributes.IsSetSpeakerCount() Then
                            Console.WriteLine("                        SpeakerCount")
                            Console.WriteLine("                            {0}", itemAttributes.SpeakerCount)
                        End If
                        If itemAttributes.IsSetSpeakerDescription() Then
                            Console.WriteLine("                        SpeakerDescription")
                            Console.WriteLine("                            {0}", itemAttributes.SpeakerDescription)
                        End If
                        Dim specialFeatures As List(Of String) = itemAttributes.SpecialFeatures
                        For Each arg As String In specialFeatures
                            Console.WriteLine("                        SpecialFeatures")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetStoneClarity() Then
                            Console.WriteLine("                        StoneClarity")
                            Console.WriteLine("                            {0}", itemAttributes.StoneClarity)
                        End If
                        If itemAttributes.IsSetStoneColor() Then
                            Console.WriteLine("                        StoneColor")
                            Console.WriteLine("                            {0}", itemAttributes.StoneColor)
                        End If
                        If itemAttributes.IsSetStoneCut() Then
                            Console.WriteLine("                        StoneCut")
                            Console.WriteLine("                            {0}", itemAttributes.StoneCut)
                        End If
                        If itemAttributes.IsSetStoneShape() Then
                            Console.WriteLine("                        StoneShape")
                            Console.WriteLine("                            {0}", itemAttributes.StoneShape)
                        End If
                        If itemAttributes.IsSetStoneWeight() Then
                            Console.WriteLine("                        StoneWeight")
                            Dim stoneWeight As DecimalWithUnits = itemAttributes.StoneWeight
                        End If
                        If itemAttributes.IsSetStudio() Then
                            Console.WriteLine("                        Studio")
                            Console.WriteLine("                            {0}", itemAttributes.Studio)
                        End If
                        If itemAttributes.IsSetStyle() Then
                            Console.WriteLine("                        Style")
                            Console.WriteLine("                            {0}", itemAttributes.Style)
                        End If
                        If itemAttributes.IsSetSubscriptionLength() Then
                            Console.WriteLine("                        SubscriptionLength")
                            Dim subscriptionLength As NonNegativeIntegerWithUnits = itemAttributes.SubscriptionLength
                        End If
                        Dim supportedImageType As List(Of String) = itemAttributes.SupportedImageType
                        For Each arg As String In supportedImageType
                            Console.WriteLine("                        SupportedImageType")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetSupportedMediaSize() Then
                            Console.WriteLine("                        SupportedMediaSize")
                            Console.WriteLine("                            {0}", itemAttributes.SupportedMediaSize)
                        End If
                        If itemAttributes.IsSetSystemBusSpeed() Then
                            Console.WriteLine("                        SystemBusSpeed")
                            Dim systemBusSpeed As DecimalWithUnits = itemAttributes.SystemBusSpeed
                        End If
                        If itemAttributes.IsSetSystemMemorySizeMax() Then
                            Console.WriteLine("                        SystemMemorySizeMax")
                            Dim systemMemorySizeMax As DecimalWithUnits = itemAttributes.SystemMemorySizeMax
                        End If
                        If itemAttributes.IsSetSystemMemorySize() Then
                            Console.WriteLine("                        SystemMemorySize")
                            Dim systemMemorySize As DecimalWithUnits = itemAttributes.SystemMemorySize
                        End If
                        If itemAttributes.IsSetSystemMemoryType() Then
                            Console.WriteLine("                        SystemMemoryType")
                            Console.WriteLine("                            {0}", itemAttributes.SystemMemoryType)
                        End If
                        Dim targetBrand As List(Of String) = itemAttributes.TargetBrand
                        For Each arg As String In targetBrand
                            Console.WriteLine("                        TargetBrand")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If itemAttributes.IsSetTellingPageIndicator() Then
                            Console.WriteLine("                        TellingPageIndicator")
                            Console.WriteLine("                            {0}", itemAttributes.TellingPageIndicator)
                        End If
                        If itemAttributes.IsSetTheatricalReleaseDate() Then
                            Console.WriteLine("                        TheatricalReleaseDate")
                            Console.WriteLine("                            {0}", itemAttributes.TheatricalReleaseDate)
                        End If
                        If itemAttributes.IsSetTitle() Then
                            Console.WriteLine("                        Title")
                            Console.WriteLine("                            {0}", itemAttributes.Title)
                        End If
                        If itemAttributes.IsSetTotalDiamondWeight() Then
                            Console.WriteLine("                        TotalDiamondWeight")
                            Dim totalDiamondWeight As DecimalWithUnits = itemAttributes.TotalDiamondWeight
                        End If
                        If itemAttributes.IsSetTotalExternalBaysFree() Then
                            Console.WriteLine("                        TotalExternalBaysFree")
                            Console.WriteLine("                            {0}", itemAttributes.TotalExternalBaysFree)
                        End If
                        If itemAttributes.IsSetTotalFirewirePorts() Then
                            Console.WriteLine("                        TotalFirewirePorts")
                            Console.WriteLine("                            {0}", itemAttributes.TotalFirewirePorts)
                        End If
                        If itemAttributes.IsSetTotalGemWeight() Then
                            Console.WriteLine("                        TotalGemWeight")
                            Dim totalGemWeight As DecimalWithUnits = itemAttributes.TotalGemWeight
                        End If
                        If itemAttributes.IsSetTotalInternalBaysFree() Then
                            Console.WriteLine("                        TotalInternalBaysFree")
                            Console.WriteLine("                            {0}", itemAttributes.TotalInternalBaysFree)
                        End If
                        If itemAttributes.IsSetTotalMetalWeight() Then
                            Console.WriteLine("                        TotalMetalWeight")
                            Dim totalMetalWeight As DecimalWithUnits = itemAttributes.TotalMetalWeight
                        End If
                        If itemAttributes.IsSetTotalNTSCPALPorts() Then
                            Console.WriteLine("                        TotalNTSCPALPorts")
                            Console.WriteLine("                            {0}", itemAttributes.TotalNTSCPALPorts)
                        End If
                        If itemAttributes.IsSetTotalParallelPorts() Then
                            Console.WriteLine("                        TotalParallelPorts")
                            Console.WriteLine("                            {0}", itemAttributes.TotalParallelPorts)
                        End If
                        If itemAttributes.IsSetTotalPCCardSlots() Then
                            Console.WriteLine("                        TotalPCCardSlots")
                            Console.WriteLine("                            {0}", itemAttributes.TotalPCCardSlots)
                        End If
                        If itemAttributes.IsSetTotalPCISlotsFree() Then
                            Console.WriteLine("                        TotalPCISlotsFree")
                            Console.WriteLine("                            {0}", itemAttributes.TotalPCISlotsFree)
                        End If
                        If itemAttributes.IsSetTotalSerialPorts() Then
                            Console.WriteLine("                        TotalSerialPorts")
                            Console.WriteLine("                            {0}", itemAttributes.TotalSerialPorts)
                        End If
                        If itemAttributes.IsSetTotalSVideoOutPorts() Then
                            Console.WriteLine("                        TotalSVideoOutPorts")
                            Console.WriteLine("                            {0}", itemAttributes.TotalSVideoOutPorts)
                        End If
                        If itemAttributes.IsSetTotalUSB2Ports() Then
                            Console.WriteLine("                        TotalUSB2Ports")
                            Console.WriteLine("                            {0}", itemAttributes.TotalUSB2Ports)
                        End If
                        If itemAttributes.IsSetTotalUSBPorts() Then
                            Console.WriteLine("                        TotalUSBPorts")
                            Console.WriteLine("                            {0}", itemAttributes.TotalUSBPorts)
                        End If
                        If itemAttributes.IsSetTotalVGAOutPorts() Then
                            Console.WriteLine("                        TotalVGAOutPorts")
                            Console.WriteLine("                            {0}", itemAttributes.TotalVGAOutPorts)
                        End If
                        If itemAttributes.IsSetUPC() Then
                            Console.WriteLine("                        UPC")
                            Console.WriteLine("                            {0}", itemAttributes.UPC)
                        End If
                        If itemAttributes.IsSetVariationDenomination() Then
                            Console.WriteLine("                        VariationDenomination")
                            Console.WriteLine("                            {0}", itemAttributes.VariationDenomination)
                        End If
                        If itemAttributes.IsSetVariationDescription() Then
                            Console.WriteLine("                        VariationDescription")
                            Console.WriteLine("                            {0}", itemAttributes.VariationDescription)
                        End If
                        If itemAttributes.IsSetWarranty() Then
                            Console.WriteLine("                        Warranty")
                            Console.WriteLine("                            {0}", itemAttributes.Warranty)
                        End If
                        If itemAttributes.IsSetWatchMovementType() Then
                            Console.WriteLine("                        WatchMovementType")
                            Console.WriteLine("                            {0}", itemAttributes.WatchMovementType)
                        End If
                        If itemAttributes.IsSetWaterResistanceDepth() Then
                            Console.WriteLine("                        WaterResistanceDepth")
                            Dim waterResistanceDepth As DecimalWithUnits = itemAttributes.WaterResistanceDepth
                        End If
                        If itemAttributes.IsSetWEEETaxValue() Then
                            Console.WriteLine("                        WEEETaxValue")
                            Dim weeeTaxValue As Price = itemAttributes.WEEETaxValue
                            If weeeTaxValue.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", weeeTaxValue.Amount)
                            End If
                            If weeeTaxValue.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", weeeTaxValue.CurrencyCode)
                            End If
                            If weeeTaxValue.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", weeeTaxValue.FormattedPrice)
                            End If
                        End If
                        If itemAttributes.IsSetWirelessMicrophoneFrequency() Then
                            Console.WriteLine("                        WirelessMicrophoneFrequency")
                            Console.WriteLine("                            {0}", itemAttributes.WirelessMicrophoneFrequency)
                        End If
                    End If
                    If item.IsSetMerchantItemAttributes() Then
                        Console.WriteLine("                    MerchantItemAttributes")
                        Dim merchantItemAttributes As MerchantItemAttributes = item.MerchantItemAttributes
                        Dim actor As List(Of String) = merchantItemAttributes.Actor
                        For Each arg As String In actor
                            Console.WriteLine("                        Actor")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetAddress() Then
                            Console.WriteLine("                        Address")
                            Dim address As Address = merchantItemAttributes.Address
                            If address.IsSetName() Then
                                Console.WriteLine("                            Name")
                                Console.WriteLine("                                {0}", address.Name)
                            End If
                            If address.IsSetAddress1() Then
                                Console.WriteLine("                            Address1")
                                Console.WriteLine("                                {0}", address.Address1)
                            End If
                            If address.IsSetAddress2() Then
                                Console.WriteLine("                            Address2")
                                Console.WriteLine("                                {0}", address.Address2)
                            End If
                            If address.IsSetAddress3() Then
                                Console.WriteLine("                            Address3")
                                Console.WriteLine("                                {0}", address.Address3)
                            End If
                            If address.IsSetCity() Then
                                Console.WriteLine("                            City")
                                Console.WriteLine("                                {0}", address.City)
                            End If
                            If address.IsSetState() Then
                                Console.WriteLine("                            State")
                                Console.WriteLine("                                {0}", address.State)
                            End If
                            If address.IsSetPostalCode() Then
                                Console.WriteLine("                            PostalCode")
                                Console.WriteLine("                                {0}", address.PostalCode)
                            End If
                            If address.IsSetCountry() Then
                                Console.WriteLine("                            Country")
                                Console.WriteLine("                                {0}", address.Country)
                            End If
                        End If
                        If merchantItemAttributes.IsSetAmazonMaximumAge() Then
                            Console.WriteLine("                        AmazonMaximumAge")
                            Dim amazonMaximumAge As DecimalWithUnits = merchantItemAttributes.AmazonMaximumAge
                        End If
                        If merchantItemAttributes.IsSetAmazonMinimumAge() Then
                            Console.WriteLine("                        AmazonMinimumAge")
                            Dim amazonMinimumAge As DecimalWithUnits = merchantItemAttributes.AmazonMinimumAge
                        End If
                        If merchantItemAttributes.IsSetApertureModes() Then
                            Console.WriteLine("                        ApertureModes")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ApertureModes)
                        End If
                        Dim artist As List(Of String) = merchantItemAttributes.Artist
                        For Each arg As String In artist
                            Console.WriteLine("                        Artist")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetAspectRatio() Then
                            Console.WriteLine("                        AspectRatio")
                            Console.WriteLine("                            {0}", merchantItemAttributes.AspectRatio)
                        End If
                        If merchantItemAttributes.IsSetAssemblyInstructions() Then
                            Console.WriteLine("                        AssemblyInstructions")
                            Console.WriteLine("                            {0}", merchantItemAttributes.AssemblyInstructions)
                        End If
                        If merchantItemAttributes.IsSetAssemblyRequired() Then
                            Console.WriteLine("                        AssemblyRequired")
                            Console.WriteLine("                            {0}", merchantItemAttributes.AssemblyRequired)
                        End If
                        If merchantItemAttributes.IsSetAudienceRating() Then
                            Console.WriteLine("                        AudienceRating")
                            Console.WriteLine("                            {0}", merchantItemAttributes.AudienceRating)
                        End If
                        Dim audioFormat As List(Of String) = merchantItemAttributes.AudioFormat
                        For Each arg As String In audioFormat
                            Console.WriteLine("                        AudioFormat")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        Dim author As List(Of String) = merchantItemAttributes.Author
                        For Each arg As String In author
                            Console.WriteLine("                        Author")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetBackFinding() Then
                            Console.WriteLine("                        BackFinding")
                            Console.WriteLine("                            {0}", merchantItemAttributes.BackFinding)
                        End If
                        If merchantItemAttributes.IsSetBandMaterialType() Then
                            Console.WriteLine("                        BandMaterialType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.BandMaterialType)
                        End If
                        If merchantItemAttributes.IsSetBatteriesIncluded() Then
                            Console.WriteLine("                        BatteriesIncluded")
                            Console.WriteLine("                            {0}", merchantItemAttributes.BatteriesIncluded)
                        End If
                        If merchantItemAttributes.IsSetBatteriesRequired() Then
                            Console.WriteLine("                        BatteriesRequired")
                            Console.WriteLine("                            {0}", merchantItemAttributes.BatteriesRequired)
                        End If
                        If merchantItemAttributes.IsSetBatteries() Then
                            Console.WriteLine("                        Batteries")
                            Dim batteries As NonNegativeIntegerWithUnits = merchantItemAttributes.Batteries
                        End If
                        If merchantItemAttributes.IsSetBatteryDescription() Then
                            Console.WriteLine("                        BatteryDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.BatteryDescription)
                        End If
                        If merchantItemAttributes.IsSetBatteryType() Then
                            Console.WriteLine("                        BatteryType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.BatteryType)
                        End If
                        If merchantItemAttributes.IsSetBezelMaterialType() Then
                            Console.WriteLine("                        BezelMaterialType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.BezelMaterialType)
                        End If
                        If merchantItemAttributes.IsSetBinding() Then
                            Console.WriteLine("                        Binding")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Binding)
                        End If
                        If merchantItemAttributes.IsSetBrand() Then
                            Console.WriteLine("                        Brand")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Brand)
                        End If
                        If merchantItemAttributes.IsSetCalendarType() Then
                            Console.WriteLine("                        CalendarType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.CalendarType)
                        End If
                        Dim cameraManualFeatures As List(Of String) = merchantItemAttributes.CameraManualFeatures
                        For Each arg As String In cameraManualFeatures
                            Console.WriteLine("                        CameraManualFeatures")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetCaseDiameter() Then
                            Console.WriteLine("                        CaseDiameter")
                            Dim caseDiameter As DecimalWithUnits = merchantItemAttributes.CaseDiameter
                        End If
                        If merchantItemAttributes.IsSetCaseMaterialType() Then
                            Console.WriteLine("                        CaseMaterialType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.CaseMaterialType)
                        End If
                        If merchantItemAttributes.IsSetCaseThickness() Then
                            Console.WriteLine("                        CaseThickness")
                            Dim caseThickness As DecimalWithUnits = merchantItemAttributes.CaseThickness
                        End If
                        If merchantItemAttributes.IsSetCaseType() Then
                            Console.WriteLine("                        CaseType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.CaseType)
                        End If
                        If merchantItemAttributes.IsSetCatalogNumber() Then
                            Console.WriteLine("                        CatalogNumber")
                            Console.WriteLine("                            {0}", merchantItemAttributes.CatalogNumber)
                        End If
                        If merchantItemAttributes.IsSetCDRWDescription() Then
                            Console.WriteLine("                        CDRWDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.CDRWDescription)
                        End If
                        If merchantItemAttributes.IsSetChainType() Then
                            Console.WriteLine("                        ChainType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ChainType)
                        End If
                        If merchantItemAttributes.IsSetClaspType() Then
                            Console.WriteLine("                        ClaspType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ClaspType)
                        End If
                        If merchantItemAttributes.IsSetClothingSize() Then
                            Console.WriteLine("                        ClothingSize")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ClothingSize)
                        End If
                        If merchantItemAttributes.IsSetColor() Then
                            Console.WriteLine("                        Color")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Color)
                        End If
                        If merchantItemAttributes.IsSetCompatibility() Then
                            Console.WriteLine("                        Compatibility")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Compatibility)
                        End If
                        If merchantItemAttributes.IsSetComputerHardwareType() Then
                            Console.WriteLine("                        ComputerHardwareType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ComputerHardwareType)
                        End If
                        If merchantItemAttributes.IsSetComputerPlatform() Then
                            Console.WriteLine("                        ComputerPlatform")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ComputerPlatform)
                        End If
                        If merchantItemAttributes.IsSetConnectivity() Then
                            Console.WriteLine("                        Connectivity")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Connectivity)
                        End If
                        If merchantItemAttributes.IsSetContinuousShootingSpeed() Then
                            Console.WriteLine("                        ContinuousShootingSpeed")
                            Dim continuousShootingSpeed As DecimalWithUnits = merchantItemAttributes.ContinuousShootingSpeed
                        End If
                        If merchantItemAttributes.IsSetCountry() Then
                            Console.WriteLine("                        Country")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Country)
                        End If
                        If merchantItemAttributes.IsSetCountryOfOrigin() Then
                            Console.WriteLine("                        CountryOfOrigin")
                            Console.WriteLine("                            {0}", merchantItemAttributes.CountryOfOrigin)
                        End If
                        If merchantItemAttributes.IsSetCPUManufacturer() Then
                            Console.WriteLine("                        CPUManufacturer")
                            Console.WriteLine("                            {0}", merchantItemAttributes.CPUManufacturer)
                        End If
                        If merchantItemAttributes.IsSetCPUSpeed() Then
                            Console.WriteLine("                        CPUSpeed")
                            Dim cpuSpeed As DecimalWithUnits = merchantItemAttributes.CPUSpeed
                        End If
                        If merchantItemAttributes.IsSetCPUType() Then
                            Console.WriteLine("                        CPUType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.CPUType)
                        End If
                        Dim creatorList As List(Of Creator) = merchantItemAttributes.Creator
                        For Each creator As Creator In creatorList
                            Console.WriteLine("                        Creator")
                        Next creator
                        If merchantItemAttributes.IsSetCuisine() Then
                            Console.WriteLine("                        Cuisine")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Cuisine)
                        End If
                        If merchantItemAttributes.IsSetCustomizable() Then
                            Console.WriteLine("                        Customizable")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Customizable)
                        End If
                        If merchantItemAttributes.IsSetDelayBetweenShots() Then
                            Console.WriteLine("                        DelayBetweenShots")
                            Dim delayBetweenShots As DecimalWithUnits = merchantItemAttributes.DelayBetweenShots
                        End If
                        If merchantItemAttributes.IsSetDeliveryOption() Then
                            Console.WriteLine("                        DeliveryOption")
                            Console.WriteLine("                            {0}", merchantItemAttributes.DeliveryOption)
                        End If
                        If merchantItemAttributes.IsSetDepartment() Then
                            Console.WriteLine("                        Department")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Department)
                        End If
                        If merchantItemAttributes.IsSetDescription() Then
                            Console.WriteLine("                        Description")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Description)
                        End If
                        If merchantItemAttributes.IsSetDeweyDecimalNumber() Then
                            Console.WriteLine("                        DeweyDecimalNumber")
                            Console.WriteLine("                            {0}", merchantItemAttributes.DeweyDecimalNumber)
                        End If
                        If merchantItemAttributes.IsSetDialColor() Then
                            Console.WriteLine("                        DialColor")
                            Console.WriteLine("                            {0}", merchantItemAttributes.DialColor)
                        End If
                        If merchantItemAttributes.IsSetDialWindowMaterialType() Then
                            Console.WriteLine("                        DialWindowMaterialType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.DialWindowMaterialType)
                        End If
                        If merchantItemAttributes.IsSetDigitalZoom() Then
                            Console.WriteLine("                        DigitalZoom")
                            Dim digitalZoom As DecimalWithUnits = merchantItemAttributes.DigitalZoom
                        End If
                        Dim director As List(Of String) = merchantItemAttributes.Director
                        For Each arg As String In director
                            Console.WriteLine("                        Director")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetDisplaySize() Then
                            Console.WriteLine("                        DisplaySize")
                            Dim displaySize As DecimalWithUnits = merchantItemAttributes.DisplaySize
                        End If
                        If merchantItemAttributes.IsSetDrumSetPieceQuantity() Then
                            Console.WriteLine("                        DrumSetPieceQuantity")
                            Console.WriteLine("                            {0}", merchantItemAttributes.DrumSetPieceQuantity)
                        End If
                        If merchantItemAttributes.IsSetDVDLayers() Then
                            Console.WriteLine("                        DVDLayers")
                            Console.WriteLine("                            {0}", merchantItemAttributes.DVDLayers)
                        End If
                        If merchantItemAttributes.IsSetDVDRWDescription() Then
                            Console.WriteLine("                        DVDRWDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.DVDRWDescription)
                        End If
                        If merchantItemAttributes.IsSetDVDSides() Then
                            Console.WriteLine("                        DVDSides")
                            Console.WriteLine("                            {0}", merchantItemAttributes.DVDSides)
                        End If
                        If merchantItemAttributes.IsSetDPCI() Then
                            Console.WriteLine("                        DPCI")
                            Console.WriteLine("                            {0}", merchantItemAttributes.DPCI)
                        End If
                        If merchantItemAttributes.IsSetEAN() Then
                            Console.WriteLine("                        EAN")
                            Console.WriteLine("                            {0}", merchantItemAttributes.EAN)
                        End If
                        If merchantItemAttributes.IsSetEdition() Then
                            Console.WriteLine("                        Edition")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Edition)
                        End If
                        If merchantItemAttributes.IsSetESRBAgeRating() Then
                            Console.WriteLine("                        ESRBAgeRating")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ESRBAgeRating)
                        End If
                        If merchantItemAttributes.IsSetExternalDisplaySupportDescription() Then
                            Console.WriteLine("                        ExternalDisplaySupportDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ExternalDisplaySupportDescription)
                        End If
                        If merchantItemAttributes.IsSetFabricType() Then
                            Console.WriteLine("                        FabricType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.FabricType)
                        End If
                        If merchantItemAttributes.IsSetFaxNumber() Then
                            Console.WriteLine("                        FaxNumber")
                            Console.WriteLine("                            {0}", merchantItemAttributes.FaxNumber)
                        End If
                        Dim feature As List(Of String) = merchantItemAttributes.Feature
                        For Each arg As String In feature
                            Console.WriteLine("                        Feature")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetFirstIssueLeadTime() Then
                            Console.WriteLine("                        FirstIssueLeadTime")
                            Dim firstIssueLeadTime As StringWithUnits = merchantItemAttributes.FirstIssueLeadTime
                        End If
                        If merchantItemAttributes.IsSetFloppyDiskDriveDescription() Then
                            Console.WriteLine("                        FloppyDiskDriveDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.FloppyDiskDriveDescription)
                        End If
                        Dim format As List(Of String) = merchantItemAttributes.Format
                        For Each arg As String In format
                            Console.WriteLine("                        Format")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetFixedShippingCharge() Then
                            Console.WriteLine("                        FixedShippingCharge")
                            Dim fixedShippingCharge As Price = merchantItemAttributes.FixedShippingCharge
                            If fixedShippingCharge.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", fixedShippingCharge.Amount)
                            End If
                            If fixedShippingCharge.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", fixedShippingCharge.CurrencyCode)
                            End If
                            If fixedShippingCharge.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", fixedShippingCharge.FormattedPrice)
                            End If
                        End If
                        If merchantItemAttributes.IsSetGemType() Then
                            Console.WriteLine("                        GemType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.GemType)
                        End If
                        If merchantItemAttributes.IsSetGraphicsCardInterface() Then
                            Console.WriteLine("                        GraphicsCardInterface")
                            Console.WriteLine("                            {0}", merchantItemAttributes.GraphicsCardInterface)
                        End If
                        If merchantItemAttributes.IsSetGraphicsDescription() Then
                            Console.WriteLine("                        GraphicsDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.GraphicsDescription)
                        End If
                        If merchantItemAttributes.IsSetGraphicsMemorySize() Then
                            Console.WriteLine("                        GraphicsMemorySize")
                            Dim graphicsMemorySize As DecimalWithUnits = merchantItemAttributes.GraphicsMemorySize
                        End If
                        If merchantItemAttributes.IsSetGuitarAttribute() Then
                            Console.WriteLine("                        GuitarAttribute")
                            Console.WriteLine("                            {0}", merchantItemAttributes.GuitarAttribute)
                        End If
                        If merchantItemAttributes.IsSetGuitarBridgeSystem() Then
                            Console.WriteLine("                        GuitarBridgeSystem")
                            Console.WriteLine("                            {0}", merchantItemAttributes.GuitarBridgeSystem)
                        End If
                        If merchantItemAttributes.IsSetGuitarPickThickness() Then
                            Console.WriteLine("                        GuitarPickThickness")
                            Console.WriteLine("                            {0}", merchantItemAttributes.GuitarPickThickness)
                        End If
                        If merchantItemAttributes.IsSetGuitarPickupConfiguration() Then
                            Console.WriteLine("                        GuitarPickupConfiguration")
                            Console.WriteLine("                            {0}", merchantItemAttributes.GuitarPickupConfiguration)
                        End If
                        If merchantItemAttributes.IsSetHardDiskCount() Then
                            Console.WriteLine("                        HardDiskCount")
                            Console.WriteLine("                            {0}", merchantItemAttributes.HardDiskCount)
                        End If
                        If merchantItemAttributes.IsSetHardDiskSize() Then
                            Console.WriteLine("                        HardDiskSize")
                            Dim hardDiskSize As NonNegativeIntegerWithUnits = merchantItemAttributes.HardDiskSize
                        End If
                        If merchantItemAttributes.IsSetHasAutoFocus() Then
                            Console.WriteLine("                        HasAutoFocus")
                            Console.WriteLine("                            {0}", merchantItemAttributes.HasAutoFocus)
                        End If
                        If merchantItemAttributes.IsSetHasBurstMode() Then
                            Console.WriteLine("                        HasBurstMode")
                            Console.WriteLine("                            {0}", merchantItemAttributes.HasBurstMode)
                        End If
                        If merchantItemAttributes.IsSetHasInCameraEditing() Then
                            Console.WriteLine("                        HasInCameraEditing")
                            Console.WriteLine("                            {0}", merchantItemAttributes.HasInCameraEditing)
                        End If
                        If merchantItemAttributes.IsSetHasRedEyeReduction() Then
                            Console.WriteLine("                        HasRedEyeReduction")
                            Console.WriteLine("                            {0}", merchantItemAttributes.HasRedEyeReduction)
                        End If
                        If merchantItemAttributes.IsSetHasSelfTimer() Then
                            Console.WriteLine("                        HasSelfTimer")
                            Console.WriteLine("                            {0}", merchantItemAttributes.HasSelfTimer)
                        End If
                        If merchantItemAttributes.IsSetHasTripodMount() Then
                            Console.WriteLine("                        HasTripodMount")
                            Console.WriteLine("                            {0}", merchantItemAttributes.HasTripodMount)
                        End If
                        If merchantItemAttributes.IsSetHasVideoOut() Then
                            Console.WriteLine("                        HasVideoOut")
                            Console.WriteLine("                            {0}", merchantItemAttributes.HasVideoOut)
                        End If
                        If merchantItemAttributes.IsSetHasViewfinder() Then
                            Console.WriteLine("                        HasViewfinder")
                            Console.WriteLine("                            {0}", merchantItemAttributes.HasViewfinder)
                        End If
                        If merchantItemAttributes.IsSetHazardousMaterialType() Then
                            Console.WriteLine("                        HazardousMaterialType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.HazardousMaterialType)
                        End If
                        If merchantItemAttributes.IsSetHoursOfOperation() Then
                            Console.WriteLine("                        HoursOfOperation")
                            Console.WriteLine("                            {0}", merchantItemAttributes.HoursOfOperation)
                        End If
                        If merchantItemAttributes.IsSetIncludedSoftware() Then
                            Console.WriteLine("                        IncludedSoftware")
                            Console.WriteLine("                            {0}", merchantItemAttributes.IncludedSoftware)
                        End If
                        If merchantItemAttributes.IsSetIncludesMp3Player() Then
                            Console.WriteLine("                        IncludesMp3Player")
                            Console.WriteLine("                            {0}", merchantItemAttributes.IncludesMp3Player)
                        End If
                        If merchantItemAttributes.IsSetIndications() Then
                            Console.WriteLine("                        Indications")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Indications)
                        End If
                        If merchantItemAttributes.IsSetIngredients() Then
                            Console.WriteLine("                        Ingredients")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Ingredients)
                        End If
                        If merchantItemAttributes.IsSetInstrumentKey() Then
                            Console.WriteLine("                        InstrumentKey")
                            Console.WriteLine("                            {0}", merchantItemAttributes.InstrumentKey)
                        End If
                        If merchantItemAttributes.IsSetIsAutographed() Then
                            Console.WriteLine("                        IsAutographed")
                            Console.WriteLine("                            {0}", merchantItemAttributes.IsAutographed)
                        End If
                        If merchantItemAttributes.IsSetISBN() Then
                            Console.WriteLine("                        ISBN")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ISBN)
                        End If
                        If merchantItemAttributes.IsSetIsFragile() Then
                            Console.WriteLine("                        IsFragile")
                            Console.WriteLine("                            {0}", merchantItemAttributes.IsFragile)
                        End If
                        If merchantItemAttributes.IsSetIsLabCreated() Then
                            Console.WriteLine("                        IsLabCreated")
                            Console.WriteLine("                            {0}", merchantItemAttributes.IsLabCreated)
                        End If
                        If merchantItemAttributes.IsSetIsMemorabilia() Then
                            Console.WriteLine("                        IsMemorabilia")
                            Console.WriteLine("                            {0}", merchantItemAttributes.IsMemorabilia)
                        End If
                        If merchantItemAttributes.IsSetISOEquivalent() Then
                            Console.WriteLine("                        ISOEquivalent")
                            Dim isoEquivalent As NonNegativeIntegerWithUnits = merchantItemAttributes.ISOEquivalent
                        End If
                        If merchantItemAttributes.IsSetIssuesPerYear() Then
                            Console.WriteLine("                        IssuesPerYear")
                            Console.WriteLine("                            {0}", merchantItemAttributes.IssuesPerYear)
                        End If
                        If merchantItemAttributes.IsSetItemDimensions() Then
                            Console.WriteLine("                        ItemDimensions")
                            Dim itemDimensions As ItemDimensions = merchantItemAttributes.ItemDimensions
                            If itemDimensions.IsSetHeight() Then
                                Console.WriteLine("                            Height")
                                Dim height As DecimalWithUnits = itemDimensions.Height
                            End If
                            If itemDimensions.IsSetLength() Then
                                Console.WriteLine("                            Length")
                                Dim length As DecimalWithUnits = itemDimensions.Length
                            End If
                            If itemDimensions.IsSetWeight() Then
                                Console.WriteLine("                            Weight")
                                Dim weight As DecimalWithUnits = itemDimensions.Weight
                            End If
                            If itemDimensions.IsSetWidth() Then
                                Console.WriteLine("                            Width")
                                Dim width As DecimalWithUnits = itemDimensions.Width
                            End If
                        End If
                        If merchantItemAttributes.IsSetKeyboardDescription() Then
                            Console.WriteLine("                        KeyboardDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.KeyboardDescription)
                        End If
                        If merchantItemAttributes.IsSetLabel() Then
                            Console.WriteLine("                        Label")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Label)
                        End If
                        If merchantItemAttributes.IsSetLanguages() Then
                            Console.WriteLine("                        Languages")
                            Dim languages As Languages = merchantItemAttributes.Languages
                            Dim languageList As List(Of Language) = languages.Language
                            For Each language As Language In languageList
                                Console.WriteLine("                            Language")
                                If language.IsSetName() Then
                                    Console.WriteLine("                                Name")
                                    Console.WriteLine("                                    {0}", language.Name)
                                End If
                                If language.IsSetType() Then
                                    Console.WriteLine("                                Type")
                                    Console.WriteLine("                                    {0}", language.Type)
                                End If
                                If language.IsSetAudioFormat() Then
                                    Console.WriteLine("                                AudioFormat")
                                    Console.WriteLine("                                    {0}", language.AudioFormat)
                                End If
                            Next language
                        End If
                        If merchantItemAttributes.IsSetLegalDisclaimer() Then
                            Console.WriteLine("                        LegalDisclaimer")
                            Console.WriteLine("                            {0}", merchantItemAttributes.LegalDisclaimer)
                        End If
                        If merchantItemAttributes.IsSetLineVoltage() Then
                            Console.WriteLine("                        LineVoltage")
                            Console.WriteLine("                            {0}", merchantItemAttributes.LineVoltage)
                        End If
                        If merchantItemAttributes.IsSetListPrice() Then
                            Console.WriteLine("                        ListPrice")
                            Dim listPrice As Price = merchantItemAttributes.ListPrice
                            If listPrice.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", listPrice.Amount)
                            End If
                            If listPrice.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", listPrice.CurrencyCode)
                            End If
                            If listPrice.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", listPrice.FormattedPrice)
                            End If
                        End If
                        If merchantItemAttributes.IsSetMacroFocusRange() Then
                            Console.WriteLine("                        MacroFocusRange")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MacroFocusRange)
                        End If
                        If merchantItemAttributes.IsSetMagazineType() Then
                            Console.WriteLine("                        MagazineType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MagazineType)
                        End If
                        If merchantItemAttributes.IsSetMalletHardness() Then
                            Console.WriteLine("                        MalletHardness")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MalletHardness)
                        End If
                        If merchantItemAttributes.IsSetManufacturer() Then
                            Console.WriteLine("                        Manufacturer")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Manufacturer)
                        End If
                        If merchantItemAttributes.IsSetManufacturerLaborWarrantyDescription() Then
                            Console.WriteLine("                        ManufacturerLaborWarrantyDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ManufacturerLaborWarrantyDescription)
                        End If
                        If merchantItemAttributes.IsSetManufacturerMaximumAge() Then
                            Console.WriteLine("                        ManufacturerMaximumAge")
                            Dim manufacturerMaximumAge As DecimalWithUnits = merchantItemAttributes.ManufacturerMaximumAge
                        End If
                        If merchantItemAttributes.IsSetManufacturerMinimumAge() Then
                            Console.WriteLine("                        ManufacturerMinimumAge")
                            Dim manufacturerMinimumAge As DecimalWithUnits = merchantItemAttributes.ManufacturerMinimumAge
                        End If
                        If merchantItemAttributes.IsSetManufacturerPartsWarrantyDescription() Then
                            Console.WriteLine("                        ManufacturerPartsWarrantyDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ManufacturerPartsWarrantyDescription)
                        End If
                        If merchantItemAttributes.IsSetMaterialType() Then
                            Console.WriteLine("                        MaterialType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MaterialType)
                        End If
                        If merchantItemAttributes.IsSetMaximumAperture() Then
                            Console.WriteLine("                        MaximumAperture")
                            Dim maximumAperture As DecimalWithUnits = merchantItemAttributes.MaximumAperture
                        End If
                        If merchantItemAttributes.IsSetMaximumColorDepth() Then
                            Console.WriteLine("                        MaximumColorDepth")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MaximumColorDepth)
                        End If
                        If merchantItemAttributes.IsSetMaximumFocalLength() Then
                            Console.WriteLine("                        MaximumFocalLength")
                            Dim maximumFocalLength As DecimalWithUnits = merchantItemAttributes.MaximumFocalLength
                        End If
                        If merchantItemAttributes.IsSetMaximumHighResolutionImages() Then
                            Console.WriteLine("                        MaximumHighResolutionImages")
                            Dim maximumHighResolutionImages As NonNegativeIntegerWithUnits = merchantItemAttributes.MaximumHighResolutionImages
                        End If
                        If merchantItemAttributes.IsSetMaximumHorizontalResolution() Then
                            Console.WriteLine("                        MaximumHorizontalResolution")
                            Dim maximumHorizontalResolution As NonNegativeIntegerWithUnits = merchantItemAttributes.MaximumHorizontalResolution
                        End If
                        If merchantItemAttributes.IsSetMaximumLowResolutionImages() Then
                            Console.WriteLine("                        MaximumLowResolutionImages")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MaximumLowResolutionImages)
                        End If
                        If merchantItemAttributes.IsSetMaximumResolution() Then
                            Console.WriteLine("                        MaximumResolution")
                            Dim maximumResolution As DecimalWithUnits = merchantItemAttributes.MaximumResolution
                        End If
                        If merchantItemAttributes.IsSetMaximumShutterSpeed() Then
                            Console.WriteLine("                        MaximumShutterSpeed")
                            Dim maximumShutterSpeed As DecimalWithUnits = merchantItemAttributes.MaximumShutterSpeed
                        End If
                        If merchantItemAttributes.IsSetMaximumVerticalResolution() Then
                            Console.WriteLine("                        MaximumVerticalResolution")
                            Dim maximumVerticalResolution As NonNegativeIntegerWithUnits = merchantItemAttributes.MaximumVerticalResolution
                        End If
                        If merchantItemAttributes.IsSetMaximumWeightRecommendation() Then
                            Console.WriteLine("                        MaximumWeightRecommendation")
                            Dim maximumWeightRecommendation As DecimalWithUnits = merchantItemAttributes.MaximumWeightRecommendation
                        End If
                        If merchantItemAttributes.IsSetMemorySlotsAvailable() Then
                            Console.WriteLine("                        MemorySlotsAvailable")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MemorySlotsAvailable)
                        End If
                        If merchantItemAttributes.IsSetMetalStamp() Then
                            Console.WriteLine("                        MetalStamp")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MetalStamp)
                        End If
                        If merchantItemAttributes.IsSetMetalType() Then
                            Console.WriteLine("                        MetalType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MetalType)
                        End If
                        If merchantItemAttributes.IsSetMiniMovieDescription() Then
                            Console.WriteLine("                        MiniMovieDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MiniMovieDescription)
                        End If
                        If merchantItemAttributes.IsSetMinimumFocalLength() Then
                            Console.WriteLine("                        MinimumFocalLength")
                            Dim minimumFocalLength As DecimalWithUnits = merchantItemAttributes.MinimumFocalLength
                        End If
                        If merchantItemAttributes.IsSetMinimumShutterSpeed() Then
                            Console.WriteLine("                        MinimumShutterSpeed")
                            Dim minimumShutterSpeed As DecimalWithUnits = merchantItemAttributes.MinimumShutterSpeed
                        End If
                        If merchantItemAttributes.IsSetModel() Then
                            Console.WriteLine("                        Model")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Model)
                        End If
                        If merchantItemAttributes.IsSetModelYear() Then
                            Console.WriteLine("                        ModelYear")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ModelYear)
                        End If
                        If merchantItemAttributes.IsSetModemDescription() Then
                            Console.WriteLine("                        ModemDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ModemDescription)
                        End If
                        If merchantItemAttributes.IsSetMonitorSize() Then
                            Console.WriteLine("                        MonitorSize")
                            Dim monitorSize As DecimalWithUnits = merchantItemAttributes.MonitorSize
                        End If
                        If merchantItemAttributes.IsSetMonitorViewableDiagonalSize() Then
                            Console.WriteLine("                        MonitorViewableDiagonalSize")
                            Dim monitorViewableDiagonalSize As DecimalWithUnits = merchantItemAttributes.MonitorViewableDiagonalSize
                        End If
                        If merchantItemAttributes.IsSetMouseDescription() Then
                            Console.WriteLine("                        MouseDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MouseDescription)
                        End If
                        If merchantItemAttributes.IsSetMPN() Then
                            Console.WriteLine("                        MPN")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MPN)
                        End If
                        If merchantItemAttributes.IsSetMusicalStyle() Then
                            Console.WriteLine("                        MusicalStyle")
                            Console.WriteLine("                            {0}", merchantItemAttributes.MusicalStyle)
                        End If
                        If merchantItemAttributes.IsSetNativeResolution() Then
                            Console.WriteLine("                        NativeResolution")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NativeResolution)
                        End If
                        If merchantItemAttributes.IsSetNeighborhood() Then
                            Console.WriteLine("                        Neighborhood")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Neighborhood)
                        End If
                        If merchantItemAttributes.IsSetNetworkInterfaceDescription() Then
                            Console.WriteLine("                        NetworkInterfaceDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NetworkInterfaceDescription)
                        End If
                        If merchantItemAttributes.IsSetNotebookDisplayTechnology() Then
                            Console.WriteLine("                        NotebookDisplayTechnology")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NotebookDisplayTechnology)
                        End If
                        If merchantItemAttributes.IsSetNotebookPointingDeviceDescription() Then
                            Console.WriteLine("                        NotebookPointingDeviceDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NotebookPointingDeviceDescription)
                        End If
                        If merchantItemAttributes.IsSetNumberOfDiscs() Then
                            Console.WriteLine("                        NumberOfDiscs")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NumberOfDiscs)
                        End If
                        If merchantItemAttributes.IsSetNumberOfIssues() Then
                            Console.WriteLine("                        NumberOfIssues")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NumberOfIssues)
                        End If
                        If merchantItemAttributes.IsSetNumberOfItems() Then
                            Console.WriteLine("                        NumberOfItems")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NumberOfItems)
                        End If
                        If merchantItemAttributes.IsSetNumberOfKeys() Then
                            Console.WriteLine("                        NumberOfKeys")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NumberOfKeys)
                        End If
                        If merchantItemAttributes.IsSetNumberOfPages() Then
                            Console.WriteLine("                        NumberOfPages")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NumberOfPages)
                        End If
                        If merchantItemAttributes.IsSetNumberOfPearls() Then
                            Console.WriteLine("                        NumberOfPearls")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NumberOfPearls)
                        End If
                        If merchantItemAttributes.IsSetNumberOfRapidFireShots() Then
                            Console.WriteLine("                        NumberOfRapidFireShots")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NumberOfRapidFireShots)
                        End If
                        If merchantItemAttributes.IsSetNumberOfStones() Then
                            Console.WriteLine("                        NumberOfStones")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NumberOfStones)
                        End If
                        If merchantItemAttributes.IsSetNumberOfStrings() Then
                            Console.WriteLine("                        NumberOfStrings")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NumberOfStrings)
                        End If
                        If merchantItemAttributes.IsSetNumberOfTracks() Then
                            Console.WriteLine("                        NumberOfTracks")
                            Console.WriteLine("                            {0}", merchantItemAttributes.NumberOfTracks)
                        End If
                        If merchantItemAttributes.IsSetOpticalZoom() Then
                            Console.WriteLine("                        OpticalZoom")
                            Dim opticalZoom As DecimalWithUnits = merchantItemAttributes.OpticalZoom
                        End If
                        If merchantItemAttributes.IsSetOriginalReleaseDate() Then
                            Console.WriteLine("                        OriginalReleaseDate")
                            Console.WriteLine("                            {0}", merchantItemAttributes.OriginalReleaseDate)
                        End If
                        If merchantItemAttributes.IsSetOutputWattage() Then
                            Console.WriteLine("                        OutputWattage")
                            Console.WriteLine("                            {0}", merchantItemAttributes.OutputWattage)
                        End If
                        If merchantItemAttributes.IsSetPackageDimensions() Then
                            Console.WriteLine("                        PackageDimensions")
                            Dim packageDimensions As PackageDimensions = merchantItemAttributes.PackageDimensions
                            If packageDimensions.IsSetHeight() Then
                                Console.WriteLine("                            Height")
                                Dim height As DecimalWithUnits = packageDimensions.Height
                            End If
                            If packageDimensions.IsSetLength() Then
                                Console.WriteLine("                            Length")
                                Dim length As DecimalWithUnits = packageDimensions.Length
                            End If
                            If packageDimensions.IsSetWeight() Then
                                Console.WriteLine("                            Weight")
                                Dim weight As DecimalWithUnits = packageDimensions.Weight
                            End If
                            If packageDimensions.IsSetWidth() Then
                                Console.WriteLine("                            Width")
                                Dim width As DecimalWithUnits = packageDimensions.Width
                            End If
                        End If
                        If merchantItemAttributes.IsSetPearlLustre() Then
                            Console.WriteLine("                        PearlLustre")
                            Console.WriteLine("                            {0}", merchantItemAttributes.PearlLustre)
                        End If
                        If merchantItemAttributes.IsSetPearlMinimumColor() Then
                            Console.WriteLine("                        PearlMinimumColor")
                            Console.WriteLine("                            {0}", merchantItemAttributes.PearlMinimumColor)
                        End If
                        If merchantItemAttributes.IsSetPearlShape() Then
                            Console.WriteLine("                        PearlShape")
                            Console.WriteLine("                            {0}", merchantItemAttributes.PearlShape)
                        End If
                        If merchantItemAttributes.IsSetPearlStringingMethod() Then
                            Console.WriteLine("                        PearlStringingMethod")
                            Console.WriteLine("                            {0}", merchantItemAttributes.PearlStringingMethod)
                        End If
                        If merchantItemAttributes.IsSetPearlSurfaceBlemishes() Then
                            Console.WriteLine("                        PearlSurfaceBlemishes")
                            Console.WriteLine("                            {0}", merchantItemAttributes.PearlSurfaceBlemishes)
                        End If
                        If merchantItemAttributes.IsSetPearlType() Then
                            Console.WriteLine("                        PearlType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.PearlType)
                        End If
                        If merchantItemAttributes.IsSetPearlUniformity() Then
                            Console.WriteLine("                        PearlUniformity")
                            Console.WriteLine("                            {0}", merchantItemAttributes.PearlUniformity)
                        End If
                        If merchantItemAttributes.IsSetPhoneNumber() Then
                            Console.WriteLine("                        PhoneNumber")
                            Console.WriteLine("                            {0}", merchantItemAttributes.PhoneNumber)
                        End If
                        Dim photoFlashType As List(Of String) = merchantItemAttributes.PhotoFlashType
                        For Each arg As String In photoFlashType
                            Console.WriteLine("                        PhotoFlashType")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        Dim pictureFormat As List(Of String) = merchantItemAttributes.PictureFormat
                        For Each arg As String In pictureFormat
                            Console.WriteLine("                        PictureFormat")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        Dim platform As List(Of String) = merchantItemAttributes.Platform
                        For Each arg As String In platform
                            Console.WriteLine("                        Platform")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetPriceRating() Then
                            Console.WriteLine("                        PriceRating")
                            Console.WriteLine("                            {0}", merchantItemAttributes.PriceRating)
                        End If
                        If merchantItemAttributes.IsSetProcessorCount() Then
                            Console.WriteLine("                        ProcessorCount")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ProcessorCount)
                        End If
                        If merchantItemAttributes.IsSetProductGroup() Then
                            Console.WriteLine("                        ProductGroup")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ProductGroup)
                        End If
                        If merchantItemAttributes.IsSetPromotionalTag() Then
                            Console.WriteLine("                        PromotionalTag")
                            Console.WriteLine("                            {0}", merchantItemAttributes.PromotionalTag)
                        End If
                        If merchantItemAttributes.IsSetPOBoxShippingExcluded() Then
                            Console.WriteLine("                        POBoxShippingExcluded")
                            Console.WriteLine("                            {0}", merchantItemAttributes.POBoxShippingExcluded)
                        End If
                        If merchantItemAttributes.IsSetPublicationDate() Then
                            Console.WriteLine("                        PublicationDate")
                            Console.WriteLine("                            {0}", merchantItemAttributes.PublicationDate)
                        End If
                        If merchantItemAttributes.IsSetPublisher() Then
                            Console.WriteLine("                        Publisher")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Publisher)
                        End If
                        Dim purchasingChannel As List(Of String) = merchantItemAttributes.PurchasingChannel
                        For Each arg As String In purchasingChannel
                            Console.WriteLine("                        PurchasingChannel")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetReadingLevel() Then
                            Console.WriteLine("                        ReadingLevel")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ReadingLevel)
                        End If
                        If merchantItemAttributes.IsSetRecorderTrackCount() Then
                            Console.WriteLine("                        RecorderTrackCount")
                            Console.WriteLine("                            {0}", merchantItemAttributes.RecorderTrackCount)
                        End If
                        If merchantItemAttributes.IsSetRegionCode() Then
                            Console.WriteLine("                        RegionCode")
                            Console.WriteLine("                            {0}", merchantItemAttributes.RegionCode)
                        End If
                        If merchantItemAttributes.IsSetRegionOfOrigin() Then
                            Console.WriteLine("                        RegionOfOrigin")
                            Console.WriteLine("                            {0}", merchantItemAttributes.RegionOfOrigin)
                        End If
                        If merchantItemAttributes.IsSetReleaseDate() Then
                            Console.WriteLine("                        ReleaseDate")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ReleaseDate)
                        End If
                        Dim returnMethod As List(Of String) = merchantItemAttributes.ReturnMethod
                        For Each arg As String In returnMethod
                            Console.WriteLine("                        ReturnMethod")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetRemovableMemory() Then
                            Console.WriteLine("                        RemovableMemory")
                            Console.WriteLine("                            {0}", merchantItemAttributes.RemovableMemory)
                        End If
                        If merchantItemAttributes.IsSetResolutionModes() Then
                            Console.WriteLine("                        ResolutionModes")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ResolutionModes)
                        End If
                        If merchantItemAttributes.IsSetReturnPolicy() Then
                            Console.WriteLine("                        ReturnPolicy")
                            Console.WriteLine("                            {0}", merchantItemAttributes.ReturnPolicy)
                        End If
                        If merchantItemAttributes.IsSetRingSize() Then
                            Console.WriteLine("                        RingSize")
                            Console.WriteLine("                            {0}", merchantItemAttributes.RingSize)
                        End If
                        If merchantItemAttributes.IsSetSafetyWarning() Then
                            Console.WriteLine("                        SafetyWarning")
                            Console.WriteLine("                            {0}", merchantItemAttributes.SafetyWarning)
                        End If
                        If merchantItemAttributes.IsSetSalesRestriction() Then
                            Console.WriteLine("                        SalesRestriction")
                            Console.WriteLine("                            {0}", merchantItemAttributes.SalesRestriction)
                        End If
                        If merchantItemAttributes.IsSetSecondaryCacheSize() Then
                            Console.WriteLine("                        SecondaryCacheSize")
                            Dim secondaryCacheSize As NonNegativeIntegerWithUnits = merchantItemAttributes.SecondaryCacheSize
                        End If
                        If merchantItemAttributes.IsSetSettingType() Then
                            Console.WriteLine("                        SettingType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.SettingType)
                        End If
                        If merchantItemAttributes.IsSetSize() Then
                            Console.WriteLine("                        Size")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Size)
                        End If
                        If merchantItemAttributes.IsSetSKU() Then
                            Console.WriteLine("                        SKU")
                            Console.WriteLine("                            {0}", merchantItemAttributes.SKU)
                        End If
                        If merchantItemAttributes.IsSetSoldInStores() Then
                            Console.WriteLine("                        SoldInStores")
                            Console.WriteLine("                            {0}", merchantItemAttributes.SoldInStores)
                        End If
                        If merchantItemAttributes.IsSetSizePerPearl() Then
                            Console.WriteLine("                        SizePerPearl")
                            Console.WriteLine("                            {0}", merchantItemAttributes.SizePerPearl)
                        End If
                        If merchantItemAttributes.IsSetSkillLevel() Then
                            Console.WriteLine("                        SkillLevel")
                            Console.WriteLine("                            {0}", merchantItemAttributes.SkillLevel)
                        End If
                        If merchantItemAttributes.IsSetSoundCardDescription() Then
                            Console.WriteLine("                        SoundCardDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.SoundCardDescription)
                        End If
                        If merchantItemAttributes.IsSetSpeakerCount() Then
                            Console.WriteLine("                        SpeakerCount")
                            Console.WriteLine("                            {0}", merchantItemAttributes.SpeakerCount)
                        End If
                        If merchantItemAttributes.IsSetSpeakerDescription() Then
                            Console.WriteLine("                        SpeakerDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.SpeakerDescription)
                        End If
                        Dim specialFeatures As List(Of String) = merchantItemAttributes.SpecialFeatures
                        For Each arg As String In specialFeatures
                            Console.WriteLine("                        SpecialFeatures")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetStoneClarity() Then
                            Console.WriteLine("                        StoneClarity")
                            Console.WriteLine("                            {0}", merchantItemAttributes.StoneClarity)
                        End If
                        If merchantItemAttributes.IsSetStoneColor() Then
                            Console.WriteLine("                        StoneColor")
                            Console.WriteLine("                            {0}", merchantItemAttributes.StoneColor)
                        End If
                        If merchantItemAttributes.IsSetStoneCut() Then
                            Console.WriteLine("                        StoneCut")
                            Console.WriteLine("                            {0}", merchantItemAttributes.StoneCut)
                        End If
                        If merchantItemAttributes.IsSetStoneShape() Then
                            Console.WriteLine("                        StoneShape")
                            Console.WriteLine("                            {0}", merchantItemAttributes.StoneShape)
                        End If
                        If merchantItemAttributes.IsSetStoneWeight() Then
                            Console.WriteLine("                        StoneWeight")
                            Dim stoneWeight As DecimalWithUnits = merchantItemAttributes.StoneWeight
                        End If
                        If merchantItemAttributes.IsSetStudio() Then
                            Console.WriteLine("                        Studio")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Studio)
                        End If
                        If merchantItemAttributes.IsSetSubscriptionLength() Then
                            Console.WriteLine("                        SubscriptionLength")
                            Dim subscriptionLength As NonNegativeIntegerWithUnits = merchantItemAttributes.SubscriptionLength
                        End If
                        Dim supportedImageType As List(Of String) = merchantItemAttributes.SupportedImageType
                        For Each arg As String In supportedImageType
                            Console.WriteLine("                        SupportedImageType")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                        If merchantItemAttributes.IsSetSystemBusSpeed() Then
                            Console.WriteLine("                        SystemBusSpeed")
                            Dim systemBusSpeed As DecimalWithUnits = merchantItemAttributes.SystemBusSpeed
                        End If
                        If merchantItemAttributes.IsSetSystemMemorySizeMax() Then
                            Console.WriteLine("                        SystemMemorySizeMax")
                            Dim systemMemorySizeMax As DecimalWithUnits = merchantItemAttributes.SystemMemorySizeMax
                        End If
                        If merchantItemAttributes.IsSetSystemMemorySize() Then
                            Console.WriteLine("                        SystemMemorySize")
                            Dim systemMemorySize As DecimalWithUnits = merchantItemAttributes.SystemMemorySize
                        End If
                        If merchantItemAttributes.IsSetSystemMemoryType() Then
                            Console.WriteLine("                        SystemMemoryType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.SystemMemoryType)
                        End If
                        If merchantItemAttributes.IsSetTellingPageIndicator() Then
                            Console.WriteLine("                        TellingPageIndicator")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TellingPageIndicator)
                        End If
                        If merchantItemAttributes.IsSetTheatricalReleaseDate() Then
                            Console.WriteLine("                        TheatricalReleaseDate")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TheatricalReleaseDate)
                        End If
                        If merchantItemAttributes.IsSetTitle() Then
                            Console.WriteLine("                        Title")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Title)
                        End If
                        If merchantItemAttributes.IsSetTotalDiamondWeight() Then
                            Console.WriteLine("                        TotalDiamondWeight")
                            Dim totalDiamondWeight As DecimalWithUnits = merchantItemAttributes.TotalDiamondWeight
                        End If
                        If merchantItemAttributes.IsSetTotalExternalBaysFree() Then
                            Console.WriteLine("                        TotalExternalBaysFree")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalExternalBaysFree)
                        End If
                        If merchantItemAttributes.IsSetTotalFirewirePorts() Then
                            Console.WriteLine("                        TotalFirewirePorts")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalFirewirePorts)
                        End If
                        If merchantItemAttributes.IsSetTotalGemWeight() Then
                            Console.WriteLine("                        TotalGemWeight")
                            Dim totalGemWeight As DecimalWithUnits = merchantItemAttributes.TotalGemWeight
                        End If
                        If merchantItemAttributes.IsSetTotalInternalBaysFree() Then
                            Console.WriteLine("                        TotalInternalBaysFree")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalInternalBaysFree)
                        End If
                        If merchantItemAttributes.IsSetTotalMetalWeight() Then
                            Console.WriteLine("                        TotalMetalWeight")
                            Dim totalMetalWeight As DecimalWithUnits = merchantItemAttributes.TotalMetalWeight
                        End If
                        If merchantItemAttributes.IsSetTotalNTSCPALPorts() Then
                            Console.WriteLine("                        TotalNTSCPALPorts")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalNTSCPALPorts)
                        End If
                        If merchantItemAttributes.IsSetTotalParallelPorts() Then
                            Console.WriteLine("                        TotalParallelPorts")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalParallelPorts)
                        End If
                        If merchantItemAttributes.IsSetTotalPCCardSlots() Then
                            Console.WriteLine("                        TotalPCCardSlots")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalPCCardSlots)
                        End If
                        If merchantItemAttributes.IsSetTotalPCISlotsFree() Then
                            Console.WriteLine("                        TotalPCISlotsFree")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalPCISlotsFree)
                        End If
                        If merchantItemAttributes.IsSetTotalSerialPorts() Then
                            Console.WriteLine("                        TotalSerialPorts")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalSerialPorts)
                        End If
                        If merchantItemAttributes.IsSetTotalSVideoOutPorts() Then
                            Console.WriteLine("                        TotalSVideoOutPorts")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalSVideoOutPorts)
                        End If
                        If merchantItemAttributes.IsSetTotalUSB2Ports() Then
                            Console.WriteLine("                        TotalUSB2Ports")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalUSB2Ports)
                        End If
                        If merchantItemAttributes.IsSetTotalUSBPorts() Then
                            Console.WriteLine("                        TotalUSBPorts")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalUSBPorts)
                        End If
                        If merchantItemAttributes.IsSetTotalVGAOutPorts() Then
                            Console.WriteLine("                        TotalVGAOutPorts")
                            Console.WriteLine("                            {0}", merchantItemAttributes.TotalVGAOutPorts)
                        End If
                        If merchantItemAttributes.IsSetUPC() Then
                            Console.WriteLine("                        UPC")
                            Console.WriteLine("                            {0}", merchantItemAttributes.UPC)
                        End If
                        If merchantItemAttributes.IsSetVariationDenomination() Then
                            Console.WriteLine("                        VariationDenomination")
                            Console.WriteLine("                            {0}", merchantItemAttributes.VariationDenomination)
                        End If
                        If merchantItemAttributes.IsSetVariationDescription() Then
                            Console.WriteLine("                        VariationDescription")
                            Console.WriteLine("                            {0}", merchantItemAttributes.VariationDescription)
                        End If
                        If merchantItemAttributes.IsSetVendorRebate() Then
                            Console.WriteLine("                        VendorRebate")
                            Dim vendorRebate As VendorRebate = merchantItemAttributes.VendorRebate
                            If vendorRebate.IsSetType() Then
                                Console.WriteLine("                            Type")
                                Console.WriteLine("                                {0}", vendorRebate.Type)
                            End If
                            If vendorRebate.IsSetStartDate() Then
                                Console.WriteLine("                            StartDate")
                                Console.WriteLine("                                {0}", vendorRebate.StartDate)
                            End If
                            If vendorRebate.IsSetEndDate() Then
                                Console.WriteLine("                            EndDate")
                                Console.WriteLine("                                {0}", vendorRebate.EndDate)
                            End If
                        End If
                        If merchantItemAttributes.IsSetWarranty() Then
                            Console.WriteLine("                        Warranty")
                            Console.WriteLine("                            {0}", merchantItemAttributes.Warranty)
                        End If
                        If merchantItemAttributes.IsSetWatchMovementType() Then
                            Console.WriteLine("                        WatchMovementType")
                            Console.WriteLine("                            {0}", merchantItemAttributes.WatchMovementType)
                        End If
                        If merchantItemAttributes.IsSetWebsiteBuyability() Then
                            Console.WriteLine("                        WebsiteBuyability")
                            Console.WriteLine("                            {0}", merchantItemAttributes.WebsiteBuyability)
                        End If
                        If merchantItemAttributes.IsSetWaterResistanceDepth() Then
                            Console.WriteLine("                        WaterResistanceDepth")
                            Dim waterResistanceDepth As DecimalWithUnits = merchantItemAttributes.WaterResistanceDepth
                        End If
                        If merchantItemAttributes.IsSetWirelessMicrophoneFrequency() Then
                            Console.WriteLine("                        WirelessMicrophoneFrequency")
                            Console.WriteLine("                            {0}", merchantItemAttributes.WirelessMicrophoneFrequency)
                        End If
                    End If
                    If item.IsSetCollections() Then
                        Console.WriteLine("                    Collections")
                        Dim collections As Collections = item.Collections
                        Dim collectionList As List(Of CollectionsCollection) = collections.Collection
                        For Each collection As CollectionsCollection In collectionList
                            Console.WriteLine("                        Collection")
                            If collection.IsSetCollectionSummary() Then
                                Console.WriteLine("                            CollectionSummary")
                                Dim collectionSummary As CollectionSummary = collection.CollectionSummary
                                If collectionSummary.IsSetLowestListPrice() Then
                                    Console.WriteLine("                                LowestListPrice")
                                    Dim lowestListPrice As Price = collectionSummary.LowestListPrice
                                    If lowestListPrice.IsSetAmount() Then
                                        Console.WriteLine("                                    Amount")
                                        Console.WriteLine("                                        {0}", lowestListPrice.Amount)
                                    End If
                                    If lowestListPrice.IsSetCurrencyCode() Then
                                        Console.WriteLine("                                    CurrencyCode")
                                        Console.WriteLine("                                        {0}", lowestListPrice.CurrencyCode)
                                    End If
                                    If lowestListPrice.IsSetFormattedPrice() Then
                                        Console.WriteLine("                                    FormattedPrice")
                                        Console.WriteLine("                                        {0}", lowestListPrice.FormattedPrice)
                                    End If
                                End If
                                If collectionSummary.IsSetHighestListPrice() Then
                                    Console.WriteLine("                                HighestListPrice")
                                    Dim highestListPrice As Price = collectionSummary.HighestListPrice
                                    If highestListPrice.IsSetAmount() Then
                                        Console.WriteLine("                                    Amount")
                                        Console.WriteLine("                                        {0}", highestListPrice.Amount)
                                    End If
                                    If highestListPrice.IsSetCurrencyCode() Then
                                        Console.WriteLine("                                    CurrencyCode")
                                        Console.WriteLine("                                        {0}", highestListPrice.CurrencyCode)
                                    End If
                                    If highestListPrice.IsSetFormattedPrice() Then
                                        Console.WriteLine("                                    FormattedPrice")
                                        Console.WriteLine("                                        {0}", highestListPrice.FormattedPrice)
                                    End If
                                End If
                                If collectionSummary.IsSetLowestSalePrice() Then
                                    Console.WriteLine("                                LowestSalePrice")
                                    Dim lowestSalePrice As Price = collectionSummary.LowestSalePrice
                                    If lowestSalePrice.IsSetAmount() Then
                                        Console.WriteLine("                                    Amount")
                                        Console.WriteLine("                                        {0}", lowestSalePrice.Amount)
                                    End If
                                    If lowestSalePrice.IsSetCurrencyCode() Then
                                        Console.WriteLine("                                    CurrencyCode")
                                        Console.WriteLine("                                        {0}", lowestSalePrice.CurrencyCode)
                                    End If
                                    If lowestSalePrice.IsSetFormattedPrice() Then
                                        Console.WriteLine("                                    FormattedPrice")
                                        Console.WriteLine("                                        {0}", lowestSalePrice.FormattedPrice)
                                    End If
                                End If
                                If collectionSummary.IsSetHighestSalePrice() Then
                                    Console.WriteLine("                                HighestSalePrice")
                                    Dim highestSalePrice As Price = collectionSummary.HighestSalePrice
                                    If highestSalePrice.IsSetAmount() Then
                                        Console.WriteLine("                                    Amount")
                                        Console.WriteLine("                                        {0}", highestSalePrice.Amount)
                                    End If
                                    If highestSalePrice.IsSetCurrencyCode() Then
                                        Console.WriteLine("                                    CurrencyCode")
                                        Console.WriteLine("                                        {0}", highestSalePrice.CurrencyCode)
                                    End If
                                    If highestSalePrice.IsSetFormattedPrice() Then
                                        Console.WriteLine("                                    FormattedPrice")
                                        Console.WriteLine("                                        {0}", highestSalePrice.FormattedPrice)
                                    End If
                                End If
                            End If
                            If collection.IsSetCollectionParent() Then
                                Console.WriteLine("                            CollectionParent")
                                Dim collectionParent As CollectionParent = collection.CollectionParent
                                If collectionParent.IsSetASIN() Then
                                    Console.WriteLine("                                ASIN")
                                    Console.WriteLine("                                    {0}", collectionParent.ASIN)
                                End If
                                If collectionParent.IsSetTitle() Then
                                    Console.WriteLine("                                Title")
                                    Console.WriteLine("                                    {0}", collectionParent.Title)
                                End If
                            End If
                            Dim collectionItemList As List(Of CollectionItem) = collection.CollectionItem
                            For Each collectionItem As CollectionItem In collectionItemList
                                Console.WriteLine("                            CollectionItem")
                                If collectionItem.IsSetASIN() Then
                                    Console.WriteLine("                                ASIN")
                                    Console.WriteLine("                                    {0}", collectionItem.ASIN)
                                End If
                                If collectionItem.IsSetTitle() Then
                                    Console.WriteLine("                                Title")
                                    Console.WriteLine("                                    {0}", collectionItem.Title)
                                End If
                            Next collectionItem
                        Next collection
                    End If
                    If item.IsSetSubjects() Then
                        Console.WriteLine("                    Subjects")
                        Dim subjects As Subjects = item.Subjects
                        Dim subject As List(Of String) = subjects.Subject
                        For Each arg As String In subject
                            Console.WriteLine("                        Subject")
                            Console.WriteLine("                            {0}", arg)
                        Next arg
                    End If
                    If item.IsSetOfferSummary() Then
                        Console.WriteLine("                    OfferSummary")
                        Dim offerSummary As OfferSummary = item.OfferSummary
                        If offerSummary.IsSetLowestNewPrice() Then
                            Console.WriteLine("                        LowestNewPrice")
                            Dim lowestNewPrice As Price = offerSummary.LowestNewPrice
                            If lowestNewPrice.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", lowestNewPrice.Amount)
                            End If
                            If lowestNewPrice.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", lowestNewPrice.CurrencyCode)
                            End If
                            If lowestNewPrice.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", lowestNewPrice.FormattedPrice)
                            End If
                        End If
                        If offerSummary.IsSetLowestUsedPrice() Then
                            Console.WriteLine("                        LowestUsedPrice")
                            Dim lowestUsedPrice As Price = offerSummary.LowestUsedPrice
                            If lowestUsedPrice.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", lowestUsedPrice.Amount)
                            End If
                            If lowestUsedPrice.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", lowestUsedPrice.CurrencyCode)
                            End If
                            If lowestUsedPrice.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", lowestUsedPrice.FormattedPrice)
                            End If
                        End If
                        If offerSummary.IsSetLowestCollectiblePrice() Then
                            Console.WriteLine("                        LowestCollectiblePrice")
                            Dim lowestCollectiblePrice As Price = offerSummary.LowestCollectiblePrice
                            If lowestCollectiblePrice.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", lowestCollectiblePrice.Amount)
                            End If
                            If lowestCollectiblePrice.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", lowestCollectiblePrice.CurrencyCode)
                            End If
                            If lowestCollectiblePrice.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", lowestCollectiblePrice.FormattedPrice)
                            End If
                        End If
                        If offerSummary.IsSetLowestRefurbishedPrice() Then
                            Console.WriteLine("                        LowestRefurbishedPrice")
                            Dim lowestRefurbishedPrice As Price = offerSummary.LowestRefurbishedPrice
                            If lowestRefurbishedPrice.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", lowestRefurbishedPrice.Amount)
                            End If
                            If lowestRefurbishedPrice.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", lowestRefurbishedPrice.CurrencyCode)
                            End If
                            If lowestRefurbishedPrice.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", lowestRefurbishedPrice.FormattedPrice)
                            End If
                        End If
                        If offerSummary.IsSetTotalNew() Then
                            Console.WriteLine("                        TotalNew")
                            Console.WriteLine("                            {0}", offerSummary.TotalNew)
                        End If
                        If offerSummary.IsSetTotalUsed() Then
                            Console.WriteLine("                        TotalUsed")
                            Console.WriteLine("                            {0}", offerSummary.TotalUsed)
                        End If
                        If offerSummary.IsSetTotalCollectible() Then
                            Console.WriteLine("                        TotalCollectible")
                            Console.WriteLine("                            {0}", offerSummary.TotalCollectible)
                        End If
                        If offerSummary.IsSetTotalRefurbished() Then
                            Console.WriteLine("                        TotalRefurbished")
                            Console.WriteLine("                            {0}", offerSummary.TotalRefurbished)
                        End If
                    End If
                    If item.IsSetOffers() Then
                        Console.WriteLine("                    Offers")
                        Dim offers As Offers = item.Offers
                        If offers.IsSetTotalOffers() Then
                            Console.WriteLine("                        TotalOffers")
                            Console.WriteLine("                            {0}", offers.TotalOffers)
                        End If
                        If offers.IsSetTotalOfferPages() Then
                            Console.WriteLine("                        TotalOfferPages")
                            Console.WriteLine("                            {0}", offers.TotalOfferPages)
                        End If
                        Dim offerList As List(Of Offer) = offers.Offer
                        For Each offer As Offer In offerList
                            Console.WriteLine("                        Offer")
                            If offer.IsSetMerchant() Then
                                Console.WriteLine("                            Merchant")
                                Dim merchant As Merchant = offer.Merchant
                                If merchant.IsSetMerchantId() Then
                                    Console.WriteLine("                                MerchantId")
                                    Console.WriteLine("                                    {0}", merchant.MerchantId)
                                End If
                                If merchant.IsSetName() Then
                                    Console.WriteLine("                                Name")
                                    Console.WriteLine("                                    {0}", merchant.Name)
                                End If
                                If merchant.IsSetGlancePage() Then
                                    Console.WriteLine("                                GlancePage")
                                    Console.WriteLine("                                    {0}", merchant.GlancePage)
                                End If
                                If merchant.IsSetAverageFeedbackRating() Then
                                    Console.WriteLine("                                AverageFeedbackRating")
                                    Console.WriteLine("                                    {0}", merchant.AverageFeedbackRating)
                                End If
                                If merchant.IsSetTotalFeedback() Then
                                    Console.WriteLine("                                TotalFeedback")
                                    Console.WriteLine("                                    {0}", merchant.TotalFeedback)
                                End If
                                If merchant.IsSetTotalFeedbackPages() Then
                                    Console.WriteLine("                                TotalFeedbackPages")
                                    Console.WriteLine("                                    {0}", merchant.TotalFeedbackPages)
                                End If
                            End If
                            If offer.IsSetSeller() Then
                                Console.WriteLine("                            Seller")
                                Dim seller As Seller = offer.Seller
                                If seller.IsSetSellerId() Then
                                    Console.WriteLine("                                SellerId")
                                    Console.WriteLine("                                    {0}", seller.SellerId)
                                End If
                                If seller.IsSetSellerName() Then
                                    Console.WriteLine("                                SellerName")
                                    Console.WriteLine("                                    {0}", seller.SellerName)
                                End If
                                If seller.IsSetSellerLegalName() Then
                                    Console.WriteLine("                                SellerLegalName")
                                    Console.WriteLine("                                    {0}", seller.SellerLegalName)
                                End If
                                If seller.IsSetNickname() Then
                                    Console.WriteLine("                                Nickname")
                                    Console.WriteLine("                                    {0}", seller.Nickname)
                                End If
                                If seller.IsSetGlancePage() Then
                                    Console.WriteLine("                                GlancePage")
                                    Console.WriteLine("                                    {0}", seller.GlancePage)
                                End If
                                If seller.IsSetAbout() Then
                                    Console.WriteLine("                                About")
                                    Console.WriteLine("                                    {0}", seller.About)
                                End If
                                If seller.IsSetMoreAbout() Then
                                    Console.WriteLine("                                MoreAbout")
                                    Console.WriteLine("                                    {0}", seller.MoreAbout)
                                End If
                                If seller.IsSetLocation() Then
                                    Console.WriteLine("                                Location")
                                    Dim location As SellerLocation = seller.Location
                                    If location.IsSetUserDefinedLocation() Then
                                        Console.WriteLine("                                    UserDefinedLocation")
                                        Console.WriteLine("                                        {0}", location.UserDefinedLocation)
                                    End If
                                    If location.IsSetCity() Then
                                        Console.WriteLine("                                    City")
                                        Console.WriteLine("                                        {0}", location.City)
                                    End If
                                    If location.IsSetState() Then
                                        Console.WriteLine("                                    State")
                                        Console.WriteLine("                                        {0}", location.State)
                                    End If
                                    If location.IsSetCountry() Then
                                        Console.WriteLine("                                    Country")
                                        Console.WriteLine("                                        {0}", location.Country)
                                    End If
                                End If
                                If seller.IsSetAverageFeedbackRating() Then
                                    Console.WriteLine("                                AverageFeedbackRating")
                                    Console.WriteLine("                                    {0}", seller.AverageFeedbackRating)
                                End If
                                If seller.IsSetTotalFeedback() Then
                                    Console.WriteLine("                                TotalFeedback")
                                    Console.WriteLine("                                    {0}", seller.TotalFeedback)
                                End If
                                If seller.IsSetTotalFeedbackPages() Then
                                    Console.WriteLine("                                TotalFeedbackPages")
                                    Console.WriteLine("                                    {0}", seller.TotalFeedbackPages)
                                End If
                                If seller.IsSetSellerFeedbackSummary() Then
                                    Console.WriteLine("                                SellerFeedbackSummary")
                                    Dim sellerFeedbackSummary As SellerFeedbackSummary = seller.SellerFeedbackSummary
                                    Dim feedbackDateRangeList As List(Of FeedbackDateRange) = sellerFeedbackSummary.FeedbackDateRange
                                    For Each feedbackDateRange As FeedbackDateRange In feedbackDateRangeList
                                        Console.WriteLine("                                    FeedbackDateRange")
                                        Dim sellerFeedbackRatingList As List(Of SellerFeedbackRating) = feedbackDateRange.SellerFeedbackRating
                                        For Each sellerFeedbackRating As SellerFeedbackRating In sellerFeedbackRatingList
                                            Console.WriteLine("                                        SellerFeedbackRating")
                                            If sellerFeedbackRating.IsSetCount() Then
                                                Console.WriteLine("                                            Count")
                                                Console.WriteLine("                                                {0}", sellerFeedbackRating.Count)
                                            End If
                                            If sellerFeedbackRating.IsSetPercentage() Then
                                                Console.WriteLine("                                            Percentage")
                                                Console.WriteLine("                                                {0}", sellerFeedbackRating.Percentage)
                                            End If
                                        Next sellerFeedbackRating
                                    Next feedbackDateRange
                                End If
                                If seller.IsSetSellerFeedback() Then
                                    Console.WriteLine("                                SellerFeedback")
                                    Dim sellerFeedback As SellerFeedback = seller.SellerFeedback
                                    Dim feedbackList As List(Of Feedback) = sellerFeedback.Feedback
                                    For Each feedback As Feedback In feedbackList
                                        Console.WriteLine("                                    Feedback")
                                        If feedback.IsSetRating() Then
                                            Console.WriteLine("                                        Rating")
                                            Console.WriteLine("                                            {0}", feedback.Rating)
                                        End If
                                        If feedback.IsSetComment() Then
                                            Console.WriteLine("                                        Comment")
                                            Console.WriteLine("                                            {0}", feedback.Comment)
                                        End If
                                        If feedback.IsSetDate() Then
                                            Console.WriteLine("                                        Date")
                                            Console.WriteLine("                                            {0}", feedback.Date)
                                        End If
                                        If feedback.IsSetRatedBy() Then
                                            Console.WriteLine("                                        RatedBy")
                                            Console.WriteLine("                                            {0}", feedback.RatedBy)
                                        End If
                                    Next feedback
                                End If
                            End If
                            If offer.IsSetOfferAttributes() Then
                                Console.WriteLine("                            OfferAttributes")
                                Dim offerAttributes As OfferAttributes = offer.OfferAttributes
                                If offerAttributes.IsSetCondition() Then
                                    Console.WriteLine("                                Condition")
                                    Console.WriteLine("                                    {0}", offerAttributes.Condition)
                                End If
                                If offerAttributes.IsSetSubCondition() Then
                                    Console.WriteLine("                                SubCondition")
                                    Console.WriteLine("                                    {0}", offerAttributes.SubCondition)
                                End If
                                If offerAttributes.IsSetConditionNote() Then
                                    Console.WriteLine("                                ConditionNote")
                                    Console.WriteLine("                                    {0}", offerAttributes.ConditionNote)
                                End If
                                If offerAttributes.IsSetWillShipExpedited() Then
                                    Console.WriteLine("                                WillShipExpedited")
                                    Console.WriteLine("                                    {0}", offerAttributes.WillShipExpedited)
                                End If
                                If offerAttributes.IsSetWillShipInternational() Then
                                    Console.WriteLine("                                WillShipInternational")
                                    Console.WriteLine("                                    {0}", offerAttributes.WillShipInternational)
                                End If
                            End If
                            Dim offerListingList As List(Of OfferListing) = offer.OfferListing
                            For Each offerListing As OfferListing In offerListingList
                                Console.WriteLine("                            OfferListing")
                                If offerListing.IsSetOfferListingId() Then
                                    Console.WriteLine("                                OfferListingId")
                                    Console.WriteLine("                                    {0}", offerListing.OfferListingId)
                                End If
                                If offerListing.IsSetExchangeId() Then
                                    Console.WriteLine("                                ExchangeId")
                                    Console.WriteLine("                                    {0}", offerListing.ExchangeId)
                                End If
                                If offerListing.IsSetPrice() Then
                                    Console.WriteLine("                                Price")
                                    Dim price As Price = offerListing.Price
                                    If price.IsSetAmount() Then
                                        Console.WriteLine("                                    Amount")
                                        Console.WriteLine("                                        {0}", price.Amount)
                                    End If
                                    If price.IsSetCurrencyCode() Then
                                        Console.WriteLine("                                    CurrencyCode")
                                        Console.WriteLine("                                        {0}", price.CurrencyCode)
                                    End If
                                    If price.IsSetFormattedPrice() Then
                                        Console.WriteLine("                                    FormattedPrice")
                                        Console.WriteLine("                                        {0}", price.FormattedPrice)
                                    End If
                                End If
                                If offerListing.IsSetSalePrice() Then
                                    Console.WriteLine("                                SalePrice")
                                    Dim salePrice As Price = offerListing.SalePrice
                                    If salePrice.IsSetAmount() Then
                                        Console.WriteLine("                                    Amount")
                                        Console.WriteLine("                                        {0}", salePrice.Amount)
                                    End If
                                    If salePrice.IsSetCurrencyCode() Then
                                        Console.WriteLine("                                    CurrencyCode")
                                        Console.WriteLine("                                        {0}", salePrice.CurrencyCode)
                                    End If
                                    If salePrice.IsSetFormattedPrice() Then
                                        Console.WriteLine("                                    FormattedPrice")
                                        Console.WriteLine("                                        {0}", salePrice.FormattedPrice)
                                    End If
                                End If
                                If offerListing.IsSetAmountSaved() Then
                                    Console.WriteLine("                                AmountSaved")
                                    Dim amountSaved As Price = offerListing.AmountSaved
                                    If amountSaved.IsSetAmount() Then
                                        Console.WriteLine("                                    Amount")
                                        Console.WriteLine("                                        {0}", amountSaved.Amount)
                                    End If
                                    If amountSaved.IsSetCurrencyCode() Then
                                        Console.WriteLine("                                    CurrencyCode")
                                        Console.WriteLine("                                        {0}", amountSaved.CurrencyCode)
                                    End If
                                    If amountSaved.IsSetFormattedPrice() Then
                                        Console.WriteLine("                                    FormattedPrice")
                                        Console.WriteLine("                                        {0}", amountSaved.FormattedPrice)
                                    End If
                                End If
                                If offerListing.IsSetPercentageSaved() Then
                                    Console.WriteLine("                                PercentageSaved")
                                    Console.WriteLine("                                    {0}", offerListing.PercentageSaved)
                                End If
                                If offerListing.IsSetAvailability() Then
                                    Console.WriteLine("                                Availability")
                                    Console.WriteLine("                                    {0}", offerListing.Availability)
                                End If
                                If offerListing.IsSetAvailabilityAttributes() Then
                                    Console.WriteLine("                                AvailabilityAttributes")
                                    Dim availabilityAttributes As AvailabilityAttributes = offerListing.AvailabilityAttributes
                                    If availabilityAttributes.IsSetAvailabilityType() Then
                                        Console.WriteLine("                                    AvailabilityType")
                                        Console.WriteLine("                                        {0}", availabilityAttributes.AvailabilityType)
                                    End If
                                    If availabilityAttributes.IsSetIsPreorder() Then
                                        Console.WriteLine("                                    IsPreorder")
                                        Console.WriteLine("                                        {0}", availabilityAttributes.IsPreorder)
                                    End If
                                    If availabilityAttributes.IsSetMinimumHours() Then
                                        Console.WriteLine("                                    MinimumHours")
                                        Console.WriteLine("                                        {0}", availabilityAttributes.MinimumHours)
                                    End If
                                    If availabilityAttributes.IsSetMaximumHours() Then
                                        Console.WriteLine("                                    MaximumHours")
                                        Console.WriteLine("                                        {0}", availabilityAttributes.MaximumHours)
                                    End If
                                End If
                                If offerListing.IsSetQuantity() Then
                                    Console.WriteLine("                                Quantity")
                                    Console.WriteLine("                                    {0}", offerListing.Quantity)
                                End If
                                If offerListing.IsSetISPUStoreAddress() Then
                                    Console.WriteLine("                                ISPUStoreAddress")
                                    Dim ispuStoreAddress As Address = offerListing.ISPUStoreAddress
                                    If ispuStoreAddress.IsSetName() Then
                                        Console.WriteLine("                                    Name")
                                        Console.WriteLine("                                        {0}", ispuStoreAddress.Name)
                                    End If
                                    If ispuStoreAddress.IsSetAddress1() Then
                                        Console.WriteLine("                                    Address1")
                                        Console.WriteLine("                                        {0}", ispuStoreAddress.Address1)
                                    End If
                                    If ispuStoreAddress.IsSetAddress2() Then
                                        Console.WriteLine("                                    Address2")
                                        Console.WriteLine("                                        {0}", ispuStoreAddress.Address2)
                                    End If
                                    If ispuStoreAddress.IsSetAddress3() Then
                                        Console.WriteLine("                                    Address3")
                                        Console.WriteLine("                                        {0}", ispuStoreAddress.Address3)
                                    End If
                                    If ispuStoreAddress.IsSetCity() Then
                                        Console.WriteLine("                                    City")
                                        Console.WriteLine("                                        {0}", ispuStoreAddress.City)
                                    End If
                                    If ispuStoreAddress.IsSetState() Then
                                        Console.WriteLine("                                    State")
                                        Console.WriteLine("                                        {0}", ispuStoreAddress.State)
                                    End If
                                    If ispuStoreAddress.IsSetPostalCode() Then
                                        Console.WriteLine("                                    PostalCode")
                                        Console.WriteLine("                                        {0}", ispuStoreAddress.PostalCode)
                                    End If
                                    If ispuStoreAddress.IsSetCountry() Then
                                        Console.WriteLine("                                    Country")
                                        Console.WriteLine("                                        {0}", ispuStoreAddress.Country)
                                    End If
                                End If
                                If offerListing.IsSetISPUStoreHours() Then
                                    Console.WriteLine("                                ISPUStoreHours")
                                    Console.WriteLine("                                    {0}", offerListing.ISPUStoreHours)
                                End If
                                If offerListing.IsSetIsEligibleForSuperSaverShipping() Then
                                    Console.WriteLine("                                IsEligibleForSuperSaverShipping")
                                    Console.WriteLine("                                    {0}", offerListing.IsEligibleForSuperSaverShipping)
                                End If
                                If offerListing.IsSetSalesRestriction() Then
                                    Console.WriteLine("                                SalesRestriction")
                                    Console.WriteLine("                                    {0}", offerListing.SalesRestriction)
                                End If
                                Dim shippingChargeList As List(Of ShippingCharge) = offerListing.ShippingCharge
                                For Each shippingCharge As ShippingCharge In shippingChargeList
                                    Console.WriteLine("                                ShippingCharge")
                                    If shippingCharge.IsSetShippingType() Then
                                        Console.WriteLine("                                    ShippingType")
                                        Console.WriteLine("                                        {0}", shippingCharge.ShippingType)
                                    End If
                                    If shippingCharge.IsSetShippingPrice() Then
                                        Console.WriteLine("                                    ShippingPrice")
                                        Dim shippingPrice As Price = shippingCharge.ShippingPrice
                                        If shippingPrice.IsSetAmount() Then
                                            Console.WriteLine("                                        Amount")
                                            Console.WriteLine("                                            {0}", shippingPrice.Amount)
                                        End If
                                        If shippingPrice.IsSetCurrencyCode() Then
                                            Console.WriteLine("                                        CurrencyCode")
                                            Console.WriteLine("                                            {0}", shippingPrice.CurrencyCode)
                                        End If
                                        If shippingPrice.IsSetFormattedPrice() Then
                                            Console.WriteLine("                                        FormattedPrice")
                                            Console.WriteLine("                                            {0}", shippingPrice.FormattedPrice)
                                        End If
                                    End If
                                Next shippingCharge
                            Next offerListing
                            If offer.IsSetLoyaltyPoints() Then
                                Console.WriteLine("                            LoyaltyPoints")
                                Dim loyaltyPoints As LoyaltyPoints = offer.LoyaltyPoints
                                If loyaltyPoints.IsSetPoints() Then
                                    Console.WriteLine("                                Points")
                                    Console.WriteLine("                                    {0}", loyaltyPoints.Points)
                                End If
                                If loyaltyPoints.IsSetTypicalRedemptionValue() Then
                                    Console.WriteLine("                                TypicalRedemptionValue")
                                    Dim typicalRedemptionValue As Price = loyaltyPoints.TypicalRedemptionValue
                                    If typicalRedemptionValue.IsSetAmount() Then
                                        Console.WriteLine("                                    Amount")
                                        Console.WriteLine("                                        {0}", typicalRedemptionValue.Amount)
                                    End If
                                    If typicalRedemptionValue.IsSetCurrencyCode() Then
                                        Console.WriteLine("                                    CurrencyCode")
                                        Console.WriteLine("                                        {0}", typicalRedemptionValue.CurrencyCode)
                                    End If
                                    If typicalRedemptionValue.IsSetFormattedPrice() Then
                                        Console.WriteLine("                                    FormattedPrice")
                                        Console.WriteLine("                                        {0}", typicalRedemptionValue.FormattedPrice)
                                    End If
                                End If
                            End If
                            If offer.IsSetPromotions() Then
                                Console.WriteLine("                            Promotions")
                                Dim promotions As Promotions = offer.Promotions
                                Dim promotionList As List(Of Promotion) = promotions.Promotion
                                For Each promotion As Promotion In promotionList
                                    Console.WriteLine("                                Promotion")
                                    If promotion.IsSetSummary() Then
                                        Console.WriteLine("                                    Summary")
                                        Dim summary As PromotionSummary = promotion.Summary
                                        If summary.IsSetPromotionId() Then
                                            Console.WriteLine("                                        PromotionId")
                                            Console.WriteLine("                                            {0}", summary.PromotionId)
                                        End If
                                        If summary.IsSetCategory() Then
                                            Console.WriteLine("                                        Category")
                                            Console.WriteLine("                                            {0}", summary.Category)
                                        End If
                                        If summary.IsSetStartDate() Then
                                            Console.WriteLine("                                        StartDate")
                                            Console.WriteLine("                                            {0}", summary.StartDate)
                                        End If
                                        If summary.IsSetEndDate() Then
                                            Console.WriteLine("                                        EndDate")
                                            Console.WriteLine("                                            {0}", summary.EndDate)
                                        End If
                                        If summary.IsSetEligibilityRequirementDescription() Then
                                            Console.WriteLine("                                        EligibilityRequirementDescription")
                                            Console.WriteLine("                                            {0}", summary.EligibilityRequirementDescription)
                                        End If
                                        If summary.IsSetBenefitDescription() Then
                                            Console.WriteLine("                                        BenefitDescription")
                                            Console.WriteLine("                                            {0}", summary.BenefitDescription)
                                        End If
                                        If summary.IsSetTermsAndConditions() Then
                                            Console.WriteLine("                                        TermsAndConditions")
                                            Console.WriteLine("                                            {0}", summary.TermsAndConditions)
                                        End If
                                    End If
                                    If promotion.IsSetDetails() Then
                                        Console.WriteLine("                                    Details")
                                        Dim details As PromotionDetails = promotion.Details
                                        If details.IsSetMerchantId() Then
                                            Console.WriteLine("                                        MerchantId")
                                            Console.WriteLine("                                            {0}", details.MerchantId)
                                        End If
                                        If details.IsSetOwningMerchantId() Then
                                            Console.WriteLine("                                        OwningMerchantId")
                                            Console.WriteLine("                                            {0}", details.OwningMerchantId)
                                        End If
                                        If details.IsSetPromotionId() Then
                                            Console.WriteLine("                                        PromotionId")
                                            Console.WriteLine("                                            {0}", details.PromotionId)
                                        End If
                                        If details.IsSetPromotionCategory() Then
                                            Console.WriteLine("                                        PromotionCategory")
                                            Console.WriteLine("                                            {0}", details.PromotionCategory)
                                        End If
                                        If details.IsSetMerchantPromotionId() Then
                                            Console.WriteLine("                                        MerchantPromotionId")
                                            Console.WriteLine("                                            {0}", details.MerchantPromotionId)
                                        End If
                                        If details.IsSetGroupClaimCode() Then
                                            Console.WriteLine("                                        GroupClaimCode")
                                            Console.WriteLine("                                            {0}", details.GroupClaimCode)
                                        End If
                                        If details.IsSetCouponCombinationType() Then
                                            Console.WriteLine("                                        CouponCombinationType")
                                            Console.WriteLine("                                            {0}", details.CouponCombinationType)
                                        End If
                                        If details.IsSetStartDate() Then
                                            Console.WriteLine("                                        StartDate")
                                            Console.WriteLine("                                            {0}", details.StartDate)
                                        End If
                                        If details.IsSetEndDate() Then
                                            Console.WriteLine("                                        EndDate")
                                            Console.WriteLine("                                            {0}", details.EndDate)
                                        End If
                                        If details.IsSetTermsAndConditions() Then
                                            Console.WriteLine("                                        TermsAndConditions")
                                            Console.WriteLine("                                            {0}", details.TermsAndConditions)
                                        End If
                                        If details.IsSetEligibilityRequirements() Then
                                            Console.WriteLine("                                        EligibilityRequirements")
                                            Dim eligibilityRequirements As PromotionEligibilityRequirements = details.EligibilityRequirements
                                            Dim eligibilityRequirementList As List(Of PromotionEligibilityRequirement) = eligibilityRequirements.EligibilityRequirement
                                            For Each eligibilityRequirement As PromotionEligibilityRequirement In eligibilityRequirementList
                                                Console.WriteLine("                                            EligibilityRequirement")
                                                If eligibilityRequirement.IsSetEligibilityRequirementType() Then
                                                    Console.WriteLine("                                                EligibilityRequirementType")
                                                    Console.WriteLine("                                                    {0}", eligibilityRequirement.EligibilityRequirementType)
                                                End If
                                                If eligibilityRequirement.IsSetQuantity() Then
                                                    Console.WriteLine("                                                Quantity")
                                                    Console.WriteLine("                                                    {0}", eligibilityRequirement.Quantity)
                                                End If
                                                If eligibilityRequirement.IsSetCurrencyAmount() Then
                                                    Console.WriteLine("                                                CurrencyAmount")
                                                    Dim currencyAmount As Price = eligibilityRequirement.CurrencyAmount
                                                    If currencyAmount.IsSetAmount() Then
                                                        Console.WriteLine("                                                    Amount")
                                                        Console.WriteLine("                                                        {0}", currencyAmount.Amount)
                                                    End If
                                                    If currencyAmount.IsSetCurrencyCode() Then
                                                        Console.WriteLine("                                                    CurrencyCode")
                                                        Console.WriteLine("                                                        {0}", currencyAmount.CurrencyCode)
                                                    End If
                                                    If currencyAmount.IsSetFormattedPrice() Then
                                                        Console.WriteLine("                                                    FormattedPrice")
                                                        Console.WriteLine("                                                        {0}", currencyAmount.FormattedPrice)
                                                    End If
                                                End If
                                            Next eligibilityRequirement
                                        End If
                                        If details.IsSetBenefits() Then
                                            Console.WriteLine("                                        Benefits")
                                            Dim benefits As PromotionBenefits = details.Benefits
                                            Dim benefitList As List(Of PromotionBenefit) = benefits.Benefit
                                            For Each benefit As PromotionBenefit In benefitList
                                                Console.WriteLine("                                            Benefit")
                                                If benefit.IsSetBenefitType() Then
                                                    Console.WriteLine("                                                BenefitType")
                                                    Console.WriteLine("                                                    {0}", benefit.BenefitType)
                                                End If
                                                If benefit.IsSetComponentType() Then
                                                    Console.WriteLine("                                                ComponentType")
                                                    Console.WriteLine("                                                    {0}", benefit.ComponentType)
                                                End If
                                                If benefit.IsSetQuantity() Then
                                                    Console.WriteLine("                                                Quantity")
                                                    Console.WriteLine("                                                    {0}", benefit.Quantity)
                                                End If
                                                If benefit.IsSetPercentOff() Then
                                                    Console.WriteLine("                                                PercentOff")
                                                    Console.WriteLine("                                                    {0}", benefit.PercentOff)
                                                End If
                                                If benefit.IsSetFixedAmount() Then
                                                    Console.WriteLine("                                                FixedAmount")
                                                    Dim fixedAmount As Price = benefit.FixedAmount
                                                    If fixedAmount.IsSetAmount() Then
                                                        Console.WriteLine("                                                    Amount")
                                                        Console.WriteLine("                                                        {0}", fixedAmount.Amount)
                                                    End If
                                                    If fixedAmount.IsSetCurrencyCode() Then
                                                        Console.WriteLine("                                                    CurrencyCode")
                                                        Console.WriteLine("                                                        {0}", fixedAmount.CurrencyCode)
                                                    End If
                                                    If fixedAmount.IsSetFormattedPrice() Then
                                                        Console.WriteLine("                                                    FormattedPrice")
                                                        Console.WriteLine("                                                        {0}", fixedAmount.FormattedPrice)
                                                    End If
                                                End If
                                                If benefit.IsSetCeiling() Then
                                                    Console.WriteLine("                                                Ceiling")
                                                    Dim ceiling As Price = benefit.Ceiling
                                                    If ceiling.IsSetAmount() Then
                                                        Console.WriteLine("                                                    Amount")
                                                        Console.WriteLine("                                                        {0}", ceiling.Amount)
                                                    End If
                                                    If ceiling.IsSetCurrencyCode() Then
                                                        Console.WriteLine("                                                    CurrencyCode")
                                                        Console.WriteLine("                                                        {0}", ceiling.CurrencyCode)
                                                    End If
                                                    If ceiling.IsSetFormattedPrice() Then
                                                        Console.WriteLine("                                                    FormattedPrice")
                                                        Console.WriteLine("                                                        {0}", ceiling.FormattedPrice)
                                                    End If
                                                End If
                                            Next benefit
                                        End If
                                        If details.IsSetItemApplicability() Then
                                            Console.WriteLine("                                        ItemApplicability")
                                            Dim itemApplicability As PromotionItemApplicability = details.ItemApplicability
                                            If itemApplicability.IsSetASIN() Then
                                                Console.WriteLine("                                            ASIN")
                                                Console.WriteLine("                                                {0}", itemApplicability.ASIN)
                                            End If
                                            If itemApplicability.IsSetIsInBenefitSet() Then
                                                Console.WriteLine("                                            IsInBenefitSet")
                                                Console.WriteLine("                                                {0}", itemApplicability.IsInBenefitSet)
                                            End If
                                            If itemApplicability.IsSetIsInEligibilityRequirementSet() Then
                                                Console.WriteLine("                                            IsInEligibilityRequirementSet")
                                                Console.WriteLine("                                                {0}", itemApplicability.IsInEligibilityRequirementSet)
                                            End If
                                        End If
                                        If details.IsSetMerchandisingMessage() Then
                                            Console.WriteLine("                                        MerchandisingMessage")
                                            Console.WriteLine("                                            {0}", details.MerchandisingMessage)
                                        End If
                                    End If
                                Next promotion
                            End If
                        Next offer
                    End If
                    If item.IsSetVariationSummary() Then
                        Console.WriteLine("                    VariationSummary")
                        Dim variationSummary As VariationSummary = item.VariationSummary
                        If variationSummary.IsSetLowestPrice() Then
                            Console.WriteLine("                        LowestPrice")
                            Dim lowestPrice As Price = variationSummary.LowestPrice
                            If lowestPrice.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", lowestPrice.Amount)
                            End If
                            If lowestPrice.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", lowestPrice.CurrencyCode)
                            End If
                            If lowestPrice.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", lowestPrice.FormattedPrice)
                            End If
                        End If
                        If variationSummary.IsSetHighestPrice() Then
                            Console.WriteLine("                        HighestPrice")
                            Dim highestPrice As Price = variationSummary.HighestPrice
                            If highestPrice.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", highestPrice.Amount)
                            End If
                            If highestPrice.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", highestPrice.CurrencyCode)
                            End If
                            If highestPrice.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", highestPrice.FormattedPrice)
                            End If
                        End If
                        If variationSummary.IsSetLowestSalePrice() Then
                            Console.WriteLine("                        LowestSalePrice")
                            Dim lowestSalePrice As Price = variationSummary.LowestSalePrice
                            If lowestSalePrice.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", lowestSalePrice.Amount)
                            End If
                            If lowestSalePrice.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", lowestSalePrice.CurrencyCode)
                            End If
                            If lowestSalePrice.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", lowestSalePrice.FormattedPrice)
                            End If
                        End If
                        If variationSummary.IsSetHighestSalePrice() Then
                            Console.WriteLine("                        HighestSalePrice")
                            Dim highestSalePrice As Price = variationSummary.HighestSalePrice
                            If highestSalePrice.IsSetAmount() Then
                                Console.WriteLine("                            Amount")
                                Console.WriteLine("                                {0}", highestSalePrice.Amount)
                            End If
                            If highestSalePrice.IsSetCurrencyCode() Then
                                Console.WriteLine("                            CurrencyCode")
                                Console.WriteLine("                                {0}", highestSalePrice.CurrencyCode)
                            End If
                            If highestSalePrice.IsSetFormattedPrice() Then
                                Console.WriteLine("                            FormattedPrice")
                                Console.WriteLine("                                {0}", highestSalePrice.FormattedPrice)
                            End If
                        End If
                        If variationSummary.IsSetSingleMerchantId() Then
                            Console.WriteLine("                        SingleMerchantId")
                            Console.WriteLine("                            {0}", variationSummary.SingleMerchantId)
                        End If
                    End If
                    If item.IsSetVariations() Then
                        Console.WriteLine("                    Variations")
                        Dim variations As Variations = item.Variations
                        If variations.IsSetTotalVariations() Then
                            Console.WriteLine("                        TotalVariations")
                            Console.WriteLine("                            {0}", variations.TotalVariations)
                        End If
                        If variations.IsSetTotalVariationPages() Then
                            Console.WriteLine("                        TotalVariationPages")
                            Console.WriteLine("                            {0}", variations.TotalVariationPages)
                        End If
                        If variations.IsSetVariationDimensions() Then
                            Console.WriteLine("                        VariationDimensions")
                            Dim variationDimensions As VariationDimensions = variations.VariationDimensions
                            Dim variationDimension As List(Of String) = variationDimensions.VariationDimension
                            For Each arg As String In variationDimension
                                Console.WriteLine("                            VariationDimension")
                                Console.WriteLine("                                {0}", arg)
                            Next arg
                        End If
                    End If
                    If item.IsSetCustomerReviews() Then
                        Console.WriteLine("                    CustomerReviews")
                        Dim customerReviews As CustomerReviews = item.CustomerReviews
                        If customerReviews.IsSetAverageRating() Then
                            Console.WriteLine("                        AverageRating")
                            Console.WriteLine("                            {0}", customerReviews.AverageRating)
                        End If
                        If customerReviews.IsSetTotalReviews() Then
                            Console.WriteLine("                        TotalReviews")
                            Console.WriteLine("                            {0}", customerReviews.TotalReviews)
                        End If
                        If customerReviews.IsSetTotalReviewPages() Then
                            Console.WriteLine("                        TotalReviewPages")
                            Console.WriteLine("                            {0}", customerReviews.TotalReviewPages)
                        End If
                        Dim reviewList As List(Of Review) = customerReviews.Review
                        For Each review As Review In reviewList
                            Console.WriteLine("                        Review")
                            If review.IsSetASIN() Then
                                Console.WriteLine("                            ASIN")
                                Console.WriteLine("                                {0}", review.ASIN)
                            End If
                            If review.IsSetRating() Then
                                Console.WriteLine("                            Rating")
                                Console.WriteLine("                                {0}", review.Rating)
                            End If
                            If review.IsSetHelpfulVotes() Then
                                Console.WriteLine("                            HelpfulVotes")
                                Console.WriteLine("                                {0}", review.HelpfulVotes)
                            End If
                            If review.IsSetCustomerId() Then
                                Console.WriteLine("                            CustomerId")
                                Console.WriteLine("                                {0}", review.CustomerId)
                            End If
                            If review.IsSetReviewer() Then
                                Console.WriteLine("                            Reviewer")
                                Dim reviewer As Reviewer = review.Reviewer
                                If reviewer.IsSetCustomerId() Then
                                    Console.WriteLine("                                CustomerId")
                                    Console.WriteLine("                                    {0}", reviewer.CustomerId)
                                End If
                                If reviewer.IsSetName() Then
                                    Console.WriteLine("                                Name")
                                    Console.WriteLine("                                    {0}", reviewer.Name)
                                End If
                                If reviewer.IsSetNickname() Then
                                    Console.WriteLine("                                Nickname")
                                    Console.WriteLine("                                    {0}", reviewer.Nickname)
                                End If
                                If reviewer.IsSetLocation() Then
                                    Console.WriteLine("                                Location")
                                    Console.WriteLine("                                    {0}", reviewer.Location)
                                End If
                            End If
                            If review.IsSetTotalVotes() Then
                                Console.WriteLine("                            TotalVotes")
                                Console.WriteLine("                                {0}", review.TotalVotes)
                            End If
                            If review.IsSetDate() Then
                                Console.WriteLine("                            Date")
                                Console.WriteLine("                                {0}", review.Date)
                            End If
                            If review.IsSetSummary() Then
                                Console.WriteLine("                            Summary")
                                Console.WriteLine("                                {0}", review.Summary)
                            End If
                            If review.IsSetContent() Then
                                Console.WriteLine("                            Content")
                                Console.WriteLine("                                {0}", review.Content)
                            End If
                        Next review
                    End If
                    If item.IsSetEditorialReviews() Then
                        Console.WriteLine("                    EditorialReviews")
                        Dim editorialReviews As EditorialReviews = item.EditorialReviews
                        Dim editorialReviewList As List(Of EditorialReview) = editorialReviews.EditorialReview
                        For Each editorialReview As EditorialReview In editorialReviewList
                            Console.WriteLine("                        EditorialReview")
                            If editorialReview.IsSetSource() Then
                                Console.WriteLine("                            Source")
                                Console.WriteLine("                                {0}", editorialReview.Source)
                            End If
                            If editorialReview.IsSetContent() Then
                                Console.WriteLine("                            Content")
                                Console.WriteLine("                                {0}", editorialReview.Content)
                            End If
                            If editorialReview.IsSetIsLinkSuppressed() Then
                                Console.WriteLine("                            IsLinkSuppressed")
                                Console.WriteLine("                                {0}", editorialReview.IsLinkSuppressed)
                            End If
                        Next editorialReview
                    End If
                    If item.IsSetSimilarProducts() Then
                        Console.WriteLine("                    SimilarProducts")
                        Dim similarProducts As SimilarProducts = item.SimilarProducts
                        Dim similarProductList As List(Of SimilarProduct) = similarProducts.SimilarProduct
                        For Each similarProduct As SimilarProduct In similarProductList
                            Console.WriteLine("                        SimilarProduct")
                            If similarProduct.IsSetASIN() Then
                                Console.WriteLine("                            ASIN")
                                Console.WriteLine("                                {0}", similarProduct.ASIN)
                            End If
                            If similarProduct.IsSetTitle() Then
                                Console.WriteLine("                            Title")
                                Console.WriteLine("                                {0}", similarProduct.Title)
                            End If
                        Next similarProduct
                    End If
                    If item.IsSetAccessories() Then
                        Console.WriteLine("                    Accessories")
                        Dim accessories As Accessories = item.Accessories
                        Dim accessoryList As List(Of Accessory) = accessories.Accessory
                        For Each accessory As Accessory In accessoryList
                            Console.WriteLine("                        Accessory")
                            If accessory.IsSetASIN() Then
                                Console.WriteLine("                            ASIN")
                                Console.WriteLine("                                {0}", accessory.ASIN)
                            End If
                            If accessory.IsSetTitle() Then
                                Console.WriteLine("                            Title")
                                Console.WriteLine("                                {0}", accessory.Title)
                            End If
                        Next accessory
                    End If
                    If item.IsSetTracks() Then
                        Console.WriteLine("                    Tracks")
                        Dim tracks As Tracks = item.Tracks
                        Dim discList As List(Of Disc) = tracks.Disc
                        For Each disc As Disc In discList
                            Console.WriteLine("                        Disc")
                            Dim trackList As List(Of Track) = disc.Track
                            For Each track As Track In trackList
                                Console.WriteLine("                            Track")
                            Next track
                        Next disc
                    End If
                    If item.IsSetBrowseNodes() Then
                        Console.WriteLine("                    BrowseNodes")
                        Dim browseNodes As BrowseNodes = item.BrowseNodes
                        Dim browseNodeList As List(Of BrowseNode) = browseNodes.BrowseNode
                        For Each browseNode As BrowseNode In browseNodeList
                            Console.WriteLine("                        BrowseNode")
                            If browseNode.IsSetBrowseNodeId() Then
                                Console.WriteLine("                            BrowseNodeId")
                                Console.WriteLine("                                {0}", browseNode.BrowseNodeId)
                            End If
                            If browseNode.IsSetName() Then
                                Console.WriteLine("                            Name")
                                Console.WriteLine("                                {0}", browseNode.Name)
                            End If
                            If browseNode.IsSetIsCategoryRoot() Then
                                Console.WriteLine("                            IsCategoryRoot")
                                Console.WriteLine("                                {0}", browseNode.IsCategoryRoot)
                            End If
                            If browseNode.IsSetProperties() Then
                                Console.WriteLine("                            Properties")
                                Dim properties As BrowseNodeProperties = browseNode.Properties
                                Dim propertyList As List(Of [Property]) = properties.Property
                                For Each [property] As [Property] In propertyList
                                    Console.WriteLine("                                Property")
                                    If [property].IsSetName() Then
                                        Console.WriteLine("                                    Name")
                                        Console.WriteLine("                                        {0}", [property].Name)
                                    End If
                                    If [property].IsSetValue() Then
                                        Console.WriteLine("                                    Value")
                                        Console.WriteLine("                                        {0}", [property].Value)
                                    End If
                                Next [property]
                            End If
                            If browseNode.IsSetChildren() Then
                                Console.WriteLine("                            Children")
                                Dim children As BrowseNodeChildren = browseNode.Children
                            End If
                            If browseNode.IsSetAncestors() Then
                                Console.WriteLine("                            Ancestors")
                                Dim ancestors As BrowseNodeAncestors = browseNode.Ancestors
                            End If
                            If browseNode.IsSetTopSellers() Then
                                Console.WriteLine("                            TopSellers")
                                Dim topSellers As TopSellers = browseNode.TopSellers
                                Dim topSellerList As List(Of TopSeller) = topSellers.TopSeller
                                For Each topSeller As TopSeller In topSellerList
                                    Console.WriteLine("                                TopSeller")
                                    If topSeller.IsSetASIN() Then
                                        Console.WriteLine("                                    ASIN")
                                        Console.WriteLine("                                        {0}", topSeller.ASIN)
                                    End If
                                    If topSeller.IsSetTitle() Then
                                        Console.WriteLine("                                    Title")
                                        Console.WriteLine("                                        {0}", topSeller.Title)
                                    End If
                                Next topSeller
                            End If
                            If browseNode.IsSetNewReleases() Then
                                Console.WriteLine("                            NewReleases")
                                Dim newReleases As NewReleases = browseNode.NewReleases
                                Dim newReleaseList As List(Of NewRelease) = newReleases.NewRelease
                                For Each newRelease As NewRelease In newReleaseList
                                    Console.WriteLine("                                NewRelease")
                                    If newRelease.IsSetASIN() Then
                                        Console.WriteLine("                                    ASIN")
                                        Console.WriteLine("                                        {0}", newRelease.ASIN)
                                    End If
                                    If newRelease.IsSetTitle() Then
                                        Console.WriteLine("                                    Title")
                                        Console.WriteLine("                                        {0}", newRelease.Title)
                                    End If
                                Next newRelease
                            End If
                        Next browseNode
                    End If
                    If item.IsSetSearchInside() Then
                        Console.WriteLine("                    SearchInside")
                        Dim searchInside As SearchInside = item.SearchInside
                        If searchInside.IsSetTotalExcerpts() Then
                            Console.WriteLine("                        TotalExcerpts")
                            Console.WriteLine("                            {0}", searchInside.TotalExcerpts)
                        End If
                        If searchInside.IsSetExcerpt() Then
                            Console.WriteLine("                        Excerpt")
                            Dim excerpt As SearchInsideExcerpt = searchInside.Excerpt
                            If excerpt.IsSetChecksum() Then
                                Console.WriteLine("                            Checksum")
                                Console.WriteLine("                                {0}", excerpt.Checksum)
                            End If
                            If excerpt.IsSetPageType() Then
                                Console.WriteLine("                            PageType")
                                Console.WriteLine("                                {0}", excerpt.PageType)
                            End If
                            If excerpt.IsSetPageNumber() Then
                                Console.WriteLine("                            PageNumber")
                                Console.WriteLine("                                {0}", excerpt.PageNumber)
                            End If
                            If excerpt.IsSetSequenceNumber() Then
                                Console.WriteLine("                            SequenceNumber")
                                Console.WriteLine("                                {0}", excerpt.SequenceNumber)
                            End If
                            If excerpt.IsSetText() Then
                                Console.WriteLine("                            Text")
                                Console.WriteLine("                                {0}", excerpt.Text)
                            End If
                        End If
                    End If
                    If item.IsSetListmaniaLists() Then
                        Console.WriteLine("                    ListmaniaLists")
                        Dim listmaniaLists As ListmaniaLists = item.ListmaniaLists
                        Dim listmaniaListList As List(Of ListmaniaList) = listmaniaLists.ListmaniaList
                        For Each listmaniaList As ListmaniaList In listmaniaListList
                            Console.WriteLine("                        ListmaniaList")
                            If listmaniaList.IsSetListId() Then
                                Console.WriteLine("                            ListId")
                                Console.WriteLine("                                {0}", listmaniaList.ListId)
                            End If
                            If listmaniaList.IsSetListName() Then
                                Console.WriteLine("                            ListName")
                                Console.WriteLine("                                {0}", listmaniaList.ListName)
                            End If
                        Next listmaniaList
                    End If
                    If item.IsSetTags() Then
                        Console.WriteLine("                    Tags")
                        Dim tags As Tags = item.Tags
                        If tags.IsSetDistinctTags() Then
                            Console.WriteLine("                        DistinctTags")
                            Console.WriteLine("                            {0}", tags.DistinctTags)
                        End If
                        If tags.IsSetDistinctItems() Then
                            Console.WriteLine("                        DistinctItems")
                            Console.WriteLine("                            {0}", tags.DistinctItems)
                        End If
                        If tags.IsSetDistinctUsers() Then
                            Console.WriteLine("                        DistinctUsers")
                            Console.WriteLine("                            {0}", tags.DistinctUsers)
                        End If
                        If tags.IsSetTotalUsages() Then
                            Console.WriteLine("                        TotalUsages")
                            Console.WriteLine("                            {0}", tags.TotalUsages)
                        End If
                        If tags.IsSetFirstTagging() Then
                            Console.WriteLine("                        FirstTagging")
                            Dim firstTagging As Tagging = tags.FirstTagging
                            If firstTagging.IsSetName() Then
                                Console.WriteLine("                            Name")
                                Console.WriteLine("                                {0}", firstTagging.Name)
                            End If
                            If firstTagging.IsSetEntityId() Then
                                Console.WriteLine("                            EntityId")
                                Console.WriteLine("                                {0}", firstTagging.EntityId)
                            End If
                            If firstTagging.IsSetUserId() Then
                                Console.WriteLine("                            UserId")
                                Console.WriteLine("                                {0}", firstTagging.UserId)
                            End If
                            If firstTagging.IsSetTime() Then
                                Console.WriteLine("                            Time")
                                Console.WriteLine("                                {0}", firstTagging.Time)
                            End If
                        End If
                        If tags.IsSetLastTagging() Then
                            Console.WriteLine("                        LastTagging")
                            Dim lastTagging As Tagging = tags.LastTagging
                            If lastTagging.IsSetName() Then
                                Console.WriteLine("                            Name")
                                Console.WriteLine("                                {0}", lastTagging.Name)
                            End If
                            If lastTagging.IsSetEntityId() Then
                                Console.WriteLine("                            EntityId")
                                Console.WriteLine("                                {0}", lastTagging.EntityId)
                            End If
                            If lastTagging.IsSetUserId() Then
                                Console.WriteLine("                            UserId")
                                Console.WriteLine("                                {0}", lastTagging.UserId)
                            End If
                            If lastTagging.IsSetTime() Then
                                Console.WriteLine("                            Time")
                                Console.WriteLine("                                {0}", lastTagging.Time)
                            End If
                        End If
                        Dim tagList As List(Of Tag) = tags.Tag
                        For Each tag As Tag In tagList
                            Console.WriteLine("                        Tag")
                            If tag.IsSetName() Then
                                Console.WriteLine("                            Name")
                                Console.WriteLine("                                {0}", tag.Name)
                            End If
                            If tag.IsSetTagType() Then
                                Console.WriteLine("                            TagType")
                                Console.WriteLine("                                {0}", tag.TagType)
                            End If
                            If tag.IsSetDistinctItems() Then
                                Console.WriteLine("                            DistinctItems")
                                Console.WriteLine("                                {0}", tag.DistinctItems)
                            End If
                            If tag.IsSetDistinctUsers() Then
                                Console.WriteLine("                            DistinctUsers")
                                Console.WriteLine("                                {0}", tag.DistinctUsers)
                            End If
                            If tag.IsSetTotalUsages() Then
                                Console.WriteLine("                            TotalUsages")
                                Console.WriteLine("                                {0}", tag.TotalUsages)
                            End If
                            If tag.IsSetFirstTagging() Then
                                Console.WriteLine("                            FirstTagging")
                                Dim firstTagging As Tagging = tag.FirstTagging
                                If firstTagging.IsSetName() Then
                                    Console.WriteLine("                                Name")
                                    Console.WriteLine("                                    {0}", firstTagging.Name)
                                End If
                                If firstTagging.IsSetEntityId() Then
                                    Console.WriteLine("                                EntityId")
                                    Console.WriteLine("                                    {0}", firstTagging.EntityId)
                                End If
                                If firstTagging.IsSetUserId() Then
                                    Console.WriteLine("                                UserId")
                                    Console.WriteLine("                                    {0}", firstTagging.UserId)
                                End If
                                If firstTagging.IsSetTime() Then
                                    Console.WriteLine("                                Time")
                                    Console.WriteLine("                                    {0}", firstTagging.Time)
                                End If
                            End If
                            If tag.IsSetLastTagging() Then
                                Console.WriteLine("                            LastTagging")
                                Dim lastTagging As Tagging = tag.LastTagging
                                If lastTagging.IsSetName() Then
                                    Console.WriteLine("                                Name")
                                    Console.WriteLine("                                    {0}", lastTagging.Name)
                                End If
                                If lastTagging.IsSetEntityId() Then
                                    Console.WriteLine("                                EntityId")
                                    Console.WriteLine("                                    {0}", lastTagging.EntityId)
                                End If
                                If lastTagging.IsSetUserId() Then
                                    Console.WriteLine("                                UserId")
                                    Console.WriteLine("                                    {0}", lastTagging.UserId)
                                End If
                                If lastTagging.IsSetTime() Then
                                    Console.WriteLine("                                Time")
                                    Console.WriteLine("                                    {0}", lastTagging.Time)
                                End If
                            End If
                            Dim taggedItemsList As List(Of TaggedItems) = tag.TaggedItems
                            For Each taggedItems As TaggedItems In taggedItemsList
                                Console.WriteLine("                            TaggedItems")
                                If taggedItems.IsSetDistinctUsers() Then
                                    Console.WriteLine("                                DistinctUsers")
                                    Console.WriteLine("                                    {0}", taggedItems.DistinctUsers)
                                End If
                                If taggedItems.IsSetTotalUsages() Then
                                    Console.WriteLine("                                TotalUsages")
                                    Console.WriteLine("                                    {0}", taggedItems.TotalUsages)
                                End If
                                If taggedItems.IsSetFirstTagging() Then
                                    Console.WriteLine("                                FirstTagging")
                                    Dim firstTagging As Tagging = taggedItems.FirstTagging
                                    If firstTagging.IsSetName() Then
                                        Console.WriteLine("                                    Name")
                                        Console.WriteLine("                                        {0}", firstTagging.Name)
                                    End If
                                    If firstTagging.IsSetEntityId() Then
                                        Console.WriteLine("                                    EntityId")
                                        Console.WriteLine("                                        {0}", firstTagging.EntityId)
                                    End If
                                    If firstTagging.IsSetUserId() Then
                                        Console.WriteLine("                                    UserId")
                                        Console.WriteLine("                                        {0}", firstTagging.UserId)
                                    End If
                                    If firstTagging.IsSetTime() Then
                                        Console.WriteLine("                                    Time")
                                        Console.WriteLine("                                        {0}", firstTagging.Time)
                                    End If
                                End If
                                If taggedItems.IsSetLastTagging() Then
                                    Console.WriteLine("                                LastTagging")
                                    Dim lastTagging As Tagging = taggedItems.LastTagging
                                    If lastTagging.IsSetName() Then
                                        Console.WriteLine("                                    Name")
                                        Console.WriteLine("                                        {0}", lastTagging.Name)
                                    End If
                                    If lastTagging.IsSetEntityId() Then
                                        Console.WriteLine("                                    EntityId")
                                        Console.WriteLine("                                        {0}", lastTagging.EntityId)
                                    End If
                                    If lastTagging.IsSetUserId() Then
                                        Console.WriteLine("                                    UserId")
                                        Console.WriteLine("                                        {0}", lastTagging.UserId)
                                    End If
                                    If lastTagging.IsSetTime() Then
                                        Console.WriteLine("                                    Time")
                                        Console.WriteLine("                                        {0}", lastTagging.Time)
                                    End If
                                End If
                            Next taggedItems
                            Dim taggedListmaniaListsList As List(Of TaggedListmaniaLists) = tag.TaggedListmaniaLists
                            For Each taggedListmaniaLists As TaggedListmaniaLists In taggedListmaniaListsList
                                Console.WriteLine("                            TaggedListmaniaLists")
                                If taggedListmaniaLists.IsSetList() Then
                                    Console.WriteLine("                                List")
                                    Dim taggedList As List = taggedListmaniaLists.List
                                    If taggedList.IsSetListId() Then
                                        Console.WriteLine("                                    ListId")
                                        Console.WriteLine("                                        {0}", taggedList.ListId)
                                    End If
                                    If taggedList.IsSetListURL() Then
                                        Console.WriteLine("                                    ListURL")
                                        Console.WriteLine("                                        {0}", taggedList.ListURL)
                                    End If
                                    If taggedList.IsSetRegistryNumber() Then
                                        Console.WriteLine("                                    RegistryNumber")
                                        Console.WriteLine("                                        {0}", taggedList.RegistryNumber)
                                    End If
                                End If
                            Next taggedListmaniaLists
                        Next tag
                    End If
                Next item
            Next items

        Catch ex As AmazonECSException
            Console.WriteLine("Caught Exception: " & ex.Message)
            Console.WriteLine("Response Status Code: " & ex.StatusCode)
            Console.WriteLine("Error Code: " & ex.ErrorCode)
            Console.WriteLine("Request ID: " & ex.RequestId)
            Console.WriteLine("XML: " & ex.XML)
        End Try
    End Sub

End Class
