' Declares XML-serializable reply containers. Each one inherits AbstractResponseType and adds only
' the payload members of one call's reply, and XmlTypeAttribute maps all of them into one shared
' XML namespace. When a reply is read, XmlSerializer fills the private backing fields through the
' public setters. When one is written, it reads them back through the getters. The accessors hold
' no logic, so any checking or defaulting must happen in callers or in AbstractResponseType.
' Value-type members are paired with an XmlIgnore'd Boolean ...Specified property, which decides
' whether the element appears at all.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds a single CrossPromotionsType payload. With no array or element attribute, it maps to one
''' child element named CrossPromotion. A Nothing value is left out when writing, and it stays
''' Nothing when a reply lacks the element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetCrossPromotionsResponseType
    Inherits AbstractResponseType
    
    Private crossPromotionField As CrossPromotionsType
    
    Public Property CrossPromotion() As CrossPromotionsType
        Get
            Return Me.crossPromotionField
        End Get
        Set
            Me.crossPromotionField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the reply's context search assets as a bare array of ContextSearchAssetType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetContextualKeywordsResponseType
    Inherits AbstractResponseType
    
    Private contextSearchAssetField() As ContextSearchAssetType
    
    ''' <summary>
    ''' XmlElementAttribute flattens the array. Two assets serialize as two sibling
    ''' ContextSearchAsset elements directly inside the response, with no wrapper element, and a
    ''' Nothing array writes nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ContextSearchAsset")>  _
    Public Property ContextSearchAsset() As ContextSearchAssetType()
        Get
            Return Me.contextSearchAssetField
        End Get
        Set
            Me.contextSearchAssetField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds charity records as a flattened array, laid out the same way as ContextSearchAsset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetCharitiesResponseType
    Inherits AbstractResponseType
    
    Private charityField() As CharityInfoType
    
    ''' <summary>
    ''' Each CharityInfoType becomes its own Charity element beside the inherited response elements.
    ''' The array length is whatever number of Charity siblings the reply contained.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Charity")>  _
    Public Property Charity() As CharityInfoType()
        Get
            Return Me.charityField
        End Get
        Set
            Me.charityField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries three independent strings. Strings are reference types, so no Specified flags are
''' needed: Nothing already means the element is absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetChallengeTokenResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Kept exactly as received. No format, length or emptiness check is applied here, so callers
    ''' must handle Nothing.
    ''' </summary>
    Private challengeTokenField As String
    
    Private imageChallengeURLField As String
    
    Private audioChallengeURLField As String
    
    Public Property ChallengeToken() As String
        Get
            Return Me.challengeTokenField
        End Get
        Set
            Me.challengeTokenField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a plain string, not a Uri. Its contents are never parsed or validated by this
    ''' class.
    ''' </summary>
    Public Property ImageChallengeURL() As String
        Get
            Return Me.imageChallengeURLField
        End Get
        Set
            Me.imageChallengeURLField = value
        End Set
    End Property
    
    Public Property AudioChallengeURL() As String
        Get
            Return Me.audioChallengeURLField
        End Get
        Set
            Me.audioChallengeURLField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a flattened list of category mappings with a version string. Nothing in this class ties
''' the two together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetCategoryMappingsResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Backs CategoryMapping, and the property's XmlElementAttribute writes one CategoryMapping
    ''' element per entry.
    ''' </summary>
    Private categoryMappingField() As CategoryMappingType
    
    Private categoryVersionField As String
    
    <System.Xml.Serialization.XmlElementAttribute("CategoryMapping")>  _
    Public Property CategoryMapping() As CategoryMappingType()
        Get
            Return Me.categoryMappingField
        End Get
        Set
            Me.categoryMappingField = value
        End Set
    End Property
    
    Public Property CategoryVersion() As String
        Get
            Return Me.categoryVersionField
        End Get
        Set
            Me.categoryVersionField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply shape with the most members here: wrapped arrays, a single category, paging values and
''' keyword strings. Paging appears twice, as the flat ItemsPerPage, PageNumber and HasMoreItems
''' members and as PaginationResult. Nothing here keeps them consistent with each other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetCategoryListingsResponseType
    Inherits AbstractResponseType
    
    Private itemArrayField() As ItemType
    
    Private categoryField As CategoryType
    
    Private subCategoriesField() As CategoryType
    
    ''' <summary>
    ''' Starts at 0. On its own it cannot tell a reply that sent 0 from one that omitted the
    ''' element; itemsPerPageFieldSpecified below settles that.
    ''' </summary>
    Private itemsPerPageField As Integer
    
    ''' <summary>
    ''' Set True by the serializer when ItemsPerPage was present. For example, a reply with
    ''' ItemsPerPage 0 leaves the value at 0 but the flag True. A caller that assigns ItemsPerPage
    ''' must also set this flag, or the value is not written.
    ''' </summary>
    Private itemsPerPageFieldSpecified As Boolean
    
    Private pageNumberField As Integer
    
    Private pageNumberFieldSpecified As Boolean
    
    ''' <summary>
    ''' Has no Specified companion. It is therefore always written, as false by default, and an
    ''' absent element reads back as False.
    ''' </summary>
    Private hasMoreItemsField As Boolean
    
    Private paginationResultField As PaginationResultType
    
    Private buyingGuideDetailsField As BuyingGuideDetailsType
    
    Private relatedSearchKeywordArrayField() As String
    
    ''' <summary>
    ''' XmlArrayItemAttribute keeps a wrapper element. Three items serialize as one ItemArray
    ''' element holding three Item children. IsNullable False means a Nothing entry is skipped on
    ''' write rather than emitted as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
    Public Property ItemArray() As ItemType()
        Get
            Return Me.itemArrayField
        End Get
        Set
            Me.itemArrayField = value
        End Set
    End Property
    
    Public Property Category() As CategoryType
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapped as a SubCategories element with Category children. They share a name with the single
    ''' Category element but sit one level deeper, so the two do not collide.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Category", IsNullable:=false)>  _
    Public Property SubCategories() As CategoryType()
        Get
            Return Me.subCategoriesField
        End Get
        Set
            Me.subCategoriesField = value
        End Set
    End Property
    
    Public Property ItemsPerPage() As Integer
        Get
            Return Me.itemsPerPageField
        End Get
        Set
            Me.itemsPerPageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore stops the flag from becoming an element itself. XmlSerializer still finds it
    ''' through the ItemsPerPage plus Specified naming convention.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemsPerPageSpecified() As Boolean
        Get
            Return Me.itemsPerPageFieldSpecified
        End Get
        Set
            Me.itemsPerPageFieldSpecified = value
        End Set
    End Property
    
    Public Property PageNumber() As Integer
        Get
            Return Me.pageNumberField
        End Get
        Set
            Me.pageNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Works the same way as ItemsPerPageSpecified. Without it, PageNumber 0 and a missing
    ''' PageNumber look identical.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PageNumberSpecified() As Boolean
        Get
            Return Me.pageNumberFieldSpecified
        End Get
        Set
            Me.pageNumberFieldSpecified = value
        End Set
    End Property
    
    Public Property HasMoreItems() As Boolean
        Get
            Return Me.hasMoreItemsField
        End Get
        Set
            Me.hasMoreItemsField = value
        End Set
    End Property
    
    Public Property PaginationResult() As PaginationResultType
        Get
            Return Me.paginationResultField
        End Get
        Set
            Me.paginationResultField = value
        End Set
    End Property
    
    Public Property BuyingGuideDetails() As BuyingGuideDetailsType
        Get
            Return Me.buyingGuideDetailsField
        End Get
        Set
            Me.buyingGuideDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain strings are wrapped in a RelatedSearchKeywordArray element, each written as a Keyword
    ''' child. Nothing entries are dropped on write.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Keyword", IsNullable:=false)>  _
    Public Property RelatedSearchKeywordArray() As String()
        Get
            Return Me.relatedSearchKeywordArrayField
        End Get
        Set
            Me.relatedSearchKeywordArrayField = value
        End Set
    End Property
End Class

''' <summary>
''' Combines a version string, an optional timestamp, a flattened array of per-category features,
''' and two single objects for site defaults and feature definitions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetCategoryFeaturesResponseType
    Inherits AbstractResponseType
    
    Private categoryVersionField As String
    
    ''' <summary>
    ''' A Date cannot be Nothing, so it defaults to Date.MinValue. Whether it means anything depends
    ''' entirely on updateTimeFieldSpecified.
    ''' </summary>
    Private updateTimeField As Date
    
    Private updateTimeFieldSpecified As Boolean
    
    Private categoryField() As CategoryFeatureType
    
    Private siteDefaultsField As SiteDefaultsType
    
    Private featureDefinitionsField As FeatureDefinitionsType
    
    Public Property CategoryVersion() As String
        Get
            Return Me.categoryVersionField
        End Get
        Set
            Me.categoryVersionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning UpdateTime alone does not make it serialize. UpdateTimeSpecified must also be set
    ''' True, or the element is silently omitted.
    ''' </summary>
    Public Property UpdateTime() As Date
        Get
            Return Me.updateTimeField
        End Get
        Set
            Me.updateTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UpdateTimeSpecified() As Boolean
        Get
            Return Me.updateTimeFieldSpecified
        End Get
        Set
            Me.updateTimeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Here Category is a flattened array of CategoryFeatureType written as repeated Category
    ''' elements. In GetCategoryListingsResponseType the same element name is a single CategoryType.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Category")>  _
    Public Property Category() As CategoryFeatureType()
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
        End Set
    End Property
    
    Public Property SiteDefaults() As SiteDefaultsType
        Get
            Return Me.siteDefaultsField
        End Get
        Set
            Me.siteDefaultsField = value
        End Set
    End Property
    
    Public Property FeatureDefinitions() As FeatureDefinitionsType
        Get
            Return Me.featureDefinitionsField
        End Get
        Set
            Me.featureDefinitionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a count with a wrapped array of category finance offers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetCategory2FinanceOfferResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Stored separately from categoryFinanceOfferArrayField and never derived from its length. The
    ''' two can disagree, for example Count 5 alongside a three-entry array, if they are set
    ''' independently.
    ''' </summary>
    Private countField As Integer
    
    Private countFieldSpecified As Boolean
    
    Private categoryFinanceOfferArrayField() As CategoryFinanceOfferType
    
    Public Property Count() As Integer
        Get
            Return Me.countField
        End Get
        Set
            Me.countField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CountSpecified() As Boolean
        Get
            Return Me.countFieldSpecified
        End Get
        Set
            Me.countFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a CategoryFinanceOfferArray wrapper with CategoryFinanceOffer children, and any
    ''' Nothing entry is dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CategoryFinanceOffer", IsNullable:=false)>  _
    Public Property CategoryFinanceOfferArray() As CategoryFinanceOfferType()
        Get
            Return Me.categoryFinanceOfferArrayField
        End Get
        Set
            Me.categoryFinanceOfferArrayField = value
        End Set
    End Property
End Class

''' <summary>
''' Splits categories into mapped and unmapped lists and adds a version string and flattened
''' site-wide characteristic sets.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetCategory2CSResponseType
    Inherits AbstractResponseType
    
    Private mappedCategoryArrayField() As CategoryType
    
    Private unmappedCategoryArrayField() As CategoryType
    
    Private attributeSystemVersionField As String
    
    Private siteWideCharacteristicSetsField() As SiteWideCharacteristicsType
    
    ''' <summary>
    ''' Both category arrays name their items Category. They differ only in their wrappers,
    ''' MappedCategoryArray and UnmappedCategoryArray, so renaming either property changes which
    ''' list a reply's entries land in.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Category", IsNullable:=false)>  _
    Public Property MappedCategoryArray() As CategoryType()
        Get
            Return Me.mappedCategoryArrayField
        End Get
        Set
            Me.mappedCategoryArrayField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Category", IsNullable:=false)>  _
    Public Property UnmappedCategoryArray() As CategoryType()
        Get
            Return Me.unmappedCategoryArrayField
        End Get
        Set
            Me.unmappedCategoryArrayField = value
        End Set
    End Property
    
    Public Property AttributeSystemVersion() As String
        Get
            Return Me.attributeSystemVersionField
        End Get
        Set
            Me.attributeSystemVersionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the two category arrays, this one has no wrapper. Each entry is a direct
    ''' SiteWideCharacteristicSets child of the response.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SiteWideCharacteristicSets")>  _
    Public Property SiteWideCharacteristicSets() As SiteWideCharacteristicsType()
        Get
            Return Me.siteWideCharacteristicSetsField
        End Get
        Set
            Me.siteWideCharacteristicSetsField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs one UserType with a wrapped array of items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetBidderListResponseType
    Inherits AbstractResponseType
    
    Private bidderField As UserType
    
    Private bidItemArrayField() As ItemType
    
    Public Property Bidder() As UserType
        Get
            Return Me.bidderField
        End Get
        Set
            Me.bidderField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a BidItemArray element holding Item children, the same item name ItemArray
    ''' uses elsewhere in this file.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
    Public Property BidItemArray() As ItemType()
        Get
            Return Me.bidItemArrayField
        End Get
        Set
            Me.bidItemArrayField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a wrapped list of best offers plus a single ItemType. Nothing here links each offer to
''' that item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetBestOffersResponseType
    Inherits AbstractResponseType
    
    Private bestOfferArrayField() As BestOfferType
    
    Private itemField As ItemType
    
    <System.Xml.Serialization.XmlArrayItemAttribute("BestOffer", IsNullable:=false)>  _
    Public Property BestOfferArray() As BestOfferType()
        Get
            Return Me.bestOfferArrayField
        End Get
        Set
            Me.bestOfferArrayField = value
        End Set
    End Property
    
    Public Property Item() As ItemType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds XSL file entries as a flattened array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetAttributesXSLResponseType
    Inherits AbstractResponseType
    
    Private xSLFileField() As XSLFileType
    
    ''' <summary>
    ''' Each XSLFileType becomes its own XSLFile element with no enclosing wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("XSLFile")>  _
    Public Property XSLFile() As XSLFileType()
        Get
            Return Me.xSLFileField
        End Get
        Set
            Me.xSLFileField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries two strings: a version and a block of attribute data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetAttributesCSResponseType
    Inherits AbstractResponseType
    
    Private attributeSystemVersionField As String
    
    Private attributeDataField As String
    
    Public Property AttributeSystemVersion() As String
        Get
            Return Me.attributeSystemVersionField
        End Get
        Set
            Me.attributeSystemVersionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Held as plain text, not as parsed XML. When written, XmlSerializer escapes any markup
    ''' characters in it as ordinary string content.
    ''' </summary>
    Public Property AttributeData() As String
        Get
            Return Me.attributeDataField
        End Get
        Set
            Me.attributeDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds access rules as a flattened array of ApiAccessRule elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetApiAccessRulesResponseType
    Inherits AbstractResponseType
    
    Private apiAccessRuleField() As ApiAccessRuleType
    
    <System.Xml.Serialization.XmlElementAttribute("ApiAccessRule")>  _
    Public Property ApiAccessRule() As ApiAccessRuleType()
        Get
            Return Me.apiAccessRuleField
        End Get
        Set
            Me.apiAccessRuleField = value
        End Set
    End Property
End Class

''' <summary>
''' Combines a wrapped bid list, the high bidder as a string, the highest bid as an AmountType, and
''' an optional listing status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetAllBiddersResponseType
    Inherits AbstractResponseType
    
    Private bidArrayField() As OfferType
    
    Private highBidderField As String
    
    Private highestBidField As AmountType
    
    ''' <summary>
    ''' An enum field defaults to its zero value. listingStatusFieldSpecified is what separates a
    ''' real status from one that was never sent.
    ''' </summary>
    Private listingStatusField As ListingStatusCodeType
    
    Private listingStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' The wrapper is named BidArray while each entry is an Offer element, so element names here do
    ''' not follow the OfferType type name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Offer", IsNullable:=false)>  _
    Public Property BidArray() As OfferType()
        Get
            Return Me.bidArrayField
        End Get
        Set
            Me.bidArrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a bare string rather than a UserType, so no further bidder details are available
    ''' from this member.
    ''' </summary>
    Public Property HighBidder() As String
        Get
            Return Me.highBidderField
        End Get
        Set
            Me.highBidderField = value
        End Set
    End Property
    
    Public Property HighestBid() As AmountType
        Get
            Return Me.highestBidField
        End Get
        Set
            Me.highestBidField = value
        End Set
    End Property
    
    Public Property ListingStatus() As ListingStatusCodeType
        Get
            Return Me.listingStatusField
        End Get
        Set
            Me.listingStatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ListingStatusSpecified() As Boolean
        Get
            Return Me.listingStatusFieldSpecified
        End Get
        Set
            Me.listingStatusFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a flattened list of leads with a separate optional count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetAdFormatLeadsResponseType
    Inherits AbstractResponseType
    
    Private adFormatLeadField() As AdFormatLeadType
    
    ''' <summary>
    ''' Not computed from adFormatLeadField. It is stored only as received, so it may differ from
    ''' AdFormatLead's length.
    ''' </summary>
    Private adFormatLeadCountField As Integer
    
    Private adFormatLeadCountFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("AdFormatLead")>  _
    Public Property AdFormatLead() As AdFormatLeadType()
        Get
            Return Me.adFormatLeadField
        End Get
        Set
            Me.adFormatLeadField = value
        End Set
    End Property
    
    Public Property AdFormatLeadCount() As Integer
        Get
            Return Me.adFormatLeadCountField
        End Get
        Set
            Me.adFormatLeadCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for AdFormatLeadCount to be written. On reading, it reports whether the reply
    ''' included the count.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AdFormatLeadCountSpecified() As Boolean
        Get
            Return Me.adFormatLeadCountFieldSpecified
        End Get
        Set
            Me.adFormatLeadCountFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a token string and an optional expiration time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class FetchTokenResponseType
    Inherits AbstractResponseType
    
    Private eBayAuthTokenField As String
    
    Private hardExpirationTimeField As Date
    
    Private hardExpirationTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The element name comes from the property name exactly, lower-case first letter included, so
    ''' renaming this property changes the XML it matches.
    ''' </summary>
    Public Property eBayAuthToken() As String
        Get
            Return Me.eBayAuthTokenField
        End Get
        Set
            Me.eBayAuthTokenField = value
        End Set
    End Property
    
    Public Property HardExpirationTime() As Date
        Get
            Return Me.hardExpirationTimeField
        End Get
        Set
            Me.hardExpirationTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' While this is False, HardExpirationTime is neither written nor meaningful and still holds
    ''' Date.MinValue.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HardExpirationTimeSpecified() As Boolean
        Get
            Return Me.hardExpirationTimeFieldSpecified
        End Get
        Set
            Me.hardExpirationTimeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Its only payload is an optional end time, kept in a Date plus Specified pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class EndItemResponseType
    Inherits AbstractResponseType
    
    Private endTimeField As Date
    
    Private endTimeFieldSpecified As Boolean
    
    Public Property EndTime() As Date
        Get
            Return Me.endTimeField
        End Get
        Set
            Me.endTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set True when a reply includes EndTime. Check it before reading EndTime, which otherwise
    ''' holds Date.MinValue.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndTimeSpecified() As Boolean
        Get
            Return Me.endTimeFieldSpecified
        End Get
        Set
            Me.endTimeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Adds no members, so its XML carries only what AbstractResponseType defines. It still needs its
''' own XmlType mapping so the serializer can bind this reply to a distinct type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class DeleteMyMessagesResponseType
    Inherits AbstractResponseType
End Class
