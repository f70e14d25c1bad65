''' <summary>
''' Plain data holders that the .NET XmlSerializer maps to and from elements in the
''' urn:ebay:apis:eBLBaseComponents namespace. They cover price ranges, product searches, item and
''' transaction ID pairs, reminder and item-list options, selections, modified fields,
''' recommendation requests, proximity searches, bid approvals and a member-message request. Each
''' public property reads or writes one private backing field with no checks, so Nothing, zero and
''' negative values are stored and serialized exactly as given. Optional value-type members are
''' paired with an XmlIgnore'd ...Specified Boolean: the serializer writes the element only when
''' that flag is True, and sets the flag True when it reads the element from XML. Most classes also
''' keep an Any array that catches child elements matching no declared member, and types nest
''' through properties, as when BidApprovalArrayType holds BidApprovalType entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class PriceRangeFilterType

    ''' <summary>
    ''' MaxPrice and MinPrice are reference types with no Specified flag, so the serializer omits
    ''' either element whenever its field is Nothing, which leaves one end of the range open;
    ''' nothing here checks that MinPrice does not exceed MaxPrice.
    ''' </summary>
    Private maxPriceField As AmountType

    Private minPriceField As AmountType

    ''' <summary>
    ''' Filled during deserialization with any child elements that match neither MaxPrice nor
    ''' MinPrice, and written back out on serialization, so unrecognised content survives a
    ''' read-then-write round trip; stays Nothing when there are none.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement

    Public Property MaxPrice() As AmountType
        Get
            Return Me.maxPriceField
        End Get
        Set
            Me.maxPriceField = value
        End Set
    End Property

    Public Property MinPrice() As AmountType
        Get
            Return Me.minPriceField
        End Get
        Set
            Me.minPriceField = value
        End Set
    End Property

    ''' <summary>
    ''' With no name or namespace given, XmlAnyElement accepts every unmatched element, so an
    ''' element this class does not declare lands here instead of being lost.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Returns the stored array itself, so changing its elements through the returned
            ' reference changes this object too.
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' Search criteria for products, with four optional value members (ProductFinderID,
''' SortAttributeID, MaxChildrenPerFamily, AvailableItemsOnly) gated by Specified flags, and
''' strings, arrays and Pagination that are simply left out when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ProductSearchType

    Private productSearchIDField As String

    ''' <summary>
    ''' AttributeSetID has no Specified partner, so it is always serialized; a fresh instance writes
    ''' &lt;AttributeSetID&gt;0&lt;/AttributeSetID&gt; even if the caller never set it.
    ''' </summary>
    Private attributeSetIDField As Integer

    Private productFinderIDField As Integer

    ''' <summary>
    ''' Gate for ProductFinderID: with ProductFinderID = 12 and this False, no element is written;
    ''' setting it True emits &lt;ProductFinderID&gt;12&lt;/ProductFinderID&gt;. After
    ''' deserialization it tells an explicit 0 apart from an absent element.
    ''' </summary>
    Private productFinderIDFieldSpecified As Boolean

    Private productIDField As String

    Private sortAttributeIDField As Integer

    ''' <summary>
    ''' Must be set True alongside SortAttributeID, in either order, before serializing, or the sort
    ''' attribute is silently left out of the XML.
    ''' </summary>
    Private sortAttributeIDFieldSpecified As Boolean

    Private maxChildrenPerFamilyField As Integer

    ''' <summary>
    ''' Same pattern for MaxChildrenPerFamily: a value such as 3 is only sent when this flag is
    ''' True.
    ''' </summary>
    Private maxChildrenPerFamilyFieldSpecified As Boolean

    Private searchAttributesField() As SearchAttributesType

    Private paginationField As PaginationType

    Private availableItemsOnlyField As Boolean

    ''' <summary>
    ''' AvailableItemsOnly needs this flag because False is itself meaningful: with
    ''' AvailableItemsOnly False and this True,
    ''' &lt;AvailableItemsOnly&gt;false&lt;/AvailableItemsOnly&gt; is sent, while with this False no
    ''' element appears at all.
    ''' </summary>
    Private availableItemsOnlyFieldSpecified As Boolean

    ''' <summary>
    ''' A Nothing string writes no QueryKeywords element; the text is passed through without
    ''' trimming or length checks.
    ''' </summary>
    Private queryKeywordsField As String

    Private characteristicSetIDsField() As String

    Private anyField() As System.Xml.XmlElement

    Public Property ProductSearchID() As String
        Get
            Return Me.productSearchIDField
        End Get
        Set
            Me.productSearchIDField = value
        End Set
    End Property

    Public Property AttributeSetID() As Integer
        Get
            Return Me.attributeSetIDField
        End Get
        Set
            Me.attributeSetIDField = value
        End Set
    End Property

    Public Property ProductFinderID() As Integer
        Get
            Return Me.productFinderIDField
        End Get
        Set
            Me.productFinderIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProductFinderIDSpecified() As Boolean
        Get
            Return Me.productFinderIDFieldSpecified
        End Get
        Set
            Me.productFinderIDFieldSpecified = value
        End Set
    End Property

    Public Property ProductID() As String
        Get
            Return Me.productIDField
        End Get
        Set
            Me.productIDField = value
        End Set
    End Property

    Public Property SortAttributeID() As Integer
        Get
            Return Me.sortAttributeIDField
        End Get
        Set
            Me.sortAttributeIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortAttributeIDSpecified() As Boolean
        Get
            Return Me.sortAttributeIDFieldSpecified
        End Get
        Set
            Me.sortAttributeIDFieldSpecified = value
        End Set
    End Property

    Public Property MaxChildrenPerFamily() As Integer
        Get
            Return Me.maxChildrenPerFamilyField
        End Get
        Set
            Me.maxChildrenPerFamilyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxChildrenPerFamilySpecified() As Boolean
        Get
            Return Me.maxChildrenPerFamilyFieldSpecified
        End Get
        Set
            Me.maxChildrenPerFamilyFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlElement on an array writes each entry as its own SearchAttributes element directly under
    ''' the parent, with no wrapper: two entries give two sibling SearchAttributes elements, and a
    ''' Nothing or empty array gives none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SearchAttributes")>  _
    Public Property SearchAttributes() As SearchAttributesType()
        Get
            Return Me.searchAttributesField
        End Get
        Set
            Me.searchAttributesField = value
        End Set
    End Property

    ''' <summary>
    ''' Pagination has no Specified flag; it is written whenever it is not Nothing.
    ''' </summary>
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property

    Public Property AvailableItemsOnly() As Boolean
        Get
            Return Me.availableItemsOnlyField
        End Get
        Set
            Me.availableItemsOnlyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AvailableItemsOnlySpecified() As Boolean
        Get
            Return Me.availableItemsOnlyFieldSpecified
        End Get
        Set
            Me.availableItemsOnlyFieldSpecified = value
        End Set
    End Property

    Public Property QueryKeywords() As String
        Get
            Return Me.queryKeywordsField
        End Get
        Set
            Me.queryKeywordsField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArrayItem produces a wrapper: {"a","b"} becomes
    ''' &lt;CharacteristicSetIDs&gt;&lt;ID&gt;a&lt;/ID&gt;&lt;ID&gt;b&lt;/ID&gt;&lt;/CharacteristicSetIDs&gt;.
    ''' IsNullable false means a Nothing entry is not written as an xsi:nil ID element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ID", IsNullable:=false)>  _
    Public Property CharacteristicSetIDs() As String()
        Get
            Return Me.characteristicSetIDsField
        End Get
        Set
            Me.characteristicSetIDsField = value
        End Set
    End Property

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
''' Pairs an item ID with a transaction ID, both held as strings; either is left out of the XML when
''' Nothing, and the class does not require both together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ItemTransactionIDType

    Private itemIDField As String

    Private transactionIDField As String

    Private anyField() As System.Xml.XmlElement

    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property

    Public Property TransactionID() As String
        Get
            Return Me.transactionIDField
        End Get
        Set
            Me.transactionIDField = value
        End Set
    End Property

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
''' Holds only two optional value members, each gated by its own Specified flag. There is no Any
''' array, so unmatched child elements read from XML are not kept on this object and do not survive
''' a round trip.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ReminderCustomizationType

    Private durationInDaysField As Integer

    ''' <summary>
    ''' DurationInDays = 7 with this flag False writes nothing, not 7 and not 0; only when True is
    ''' &lt;DurationInDays&gt;7&lt;/DurationInDays&gt; emitted.
    ''' </summary>
    Private durationInDaysFieldSpecified As Boolean

    Private includeField As Boolean

    ''' <summary>
    ''' Include False with IncludeSpecified True writes &lt;Include&gt;false&lt;/Include&gt;; with
    ''' both False no Include element is written.
    ''' </summary>
    Private includeFieldSpecified As Boolean

    Public Property DurationInDays() As Integer
        Get
            Return Me.durationInDaysField
        End Get
        Set
            Me.durationInDaysField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationInDaysSpecified() As Boolean
        Get
            Return Me.durationInDaysFieldSpecified
        End Get
        Set
            Me.durationInDaysFieldSpecified = value
        End Set
    End Property

    Public Property Include() As Boolean
        Get
            Return Me.includeField
        End Get
        Set
            Me.includeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeSpecified() As Boolean
        Get
            Return Me.includeFieldSpecified
        End Get
        Set
            Me.includeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Options for one item list: five optional value members, each with its Specified flag, plus
''' Pagination and Any, which are written only when not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ItemListCustomizationType

    Private includeField As Boolean

    Private includeFieldSpecified As Boolean

    ''' <summary>
    ''' An enum field starts at the underlying value 0, so without ListingTypeSpecified the
    ''' serializer could not tell a deliberately chosen zero member from an unset one; the flag
    ''' alone decides whether ListingType is written.
    ''' </summary>
    Private listingTypeField As ListingTypeCodeType

    Private listingTypeFieldSpecified As Boolean

    ''' <summary>
    ''' Sort follows the same rule as ListingType: it is written, as the enum member's XML name,
    ''' only when SortSpecified is True.
    ''' </summary>
    Private sortField As ItemSortTypeCodeType

    Private sortFieldSpecified As Boolean

    Private durationInDaysField As Integer

    Private durationInDaysFieldSpecified As Boolean

    Private includeNotesField As Boolean

    ''' <summary>
    ''' IncludeNotes False is sent only when this flag is True; otherwise the element is left out.
    ''' </summary>
    Private includeNotesFieldSpecified As Boolean

    ''' <summary>
    ''' Ungated reference member: written whenever it is not Nothing, regardless of the Include
    ''' flag.
    ''' </summary>
    Private paginationField As PaginationType

    Private anyField() As System.Xml.XmlElement

    ''' <summary>
    ''' Setting Include alone sends nothing; IncludeSpecified must also be True when the object is
    ''' serialized.
    ''' </summary>
    Public Property Include() As Boolean
        Get
            Return Me.includeField
        End Get
        Set
            Me.includeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeSpecified() As Boolean
        Get
            Return Me.includeFieldSpecified
        End Get
        Set
            Me.includeFieldSpecified = value
        End Set
    End Property

    Public Property ListingType() As ListingTypeCodeType
        Get
            Return Me.listingTypeField
        End Get
        Set
            Me.listingTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ListingTypeSpecified() As Boolean
        Get
            Return Me.listingTypeFieldSpecified
        End Get
        Set
            Me.listingTypeFieldSpecified = value
        End Set
    End Property

    Public Property Sort() As ItemSortTypeCodeType
        Get
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortSpecified() As Boolean
        Get
            Return Me.sortFieldSpecified
        End Get
        Set
            Me.sortFieldSpecified = value
        End Set
    End Property

    Public Property DurationInDays() As Integer
        Get
            Return Me.durationInDaysField
        End Get
        Set
            Me.durationInDaysField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DurationInDaysSpecified() As Boolean
        Get
            Return Me.durationInDaysFieldSpecified
        End Get
        Set
            Me.durationInDaysFieldSpecified = value
        End Set
    End Property

    Public Property IncludeNotes() As Boolean
        Get
            Return Me.includeNotesField
        End Get
        Set
            Me.includeNotesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeNotesSpecified() As Boolean
        Get
            Return Me.includeNotesFieldSpecified
        End Get
        Set
            Me.includeNotesFieldSpecified = value
        End Set
    End Property

    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property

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
''' A selection with optional Include, Sort and MaxResults members, each gated by its Specified
''' flag, plus the Any catch-all for unmatched elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MyeBaySelectionType

    Private includeField As Boolean

    Private includeFieldSpecified As Boolean

    Private sortField As SortOrderCodeType

    Private sortFieldSpecified As Boolean

    ''' <summary>
    ''' Stored as given with no bound or sign check, so 0 or a negative count with
    ''' MaxResultsSpecified True is serialized unchanged.
    ''' </summary>
    Private maxResultsField As Integer

    Private maxResultsFieldSpecified As Boolean

    Private anyField() As System.Xml.XmlElement

    Public Property Include() As Boolean
        Get
            Return Me.includeField
        End Get
        Set
            Me.includeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeSpecified() As Boolean
        Get
            Return Me.includeFieldSpecified
        End Get
        Set
            Me.includeFieldSpecified = value
        End Set
    End Property

    Public Property Sort() As SortOrderCodeType
        Get
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortSpecified() As Boolean
        Get
            Return Me.sortFieldSpecified
        End Get
        Set
            Me.sortFieldSpecified = value
        End Set
    End Property

    Public Property MaxResults() As Integer
        Get
            Return Me.maxResultsField
        End Get
        Set
            Me.maxResultsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxResultsSpecified() As Boolean
        Get
            Return Me.maxResultsFieldSpecified
        End Get
        Set
            Me.maxResultsFieldSpecified = value
        End Set
    End Property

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
''' Describes one modified field as a free-text name plus a ModifyCodeType value, used as the
''' ModifiedFields entries of GetRecommendationsRequestContainerType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ModifiedFieldType

    ''' <summary>
    ''' Plain text; nothing here checks that it names a real member of any type.
    ''' </summary>
    Private fieldField As String

    Private modifyTypeField As ModifyCodeType

    ''' <summary>
    ''' ModifyType is written only when this is True; otherwise a receiver sees a field name with no
    ''' modify type.
    ''' </summary>
    Private modifyTypeFieldSpecified As Boolean

    Private anyField() As System.Xml.XmlElement

    Public Property Field() As String
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property

    Public Property ModifyType() As ModifyCodeType
        Get
            Return Me.modifyTypeField
        End Get
        Set
            Me.modifyTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ModifyTypeSpecified() As Boolean
        Get
            Return Me.modifyTypeFieldSpecified
        End Get
        Set
            Me.modifyTypeFieldSpecified = value
        End Set
    End Property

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
''' Request payload for recommendations. ListingFlow is its only value-type member and so the only
''' one with a Specified flag; every other member is a reference or array and is left out when
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetRecommendationsRequestContainerType

    Private listingFlowField As ListingFlowCodeType

    ''' <summary>
    ''' Because ListingFlow is an enum defaulting to value 0, this flag is what separates "not sent"
    ''' from "sent as the zero member".
    ''' </summary>
    Private listingFlowFieldSpecified As Boolean

    ''' <summary>
    ''' The item is a nested ItemType object serialized as a child element; omitted entirely when
    ''' Nothing.
    ''' </summary>
    Private itemField As ItemType

    Private externalProductIDField As ExternalProductIDType

    Private modifiedFieldsField() As ModifiedFieldType

    Private recommendationEngineField() As RecommendationEngineCodeType

    Private queryField As String

    Private correlationIDField As String

    Private deletedFieldField() As String

    Private anyField() As System.Xml.XmlElement

    Public Property ListingFlow() As ListingFlowCodeType
        Get
            Return Me.listingFlowField
        End Get
        Set
            Me.listingFlowField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ListingFlowSpecified() As Boolean
        Get
            Return Me.listingFlowFieldSpecified
        End Get
        Set
            Me.listingFlowFieldSpecified = value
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

    Public Property ExternalProductID() As ExternalProductIDType
        Get
            Return Me.externalProductIDField
        End Get
        Set
            Me.externalProductIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Each ModifiedFieldType entry becomes its own ModifiedFields element directly under the
    ''' parent, with no wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ModifiedFields")>  _
    Public Property ModifiedFields() As ModifiedFieldType()
        Get
            Return Me.modifiedFieldsField
        End Get
        Set
            Me.modifiedFieldsField = value
        End Set
    End Property

    ''' <summary>
    ''' Each enum value in the array is written as a separate RecommendationEngine element; no
    ''' Specified flag is needed, since a Nothing or empty array already produces no elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("RecommendationEngine")>  _
    Public Property RecommendationEngine() As RecommendationEngineCodeType()
        Get
            Return Me.recommendationEngineField
        End Get
        Set
            Me.recommendationEngineField = value
        End Set
    End Property

    Public Property Query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property

    ''' <summary>
    ''' Passed through as an opaque string; this class neither generates nor checks it.
    ''' </summary>
    Public Property CorrelationID() As String
        Get
            Return Me.correlationIDField
        End Get
        Set
            Me.correlationIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Each string becomes its own DeletedField element, repeated flat under the parent rather than
    ''' grouped in a wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DeletedField")>  _
    Public Property DeletedField() As String()
        Get
            Return Me.deletedFieldField
        End Get
        Set
            Me.deletedFieldField = value
        End Set
    End Property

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
''' Distance-from-postal-code criteria. MaxDistance has no Specified flag, so it is always
''' serialized and an unset instance sends 0; PostalCode is omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ProximitySearchType

    ''' <summary>
    ''' Not range-checked; a negative value is written as given.
    ''' </summary>
    Private maxDistanceField As Integer

    Private postalCodeField As String

    Private anyField() As System.Xml.XmlElement

    Public Property MaxDistance() As Integer
        Get
            Return Me.maxDistanceField
        End Get
        Set
            Me.maxDistanceField = value
        End Set
    End Property

    Public Property PostalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set
            Me.postalCodeField = value
        End Set
    End Property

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
''' One bidder's approval record: user ID, approved limit, decline comment and an optional Status
''' enum gated by StatusSpecified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class BidApprovalType

    Private userIDField As String

    ''' <summary>
    ''' AmountType reference; left out of the XML when Nothing, and nothing here ties it to Status.
    ''' </summary>
    Private approvedBiddingLimitField As AmountType

    Private declinedCommentField As String

    Private statusField As BidderStatusCodeType

    ''' <summary>
    ''' Status is written only when this is True; a freshly built approval therefore sends no Status
    ''' element.
    ''' </summary>
    Private statusFieldSpecified As Boolean

    Private anyField() As System.Xml.XmlElement

    Public Property UserID() As String
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
        End Set
    End Property

    Public Property ApprovedBiddingLimit() As AmountType
        Get
            Return Me.approvedBiddingLimitField
        End Get
        Set
            Me.approvedBiddingLimitField = value
        End Set
    End Property

    Public Property DeclinedComment() As String
        Get
            Return Me.declinedCommentField
        End Get
        Set
            Me.declinedCommentField = value
        End Set
    End Property

    Public Property Status() As BidderStatusCodeType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StatusSpecified() As Boolean
        Get
            Return Me.statusFieldSpecified
        End Get
        Set
            Me.statusFieldSpecified = value
        End Set
    End Property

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
''' Wraps a list of BidApprovalType entries for serialization as one element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class BidApprovalArrayType

    Private liveAuctionBidField() As BidApprovalType

    Private anyField() As System.Xml.XmlElement

    ''' <summary>
    ''' Three approvals produce three sibling LiveAuctionBid elements inside this type's element,
    ''' with no further wrapper; Nothing or an empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("LiveAuctionBid")>  _
    Public Property LiveAuctionBid() As BidApprovalType()
        Get
            Return Me.liveAuctionBidField
        End Get
        Set
            Me.liveAuctionBidField = value
        End Set
    End Property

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
''' Request container holding a correlation ID, an item ID and one MemberMessageType. All three are
''' references omitted when Nothing, and with no Any array, unmatched child elements in incoming XML
''' are not retained.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddMemberMessagesAAQToBidderRequestContainerType

    Private correlationIDField As String

    Private itemIDField As String

    ''' <summary>
    ''' Nested message object serialized as a MemberMessage child element; a Nothing value leaves it
    ''' out.
    ''' </summary>
    Private memberMessageField As MemberMessageType

    Public Property CorrelationID() As String
        Get
            Return Me.correlationIDField
        End Get
        Set
            Me.correlationIDField = value
        End Set
    End Property

    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property

    Public Property MemberMessage() As MemberMessageType
        Get
            Return Me.memberMessageField
        End Get
        Set
            Me.memberMessageField = value
        End Set
    End Property
End Class
