
''' <summary>
''' Holds the response payloads of several calls in the urn:ebay:apis:eBLBaseComponents XML
''' namespace as plain classes that XmlSerializer fills from XML and writes back to XML. All but two
''' classes inherit AbstractResponseType; AuthenticationEntryType and PromotionRuleType are element
''' types used inside GetReturnURLResponseType and GetPromotionRulesResponseType. Every property is
''' a bare get/set over a private field, so the serializer alone decides the XML shape. Many
''' value-type fields that may be absent are paired with an XmlIgnore'd ...Specified Boolean, which
''' controls whether the element is written and records whether it was read. Collections are either
''' wrapped in a container element (XmlArrayItem) or flattened as repeated siblings (XmlElement),
''' and no property validates, copies or cross-checks another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSellerEventsResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    ''' <summary>
    ''' Date is a value type, so when TimeTo is absent from the XML this stays at Date.MinValue.
    ''' Only timeToFieldSpecified tells an absent element apart from a real value, so read the flag
    ''' before trusting the date.
    ''' </summary>
    Private timeToField As Date
    
    ''' <summary>
    ''' XmlSerializer sets this to True when it reads a TimeTo element. When writing, TimeTo is
    ''' emitted only if this is True, so assigning TimeTo alone leaves it out of the output.
    ''' </summary>
    Private timeToFieldSpecified As Boolean
    
    ''' <summary>
    ''' Null and empty produce different XML. A Nothing array writes no ItemArray element at all,
    ''' while a zero-length array writes an empty ItemArray wrapper.
    ''' </summary>
    Private itemArrayField() As ItemType
    
    ''' <summary>
    ''' The setter does not touch TimeToSpecified. Assigning a date while the flag is still False
    ''' serializes the response without any TimeTo element.
    ''' </summary>
    Public Property TimeTo() As Date
        Get
            Return Me.timeToField
        End Get
        Set
            Me.timeToField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with TimeTo purely by
    ''' the name pattern TimeTo + Specified, so renaming either property silently breaks the
    ''' pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TimeToSpecified() As Boolean
        Get
            Return Me.timeToFieldSpecified
        End Get
        Set
            Me.timeToFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an ItemArray container whose children are Item elements. With
    ''' IsNullable:=false, a Nothing entry in the array is skipped rather than written as an xsi:nil
    ''' Item.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
    Public Property ItemArray() As ItemType()
        Get
            ' Returns the stored array instance itself, not a copy. Element changes a caller makes
            ' through it show up in this object and in the next serialization.
            Return Me.itemArrayField
        End Get
        Set
            Me.itemArrayField = value
        End Set
    End Property
End Class

''' <summary>
''' Paged list response that carries its paging facts twice: once in PaginationResult and again in
''' the flat ItemsPerPage, PageNumber, HasMoreItems and ReturnedItemCountActual fields. Nothing here
''' keeps the two in agreement.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSellerListResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    ''' <summary>
    ''' A reference type, so it needs no Specified flag. Nothing means the element is omitted on
    ''' write, and it stays Nothing when the element is absent on read.
    ''' </summary>
    Private paginationResultField As PaginationResultType
    
    ''' <summary>
    ''' Defaults to False. Without hasMoreItemsFieldSpecified, a reader could not tell an absent
    ''' element from an explicit false; the paired flag makes that distinction.
    ''' </summary>
    Private hasMoreItemsField As Boolean
    
    Private hasMoreItemsFieldSpecified As Boolean
    
    ''' <summary>
    ''' Has the same wrapped shape as ItemArray in GetSellerEventsResponseType: an ItemArray
    ''' container holding Item children.
    ''' </summary>
    Private itemArrayField() As ItemType
    
    ''' <summary>
    ''' Example: a response carrying an ItemsPerPage element of 200 deserializes to
    ''' itemsPerPageField = 200 and itemsPerPageFieldSpecified = True. Without the element, both
    ''' stay at 0 and False.
    ''' </summary>
    Private itemsPerPageField As Integer
    
    Private itemsPerPageFieldSpecified As Boolean
    
    ''' <summary>
    ''' No range check is applied. Zero or negative page numbers are stored, and they are serialized
    ''' as given whenever pageNumberFieldSpecified is True.
    ''' </summary>
    Private pageNumberField As Integer
    
    Private pageNumberFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of ItemArray's length; nothing here compares them. A count of 5 alongside a
    ''' three-element ItemArray serializes unchanged.
    ''' </summary>
    Private returnedItemCountActualField As Integer
    
    Private returnedItemCountActualFieldSpecified As Boolean
    
    ''' <summary>
    ''' Optional nested UserType element. Nothing omits Seller from the output.
    ''' </summary>
    Private sellerField As UserType
    
    Public Property PaginationResult() As PaginationResultType
        Get
            Return Me.paginationResultField
        End Get
        Set
            Me.paginationResultField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning True here is not enough to emit the element. HasMoreItemsSpecified must also be
    ''' set to True, or HasMoreItems is left out.
    ''' </summary>
    Public Property HasMoreItems() As Boolean
        Get
            Return Me.hasMoreItemsField
        End Get
        Set
            Me.hasMoreItemsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasMoreItemsSpecified() As Boolean
        Get
            Return Me.hasMoreItemsFieldSpecified
        End Get
        Set
            Me.hasMoreItemsFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
    Public Property ItemArray() As ItemType()
        Get
            Return Me.itemArrayField
        End Get
        Set
            Me.itemArrayField = value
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
    ''' Must stay public with both accessors. XmlSerializer only reads and writes public members,
    ''' and it assigns this flag itself during deserialization.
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PageNumberSpecified() As Boolean
        Get
            Return Me.pageNumberFieldSpecified
        End Get
        Set
            Me.pageNumberFieldSpecified = value
        End Set
    End Property
    
    Public Property ReturnedItemCountActual() As Integer
        Get
            Return Me.returnedItemCountActualField
        End Get
        Set
            Me.returnedItemCountActualField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReturnedItemCountActualSpecified() As Boolean
        Get
            Return Me.returnedItemCountActualFieldSpecified
        End Get
        Set
            Me.returnedItemCountActualFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the same UserType instance that was assigned. Edits made through the returned
    ''' reference change this response as well.
    ''' </summary>
    Public Property Seller() As UserType
        Get
            Return Me.sellerField
        End Get
        Set
            Me.sellerField = value
        End Set
    End Property
End Class

''' <summary>
''' Unlike the other paged classes, HasMoreItems here has no Specified companion. It is therefore
''' always written, as false when unset, and PaginationResult again sits beside the flat paging
''' fields with no syncing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSearchResultsResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    ''' <summary>
    ''' Holds the search hits. They are written inside a SearchResultItemArray wrapper, one
    ''' SearchResultItem child per entry.
    ''' </summary>
    Private searchResultItemArrayField() As SearchResultItemType
    
    Private itemsPerPageField As Integer
    
    Private itemsPerPageFieldSpecified As Boolean
    
    Private pageNumberField As Integer
    
    Private pageNumberFieldSpecified As Boolean
    
    ''' <summary>
    ''' No Specified partner exists, so this Boolean is emitted on every serialization. On read, an
    ''' absent element and an explicit false both yield False.
    ''' </summary>
    Private hasMoreItemsField As Boolean
    
    Private paginationResultField As PaginationResultType
    
    ''' <summary>
    ''' Wrapped as CategoryArray with Category children. A Nothing array drops the wrapper entirely.
    ''' </summary>
    Private categoryArrayField() As CategoryType
    
    Private buyingGuideDetailsField As BuyingGuideDetailsType
    
    ''' <summary>
    ''' Four fields share the type ExpansionArrayType. Each maps to its own element name, taken from
    ''' its property, so the XML tells them apart only by element name, not by content.
    ''' </summary>
    Private storeExpansionArrayField As ExpansionArrayType
    
    Private internationalExpansionArrayField As ExpansionArrayType
    
    Private filterRemovedExpansionArrayField As ExpansionArrayType
    
    Private allCategoriesExpansionArrayField As ExpansionArrayType
    
    ''' <summary>
    ''' Optional single element. Nothing omits SpellingSuggestion.
    ''' </summary>
    Private spellingSuggestionField As SpellingSuggestionType
    
    ''' <summary>
    ''' Strings in a RelatedSearchKeywordArray wrapper, one Keyword child each. With IsNullable
    ''' false, a Nothing entry is skipped instead of being written as a nil Keyword.
    ''' </summary>
    Private relatedSearchKeywordArrayField() As String
    
    <System.Xml.Serialization.XmlArrayItemAttribute("SearchResultItem", IsNullable:=false)>  _
    Public Property SearchResultItemArray() As SearchResultItemType()
        Get
            Return Me.searchResultItemArrayField
        End Get
        Set
            Me.searchResultItemArrayField = value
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemsPerPageSpecified() As Boolean
        Get
            Return Me.itemsPerPageFieldSpecified
        End Get
        Set
            Me.itemsPerPageFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns 0 when no PageNumber element was read. Check PageNumberSpecified to tell that case
    ''' apart from a page number of 0 that was actually sent.
    ''' </summary>
    Public Property PageNumber() As Integer
        Get
            Return Me.pageNumberField
        End Get
        Set
            Me.pageNumberField = value
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Category", IsNullable:=false)>  _
    Public Property CategoryArray() As CategoryType()
        Get
            Return Me.categoryArrayField
        End Get
        Set
            Me.categoryArrayField = value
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
    ''' Each expansion getter returns whatever its own setter stored. Assigning one instance to two
    ''' of these properties writes it twice, under two different element names.
    ''' </summary>
    Public Property StoreExpansionArray() As ExpansionArrayType
        Get
            Return Me.storeExpansionArrayField
        End Get
        Set
            Me.storeExpansionArrayField = value
        End Set
    End Property
    
    Public Property InternationalExpansionArray() As ExpansionArrayType
        Get
            Return Me.internationalExpansionArrayField
        End Get
        Set
            Me.internationalExpansionArrayField = value
        End Set
    End Property
    
    Public Property FilterRemovedExpansionArray() As ExpansionArrayType
        Get
            Return Me.filterRemovedExpansionArrayField
        End Get
        Set
            Me.filterRemovedExpansionArrayField = value
        End Set
    End Property
    
    Public Property AllCategoriesExpansionArray() As ExpansionArrayType
        Get
            Return Me.allCategoriesExpansionArrayField
        End Get
        Set
            Me.allCategoriesExpansionArrayField = value
        End Set
    End Property
    
    Public Property SpellingSuggestion() As SpellingSuggestionType
        Get
            Return Me.spellingSuggestionField
        End Get
        Set
            Me.spellingSuggestionField = value
        End Set
    End Property
    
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
''' Carries one optional string, RuName, on top of the members inherited from AbstractResponseType.
''' Nothing omits the element on write.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetRuNameResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    Private ruNameField As String
    
    Public Property RuName() As String
        Get
            Return Me.ruNameField
        End Get
        Set
            Me.ruNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a display name with a list of AuthenticationEntryType records. Each record is written as
''' an AuthenticationEntry child inside an AuthenticationEntryArray wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetReturnURLResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    ''' <summary>
    ''' Plain optional string. Nothing leaves ApplicationDisplayName out of the output.
    ''' </summary>
    Private applicationDisplayNameField As String
    
    Private authenticationEntryArrayField() As AuthenticationEntryType
    
    Public Property ApplicationDisplayName() As String
        Get
            Return Me.applicationDisplayNameField
        End Get
        Set
            Me.applicationDisplayNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("AuthenticationEntry", IsNullable:=false)>  _
    Public Property AuthenticationEntryArray() As AuthenticationEntryType()
        Get
            Return Me.authenticationEntryArrayField
        End Get
        Set
            Me.authenticationEntryArrayField = value
        End Set
    End Property
End Class

''' <summary>
''' Does not inherit AbstractResponseType; it appears only as an array element inside
''' GetReturnURLResponseType. Its Any member collects child elements that match none of the named
''' properties, so unknown content is kept and written back instead of being dropped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AuthenticationEntryType
    
    ''' <summary>
    ''' Together with the next two URL fields, it is marked xs:anyURI through DataType on its
    ''' property. The field itself still holds a plain String.
    ''' </summary>
    Private acceptURLField As String
    
    Private privacyPolicyURLField As String
    
    Private rejectURLField As String
    
    Private ruNameField As String
    
    Private tokenReturnMethodField As TokenReturnMethodCodeType
    
    ''' <summary>
    ''' Controls whether TokenReturnMethod is written at all. It is set True on read only when that
    ''' element is present.
    ''' </summary>
    Private tokenReturnMethodFieldSpecified As Boolean
    
    ''' <summary>
    ''' Receives every child element that no property above matches. On write, these elements are
    ''' emitted as they were stored.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property AcceptURL() As String
        Get
            Return Me.acceptURLField
        End Get
        Set
            Me.acceptURLField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property PrivacyPolicyURL() As String
        Get
            Return Me.privacyPolicyURLField
        End Get
        Set
            Me.privacyPolicyURLField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property RejectURL() As String
        Get
            Return Me.rejectURLField
        End Get
        Set
            Me.rejectURLField = value
        End Set
    End Property
    
    Public Property RuName() As String
        Get
            Return Me.ruNameField
        End Get
        Set
            Me.ruNameField = value
        End Set
    End Property
    
    Public Property TokenReturnMethod() As TokenReturnMethodCodeType
        Get
            Return Me.tokenReturnMethodField
        End Get
        Set
            Me.tokenReturnMethodField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TokenReturnMethodSpecified() As Boolean
        Get
            Return Me.tokenReturnMethodFieldSpecified
        End Get
        Set
            Me.tokenReturnMethodFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAnyElement with no name filter catches every unmatched element. Adding a new named
    ''' property changes which elements end up here.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups five independent recommendation blocks. Each is optional, and Nothing omits that block
''' from the output.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetRecommendationsResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    Private listingAnalyzerRecommendationsField As ListingAnalyzerRecommendationsType
    
    Private sIFFTASRecommendationsField As SIFFTASRecommendationsType
    
    Private pricingRecommendationsField As PricingRecommendationsType
    
    Private attributeRecommendationsField As AttributeRecommendationsType
    
    ''' <summary>
    ''' The only array in this class. It is wrapped as ProductRecommendations with one Product child
    ''' per ProductInfoType.
    ''' </summary>
    Private productRecommendationsField() As ProductInfoType
    
    Public Property ListingAnalyzerRecommendations() As ListingAnalyzerRecommendationsType
        Get
            Return Me.listingAnalyzerRecommendationsField
        End Get
        Set
            Me.listingAnalyzerRecommendationsField = value
        End Set
    End Property
    
    Public Property SIFFTASRecommendations() As SIFFTASRecommendationsType
        Get
            Return Me.sIFFTASRecommendationsField
        End Get
        Set
            Me.sIFFTASRecommendationsField = value
        End Set
    End Property
    
    Public Property PricingRecommendations() As PricingRecommendationsType
        Get
            Return Me.pricingRecommendationsField
        End Get
        Set
            Me.pricingRecommendationsField = value
        End Set
    End Property
    
    Public Property AttributeRecommendations() As AttributeRecommendationsType
        Get
            Return Me.attributeRecommendationsField
        End Get
        Set
            Me.attributeRecommendationsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Product", IsNullable:=false)>  _
    Public Property ProductRecommendations() As ProductInfoType()
        Get
            Return Me.productRecommendationsField
        End Get
        Set
            Me.productRecommendationsField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps PromotionRuleType entries in a PromotionRuleArray element, one PromotionRule child each.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetPromotionRulesResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    Private promotionRuleArrayField() As PromotionRuleType
    
    <System.Xml.Serialization.XmlArrayItemAttribute("PromotionRule", IsNullable:=false)>  _
    Public Property PromotionRuleArray() As PromotionRuleType()
        Get
            Return Me.promotionRuleArrayField
        End Get
        Set
            Me.promotionRuleArrayField = value
        End Set
    End Property
End Class

''' <summary>
''' Each rule pairs a promoted side (items, store category, site category ID, keywords) with a
''' referring side (item ID, store category, site category ID, keywords), plus scheme and method
''' values. No property enforces which combination is filled, and every member is optional.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class PromotionRuleType
    
    ''' <summary>
    ''' Flattened: each PromotedItemType becomes a PromotedItem element directly under the rule,
    ''' with no wrapper. A Nothing array and a zero-length array both write nothing.
    ''' </summary>
    Private promotedItemField() As PromotedItemType
    
    Private siteIDField As SiteCodeType
    
    Private siteIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' The store category IDs are Integer and need Specified flags. The matching site category IDs,
    ''' promotedeBayCategoryIDField and referringeBayCategoryIDField, are strings and are simply
    ''' omitted when Nothing.
    ''' </summary>
    Private promotedStoreCategoryIDField As Integer
    
    Private promotedStoreCategoryIDFieldSpecified As Boolean
    
    Private promotedeBayCategoryIDField As String
    
    Private promotedKeywordsField As String
    
    Private referringItemIDField As String
    
    Private referringStoreCategoryIDField As Integer
    
    Private referringStoreCategoryIDFieldSpecified As Boolean
    
    Private referringeBayCategoryIDField As String
    
    Private referringKeywordsField As String
    
    ''' <summary>
    ''' Both promotionSchemeField and promotionMethodField are gated by their own Specified flags.
    ''' Each value is written only when its own flag is True.
    ''' </summary>
    Private promotionSchemeField As PromotionSchemeCodeType
    
    Private promotionSchemeFieldSpecified As Boolean
    
    Private promotionMethodField As PromotionMethodCodeType
    
    Private promotionMethodFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like AuthenticationEntryType, the rule keeps unmatched child elements here so they survive a
    ''' read-and-write cycle.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Using XmlElementAttribute on an array property is what removes the wrapper element.
    ''' Switching to XmlArrayItem would change the XML shape that readers expect.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PromotedItem")>  _
    Public Property PromotedItem() As PromotedItemType()
        Get
            Return Me.promotedItemField
        End Get
        Set
            Me.promotedItemField = value
        End Set
    End Property
    
    Public Property SiteID() As SiteCodeType
        Get
            Return Me.siteIDField
        End Get
        Set
            Me.siteIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' SiteID is written only while this flag is True. Setting SiteID alone, or leaving the flag
    ''' True after clearing intent, controls the output here, not the SiteID value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SiteIDSpecified() As Boolean
        Get
            Return Me.siteIDFieldSpecified
        End Get
        Set
            Me.siteIDFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: PromotedStoreCategoryID = 42 with PromotedStoreCategoryIDSpecified False writes no
    ''' element. Setting the flag to True writes a PromotedStoreCategoryID element containing 42.
    ''' </summary>
    Public Property PromotedStoreCategoryID() As Integer
        Get
            Return Me.promotedStoreCategoryIDField
        End Get
        Set
            Me.promotedStoreCategoryIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PromotedStoreCategoryIDSpecified() As Boolean
        Get
            Return Me.promotedStoreCategoryIDFieldSpecified
        End Get
        Set
            Me.promotedStoreCategoryIDFieldSpecified = value
        End Set
    End Property
    
    Public Property PromotedeBayCategoryID() As String
        Get
            Return Me.promotedeBayCategoryIDField
        End Get
        Set
            Me.promotedeBayCategoryIDField = value
        End Set
    End Property
    
    Public Property PromotedKeywords() As String
        Get
            Return Me.promotedKeywordsField
        End Get
        Set
            Me.promotedKeywordsField = value
        End Set
    End Property
    
    Public Property ReferringItemID() As String
        Get
            Return Me.referringItemIDField
        End Get
        Set
            Me.referringItemIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Behaves the same as PromotedStoreCategoryID. The value and ReferringStoreCategoryIDSpecified
    ''' must be set together for the element to appear.
    ''' </summary>
    Public Property ReferringStoreCategoryID() As Integer
        Get
            Return Me.referringStoreCategoryIDField
        End Get
        Set
            Me.referringStoreCategoryIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReferringStoreCategoryIDSpecified() As Boolean
        Get
            Return Me.referringStoreCategoryIDFieldSpecified
        End Get
        Set
            Me.referringStoreCategoryIDFieldSpecified = value
        End Set
    End Property
    
    Public Property ReferringeBayCategoryID() As String
        Get
            Return Me.referringeBayCategoryIDField
        End Get
        Set
            Me.referringeBayCategoryIDField = value
        End Set
    End Property
    
    Public Property ReferringKeywords() As String
        Get
            Return Me.referringKeywordsField
        End Get
        Set
            Me.referringKeywordsField = value
        End Set
    End Property
    
    Public Property PromotionScheme() As PromotionSchemeCodeType
        Get
            Return Me.promotionSchemeField
        End Get
        Set
            Me.promotionSchemeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PromotionSchemeSpecified() As Boolean
        Get
            Return Me.promotionSchemeFieldSpecified
        End Get
        Set
            Me.promotionSchemeFieldSpecified = value
        End Set
    End Property
    
    Public Property PromotionMethod() As PromotionMethodCodeType
        Get
            Return Me.promotionMethodField
        End Get
        Set
            Me.promotionMethodField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PromotionMethodSpecified() As Boolean
        Get
            Return Me.promotionMethodFieldSpecified
        End Get
        Set
            Me.promotionMethodFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Order among the named elements and these captured ones is not tracked by any field. Only the
    ''' element contents are held.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' Returns a single string payload, ProductSellingPagesData, held as text. Nothing here parses or
''' checks its content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetProductSellingPagesResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    Private productSellingPagesDataField As String
    
    Public Property ProductSellingPagesData() As String
        Get
            Return Me.productSellingPagesDataField
        End Get
        Set
            Me.productSellingPagesDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Both arrays are flattened. DataElementSets and ProductSearchResult elements repeat directly
''' under the response, with no container elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetProductSearchResultsResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    Private dataElementSetsField() As DataElementSetType
    
    Private productSearchResultField() As ProductSearchResultType
    
    <System.Xml.Serialization.XmlElementAttribute("DataElementSets")>  _
    Public Property DataElementSets() As DataElementSetType()
        Get
            Return Me.dataElementSetsField
        End Get
        Set
            Me.dataElementSetsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ProductSearchResult")>  _
    Public Property ProductSearchResult() As ProductSearchResultType()
        Get
            Return Me.productSearchResultField
        End Get
        Set
            Me.productSearchResultField = value
        End Set
    End Property
End Class

''' <summary>
''' AttributeSystemVersion is a plain string. ProductSearchPage entries are flattened the same way
''' as the arrays in GetProductSearchResultsResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetProductSearchPageResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    Private attributeSystemVersionField As String
    
    Private productSearchPageField() As ProductSearchPageType
    
    Public Property AttributeSystemVersion() As String
        Get
            Return Me.attributeSystemVersionField
        End Get
        Set
            Me.attributeSystemVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ProductSearchPage")>  _
    Public Property ProductSearchPage() As ProductSearchPageType()
        Get
            Return Me.productSearchPageField
        End Get
        Set
            Me.productSearchPageField = value
        End Set
    End Property
End Class

''' <summary>
''' XSLFile entries repeat directly under the response, one element per XSLFileType, with no
''' wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetProductFinderXSLResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    Private xSLFileField() As XSLFileType
    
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
''' Both members are strings. ProductFinderData is kept as text and is not parsed here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetProductFinderResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    Private attributeSystemVersionField As String
    
    Private productFinderDataField As String
    
    Public Property AttributeSystemVersion() As String
        Get
            Return Me.attributeSystemVersionField
        End Get
        Set
            Me.attributeSystemVersionField = value
        End Set
    End Property
    
    Public Property ProductFinderData() As String
        Get
            Return Me.productFinderDataField
        End Get
        Set
            Me.productFinderDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Uses EntriesPerPage and HasMoreEntries rather than ItemsPerPage and HasMoreItems. It carries two
''' wrapped arrays (ItemArray with Item children, ProductArray with Product children) plus an
''' optional Histogram element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSearchResultsExpressResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    Private histogramField As DomainHistogramType
    
    Private itemArrayField() As ItemType
    
    Private productArrayField() As ExpressProductType
    
    ''' <summary>
    ''' Example: an EntriesPerPage element of 50 gives entriesPerPageField = 50 and
    ''' entriesPerPageFieldSpecified = True. If the element is missing, these stay 0 and False.
    ''' </summary>
    Private entriesPerPageField As Integer
    
    Private entriesPerPageFieldSpecified As Boolean
    
    Private pageNumberField As Integer
    
    Private pageNumberFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like HasMoreItems in GetSearchResultsResponseType, this has no Specified flag. It is always
    ''' serialized, and False is what an absent element reads as.
    ''' </summary>
    Private hasMoreEntriesField As Boolean
    
    Public Property Histogram() As DomainHistogramType
        Get
            Return Me.histogramField
        End Get
        Set
            Me.histogramField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
    Public Property ItemArray() As ItemType()
        Get
            Return Me.itemArrayField
        End Get
        Set
            Me.itemArrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a ProductArray wrapper with Product children. A Nothing array omits the
    ''' wrapper, and a zero-length array writes it empty.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Product", IsNullable:=false)>  _
    Public Property ProductArray() As ExpressProductType()
        Get
            Return Me.productArrayField
        End Get
        Set
            Me.productArrayField = value
        End Set
    End Property
    
    Public Property EntriesPerPage() As Integer
        Get
            Return Me.entriesPerPageField
        End Get
        Set
            Me.entriesPerPageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EntriesPerPageSpecified() As Boolean
        Get
            Return Me.entriesPerPageFieldSpecified
        End Get
        Set
            Me.entriesPerPageFieldSpecified = value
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PageNumberSpecified() As Boolean
        Get
            Return Me.pageNumberFieldSpecified
        End Get
        Set
            Me.pageNumberFieldSpecified = value
        End Set
    End Property
    
    Public Property HasMoreEntries() As Boolean
        Get
            Return Me.hasMoreEntriesField
        End Get
        Set
            Me.hasMoreEntriesField = value
        End Set
    End Property
End Class

''' <summary>
''' Same paging layout as GetSellerListResponseType, but here the payment list is flattened rather
''' than wrapped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSellerPaymentsResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    Private paginationResultField As PaginationResultType
    
    Private hasMorePaymentsField As Boolean
    
    Private hasMorePaymentsFieldSpecified As Boolean
    
    ''' <summary>
    ''' SellerPayment entries are repeated SellerPayment elements directly under the response. This
    ''' differs from ItemArray in GetSellerListResponseType, which has a container.
    ''' </summary>
    Private sellerPaymentField() As SellerPaymentType
    
    Private paymentsPerPageField As Integer
    
    Private paymentsPerPageFieldSpecified As Boolean
    
    Private pageNumberField As Integer
    
    Private pageNumberFieldSpecified As Boolean
    
    ''' <summary>
    ''' Not derived from SellerPayment's length; the two are set and serialized separately.
    ''' </summary>
    Private returnedPaymentCountActualField As Integer
    
    Private returnedPaymentCountActualFieldSpecified As Boolean
    
    Public Property PaginationResult() As PaginationResultType
        Get
            Return Me.paginationResultField
        End Get
        Set
            Me.paginationResultField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning True here is not enough to emit the element. HasMorePaymentsSpecified must also be
    ''' True, or HasMorePayments is left out.
    ''' </summary>
    Public Property HasMorePayments() As Boolean
        Get
            Return Me.hasMorePaymentsField
        End Get
        Set
            Me.hasMorePaymentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasMorePaymentsSpecified() As Boolean
        Get
            Return Me.hasMorePaymentsFieldSpecified
        End Get
        Set
            Me.hasMorePaymentsFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("SellerPayment")>  _
    Public Property SellerPayment() As SellerPaymentType()
        Get
            Return Me.sellerPaymentField
        End Get
        Set
            Me.sellerPaymentField = value
        End Set
    End Property
    
    Public Property PaymentsPerPage() As Integer
        Get
            Return Me.paymentsPerPageField
        End Get
        Set
            Me.paymentsPerPageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentsPerPageSpecified() As Boolean
        Get
            Return Me.paymentsPerPageFieldSpecified
        End Get
        Set
            Me.paymentsPerPageFieldSpecified = value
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PageNumberSpecified() As Boolean
        Get
            Return Me.pageNumberFieldSpecified
        End Get
        Set
            Me.pageNumberFieldSpecified = value
        End Set
    End Property
    
    Public Property ReturnedPaymentCountActual() As Integer
        Get
            Return Me.returnedPaymentCountActualField
        End Get
        Set
            Me.returnedPaymentCountActualField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set this to True alongside ReturnedPaymentCountActual when building a response. Otherwise a
    ''' nonzero count such as 10 is still dropped from the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReturnedPaymentCountActualSpecified() As Boolean
        Get
            Return Me.returnedPaymentCountActualFieldSpecified
        End Get
        Set
            Me.returnedPaymentCountActualFieldSpecified = value
        End Set
    End Property
End Class
