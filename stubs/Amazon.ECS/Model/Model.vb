' Stand-in for the Amazon ECS client library: the request and response model that the samples read.

Namespace Model

    Public Class Accessories
        <XmlElement()> Public Property Accessory As New List(Of Accessory)
    End Class

    Public Class Accessory
        Public Property ASIN As String
        Public Function IsSetASIN() As Boolean
            Return ASIN IsNot Nothing
        End Function
        Public Property Title As String
        Public Function IsSetTitle() As Boolean
            Return Title IsNot Nothing
        End Function
    End Class

    Public Class Address
        Public Property Name As String
        Public Function IsSetName() As Boolean
            Return Name IsNot Nothing
        End Function
        Public Property Address1 As String
        Public Function IsSetAddress1() As Boolean
            Return Address1 IsNot Nothing
        End Function
        Public Property Address2 As String
        Public Function IsSetAddress2() As Boolean
            Return Address2 IsNot Nothing
        End Function
        Public Property Address3 As String
        Public Function IsSetAddress3() As Boolean
            Return Address3 IsNot Nothing
        End Function
        Public Property City As String
        Public Function IsSetCity() As Boolean
            Return City IsNot Nothing
        End Function
        Public Property State As String
        Public Function IsSetState() As Boolean
            Return State IsNot Nothing
        End Function
        Public Property PostalCode As String
        Public Function IsSetPostalCode() As Boolean
            Return PostalCode IsNot Nothing
        End Function
        Public Property Country As String
        Public Function IsSetCountry() As Boolean
            Return Country IsNot Nothing
        End Function
    End Class

    Public Class AlternateVersion
        Public Property ASIN As String
        Public Function IsSetASIN() As Boolean
            Return ASIN IsNot Nothing
        End Function
        Public Property Title As String
        Public Function IsSetTitle() As Boolean
            Return Title IsNot Nothing
        End Function
        Public Property Binding As String
        Public Function IsSetBinding() As Boolean
            Return Binding IsNot Nothing
        End Function
    End Class

    Public Class AlternateVersions
        <XmlElement()> Public Property AlternateVersion As New List(Of AlternateVersion)
    End Class

    Public Class Arguments
        <XmlElement()> Public Property Argument As New List(Of Argument)
    End Class

    Public Class Argument
        Public Property Name As String
        Public Property Value As String
    End Class

    Public Class AvailabilityAttributes
        Public Property AvailabilityType As String
        Public Function IsSetAvailabilityType() As Boolean
            Return AvailabilityType IsNot Nothing
        End Function
        Public Property IsPreorder As String
        Public Function IsSetIsPreorder() As Boolean
            Return IsPreorder IsNot Nothing
        End Function
        Public Property MinimumHours As String
        Public Function IsSetMinimumHours() As Boolean
            Return MinimumHours IsNot Nothing
        End Function
        Public Property MaximumHours As String
        Public Function IsSetMaximumHours() As Boolean
            Return MaximumHours IsNot Nothing
        End Function
    End Class

    Public Class AvailableParameters
        <XmlElement()> Public Property Parameter As New List(Of String)
    End Class

    Public Class AvailableResponseGroups
        <XmlElement()> Public Property ResponseGroup As New List(Of String)
    End Class

    Public Class BrowseNode
        Public Property BrowseNodeId As String
        Public Function IsSetBrowseNodeId() As Boolean
            Return BrowseNodeId IsNot Nothing
        End Function
        Public Property Name As String
        Public Function IsSetName() As Boolean
            Return Name IsNot Nothing
        End Function
        Public Property IsCategoryRoot As String
        Public Function IsSetIsCategoryRoot() As Boolean
            Return IsCategoryRoot IsNot Nothing
        End Function
        Public Property Properties As BrowseNodeProperties
        Public Function IsSetProperties() As Boolean
            Return Properties IsNot Nothing
        End Function
        Public Property Children As BrowseNodeChildren
        Public Function IsSetChildren() As Boolean
            Return Children IsNot Nothing
        End Function
        Public Property Ancestors As BrowseNodeAncestors
        Public Function IsSetAncestors() As Boolean
            Return Ancestors IsNot Nothing
        End Function
        Public Property TopSellers As TopSellers
        Public Function IsSetTopSellers() As Boolean
            Return TopSellers IsNot Nothing
        End Function
        Public Property NewReleases As NewReleases
        Public Function IsSetNewReleases() As Boolean
            Return NewReleases IsNot Nothing
        End Function
    End Class

    ''' <summary>
    ''' Empty in this stub, so a response's ancestor browse nodes have nowhere to land; in the
    ''' Product Advertising API schema this element holds a list of BrowseNode entries leading up
    ''' the category tree.
    ''' </summary>
    Public Class BrowseNodeAncestors
    End Class

    ''' <summary>
    ''' Empty in this stub, so child browse nodes of a node are not kept; in the Product Advertising
    ''' API schema this element holds a list of BrowseNode entries, one per child category.
    ''' </summary>
    Public Class BrowseNodeChildren
    End Class

    Public Class BrowseNodeProperties
        <XmlElement()> Public Property [Property] As New List(Of [Property])
    End Class

    Public Class BrowseNodes
        <XmlElement()> Public Property BrowseNode As New List(Of BrowseNode)
    End Class

    Public Class CollectionItem
        Public Property ASIN As String
        Public Function IsSetASIN() As Boolean
            Return ASIN IsNot Nothing
        End Function
        Public Property Title As String
        Public Function IsSetTitle() As Boolean
            Return Title IsNot Nothing
        End Function
    End Class

    Public Class CollectionParent
        Public Property ASIN As String
        Public Function IsSetASIN() As Boolean
            Return ASIN IsNot Nothing
        End Function
        Public Property Title As String
        Public Function IsSetTitle() As Boolean
            Return Title IsNot Nothing
        End Function
    End Class

    Public Class CollectionSummary
        Public Property LowestListPrice As Price
        Public Function IsSetLowestListPrice() As Boolean
            Return LowestListPrice IsNot Nothing
        End Function
        Public Property HighestListPrice As Price
        Public Function IsSetHighestListPrice() As Boolean
            Return HighestListPrice IsNot Nothing
        End Function
        Public Property LowestSalePrice As Price
        Public Function IsSetLowestSalePrice() As Boolean
            Return LowestSalePrice IsNot Nothing
        End Function
        Public Property HighestSalePrice As Price
        Public Function IsSetHighestSalePrice() As Boolean
            Return HighestSalePrice IsNot Nothing
        End Function
    End Class

    Public Class Collections
        <XmlElement()> Public Property Collection As New List(Of CollectionsCollection)
    End Class

    Public Class CollectionsCollection
        Public Property CollectionSummary As CollectionSummary
        Public Function IsSetCollectionSummary() As Boolean
            Return CollectionSummary IsNot Nothing
        End Function
        Public Property CollectionParent As CollectionParent
        Public Function IsSetCollectionParent() As Boolean
            Return CollectionParent IsNot Nothing
        End Function
        <XmlElement()> Public Property CollectionItem As New List(Of CollectionItem)
    End Class

    Public Class CorrectedQuery
        Public Property Keywords As String
        Public Function IsSetKeywords() As Boolean
            Return Keywords IsNot Nothing
        End Function
        Public Property Message As String
        Public Function IsSetMessage() As Boolean
            Return Message IsNot Nothing
        End Function
    End Class

    ''' <summary>
    ''' Empty in this stub, so a creator's name and role are lost; in the Product Advertising API
    ''' schema a Creator carries the person's name as its text and a Role attribute.
    ''' </summary>
    Public Class Creator
    End Class

    Public Class CustomerReviews
        Public Property AverageRating As String
        Public Function IsSetAverageRating() As Boolean
            Return AverageRating IsNot Nothing
        End Function
        Public Property TotalReviews As String
        Public Function IsSetTotalReviews() As Boolean
            Return TotalReviews IsNot Nothing
        End Function
        Public Property TotalReviewPages As String
        Public Function IsSetTotalReviewPages() As Boolean
            Return TotalReviewPages IsNot Nothing
        End Function
        <XmlElement()> Public Property Review As New List(Of Review)
    End Class

    ''' <summary>
    ''' Empty in this stub, so the Height, Width, Length and Weight properties of Image,
    ''' ItemDimensions and PackageDimensions hold neither a number nor a unit; in the Product
    ''' Advertising API schema this type carries a decimal value plus a Units attribute.
    ''' </summary>
    Public Class DecimalWithUnits
    End Class

    Public Class DefaultResponseGroups
        <XmlElement()> Public Property ResponseGroup As New List(Of String)
    End Class

    Public Class Disc
        <XmlElement()> Public Property Track As New List(Of Track)
    End Class

    Public Class EditorialReview
        Public Property Source As String
        Public Function IsSetSource() As Boolean
            Return Source IsNot Nothing
        End Function
        Public Property Content As String
        Public Function IsSetContent() As Boolean
            Return Content IsNot Nothing
        End Function
        Public Property IsLinkSuppressed As String
        Public Function IsSetIsLinkSuppressed() As Boolean
            Return IsLinkSuppressed IsNot Nothing
        End Function
    End Class

    Public Class EditorialReviews
        <XmlElement()> Public Property EditorialReview As New List(Of EditorialReview)
    End Class

    Public Class Feedback
        Public Property Rating As String
        Public Function IsSetRating() As Boolean
            Return Rating IsNot Nothing
        End Function
        Public Property Comment As String
        Public Function IsSetComment() As Boolean
            Return Comment IsNot Nothing
        End Function
        Public Property [Date] As String
        Public Function IsSetDate() As Boolean
            Return [Date] IsNot Nothing
        End Function
        Public Property RatedBy As String
        Public Function IsSetRatedBy() As Boolean
            Return RatedBy IsNot Nothing
        End Function
    End Class

    Public Class FeedbackDateRange
        <XmlElement()> Public Property SellerFeedbackRating As New List(Of SellerFeedbackRating)
    End Class

    ''' <summary>
    ''' Empty in this stub, so OperationRequest.HTTPHeaders never exposes any header; in the Product
    ''' Advertising API schema this element holds a list of Header entries, each with a Name and a
    ''' Value.
    ''' </summary>
    Public Class HTTPHeaders
    End Class

    Public Class HelpResponse
        Public Property OperationRequest As OperationRequest
        Public Function IsSetOperationRequest() As Boolean
            Return OperationRequest IsNot Nothing
        End Function
        <XmlElement()> Public Property Information As New List(Of Information)
    End Class

    Public Class Image
        Public Property URL As String
        Public Function IsSetURL() As Boolean
            Return URL IsNot Nothing
        End Function
        Public Property Height As DecimalWithUnits
        Public Function IsSetHeight() As Boolean
            Return Height IsNot Nothing
        End Function
        Public Property Width As DecimalWithUnits
        Public Function IsSetWidth() As Boolean
            Return Width IsNot Nothing
        End Function
        Public Property IsVerified As String
        Public Function IsSetIsVerified() As Boolean
            Return IsVerified IsNot Nothing
        End Function
    End Class

    Public Class ImageSet
        Public Property SwatchImage As Image
        Public Function IsSetSwatchImage() As Boolean
            Return SwatchImage IsNot Nothing
        End Function
        Public Property SmallImage As Image
        Public Function IsSetSmallImage() As Boolean
            Return SmallImage IsNot Nothing
        End Function
        Public Property ThumbnailImage As Image
        Public Function IsSetThumbnailImage() As Boolean
            Return ThumbnailImage IsNot Nothing
        End Function
        Public Property TinyImage As Image
        Public Function IsSetTinyImage() As Boolean
            Return TinyImage IsNot Nothing
        End Function
        Public Property MediumImage As Image
        Public Function IsSetMediumImage() As Boolean
            Return MediumImage IsNot Nothing
        End Function
        Public Property LargeImage As Image
        Public Function IsSetLargeImage() As Boolean
            Return LargeImage IsNot Nothing
        End Function
    End Class

    Public Class ImageSets
        Public Property MerchantId As String
        Public Function IsSetMerchantId() As Boolean
            Return MerchantId IsNot Nothing
        End Function
        <XmlElement()> Public Property ImageSet As New List(Of ImageSet)
    End Class

    Public Class Information
        <XmlElement()> Public Property OperationInformation As New List(Of OperationInformation)
        <XmlElement()> Public Property ResponseGroupInformation As New List(Of ResponseGroupInformation)
    End Class

    Public Class Item
        Public Property AlternateVersions As AlternateVersions
        Public Function IsSetAlternateVersions() As Boolean
            Return AlternateVersions IsNot Nothing
        End Function
        Public Property ASIN As String
        Public Function IsSetASIN() As Boolean
            Return ASIN IsNot Nothing
        End Function
        Public Property ParentASIN As String
        Public Function IsSetParentASIN() As Boolean
            Return ParentASIN IsNot Nothing
        End Function
        Public Property DetailPageURL As String
        Public Function IsSetDetailPageURL() As Boolean
            Return DetailPageURL IsNot Nothing
        End Function
        Public Property SalesRank As String
        Public Function IsSetSalesRank() As Boolean
            Return SalesRank IsNot Nothing
        End Function
        Public Property SmallImage As Image
        Public Function IsSetSmallImage() As Boolean
            Return SmallImage IsNot Nothing
        End Function
        Public Property MediumImage As Image
        Public Function IsSetMediumImage() As Boolean
            Return MediumImage IsNot Nothing
        End Function
        Public Property LargeImage As Image
        Public Function IsSetLargeImage() As Boolean
            Return LargeImage IsNot Nothing
        End Function
        <XmlElement()> Public Property ImageSets As New List(Of ImageSets)
        Public Property ItemAttributes As ItemAttributes
        Public Function IsSetItemAttributes() As Boolean
            Return ItemAttributes IsNot Nothing
        End Function
        Public Property MerchantItemAttributes As MerchantItemAttributes
        Public Function IsSetMerchantItemAttributes() As Boolean
            Return MerchantItemAttributes IsNot Nothing
        End Function
        Public Property Collections As Collections
        Public Function IsSetCollections() As Boolean
            Return Collections IsNot Nothing
        End Function
        Public Property Subjects As Subjects
        Public Function IsSetSubjects() As Boolean
            Return Subjects IsNot Nothing
        End Function
        Public Property OfferSummary As OfferSummary
        Public Function IsSetOfferSummary() As Boolean
            Return OfferSummary IsNot Nothing
        End Function
        Public Property Offers As Offers
        Public Function IsSetOffers() As Boolean
            Return Offers IsNot Nothing
        End Function
        Public Property VariationSummary As VariationSummary
        Public Function IsSetVariationSummary() As Boolean
            Return VariationSummary IsNot Nothing
        End Function
        Public Property Variations As Variations
        Public Function IsSetVariations() As Boolean
            Return Variations IsNot Nothing
        End Function
        Public Property CustomerReviews As CustomerReviews
        Public Function IsSetCustomerReviews() As Boolean
            Return CustomerReviews IsNot Nothing
        End Function
        Public Property EditorialReviews As EditorialReviews
        Public Function IsSetEditorialReviews() As Boolean
            Return EditorialReviews IsNot Nothing
        End Function
        Public Property SimilarProducts As SimilarProducts
        Public Function IsSetSimilarProducts() As Boolean
            Return SimilarProducts IsNot Nothing
        End Function
        Public Property Accessories As Accessories
        Public Function IsSetAccessories() As Boolean
            Return Accessories IsNot Nothing
        End Function
        Public Property Tracks As Tracks
        Public Function IsSetTracks() As Boolean
            Return Tracks IsNot Nothing
        End Function
        Public Property BrowseNodes As BrowseNodes
        Public Function IsSetBrowseNodes() As Boolean
            Return BrowseNodes IsNot Nothing
        End Function
        Public Property SearchInside As SearchInside
        Public Function IsSetSearchInside() As Boolean
            Return SearchInside IsNot Nothing
        End Function
        Public Property ListmaniaLists As ListmaniaLists
        Public Function IsSetListmaniaLists() As Boolean
            Return ListmaniaLists IsNot Nothing
        End Function
        Public Property Tags As Tags
        Public Function IsSetTags() As Boolean
            Return Tags IsNot Nothing
        End Function
    End Class

    Public Class ItemDimensions
        Public Property Height As DecimalWithUnits
        Public Function IsSetHeight() As Boolean
            Return Height IsNot Nothing
        End Function
        Public Property Length As DecimalWithUnits
        Public Function IsSetLength() As Boolean
            Return Length IsNot Nothing
        End Function
        Public Property Weight As DecimalWithUnits
        Public Function IsSetWeight() As Boolean
            Return Weight IsNot Nothing
        End Function
        Public Property Width As DecimalWithUnits
        Public Function IsSetWidth() As Boolean
            Return Width IsNot Nothing
        End Function
    End Class

    Public Class Items
        Public Property CorrectedQuery As CorrectedQuery
        Public Function IsSetCorrectedQuery() As Boolean
            Return CorrectedQuery IsNot Nothing
        End Function
        Public Property Qid As String
        Public Function IsSetQid() As Boolean
            Return Qid IsNot Nothing
        End Function
        Public Property EngineQuery As String
        Public Function IsSetEngineQuery() As Boolean
            Return EngineQuery IsNot Nothing
        End Function
        Public Property TotalResults As Integer?
        Public Function IsSetTotalResults() As Boolean
            Return TotalResults IsNot Nothing
        End Function
        Public Property TotalPages As Integer?
        Public Function IsSetTotalPages() As Boolean
            Return TotalPages IsNot Nothing
        End Function
        Public Property SearchResultsMap As SearchResultsMap
        Public Function IsSetSearchResultsMap() As Boolean
            Return SearchResultsMap IsNot Nothing
        End Function
        <XmlElement()> Public Property Item As New List(Of Item)
    End Class

    Public Class Language
        Public Property Name As String
        Public Function IsSetName() As Boolean
            Return Name IsNot Nothing
        End Function
        Public Property [Type] As String
        Public Function IsSetType() As Boolean
            Return [Type] IsNot Nothing
        End Function
        Public Property AudioFormat As String
        Public Function IsSetAudioFormat() As Boolean
            Return AudioFormat IsNot Nothing
        End Function
    End Class

    Public Class Languages
        <XmlElement()> Public Property Language As New List(Of Language)
    End Class

    Public Class List
        Public Property ListId As String
        Public Function IsSetListId() As Boolean
            Return ListId IsNot Nothing
        End Function
        Public Property ListURL As String
        Public Function IsSetListURL() As Boolean
            Return ListURL IsNot Nothing
        End Function
        Public Property RegistryNumber As String
        Public Function IsSetRegistryNumber() As Boolean
            Return RegistryNumber IsNot Nothing
        End Function
    End Class

    Public Class ListmaniaList
        Public Property ListId As String
        Public Function IsSetListId() As Boolean
            Return ListId IsNot Nothing
        End Function
        Public Property ListName As String
        Public Function IsSetListName() As Boolean
            Return ListName IsNot Nothing
        End Function
    End Class

    Public Class ListmaniaLists
        <XmlElement()> Public Property ListmaniaList As New List(Of ListmaniaList)
    End Class

    Public Class LoyaltyPoints
        Public Property Points As String
        Public Function IsSetPoints() As Boolean
            Return Points IsNot Nothing
        End Function
        Public Property TypicalRedemptionValue As Price
        Public Function IsSetTypicalRedemptionValue() As Boolean
            Return TypicalRedemptionValue IsNot Nothing
        End Function
    End Class

    Public Class Merchant
        Public Property MerchantId As String
        Public Function IsSetMerchantId() As Boolean
            Return MerchantId IsNot Nothing
        End Function
        Public Property Name As String
        Public Function IsSetName() As Boolean
            Return Name IsNot Nothing
        End Function
        Public Property GlancePage As String
        Public Function IsSetGlancePage() As Boolean
            Return GlancePage IsNot Nothing
        End Function
        Public Property AverageFeedbackRating As String
        Public Function IsSetAverageFeedbackRating() As Boolean
            Return AverageFeedbackRating IsNot Nothing
        End Function
        Public Property TotalFeedback As String
        Public Function IsSetTotalFeedback() As Boolean
            Return TotalFeedback IsNot Nothing
        End Function
        Public Property TotalFeedbackPages As String
        Public Function IsSetTotalFeedbackPages() As Boolean
            Return TotalFeedbackPages IsNot Nothing
        End Function
    End Class

    Public Class NewRelease
        Public Property ASIN As String
        Public Function IsSetASIN() As Boolean
            Return ASIN IsNot Nothing
        End Function
        Public Property Title As String
        Public Function IsSetTitle() As Boolean
            Return Title IsNot Nothing
        End Function
    End Class

    Public Class NewReleases
        <XmlElement()> Public Property NewRelease As New List(Of NewRelease)
    End Class

    ''' <summary>
    ''' Empty in this stub, with no value or unit; in the Product Advertising API schema this type
    ''' carries a non-negative integer plus a Units attribute.
    ''' </summary>
    Public Class NonNegativeIntegerWithUnits
    End Class

    Public Class Offer
        Public Property Merchant As Merchant
        Public Function IsSetMerchant() As Boolean
            Return Merchant IsNot Nothing
        End Function
        Public Property Seller As Seller
        Public Function IsSetSeller() As Boolean
            Return Seller IsNot Nothing
        End Function
        Public Property OfferAttributes As OfferAttributes
        Public Function IsSetOfferAttributes() As Boolean
            Return OfferAttributes IsNot Nothing
        End Function
        <XmlElement()> Public Property OfferListing As New List(Of OfferListing)
        Public Property LoyaltyPoints As LoyaltyPoints
        Public Function IsSetLoyaltyPoints() As Boolean
            Return LoyaltyPoints IsNot Nothing
        End Function
        Public Property Promotions As Promotions
        Public Function IsSetPromotions() As Boolean
            Return Promotions IsNot Nothing
        End Function
    End Class

    Public Class OfferAttributes
        Public Property Condition As String
        Public Function IsSetCondition() As Boolean
            Return Condition IsNot Nothing
        End Function
        Public Property SubCondition As String
        Public Function IsSetSubCondition() As Boolean
            Return SubCondition IsNot Nothing
        End Function
        Public Property ConditionNote As String
        Public Function IsSetConditionNote() As Boolean
            Return ConditionNote IsNot Nothing
        End Function
        Public Property WillShipExpedited As String
        Public Function IsSetWillShipExpedited() As Boolean
            Return WillShipExpedited IsNot Nothing
        End Function
        Public Property WillShipInternational As String
        Public Function IsSetWillShipInternational() As Boolean
            Return WillShipInternational IsNot Nothing
        End Function
    End Class

    Public Class OfferListing
        Public Property OfferListingId As String
        Public Function IsSetOfferListingId() As Boolean
            Return OfferListingId IsNot Nothing
        End Function
        Public Property ExchangeId As String
        Public Function IsSetExchangeId() As Boolean
            Return ExchangeId IsNot Nothing
        End Function
        Public Property Price As Price
        Public Function IsSetPrice() As Boolean
            Return Price IsNot Nothing
        End Function
        Public Property SalePrice As Price
        Public Function IsSetSalePrice() As Boolean
            Return SalePrice IsNot Nothing
        End Function
        Public Property AmountSaved As Price
        Public Function IsSetAmountSaved() As Boolean
            Return AmountSaved IsNot Nothing
        End Function
        Public Property PercentageSaved As String
        Public Function IsSetPercentageSaved() As Boolean
            Return PercentageSaved IsNot Nothing
        End Function
        Public Property Availability As String
        Public Function IsSetAvailability() As Boolean
            Return Availability IsNot Nothing
        End Function
        Public Property AvailabilityAttributes As AvailabilityAttributes
        Public Function IsSetAvailabilityAttributes() As Boolean
            Return AvailabilityAttributes IsNot Nothing
        End Function
        Public Property Quantity As String
        Public Function IsSetQuantity() As Boolean
            Return Quantity IsNot Nothing
        End Function
        Public Property ISPUStoreAddress As Address
        Public Function IsSetISPUStoreAddress() As Boolean
            Return ISPUStoreAddress IsNot Nothing
        End Function
        Public Property ISPUStoreHours As String
        Public Function IsSetISPUStoreHours() As Boolean
            Return ISPUStoreHours IsNot Nothing
        End Function
        Public Property IsEligibleForSuperSaverShipping As String
        Public Function IsSetIsEligibleForSuperSaverShipping() As Boolean
            Return IsEligibleForSuperSaverShipping IsNot Nothing
        End Function
        Public Property SalesRestriction As String
        Public Function IsSetSalesRestriction() As Boolean
            Return SalesRestriction IsNot Nothing
        End Function
        <XmlElement()> Public Property ShippingCharge As New List(Of ShippingCharge)
    End Class

    Public Class OfferSummary
        Public Property LowestNewPrice As Price
        Public Function IsSetLowestNewPrice() As Boolean
            Return LowestNewPrice IsNot Nothing
        End Function
        Public Property LowestUsedPrice As Price
        Public Function IsSetLowestUsedPrice() As Boolean
            Return LowestUsedPrice IsNot Nothing
        End Function
        Public Property LowestCollectiblePrice As Price
        Public Function IsSetLowestCollectiblePrice() As Boolean
            Return LowestCollectiblePrice IsNot Nothing
        End Function
        Public Property LowestRefurbishedPrice As Price
        Public Function IsSetLowestRefurbishedPrice() As Boolean
            Return LowestRefurbishedPrice IsNot Nothing
        End Function
        Public Property TotalNew As String
        Public Function IsSetTotalNew() As Boolean
            Return TotalNew IsNot Nothing
        End Function
        Public Property TotalUsed As String
        Public Function IsSetTotalUsed() As Boolean
            Return TotalUsed IsNot Nothing
        End Function
        Public Property TotalCollectible As String
        Public Function IsSetTotalCollectible() As Boolean
            Return TotalCollectible IsNot Nothing
        End Function
        Public Property TotalRefurbished As String
        Public Function IsSetTotalRefurbished() As Boolean
            Return TotalRefurbished IsNot Nothing
        End Function
    End Class

    Public Class Offers
        Public Property TotalOffers As String
        Public Function IsSetTotalOffers() As Boolean
            Return TotalOffers IsNot Nothing
        End Function
        Public Property TotalOfferPages As String
        Public Function IsSetTotalOfferPages() As Boolean
            Return TotalOfferPages IsNot Nothing
        End Function
        <XmlElement()> Public Property Offer As New List(Of Offer)
    End Class

    Public Class OperationInformation
        Public Property Name As String
        Public Function IsSetName() As Boolean
            Return Name IsNot Nothing
        End Function
        Public Property Description As String
        Public Function IsSetDescription() As Boolean
            Return Description IsNot Nothing
        End Function
        Public Property RequiredParameters As RequiredParameters
        Public Function IsSetRequiredParameters() As Boolean
            Return RequiredParameters IsNot Nothing
        End Function
        Public Property AvailableParameters As AvailableParameters
        Public Function IsSetAvailableParameters() As Boolean
            Return AvailableParameters IsNot Nothing
        End Function
        Public Property DefaultResponseGroups As DefaultResponseGroups
        Public Function IsSetDefaultResponseGroups() As Boolean
            Return DefaultResponseGroups IsNot Nothing
        End Function
        Public Property AvailableResponseGroups As AvailableResponseGroups
        Public Function IsSetAvailableResponseGroups() As Boolean
            Return AvailableResponseGroups IsNot Nothing
        End Function
    End Class

    Public Class OperationRequest
        Public Property HTTPHeaders As HTTPHeaders
        Public Function IsSetHTTPHeaders() As Boolean
            Return HTTPHeaders IsNot Nothing
        End Function
        Public Property RequestId As String
        Public Function IsSetRequestId() As Boolean
            Return RequestId IsNot Nothing
        End Function
        Public Property Arguments As Arguments
        Public Function IsSetArguments() As Boolean
            Return Arguments IsNot Nothing
        End Function
        Public Property RequestProcessingTime As Decimal?
        Public Function IsSetRequestProcessingTime() As Boolean
            Return RequestProcessingTime IsNot Nothing
        End Function
    End Class

    Public Class PackageDimensions
        Public Property Height As DecimalWithUnits
        Public Function IsSetHeight() As Boolean
            Return Height IsNot Nothing
        End Function
        Public Property Length As DecimalWithUnits
        Public Function IsSetLength() As Boolean
            Return Length IsNot Nothing
        End Function
        Public Property Weight As DecimalWithUnits
        Public Function IsSetWeight() As Boolean
            Return Weight IsNot Nothing
        End Function
        Public Property Width As DecimalWithUnits
        Public Function IsSetWidth() As Boolean
            Return Width IsNot Nothing
        End Function
    End Class

    Public Class Price
        Public Property Amount As String
        Public Function IsSetAmount() As Boolean
            Return Amount IsNot Nothing
        End Function
        Public Property CurrencyCode As String
        Public Function IsSetCurrencyCode() As Boolean
            Return CurrencyCode IsNot Nothing
        End Function
        Public Property FormattedPrice As String
        Public Function IsSetFormattedPrice() As Boolean
            Return FormattedPrice IsNot Nothing
        End Function
    End Class

    Public Class Promotion
        Public Property Summary As PromotionSummary
        Public Function IsSetSummary() As Boolean
            Return Summary IsNot Nothing
        End Function
        Public Property Details As PromotionDetails
        Public Function IsSetDetails() As Boolean
            Return Details IsNot Nothing
        End Function
    End Class

    Public Class PromotionBenefit
        Public Property BenefitType As String
        Public Function IsSetBenefitType() As Boolean
            Return BenefitType IsNot Nothing
        End Function
        Public Property ComponentType As String
        Public Function IsSetComponentType() As Boolean
            Return ComponentType IsNot Nothing
        End Function
        Public Property Quantity As String
        Public Function IsSetQuantity() As Boolean
            Return Quantity IsNot Nothing
        End Function
        Public Property PercentOff As String
        Public Function IsSetPercentOff() As Boolean
            Return PercentOff IsNot Nothing
        End Function
        Public Property FixedAmount As Price
        Public Function IsSetFixedAmount() As Boolean
            Return FixedAmount IsNot Nothing
        End Function
        Public Property Ceiling As Price
        Public Function IsSetCeiling() As Boolean
            Return Ceiling IsNot Nothing
        End Function
    End Class

    Public Class PromotionBenefits
        <XmlElement()> Public Property Benefit As New List(Of PromotionBenefit)
    End Class

    Public Class PromotionDetails
        Public Property MerchantId As String
        Public Function IsSetMerchantId() As Boolean
            Return MerchantId IsNot Nothing
        End Function
        Public Property OwningMerchantId As String
        Public Function IsSetOwningMerchantId() As Boolean
            Return OwningMerchantId IsNot Nothing
        End Function
        Public Property PromotionId As String
        Public Function IsSetPromotionId() As Boolean
            Return PromotionId IsNot Nothing
        End Function
        Public Property PromotionCategory As String
        Public Function IsSetPromotionCategory() As Boolean
            Return PromotionCategory IsNot Nothing
        End Function
        Public Property MerchantPromotionId As String
        Public Function IsSetMerchantPromotionId() As Boolean
            Return MerchantPromotionId IsNot Nothing
        End Function
        Public Property GroupClaimCode As String
        Public Function IsSetGroupClaimCode() As Boolean
            Return GroupClaimCode IsNot Nothing
        End Function
        Public Property CouponCombinationType As String
        Public Function IsSetCouponCombinationType() As Boolean
            Return CouponCombinationType IsNot Nothing
        End Function
        Public Property StartDate As String
        Public Function IsSetStartDate() As Boolean
            Return StartDate IsNot Nothing
        End Function
        Public Property EndDate As String
        Public Function IsSetEndDate() As Boolean
            Return EndDate IsNot Nothing
        End Function
        Public Property TermsAndConditions As String
        Public Function IsSetTermsAndConditions() As Boolean
            Return TermsAndConditions IsNot Nothing
        End Function
        Public Property EligibilityRequirements As PromotionEligibilityRequirements
        Public Function IsSetEligibilityRequirements() As Boolean
            Return EligibilityRequirements IsNot Nothing
        End Function
        Public Property Benefits As PromotionBenefits
        Public Function IsSetBenefits() As Boolean
            Return Benefits IsNot Nothing
        End Function
        Public Property ItemApplicability As PromotionItemApplicability
        Public Function IsSetItemApplicability() As Boolean
            Return ItemApplicability IsNot Nothing
        End Function
        Public Property MerchandisingMessage As String
        Public Function IsSetMerchandisingMessage() As Boolean
            Return MerchandisingMessage IsNot Nothing
        End Function
    End Class

    Public Class PromotionEligibilityRequirement
        Public Property EligibilityRequirementType As String
        Public Function IsSetEligibilityRequirementType() As Boolean
            Return EligibilityRequirementType IsNot Nothing
        End Function
        Public Property Quantity As String
        Public Function IsSetQuantity() As Boolean
            Return Quantity IsNot Nothing
        End Function
        Public Property CurrencyAmount As Price
        Public Function IsSetCurrencyAmount() As Boolean
            Return CurrencyAmount IsNot Nothing
        End Function
    End Class

    Public Class PromotionEligibilityRequirements
        <XmlElement()> Public Property EligibilityRequirement As New List(Of PromotionEligibilityRequirement)
    End Class

    Public Class PromotionItemApplicability
        Public Property ASIN As String
        Public Function IsSetASIN() As Boolean
            Return ASIN IsNot Nothing
        End Function
        Public Property IsInBenefitSet As String
        Public Function IsSetIsInBenefitSet() As Boolean
            Return IsInBenefitSet IsNot Nothing
        End Function
        Public Property IsInEligibilityRequirementSet As String
        Public Function IsSetIsInEligibilityRequirementSet() As Boolean
            Return IsInEligibilityRequirementSet IsNot Nothing
        End Function
    End Class

    Public Class PromotionSummary
        Public Property PromotionId As String
        Public Function IsSetPromotionId() As Boolean
            Return PromotionId IsNot Nothing
        End Function
        Public Property Category As String
        Public Function IsSetCategory() As Boolean
            Return Category IsNot Nothing
        End Function
        Public Property StartDate As String
        Public Function IsSetStartDate() As Boolean
            Return StartDate IsNot Nothing
        End Function
        Public Property EndDate As String
        Public Function IsSetEndDate() As Boolean
            Return EndDate IsNot Nothing
        End Function
        Public Property EligibilityRequirementDescription As String
        Public Function IsSetEligibilityRequirementDescription() As Boolean
            Return EligibilityRequirementDescription IsNot Nothing
        End Function
        Public Property BenefitDescription As String
        Public Function IsSetBenefitDescription() As Boolean
            Return BenefitDescription IsNot Nothing
        End Function
        Public Property TermsAndConditions As String
        Public Function IsSetTermsAndConditions() As Boolean
            Return TermsAndConditions IsNot Nothing
        End Function
    End Class

    Public Class Promotions
        <XmlElement()> Public Property Promotion As New List(Of Promotion)
    End Class

    Public Class [Property]
        Public Property Name As String
        Public Function IsSetName() As Boolean
            Return Name IsNot Nothing
        End Function
        Public Property Value As String
        Public Function IsSetValue() As Boolean
            Return Value IsNot Nothing
        End Function
    End Class

    Public Class RequiredParameters
        <XmlElement()> Public Property Parameter As New List(Of String)
    End Class

    Public Class ResponseGroupElements
        <XmlElement()> Public Property Element As New List(Of String)
    End Class

    Public Class ResponseGroupInformation
        Public Property Name As String
        Public Function IsSetName() As Boolean
            Return Name IsNot Nothing
        End Function
        Public Property CreationDate As Date?
        Public Function IsSetCreationDate() As Boolean
            Return CreationDate IsNot Nothing
        End Function
        Public Property ValidOperations As ResponseGroupValidOperations
        Public Function IsSetValidOperations() As Boolean
            Return ValidOperations IsNot Nothing
        End Function
        Public Property Elements As ResponseGroupElements
        Public Function IsSetElements() As Boolean
            Return Elements IsNot Nothing
        End Function
    End Class

    Public Class ResponseGroupValidOperations
        <XmlElement()> Public Property Operation As New List(Of String)
    End Class

    Public Class Review
        Public Property ASIN As String
        Public Function IsSetASIN() As Boolean
            Return ASIN IsNot Nothing
        End Function
        Public Property Rating As String
        Public Function IsSetRating() As Boolean
            Return Rating IsNot Nothing
        End Function
        Public Property HelpfulVotes As String
        Public Function IsSetHelpfulVotes() As Boolean
            Return HelpfulVotes IsNot Nothing
        End Function
        Public Property CustomerId As String
        Public Function IsSetCustomerId() As Boolean
            Return CustomerId IsNot Nothing
        End Function
        Public Property Reviewer As Reviewer
        Public Function IsSetReviewer() As Boolean
            Return Reviewer IsNot Nothing
        End Function
        Public Property TotalVotes As String
        Public Function IsSetTotalVotes() As Boolean
            Return TotalVotes IsNot Nothing
        End Function
        Public Property [Date] As String
        Public Function IsSetDate() As Boolean
            Return [Date] IsNot Nothing
        End Function
        Public Property Summary As String
        Public Function IsSetSummary() As Boolean
            Return Summary IsNot Nothing
        End Function
        Public Property Content As String
        Public Function IsSetContent() As Boolean
            Return Content IsNot Nothing
        End Function
    End Class

    Public Class Reviewer
        Public Property CustomerId As String
        Public Function IsSetCustomerId() As Boolean
            Return CustomerId IsNot Nothing
        End Function
        Public Property Name As String
        Public Function IsSetName() As Boolean
            Return Name IsNot Nothing
        End Function
        Public Property Nickname As String
        Public Function IsSetNickname() As Boolean
            Return Nickname IsNot Nothing
        End Function
        Public Property Location As String
        Public Function IsSetLocation() As Boolean
            Return Location IsNot Nothing
        End Function
    End Class

    Public Class SearchInside
        Public Property TotalExcerpts As String
        Public Function IsSetTotalExcerpts() As Boolean
            Return TotalExcerpts IsNot Nothing
        End Function
        Public Property Excerpt As SearchInsideExcerpt
        Public Function IsSetExcerpt() As Boolean
            Return Excerpt IsNot Nothing
        End Function
    End Class

    Public Class SearchInsideExcerpt
        Public Property Checksum As String
        Public Function IsSetChecksum() As Boolean
            Return Checksum IsNot Nothing
        End Function
        Public Property PageType As String
        Public Function IsSetPageType() As Boolean
            Return PageType IsNot Nothing
        End Function
        Public Property PageNumber As String
        Public Function IsSetPageNumber() As Boolean
            Return PageNumber IsNot Nothing
        End Function
        Public Property SequenceNumber As String
        Public Function IsSetSequenceNumber() As Boolean
            Return SequenceNumber IsNot Nothing
        End Function
        Public Property [Text] As String
        Public Function IsSetText() As Boolean
            Return [Text] IsNot Nothing
        End Function
    End Class

    Public Class SearchResultsMap
        <XmlElement()> Public Property SearchIndex As New List(Of SearchResultsMapSearchIndex)
    End Class

    Public Class SearchResultsMapSearchIndex
        Public Property IndexName As String
        Public Function IsSetIndexName() As Boolean
            Return IndexName IsNot Nothing
        End Function
        Public Property Results As String
        Public Function IsSetResults() As Boolean
            Return Results IsNot Nothing
        End Function
        Public Property Pages As String
        Public Function IsSetPages() As Boolean
            Return Pages IsNot Nothing
        End Function
        Public Property CorrectedQuery As CorrectedQuery
        Public Function IsSetCorrectedQuery() As Boolean
            Return CorrectedQuery IsNot Nothing
        End Function
        Public Property RelevanceRank As String
        Public Function IsSetRelevanceRank() As Boolean
            Return RelevanceRank IsNot Nothing
        End Function
        <XmlElement()> Public Property ASIN As New List(Of String)
    End Class

    Public Class Seller
        Public Property SellerId As String
        Public Function IsSetSellerId() As Boolean
            Return SellerId IsNot Nothing
        End Function
        Public Property SellerName As String
        Public Function IsSetSellerName() As Boolean
            Return SellerName IsNot Nothing
        End Function
        Public Property SellerLegalName As String
        Public Function IsSetSellerLegalName() As Boolean
            Return SellerLegalName IsNot Nothing
        End Function
        Public Property Nickname As String
        Public Function IsSetNickname() As Boolean
            Return Nickname IsNot Nothing
        End Function
        Public Property GlancePage As String
        Public Function IsSetGlancePage() As Boolean
            Return GlancePage IsNot Nothing
        End Function
        Public Property About As String
        Public Function IsSetAbout() As Boolean
            Return About IsNot Nothing
        End Function
        Public Property MoreAbout As String
        Public Function IsSetMoreAbout() As Boolean
            Return MoreAbout IsNot Nothing
        End Function
        Public Property Location As SellerLocation
        Public Function IsSetLocation() As Boolean
            Return Location IsNot Nothing
        End Function
        Public Property AverageFeedbackRating As String
        Public Function IsSetAverageFeedbackRating() As Boolean
            Return AverageFeedbackRating IsNot Nothing
        End Function
        Public Property TotalFeedback As String
        Public Function IsSetTotalFeedback() As Boolean
            Return TotalFeedback IsNot Nothing
        End Function
        Public Property TotalFeedbackPages As String
        Public Function IsSetTotalFeedbackPages() As Boolean
            Return TotalFeedbackPages IsNot Nothing
        End Function
        Public Property SellerFeedbackSummary As SellerFeedbackSummary
        Public Function IsSetSellerFeedbackSummary() As Boolean
            Return SellerFeedbackSummary IsNot Nothing
        End Function
        Public Property SellerFeedback As SellerFeedback
        Public Function IsSetSellerFeedback() As Boolean
            Return SellerFeedback IsNot Nothing
        End Function
    End Class

    Public Class SellerFeedback
        <XmlElement()> Public Property Feedback As New List(Of Feedback)
    End Class

    Public Class SellerFeedbackRating
        Public Property Count As String
        Public Function IsSetCount() As Boolean
            Return Count IsNot Nothing
        End Function
        Public Property Percentage As String
        Public Function IsSetPercentage() As Boolean
            Return Percentage IsNot Nothing
        End Function
    End Class

    Public Class SellerFeedbackSummary
        <XmlElement()> Public Property FeedbackDateRange As New List(Of FeedbackDateRange)
    End Class

    Public Class SellerLocation
        Public Property UserDefinedLocation As String
        Public Function IsSetUserDefinedLocation() As Boolean
            Return UserDefinedLocation IsNot Nothing
        End Function
        Public Property City As String
        Public Function IsSetCity() As Boolean
            Return City IsNot Nothing
        End Function
        Public Property State As String
        Public Function IsSetState() As Boolean
            Return State IsNot Nothing
        End Function
        Public Property Country As String
        Public Function IsSetCountry() As Boolean
            Return Country IsNot Nothing
        End Function
    End Class

    Public Class ShippingCharge
        Public Property ShippingType As String
        Public Function IsSetShippingType() As Boolean
            Return ShippingType IsNot Nothing
        End Function
        Public Property ShippingPrice As Price
        Public Function IsSetShippingPrice() As Boolean
            Return ShippingPrice IsNot Nothing
        End Function
    End Class

    Public Class SimilarProduct
        Public Property ASIN As String
        Public Function IsSetASIN() As Boolean
            Return ASIN IsNot Nothing
        End Function
        Public Property Title As String
        Public Function IsSetTitle() As Boolean
            Return Title IsNot Nothing
        End Function
    End Class

    Public Class SimilarProducts
        <XmlElement()> Public Property SimilarProduct As New List(Of SimilarProduct)
    End Class

    Public Class SimilarityLookupResponse
        Public Property OperationRequest As OperationRequest
        Public Function IsSetOperationRequest() As Boolean
            Return OperationRequest IsNot Nothing
        End Function
        <XmlElement()> Public Property Items As New List(Of Items)
    End Class

    ''' <summary>
    ''' Empty in this stub, with no value or unit; in the Product Advertising API schema this type
    ''' carries a string value plus a Units attribute.
    ''' </summary>
    Public Class StringWithUnits
    End Class

    Public Class Subjects
        <XmlElement()> Public Property Subject As New List(Of String)
    End Class

    Public Class Tag
        Public Property Name As String
        Public Function IsSetName() As Boolean
            Return Name IsNot Nothing
        End Function
        Public Property TagType As String
        Public Function IsSetTagType() As Boolean
            Return TagType IsNot Nothing
        End Function
        Public Property DistinctItems As String
        Public Function IsSetDistinctItems() As Boolean
            Return DistinctItems IsNot Nothing
        End Function
        Public Property DistinctUsers As String
        Public Function IsSetDistinctUsers() As Boolean
            Return DistinctUsers IsNot Nothing
        End Function
        Public Property TotalUsages As String
        Public Function IsSetTotalUsages() As Boolean
            Return TotalUsages IsNot Nothing
        End Function
        Public Property FirstTagging As Tagging
        Public Function IsSetFirstTagging() As Boolean
            Return FirstTagging IsNot Nothing
        End Function
        Public Property LastTagging As Tagging
        Public Function IsSetLastTagging() As Boolean
            Return LastTagging IsNot Nothing
        End Function
        <XmlElement()> Public Property TaggedItems As New List(Of TaggedItems)
        <XmlElement()> Public Property TaggedListmaniaLists As New List(Of TaggedListmaniaLists)
    End Class

    Public Class TaggedItems
        Public Property DistinctUsers As String
        Public Function IsSetDistinctUsers() As Boolean
            Return DistinctUsers IsNot Nothing
        End Function
        Public Property TotalUsages As String
        Public Function IsSetTotalUsages() As Boolean
            Return TotalUsages IsNot Nothing
        End Function
        Public Property FirstTagging As Tagging
        Public Function IsSetFirstTagging() As Boolean
            Return FirstTagging IsNot Nothing
        End Function
        Public Property LastTagging As Tagging
        Public Function IsSetLastTagging() As Boolean
            Return LastTagging IsNot Nothing
        End Function
    End Class

    Public Class TaggedListmaniaLists
        Public Property List As List
        Public Function IsSetList() As Boolean
            Return List IsNot Nothing
        End Function
    End Class

    Public Class Tagging
        Public Property Name As String
        Public Function IsSetName() As Boolean
            Return Name IsNot Nothing
        End Function
        Public Property EntityId As String
        Public Function IsSetEntityId() As Boolean
            Return EntityId IsNot Nothing
        End Function
        Public Property UserId As String
        Public Function IsSetUserId() As Boolean
            Return UserId IsNot Nothing
        End Function
        Public Property Time As String
        Public Function IsSetTime() As Boolean
            Return Time IsNot Nothing
        End Function
    End Class

    Public Class Tags
        Public Property DistinctTags As String
        Public Function IsSetDistinctTags() As Boolean
            Return DistinctTags IsNot Nothing
        End Function
        Public Property DistinctItems As String
        Public Function IsSetDistinctItems() As Boolean
            Return DistinctItems IsNot Nothing
        End Function
        Public Property DistinctUsers As String
        Public Function IsSetDistinctUsers() As Boolean
            Return DistinctUsers IsNot Nothing
        End Function
        Public Property TotalUsages As String
        Public Function IsSetTotalUsages() As Boolean
            Return TotalUsages IsNot Nothing
        End Function
        Public Property FirstTagging As Tagging
        Public Function IsSetFirstTagging() As Boolean
            Return FirstTagging IsNot Nothing
        End Function
        Public Property LastTagging As Tagging
        Public Function IsSetLastTagging() As Boolean
            Return LastTagging IsNot Nothing
        End Function
        <XmlElement()> Public Property Tag As New List(Of Tag)
    End Class

    Public Class TopSeller
        Public Property ASIN As String
        Public Function IsSetASIN() As Boolean
            Return ASIN IsNot Nothing
        End Function
        Public Property Title As String
        Public Function IsSetTitle() As Boolean
            Return Title IsNot Nothing
        End Function
    End Class

    Public Class TopSellers
        <XmlElement()> Public Property TopSeller As New List(Of TopSeller)
    End Class

    ''' <summary>
    ''' Empty in this stub, so each Disc's Track list holds entries with no title or number; in the
    ''' Product Advertising API schema a Track carries the track title as its text and a Number
    ''' attribute.
    ''' </summary>
    Public Class Track
    End Class

    Public Class Tracks
        <XmlElement()> Public Property Disc As New List(Of Disc)
    End Class

    Public Class VariationDimensions
        <XmlElement()> Public Property VariationDimension As New List(Of String)
    End Class

    Public Class VariationSummary
        Public Property LowestPrice As Price
        Public Function IsSetLowestPrice() As Boolean
            Return LowestPrice IsNot Nothing
        End Function
        Public Property HighestPrice As Price
        Public Function IsSetHighestPrice() As Boolean
            Return HighestPrice IsNot Nothing
        End Function
        Public Property LowestSalePrice As Price
        Public Function IsSetLowestSalePrice() As Boolean
            Return LowestSalePrice IsNot Nothing
        End Function
        Public Property HighestSalePrice As Price
        Public Function IsSetHighestSalePrice() As Boolean
            Return HighestSalePrice IsNot Nothing
        End Function
        Public Property SingleMerchantId As String
        Public Function IsSetSingleMerchantId() As Boolean
            Return SingleMerchantId IsNot Nothing
        End Function
    End Class

    Public Class Variations
        Public Property TotalVariations As String
        Public Function IsSetTotalVariations() As Boolean
            Return TotalVariations IsNot Nothing
        End Function
        Public Property TotalVariationPages As String
        Public Function IsSetTotalVariationPages() As Boolean
            Return TotalVariationPages IsNot Nothing
        End Function
        Public Property VariationDimensions As VariationDimensions
        Public Function IsSetVariationDimensions() As Boolean
            Return VariationDimensions IsNot Nothing
        End Function
    End Class

    Public Class VendorRebate
        Public Property [Type] As String
        Public Function IsSetType() As Boolean
            Return [Type] IsNot Nothing
        End Function
        Public Property StartDate As String
        Public Function IsSetStartDate() As Boolean
            Return StartDate IsNot Nothing
        End Function
        Public Property EndDate As String
        Public Function IsSetEndDate() As Boolean
            Return EndDate IsNot Nothing
        End Function
    End Class

    ''' <summary>
    ''' Holds only About and HelpType; the Product Advertising API Help operation also accepts a
    ''' ResponseGroup parameter, which this stub cannot express.
    ''' </summary>
    Public Class HelpRequest
        Public Property About As String
        Public Property HelpType As String
    End Class

    ''' <summary>
    ''' Holds only Keywords and SearchIndex; the Product Advertising API ItemSearch operation also
    ''' accepts many other parameters, such as ItemPage, Sort, Title, Author and ResponseGroup, none
    ''' of which can be set on this stub.
    ''' </summary>
    Public Class ItemSearchRequest
        Public Property Keywords As String
        Public Property SearchIndex As String
    End Class

    Public Class ItemSearchResponse
        Public Property OperationRequest As OperationRequest
        <XmlElement()> Public Property Items As New List(Of Items)
    End Class

    ''' <summary>
    ''' Holds only a single ItemId string; the Product Advertising API SimilarityLookup operation
    ''' also accepts parameters such as SimilarityType and ResponseGroup, which this stub has no
    ''' place for.
    ''' </summary>
    Public Class SimilarityLookupRequest
        Public Property ItemId As String
    End Class

End Namespace
