' Holds plain data classes that XmlSerializer maps to and from elements in the XML namespace given
' on each type: live auction catalogs and bids, bidder details, paginated transactions, listing
' recommendations, finance offers and feedback summaries. Each property reads or writes one
' private field with no checks, so the attributes alone decide what appears in the XML. Optional
' numbers and dates pair a value with a companion Specified flag, which the serializer checks
' before writing the value and sets to True when it reads one. Classes nest by reference: the
' recommendations container gathers the recommendation classes, ListingTipType holds a message and
' a field, BidderDetailType holds a LiveAuctionBidType, and FeedbackSummaryType holds arrays of
' FeedbackPeriodType. Most classes also keep an Any array that catches child elements they do not
' map.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class LiveAuctionCatalogType
    
    ''' <summary>
    ''' Integer defaults to 0, so a catalog read from XML with no UserCatalogID element still
    ''' reports 0 here. Only userCatalogIDFieldSpecified can tell a missing ID apart from a real 0.
    ''' </summary>
    Private userCatalogIDField As Integer
    
    ''' <summary>
    ''' Companion flag for userCatalogIDField. XmlSerializer writes the UserCatalogID element only
    ''' while this is True, and sets it to True when it reads that element. Setting UserCatalogID to
    ''' 5 while this stays False sends nothing.
    ''' </summary>
    Private userCatalogIDFieldSpecified As Boolean
    
    Private catalogNameField As String
    
    ''' <summary>
    ''' Kept as the array reference the caller gave. Nothing means no Schedule elements are written.
    ''' </summary>
    Private scheduleField() As ScheduleType
    
    ''' <summary>
    ''' Receives child elements that the serializer finds but cannot match to a mapped property, in
    ''' document order. They are written back out on serialization, so unknown content survives a
    ''' read followed by a write.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property UserCatalogID() As Integer
        Get
            Return Me.userCatalogIDField
        End Get
        Set
            ' No range or sign check is made. Any Integer, negatives included, is stored and later
            ' sent as given once the Specified flag is True.
            Me.userCatalogIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserCatalogIDSpecified() As Boolean
        Get
            Return Me.userCatalogIDFieldSpecified
        End Get
        Set
            ' Setting UserCatalogID never changes this flag, so callers that want the ID sent must
            ' assign True here as well.
            Me.userCatalogIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CatalogName() As String
        Get
            Return Me.catalogNameField
        End Get
        Set
            ' Nothing is stored as is, and XmlSerializer then leaves out the CatalogName element
            ' instead of writing an empty one.
            Me.catalogNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Schedule")>  _
    Public Property Schedule() As ScheduleType()
        Get
            ' Returns the stored array itself rather than a copy, so changing its items changes
            ' this catalog.
            Return Me.scheduleField
        End Get
        Set
            ' XmlElement("Schedule") puts no wrapper around the array. Each item is written as a
            ' sibling Schedule element directly inside the catalog element, and an empty array or
            ' Nothing produces no Schedule elements on output.
            Me.scheduleField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class LiveAuctionBidType
    
    ''' <summary>
    ''' AmountType reference. When it is Nothing, the RequestedBiddingLimit element is left out of
    ''' the output.
    ''' </summary>
    Private requestedBiddingLimitField As AmountType
    
    ''' <summary>
    ''' Defaults to the enum's zero value. That value is written only when
    ''' bidderStatusFieldSpecified is True, so a fresh object sends no status.
    ''' </summary>
    Private bidderStatusField As BidderStatusCodeType
    
    ''' <summary>
    ''' While this is False, BidderStatus is never serialized, whatever it holds. Reading a
    ''' BidderStatus element sets it to True.
    ''' </summary>
    Private bidderStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored separately from requestedBiddingLimitField. Nothing here compares the two amounts or
    ''' keeps one within the other.
    ''' </summary>
    Private approvedBiddingLimitField As AmountType
    
    Private declinedCommentField As String
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property RequestedBiddingLimit() As AmountType
        Get
            Return Me.requestedBiddingLimitField
        End Get
        Set
            Me.requestedBiddingLimitField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BidderStatus() As BidderStatusCodeType
        Get
            Return Me.bidderStatusField
        End Get
        Set
            ' This assignment leaves BidderStatusSpecified untouched, so sending a status takes
            ' both setters.
            Me.bidderStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BidderStatusSpecified() As Boolean
        Get
            Return Me.bidderStatusFieldSpecified
        End Get
        Set
            Me.bidderStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ApprovedBiddingLimit() As AmountType
        Get
            Return Me.approvedBiddingLimitField
        End Get
        Set
            Me.approvedBiddingLimitField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DeclinedComment() As String
        Get
            Return Me.declinedCommentField
        End Get
        Set
            ' Plain string with no length or content check. Nothing omits the DeclinedComment
            ' element.
            Me.declinedCommentField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            ' Replacing this array drops any unknown elements captured on read, and they will not
            ' appear when the bid is written again.
            Me.anyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class BidderDetailType
    
    Private userIDField As String
    
    ''' <summary>
    ''' Stored as any string. No format check is made on the address.
    ''' </summary>
    Private emailField As String
    
    ''' <summary>
    ''' Has its own Specified flag, as do the two unique counts below, so any mix of the three
    ''' numbers can be present in a message.
    ''' </summary>
    Private feedbackScoreField As Integer
    
    ''' <summary>
    ''' Example: FeedbackScore = 0 with this flag True writes a FeedbackScore element holding 0. The
    ''' same value with the flag False writes nothing, and a reader of that XML sees 0 with the flag
    ''' False.
    ''' </summary>
    Private feedbackScoreFieldSpecified As Boolean
    
    Private uniqueNegativeFeedbackCountField As Integer
    
    ''' <summary>
    ''' Independent of uniquePositiveFeedbackCountFieldSpecified. Sending only the negative count
    ''' leaves the positive one out of the XML.
    ''' </summary>
    Private uniqueNegativeFeedbackCountFieldSpecified As Boolean
    
    Private uniquePositiveFeedbackCountField As Integer
    
    Private uniquePositiveFeedbackCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nested bid. When it is Nothing, no LiveAuctionBidResult element is written; when it is set,
    ''' its own Specified flags decide which of its members appear inside it.
    ''' </summary>
    Private liveAuctionBidResultField As LiveAuctionBidType
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property UserID() As String
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FeedbackScore() As Integer
        Get
            Return Me.feedbackScoreField
        End Get
        Set
            Me.feedbackScoreField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FeedbackScoreSpecified() As Boolean
        Get
            Return Me.feedbackScoreFieldSpecified
        End Get
        Set
            ' Reading XML that contains a FeedbackScore element sets this flag to True, which lets
            ' callers check presence before trusting FeedbackScore.
            Me.feedbackScoreFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UniqueNegativeFeedbackCount() As Integer
        Get
            Return Me.uniqueNegativeFeedbackCountField
        End Get
        Set
            Me.uniqueNegativeFeedbackCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UniqueNegativeFeedbackCountSpecified() As Boolean
        Get
            Return Me.uniqueNegativeFeedbackCountFieldSpecified
        End Get
        Set
            Me.uniqueNegativeFeedbackCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UniquePositiveFeedbackCount() As Integer
        Get
            Return Me.uniquePositiveFeedbackCountField
        End Get
        Set
            Me.uniquePositiveFeedbackCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UniquePositiveFeedbackCountSpecified() As Boolean
        Get
            Return Me.uniquePositiveFeedbackCountFieldSpecified
        End Get
        Set
            Me.uniquePositiveFeedbackCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LiveAuctionBidResult() As LiveAuctionBidType
        Get
            Return Me.liveAuctionBidResultField
        End Get
        Set
            ' Stores the reference given, so changes made to that LiveAuctionBidType through
            ' another variable also show here.
            Me.liveAuctionBidResultField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class PaginatedTransactionArrayType
    
    ''' <summary>
    ''' Written inside a TransactionArray wrapper element, with each item as a Transaction child.
    ''' With IsNullable False, Nothing entries in the array are skipped instead of written as nil
    ''' elements.
    ''' </summary>
    Private transactionArrayField() As TransactionType
    
    ''' <summary>
    ''' Unlike most classes here, this one has no Any array, so child elements it does not map are
    ''' not kept on read. Nothing checks that this pagination data agrees with the number of
    ''' transactions held.
    ''' </summary>
    Private paginationResultField As PaginationResultType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Transaction", IsNullable:=false)>  _
    Public Property TransactionArray() As TransactionType()
        Get
            Return Me.transactionArrayField
        End Get
        Set
            ' Nothing writes no TransactionArray wrapper at all, while an empty array writes an
            ' empty wrapper element. Readers of the XML can see that difference.
            Me.transactionArrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaginationResult() As PaginationResultType
        Get
            Return Me.paginationResultField
        End Get
        Set
            Me.paginationResultField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AttributeRecommendationsType
    
    ''' <summary>
    ''' Uses the wrapper layout of the transaction array: an AttributeSetArray element holding
    ''' AttributeSet items, with Nothing entries left out.
    ''' </summary>
    Private attributeSetArrayField() As AttributeSetType
    
    ''' <summary>
    ''' Keeps unmapped children so they are not lost when the recommendations are serialized again.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("AttributeSet", IsNullable:=false)>  _
    Public Property AttributeSetArray() As AttributeSetType()
        Get
            Return Me.attributeSetArrayField
        End Get
        Set
            Me.attributeSetArrayField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ProductInfoType
    
    ''' <summary>
    ''' Held apart from averageSoldPriceField. No code here relates the two averages or checks their
    ''' currencies.
    ''' </summary>
    Private averageStartPriceField As AmountType
    
    Private averageSoldPriceField As AmountType
    
    ''' <summary>
    ''' ProductInfoType has no Any array, so extra children inside a product element are not kept.
    ''' </summary>
    Private titleField As String
    
    ''' <summary>
    ''' Written as an XML attribute on the product element rather than as a child element, because
    ''' of XmlAttribute on productInfoID. Nothing leaves the attribute off.
    ''' </summary>
    Private productInfoIDField As String
    
    '''<remarks/>
    Public Property AverageStartPrice() As AmountType
        Get
            Return Me.averageStartPriceField
        End Get
        Set
            Me.averageStartPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AverageSoldPrice() As AmountType
        Get
            Return Me.averageSoldPriceField
        End Get
        Set
            Me.averageSoldPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property productInfoID() As String
        Get
            ' XmlAttribute is given no name, so the serializer uses the property name
            ' productInfoID, lowercase first letter included, as the attribute name. Renaming the
            ' property changes the XML.
            Return Me.productInfoIDField
        End Get
        Set
            Me.productInfoIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class PricingRecommendationsType
    
    ''' <summary>
    ''' Holds one product, while ProductRecommendations in the container holds an array of the same
    ''' type.
    ''' </summary>
    Private productInfoField As ProductInfoType
    
    '''<remarks/>
    Public Property ProductInfo() As ProductInfoType
        Get
            Return Me.productInfoField
        End Get
        Set
            ' No Specified flag exists for a reference like this. Setting Nothing is enough to
            ' omit the ProductInfo element.
            Me.productInfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SIFFTASRecommendationsType
    
    ''' <summary>
    ''' Same layout as AttributeRecommendationsType.AttributeSetArray: an AttributeSetArray wrapper
    ''' with AttributeSet items. The two classes differ only in the type name they map.
    ''' </summary>
    Private attributeSetArrayField() As AttributeSetType
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("AttributeSet", IsNullable:=false)>  _
    Public Property AttributeSetArray() As AttributeSetType()
        Get
            Return Me.attributeSetArrayField
        End Get
        Set
            Me.attributeSetArrayField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ListingTipFieldType
    
    ''' <summary>
    ''' Identifier kept as a string. It is not parsed or matched against anything in this class.
    ''' </summary>
    Private listingTipFieldIDField As String
    
    Private fieldTipField As String
    
    Private currentFieldTextField As String
    
    ''' <summary>
    ''' Both the text and the value stay strings. No parsing or conversion of the value happens
    ''' here.
    ''' </summary>
    Private currentFieldValueField As String
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property ListingTipFieldID() As String
        Get
            Return Me.listingTipFieldIDField
        End Get
        Set
            Me.listingTipFieldIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FieldTip() As String
        Get
            Return Me.fieldTipField
        End Get
        Set
            Me.fieldTipField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CurrentFieldText() As String
        Get
            Return Me.currentFieldTextField
        End Get
        Set
            Me.currentFieldTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CurrentFieldValue() As String
        Get
            Return Me.currentFieldValueField
        End Get
        Set
            Me.currentFieldValueField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ListingTipMessageType
    
    ''' <summary>
    ''' Stored as a string, unrelated to listingTipIDField in ListingTipType except through the
    ''' nesting of the objects.
    ''' </summary>
    Private listingTipMessageIDField As String
    
    Private shortMessageField As String
    
    ''' <summary>
    ''' Holds the longer text beside shortMessageField. Nothing enforces any length relation between
    ''' them.
    ''' </summary>
    Private longMessageField As String
    
    ''' <summary>
    ''' Plain string. It is not checked, combined with a base address or resolved here.
    ''' </summary>
    Private helpURLPathField As String
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property ListingTipMessageID() As String
        Get
            Return Me.listingTipMessageIDField
        End Get
        Set
            Me.listingTipMessageIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShortMessage() As String
        Get
            Return Me.shortMessageField
        End Get
        Set
            Me.shortMessageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LongMessage() As String
        Get
            Return Me.longMessageField
        End Get
        Set
            Me.longMessageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HelpURLPath() As String
        Get
            Return Me.helpURLPathField
        End Get
        Set
            Me.helpURLPathField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ListingTipType
    
    Private listingTipIDField As String
    
    ''' <summary>
    ''' A priority of 0 and a missing priority look the same through Priority; only
    ''' PrioritySpecified tells them apart. No code here sorts tips by this number.
    ''' </summary>
    Private priorityField As Integer
    
    ''' <summary>
    ''' Set to True when a Priority element is read, and it must be True for Priority to be written.
    ''' </summary>
    Private priorityFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nested message object. Nothing omits the Message element, and its own Any array keeps its
    ''' unknown children.
    ''' </summary>
    Private messageField As ListingTipMessageType
    
    ''' <summary>
    ''' Nested field object, independent of messageField, so a tip can carry either one, both or
    ''' neither.
    ''' </summary>
    Private fieldField As ListingTipFieldType
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property ListingTipID() As String
        Get
            Return Me.listingTipIDField
        End Get
        Set
            Me.listingTipIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Priority() As Integer
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PrioritySpecified() As Boolean
        Get
            Return Me.priorityFieldSpecified
        End Get
        Set
            Me.priorityFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Message() As ListingTipMessageType
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Field() As ListingTipFieldType
        Get
            Return Me.fieldField
        End Get
        Set
            Me.fieldField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ListingAnalyzerRecommendationsType
    
    ''' <summary>
    ''' Each ListingTip element becomes a ListingTipType with its own nested Message and Field. The
    ''' array follows document order on read and is written back in array order.
    ''' </summary>
    Private listingTipArrayField() As ListingTipType
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("ListingTip", IsNullable:=false)>  _
    Public Property ListingTipArray() As ListingTipType()
        Get
            Return Me.listingTipArrayField
        End Get
        Set
            ' A Nothing array writes no ListingTipArray wrapper, while an empty array writes an
            ' empty one.
            Me.listingTipArrayField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetRecommendationsResponseContainerType
    
    ''' <summary>
    ''' Each recommendation member below holds its own class and is written only when not Nothing,
    ''' so a response may carry any subset of them.
    ''' </summary>
    Private listingAnalyzerRecommendationsField As ListingAnalyzerRecommendationsType
    
    ''' <summary>
    ''' Same shape as attributeRecommendationsField but a separate type and element name, so the two
    ''' never share data.
    ''' </summary>
    Private sIFFTASRecommendationsField As SIFFTASRecommendationsType
    
    Private pricingRecommendationsField As PricingRecommendationsType
    
    Private attributeRecommendationsField As AttributeRecommendationsType
    
    ''' <summary>
    ''' Unlike the other recommendation members, this is a bare array of ProductInfoType. It is
    ''' written inside a ProductRecommendations wrapper with Product items, each carrying its
    ''' productInfoID attribute.
    ''' </summary>
    Private productRecommendationsField() As ProductInfoType
    
    ''' <summary>
    ''' Stored and written as a plain string. Nothing here creates it or matches it to anything.
    ''' </summary>
    Private correlationIDField As String
    
    ''' <summary>
    ''' Captures response children not mapped above, so they survive if the container is serialized
    ''' again.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property ListingAnalyzerRecommendations() As ListingAnalyzerRecommendationsType
        Get
            Return Me.listingAnalyzerRecommendationsField
        End Get
        Set
            Me.listingAnalyzerRecommendationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SIFFTASRecommendations() As SIFFTASRecommendationsType
        Get
            Return Me.sIFFTASRecommendationsField
        End Get
        Set
            Me.sIFFTASRecommendationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PricingRecommendations() As PricingRecommendationsType
        Get
            Return Me.pricingRecommendationsField
        End Get
        Set
            Me.pricingRecommendationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AttributeRecommendations() As AttributeRecommendationsType
        Get
            Return Me.attributeRecommendationsField
        End Get
        Set
            Me.attributeRecommendationsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Product", IsNullable:=false)>  _
    Public Property ProductRecommendations() As ProductInfoType()
        Get
            Return Me.productRecommendationsField
        End Get
        Set
            ' Setting an array that contains Nothing entries is allowed; with IsNullable False
            ' those entries are skipped on output.
            Me.productRecommendationsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CorrelationID() As String
        Get
            Return Me.correlationIDField
        End Get
        Set
            Me.correlationIDField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class FinanceOfferType
    
    Private financeOfferIDField As String
    
    Private buyerTermsField As String
    
    Private sellerTermsField As String
    
    ''' <summary>
    ''' Defaults to the default Date value. Only startDateFieldSpecified shows whether a real start
    ''' date was read or should be written.
    ''' </summary>
    Private startDateField As Date
    
    Private startDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Has its own flag, so StartDate and LastModifiedDate can be present independently.
    ''' </summary>
    Private lastModifiedDateField As Date
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Private minimumAmountField As AmountType
    
    ''' <summary>
    ''' Unlike the two dates, RateFactor and Priority have no Specified flag, so XmlSerializer
    ''' always writes them. An offer built without setting them sends a RateFactor of 0 and a
    ''' Priority of 0.
    ''' </summary>
    Private rateFactorField As Double
    
    ''' <summary>
    ''' Shares its name with ListingTipType.Priority but not its optional handling: here 0 is
    ''' written instead of being omitted.
    ''' </summary>
    Private priorityField As Integer
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property FinanceOfferID() As String
        Get
            Return Me.financeOfferIDField
        End Get
        Set
            Me.financeOfferIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BuyerTerms() As String
        Get
            Return Me.buyerTermsField
        End Get
        Set
            Me.buyerTermsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerTerms() As String
        Get
            Return Me.sellerTermsField
        End Get
        Set
            Me.sellerTermsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set
            ' XmlSerializer writes Date values as xs:dateTime text, and the Kind of the stored
            ' Date decides whether a zone marker or offset is included.
            Me.startDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartDateSpecified() As Boolean
        Get
            Return Me.startDateFieldSpecified
        End Get
        Set
            ' Setting StartDate does not set this flag, so a date assigned without it is silently
            ' left out of the XML.
            Me.startDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastModifiedDate() As Date
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MinimumAmount() As AmountType
        Get
            Return Me.minimumAmountField
        End Get
        Set
            ' AmountType reference. Nothing here compares it with anything, and Nothing omits the
            ' MinimumAmount element.
            Me.minimumAmountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RateFactor() As Double
        Get
            Return Me.rateFactorField
        End Get
        Set
            ' Double allows any value, fractions and negatives included. No check is applied
            ' before it is stored.
            Me.rateFactorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Priority() As Integer
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class FeedbackPeriodType
    
    ''' <summary>
    ''' Both numbers are optional. Example: PeriodInDays = 30 and Count = 4 with both flags True
    ''' write two elements. If CountSpecified is False, only PeriodInDays appears and a reader sees
    ''' Count as 0.
    ''' </summary>
    Private periodInDaysField As Integer
    
    Private periodInDaysFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing here ties the count to the period length or limits it to non-negative values.
    ''' </summary>
    Private countField As Integer
    
    Private countFieldSpecified As Boolean
    
    ''' <summary>
    ''' Keeps unknown children of a period element for a later write.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property PeriodInDays() As Integer
        Get
            Return Me.periodInDaysField
        End Get
        Set
            Me.periodInDaysField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PeriodInDaysSpecified() As Boolean
        Get
            Return Me.periodInDaysFieldSpecified
        End Get
        Set
            Me.periodInDaysFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Count() As Integer
        Get
            Return Me.countField
        End Get
        Set
            Me.countField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CountSpecified() As Boolean
        Get
            Return Me.countFieldSpecified
        End Get
        Set
            Me.countFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class FeedbackSummaryType
    
    ''' <summary>
    ''' All five period arrays use the same item element name FeedbackPeriod. The serializer tells
    ''' them apart only by the wrapper element named after each property.
    ''' </summary>
    Private bidRetractionFeedbackPeriodArrayField() As FeedbackPeriodType
    
    Private negativeFeedbackPeriodArrayField() As FeedbackPeriodType
    
    Private neutralFeedbackPeriodArrayField() As FeedbackPeriodType
    
    Private positiveFeedbackPeriodArrayField() As FeedbackPeriodType
    
    ''' <summary>
    ''' Nothing here checks that the totals equal the sums of the positive, neutral and negative
    ''' arrays for matching periods.
    ''' </summary>
    Private totalFeedbackPeriodArrayField() As FeedbackPeriodType
    
    ''' <summary>
    ''' Optional Integer. Reads as 0 when absent, so check its Specified flag before using it.
    ''' </summary>
    Private neutralCommentCountFromSuspendedUsersField As Integer
    
    Private neutralCommentCountFromSuspendedUsersFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same name and shape as the count in BidderDetailType but a separate field; the two classes
    ''' share no state.
    ''' </summary>
    Private uniqueNegativeFeedbackCountField As Integer
    
    Private uniqueNegativeFeedbackCountFieldSpecified As Boolean
    
    Private uniquePositiveFeedbackCountField As Integer
    
    Private uniquePositiveFeedbackCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Receives any summary children not mapped to the properties above.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("FeedbackPeriod", IsNullable:=false)>  _
    Public Property BidRetractionFeedbackPeriodArray() As FeedbackPeriodType()
        Get
            Return Me.bidRetractionFeedbackPeriodArrayField
        End Get
        Set
            ' Stores the reference given. Assigning one array to two period properties makes it be
            ' written twice, once under each wrapper.
            Me.bidRetractionFeedbackPeriodArrayField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("FeedbackPeriod", IsNullable:=false)>  _
    Public Property NegativeFeedbackPeriodArray() As FeedbackPeriodType()
        Get
            Return Me.negativeFeedbackPeriodArrayField
        End Get
        Set
            Me.negativeFeedbackPeriodArrayField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("FeedbackPeriod", IsNullable:=false)>  _
    Public Property NeutralFeedbackPeriodArray() As FeedbackPeriodType()
        Get
            Return Me.neutralFeedbackPeriodArrayField
        End Get
        Set
            Me.neutralFeedbackPeriodArrayField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("FeedbackPeriod", IsNullable:=false)>  _
    Public Property PositiveFeedbackPeriodArray() As FeedbackPeriodType()
        Get
            Return Me.positiveFeedbackPeriodArrayField
        End Get
        Set
            Me.positiveFeedbackPeriodArrayField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("FeedbackPeriod", IsNullable:=false)>  _
    Public Property TotalFeedbackPeriodArray() As FeedbackPeriodType()
        Get
            Return Me.totalFeedbackPeriodArrayField
        End Get
        Set
            ' Nothing omits the TotalFeedbackPeriodArray wrapper entirely, and an empty array
            ' writes it with no FeedbackPeriod items.
            Me.totalFeedbackPeriodArrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NeutralCommentCountFromSuspendedUsers() As Integer
        Get
            Return Me.neutralCommentCountFromSuspendedUsersField
        End Get
        Set
            Me.neutralCommentCountFromSuspendedUsersField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NeutralCommentCountFromSuspendedUsersSpecified() As Boolean
        Get
            Return Me.neutralCommentCountFromSuspendedUsersFieldSpecified
        End Get
        Set
            ' Reading XML that contains the suspended-users count sets this flag to True. It must
            ' be True for that count to be sent.
            Me.neutralCommentCountFromSuspendedUsersFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UniqueNegativeFeedbackCount() As Integer
        Get
            Return Me.uniqueNegativeFeedbackCountField
        End Get
        Set
            Me.uniqueNegativeFeedbackCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UniqueNegativeFeedbackCountSpecified() As Boolean
        Get
            Return Me.uniqueNegativeFeedbackCountFieldSpecified
        End Get
        Set
            Me.uniqueNegativeFeedbackCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UniquePositiveFeedbackCount() As Integer
        Get
            Return Me.uniquePositiveFeedbackCountField
        End Get
        Set
            ' Independent of UniqueNegativeFeedbackCount. Each count needs its own flag set before
            ' it is written.
            Me.uniquePositiveFeedbackCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UniquePositiveFeedbackCountSpecified() As Boolean
        Get
            Return Me.uniquePositiveFeedbackCountFieldSpecified
        End Get
        Set
            Me.uniquePositiveFeedbackCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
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
