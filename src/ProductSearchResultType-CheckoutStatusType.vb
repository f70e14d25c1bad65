' Holds plain data records that XmlSerializer maps to and from XML elements in the
' urn:ebay:apis:eBLBaseComponents namespace. They cover product search results, a picture-storage
' subscription, a mark-up or mark-down event, selling and reminder counts, and orders with their
' checkout status. Each class is a set of private fields behind pass-through properties, with no
' logic or validation. Most value-typed members have an XmlIgnore'd ...Specified flag that the
' serializer reads to decide whether to write the element, and sets when it reads one. Most
' classes keep unmatched child elements in an Any array, and OrderTransactionType nests an
' OrderType, which nests a CheckoutStatusType.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' One result block of a product search, holding counts, paging hints and nested arrays of
''' families, finder constraints and attribute sets. XmlType qualifies its elements with the
''' namespace shown. Serializable also permits runtime serialization. DebuggerStepThrough makes the
''' debugger step over the accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ProductSearchResultType
    
    ''' <summary>
    ''' Written only when approximatePagesFieldSpecified is True. An unread or unset value is 0,
    ''' which looks the same as a real 0 unless the flag is checked.
    ''' </summary>
    Private approximatePagesField As Integer
    
    ''' <summary>
    ''' The serializer sets this to True when an ApproximatePages element is read and leaves it
    ''' False when the element is absent.
    ''' </summary>
    Private approximatePagesFieldSpecified As Boolean
    
    Private attributeSetIDField As Integer
    
    Private attributeSetIDFieldSpecified As Boolean
    
    Private hasMoreField As Boolean
    
    Private hasMoreFieldSpecified As Boolean
    
    Private productFamiliesField() As ProductFamilyType
    
    Private productFinderConstraintsField() As ProductFinderConstraintType
    
    Private tooManyMatchesFoundField As Boolean
    
    Private tooManyMatchesFoundFieldSpecified As Boolean
    
    Private totalProductsField As Integer
    
    Private totalProductsFieldSpecified As Boolean
    
    Private idField As String
    
    Private numProductsField As String
    
    Private attributeSetField() As ResponseAttributeSetType
    
    Private displayStockPhotosField As Boolean
    
    Private displayStockPhotosFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Setting ApproximatePages = 3 while ApproximatePagesSpecified stays False writes no element
    ''' at all. Both must be set to emit &lt;ApproximatePages&gt;3&lt;/ApproximatePages&gt;.
    ''' </summary>
    Public Property ApproximatePages() As Integer
        Get
            Return Me.approximatePagesField
        End Get
        Set
            Me.approximatePagesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with ApproximatePages
    ''' only through the exact "Specified" suffix, so renaming either one silently breaks the
    ''' pairing, and the value is then always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ApproximatePagesSpecified() As Boolean
        Get
            Return Me.approximatePagesFieldSpecified
        End Get
        Set
            Me.approximatePagesFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same value-plus-flag rule as ApproximatePages. An absent element leaves 0 here with
    ''' AttributeSetIDSpecified False.
    ''' </summary>
    Public Property AttributeSetID() As Integer
        Get
            Return Me.attributeSetIDField
        End Get
        Set
            Me.attributeSetIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AttributeSetIDSpecified() As Boolean
        Get
            Return Me.attributeSetIDFieldSpecified
        End Get
        Set
            Me.attributeSetIDFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean that defaults to False, so only HasMoreSpecified tells an explicit False from an
    ''' element that was not present.
    ''' </summary>
    Public Property HasMore() As Boolean
        Get
            Return Me.hasMoreField
        End Get
        Set
            Me.hasMoreField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasMoreSpecified() As Boolean
        Get
            Return Me.hasMoreFieldSpecified
        End Get
        Set
            Me.hasMoreFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement on an array writes each item as a sibling ProductFamilies element with no
    ''' wrapping element. Two items give two consecutive &lt;ProductFamilies&gt; elements, and on
    ''' read all such siblings are gathered back into the array. Nothing writes no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ProductFamilies")>  _
    Public Property ProductFamilies() As ProductFamilyType()
        Get
            Return Me.productFamiliesField
        End Get
        Set
            Me.productFamiliesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same unwrapped repetition as ProductFamilies. Each constraint becomes its own
    ''' ProductFinderConstraints element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ProductFinderConstraints")>  _
    Public Property ProductFinderConstraints() As ProductFinderConstraintType()
        Get
            Return Me.productFinderConstraintsField
        End Get
        Set
            Me.productFinderConstraintsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when TooManyMatchesFoundSpecified is True. Read it together with that flag,
    ''' because a default False is indistinguishable from an absent element.
    ''' </summary>
    Public Property TooManyMatchesFound() As Boolean
        Get
            Return Me.tooManyMatchesFoundField
        End Get
        Set
            Me.tooManyMatchesFoundField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TooManyMatchesFoundSpecified() As Boolean
        Get
            Return Me.tooManyMatchesFoundFieldSpecified
        End Get
        Set
            Me.tooManyMatchesFoundFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' An Int32 value. An XML value outside the Int32 range, or one that is not an integer, makes
    ''' deserialization of the whole document fail.
    ''' </summary>
    Public Property TotalProducts() As Integer
        Get
            Return Me.totalProductsField
        End Get
        Set
            Me.totalProductsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalProductsSpecified() As Boolean
        Get
            Return Me.totalProductsFieldSpecified
        End Get
        Set
            Me.totalProductsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A String has no Specified flag, so Nothing means the ID element is omitted on write and left
    ''' Nothing on read. There is no XmlElement rename, so the element name is the property name.
    ''' </summary>
    Public Property ID() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as the raw element text, unlike the Integer TotalProducts. No parsing or range check
    ''' happens here, so callers that compare or add counts must convert it themselves.
    ''' </summary>
    Public Property NumProducts() As String
        Get
            Return Me.numProductsField
        End Get
        Set
            Me.numProductsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unwrapped repeated AttributeSet elements, collected into one array on read. Nothing omits
    ''' them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AttributeSet")>  _
    Public Property AttributeSet() As ResponseAttributeSetType()
        Get
            Return Me.attributeSetField
        End Get
        Set
            Me.attributeSetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Emitted only when DisplayStockPhotosSpecified is True. Otherwise the element is left out
    ''' whatever this value is.
    ''' </summary>
    Public Property DisplayStockPhotos() As Boolean
        Get
            Return Me.displayStockPhotosField
        End Get
        Set
            Me.displayStockPhotosField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisplayStockPhotosSpecified() As Boolean
        Get
            Return Me.displayStockPhotosFieldSpecified
        End Get
        Set
            Me.displayStockPhotosFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAnyElement collects every child element of this type that no other property matches, and
    ''' writes those elements back on serialization. A read-modify-write cycle therefore keeps
    ''' content this class does not model.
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
''' A picture-storage subscription level with its fee and storage size. The level and size use
''' Specified flags, and the fee is a reference that is simply omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class PictureManagerSubscriptionType
    
    ''' <summary>
    ''' Written only when subscriptionLevelFieldSpecified is True. The serializer sets that flag
    ''' when the element is present on read.
    ''' </summary>
    Private subscriptionLevelField As PictureManagerSubscriptionLevelCodeType
    
    Private subscriptionLevelFieldSpecified As Boolean
    
    ''' <summary>
    ''' An AmountType reference with no flag. Nothing means no Fee element, and a non-Nothing value
    ''' is written through AmountType's own mapping.
    ''' </summary>
    Private feeField As AmountType
    
    ''' <summary>
    ''' No unit is fixed by this code. An absent element leaves 0 with storageSizeFieldSpecified
    ''' False.
    ''' </summary>
    Private storageSizeField As Integer
    
    Private storageSizeFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' The element name comes from the property name, so renaming the property changes the XML
    ''' element it reads and writes.
    ''' </summary>
    Public Property SubscriptionLevel() As PictureManagerSubscriptionLevelCodeType
        Get
            Return Me.subscriptionLevelField
        End Get
        Set
            Me.subscriptionLevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SubscriptionLevelSpecified() As Boolean
        Get
            Return Me.subscriptionLevelFieldSpecified
        End Get
        Set
            Me.subscriptionLevelFieldSpecified = value
        End Set
    End Property
    
    Public Property Fee() As AmountType
        Get
            Return Me.feeField
        End Get
        Set
            Me.feeField = value
        End Set
    End Property
    
    Public Property StorageSize() As Integer
        Get
            Return Me.storageSizeField
        End Get
        Set
            Me.storageSizeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer pairs this flag with StorageSize through its name. Set it to True whenever
    ''' StorageSize should appear, including when the value is 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StorageSizeSpecified() As Boolean
        Get
            Return Me.storageSizeFieldSpecified
        End Get
        Set
            Me.storageSizeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Preserves unmatched child elements of the subscription across a read and a write.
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
''' Describes one price mark-up or mark-down event: its kind, when it happened and a free-text
''' reason. Type and Time carry Specified flags, and Reason is omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MarkUpMarkDownEventType
    
    Private typeField As MarkUpMarkDownEventTypeCodeType
    
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Date is a value type, so an absent Time element leaves Date.MinValue with timeFieldSpecified
    ''' False. Check the flag rather than comparing against that default.
    ''' </summary>
    Private timeField As Date
    
    Private timeFieldSpecified As Boolean
    
    Private reasonField As String
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' A property named Type is allowed in Visual Basic and maps to a Type element. Its value is
    ''' written only while TypeSpecified is True.
    ''' </summary>
    Public Property Type() As MarkUpMarkDownEventTypeCodeType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TypeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a Time without also setting TimeSpecified = True drops the element on write.
    ''' </summary>
    Public Property Time() As Date
        Get
            Return Me.timeField
        End Get
        Set
            Me.timeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TimeSpecified() As Boolean
        Get
            Return Me.timeFieldSpecified
        End Get
        Set
            Me.timeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A free-text string with no flag; Nothing omits the Reason element.
    ''' </summary>
    Public Property Reason() As String
        Get
            Return Me.reasonField
        End Get
        Set
            Me.reasonField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds any unmatched child elements of the event so they are written back unchanged.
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
''' Selling totals: counts of auctions, bids and sold items, two monetary totals and a duration in
''' days. No Any member exists here, so unknown child elements are discarded on read and are absent
''' from the next write.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SellingSummaryType
    
    ''' <summary>
    ''' Each Integer count here follows the same rule. It is written only when its paired Specified
    ''' flag is True, and an absent element leaves 0 with the flag False.
    ''' </summary>
    Private activeAuctionCountField As Integer
    
    Private activeAuctionCountFieldSpecified As Boolean
    
    Private auctionSellingCountField As Integer
    
    Private auctionSellingCountFieldSpecified As Boolean
    
    Private auctionBidCountField As Integer
    
    Private auctionBidCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' A monetary total held as an AmountType reference with no flag. Nothing means the element is
    ''' not written.
    ''' </summary>
    Private totalAuctionSellingValueField As AmountType
    
    Private totalSoldCountField As Integer
    
    Private totalSoldCountFieldSpecified As Boolean
    
    Private totalSoldValueField As AmountType
    
    Private soldDurationInDaysField As Integer
    
    Private soldDurationInDaysFieldSpecified As Boolean
    
    ''' <summary>
    ''' With ActiveAuctionCount = 0 and ActiveAuctionCountSpecified = True, the output contains
    ''' &lt;ActiveAuctionCount&gt;0&lt;/ActiveAuctionCount&gt;. With the flag False, nothing is
    ''' written even though the value is the same.
    ''' </summary>
    Public Property ActiveAuctionCount() As Integer
        Get
            Return Me.activeAuctionCountField
        End Get
        Set
            Me.activeAuctionCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActiveAuctionCountSpecified() As Boolean
        Get
            Return Me.activeAuctionCountFieldSpecified
        End Get
        Set
            Me.activeAuctionCountFieldSpecified = value
        End Set
    End Property
    
    Public Property AuctionSellingCount() As Integer
        Get
            Return Me.auctionSellingCountField
        End Get
        Set
            Me.auctionSellingCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AuctionSellingCountSpecified() As Boolean
        Get
            Return Me.auctionSellingCountFieldSpecified
        End Get
        Set
            Me.auctionSellingCountFieldSpecified = value
        End Set
    End Property
    
    Public Property AuctionBidCount() As Integer
        Get
            Return Me.auctionBidCountField
        End Get
        Set
            Me.auctionBidCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AuctionBidCountSpecified() As Boolean
        Get
            Return Me.auctionBidCountFieldSpecified
        End Get
        Set
            Me.auctionBidCountFieldSpecified = value
        End Set
    End Property
    
    Public Property TotalAuctionSellingValue() As AmountType
        Get
            Return Me.totalAuctionSellingValueField
        End Get
        Set
            Me.totalAuctionSellingValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This code keeps the count independent of TotalSoldValue. Nothing here checks that the two
    ''' agree.
    ''' </summary>
    Public Property TotalSoldCount() As Integer
        Get
            Return Me.totalSoldCountField
        End Get
        Set
            Me.totalSoldCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalSoldCountSpecified() As Boolean
        Get
            Return Me.totalSoldCountFieldSpecified
        End Get
        Set
            Me.totalSoldCountFieldSpecified = value
        End Set
    End Property
    
    Public Property TotalSoldValue() As AmountType
        Get
            Return Me.totalSoldValueField
        End Get
        Set
            Me.totalSoldValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An Int32 with a flag. Negative values are not rejected by this class.
    ''' </summary>
    Public Property SoldDurationInDays() As Integer
        Get
            Return Me.soldDurationInDaysField
        End Get
        Set
            Me.soldDurationInDaysField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SoldDurationInDaysSpecified() As Boolean
        Get
            Return Me.soldDurationInDaysFieldSpecified
        End Get
        Set
            Me.soldDurationInDaysFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Eight independent reminder counters, each an Integer paired with its own Specified flag. The
''' class has no Any member, so child elements it does not name are lost on a round trip.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class RemindersType
    
    ''' <summary>
    ''' Every counter in this class is emitted only when its flag is True, so a caller that fills in
    ''' counts must set the matching ...Specified properties too.
    ''' </summary>
    Private paymentToSendCountField As Integer
    
    Private paymentToSendCountFieldSpecified As Boolean
    
    Private feedbackToReceiveCountField As Integer
    
    Private feedbackToReceiveCountFieldSpecified As Boolean
    
    Private feedbackToSendCountField As Integer
    
    Private feedbackToSendCountFieldSpecified As Boolean
    
    Private outbidCountField As Integer
    
    Private outbidCountFieldSpecified As Boolean
    
    Private paymentToReceiveCountField As Integer
    
    Private paymentToReceiveCountFieldSpecified As Boolean
    
    Private secondChanceOfferCountField As Integer
    
    Private secondChanceOfferCountFieldSpecified As Boolean
    
    Private shippingNeededCountField As Integer
    
    Private shippingNeededCountFieldSpecified As Boolean
    
    Private relistingNeededCountField As Integer
    
    Private relistingNeededCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Read PaymentToSendCountSpecified before trusting this value, because an absent element and a
    ''' real zero both give 0 here.
    ''' </summary>
    Public Property PaymentToSendCount() As Integer
        Get
            Return Me.paymentToSendCountField
        End Get
        Set
            Me.paymentToSendCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentToSendCountSpecified() As Boolean
        Get
            Return Me.paymentToSendCountFieldSpecified
        End Get
        Set
            Me.paymentToSendCountFieldSpecified = value
        End Set
    End Property
    
    Public Property FeedbackToReceiveCount() As Integer
        Get
            Return Me.feedbackToReceiveCountField
        End Get
        Set
            Me.feedbackToReceiveCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FeedbackToReceiveCountSpecified() As Boolean
        Get
            Return Me.feedbackToReceiveCountFieldSpecified
        End Get
        Set
            Me.feedbackToReceiveCountFieldSpecified = value
        End Set
    End Property
    
    Public Property FeedbackToSendCount() As Integer
        Get
            Return Me.feedbackToSendCountField
        End Get
        Set
            Me.feedbackToSendCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FeedbackToSendCountSpecified() As Boolean
        Get
            Return Me.feedbackToSendCountFieldSpecified
        End Get
        Set
            Me.feedbackToSendCountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The same value-plus-flag pair as the other counters; nothing links it to the other counts.
    ''' </summary>
    Public Property OutbidCount() As Integer
        Get
            Return Me.outbidCountField
        End Get
        Set
            Me.outbidCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OutbidCountSpecified() As Boolean
        Get
            Return Me.outbidCountFieldSpecified
        End Get
        Set
            Me.outbidCountFieldSpecified = value
        End Set
    End Property
    
    Public Property PaymentToReceiveCount() As Integer
        Get
            Return Me.paymentToReceiveCountField
        End Get
        Set
            Me.paymentToReceiveCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentToReceiveCountSpecified() As Boolean
        Get
            Return Me.paymentToReceiveCountFieldSpecified
        End Get
        Set
            Me.paymentToReceiveCountFieldSpecified = value
        End Set
    End Property
    
    Public Property SecondChanceOfferCount() As Integer
        Get
            Return Me.secondChanceOfferCountField
        End Get
        Set
            Me.secondChanceOfferCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SecondChanceOfferCountSpecified() As Boolean
        Get
            Return Me.secondChanceOfferCountFieldSpecified
        End Get
        Set
            Me.secondChanceOfferCountFieldSpecified = value
        End Set
    End Property
    
    Public Property ShippingNeededCount() As Integer
        Get
            Return Me.shippingNeededCountField
        End Get
        Set
            Me.shippingNeededCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingNeededCountSpecified() As Boolean
        Get
            Return Me.shippingNeededCountFieldSpecified
        End Get
        Set
            Me.shippingNeededCountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last counter. Its flag, RelistingNeededCountSpecified, controls the RelistingNeededCount
    ''' element just as the other flags do.
    ''' </summary>
    Public Property RelistingNeededCount() As Integer
        Get
            Return Me.relistingNeededCountField
        End Get
        Set
            Me.relistingNeededCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RelistingNeededCountSpecified() As Boolean
        Get
            Return Me.relistingNeededCountFieldSpecified
        End Get
        Set
            Me.relistingNeededCountFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs an order with a transaction. Both are optional references omitted when Nothing, and no
''' code here requires either one to be set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class OrderTransactionType
    
    ''' <summary>
    ''' Nothing means no Order element. When set, the OrderType is written with all its own rules,
    ''' including its nested checkout status.
    ''' </summary>
    Private orderField As OrderType
    
    Private transactionField As TransactionType
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property Order() As OrderType
        Get
            Return Me.orderField
        End Get
        Set
            Me.orderField = value
        End Set
    End Property
    
    Public Property Transaction() As TransactionType
        Get
            Return Me.transactionField
        End Get
        Set
            Me.transactionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Keeps unmatched child elements of this pair for round-tripping.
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
''' An order record: identifiers, status, monetary amounts, checkout and shipping data, payment
''' methods and its transactions. Value-typed members carry Specified flags; references and arrays
''' are omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class OrderType
    
    ''' <summary>
    ''' A string identifier kept as read. No format is checked.
    ''' </summary>
    Private orderIDField As String
    
    ''' <summary>
    ''' Written only when orderStatusFieldSpecified is True. On read, that flag shows whether an
    ''' OrderStatus element was present.
    ''' </summary>
    Private orderStatusField As OrderStatusCodeType
    
    Private orderStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each AmountType here (adjustment, paid, saved, subtotal, total) is a separate reference. No
    ''' code in this class computes one from another or checks that they add up.
    ''' </summary>
    Private adjustmentAmountField As AmountType
    
    Private amountPaidField As AmountType
    
    Private amountSavedField As AmountType
    
    ''' <summary>
    ''' A nested CheckoutStatusType whose own Specified flags decide which of its members are
    ''' written.
    ''' </summary>
    Private checkoutStatusField As CheckoutStatusType
    
    Private shippingDetailsField As ShippingDetailsType
    
    Private creatingUserRoleField As TradingRoleCodeType
    
    Private creatingUserRoleFieldSpecified As Boolean
    
    ''' <summary>
    ''' An absent CreatedTime element leaves Date.MinValue here with createdTimeFieldSpecified
    ''' False.
    ''' </summary>
    Private createdTimeField As Date
    
    Private createdTimeFieldSpecified As Boolean
    
    Private financeOfferIDField As String
    
    ''' <summary>
    ''' An array of payment method codes that sits beside the single PaymentMethod in
    ''' CheckoutStatusType. Nothing here ties the two together.
    ''' </summary>
    Private paymentMethodsField() As BuyerPaymentMethodCodeType
    
    Private sellerEmailField As String
    
    Private shippingAddressField As AddressType
    
    Private shippingServiceSelectedField As ShippingServiceOptionsType
    
    Private subtotalField As AmountType
    
    Private totalField As AmountType
    
    Private externalTransactionField() As ExternalTransactionType
    
    Private digitalDeliveryField As Boolean
    
    Private digitalDeliveryFieldSpecified As Boolean
    
    ''' <summary>
    ''' This is the only array in the class without XmlElement, so it uses the default wrapped array
    ''' form instead of repeated siblings.
    ''' </summary>
    Private transactionArrayField() As TransactionType
    
    Private buyerUserIDField As String
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property OrderID() As String
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    Public Property OrderStatus() As OrderStatusCodeType
        Get
            Return Me.orderStatusField
        End Get
        Set
            Me.orderStatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OrderStatusSpecified() As Boolean
        Get
            Return Me.orderStatusFieldSpecified
        End Get
        Set
            Me.orderStatusFieldSpecified = value
        End Set
    End Property
    
    Public Property AdjustmentAmount() As AmountType
        Get
            Return Me.adjustmentAmountField
        End Get
        Set
            Me.adjustmentAmountField = value
        End Set
    End Property
    
    Public Property AmountPaid() As AmountType
        Get
            Return Me.amountPaidField
        End Get
        Set
            Me.amountPaidField = value
        End Set
    End Property
    
    Public Property AmountSaved() As AmountType
        Get
            Return Me.amountSavedField
        End Get
        Set
            Me.amountSavedField = value
        End Set
    End Property
    
    Public Property CheckoutStatus() As CheckoutStatusType
        Get
            Return Me.checkoutStatusField
        End Get
        Set
            Me.checkoutStatusField = value
        End Set
    End Property
    
    Public Property ShippingDetails() As ShippingDetailsType
        Get
            Return Me.shippingDetailsField
        End Get
        Set
            Me.shippingDetailsField = value
        End Set
    End Property
    
    Public Property CreatingUserRole() As TradingRoleCodeType
        Get
            Return Me.creatingUserRoleField
        End Get
        Set
            Me.creatingUserRoleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatingUserRoleSpecified() As Boolean
        Get
            Return Me.creatingUserRoleFieldSpecified
        End Get
        Set
            Me.creatingUserRoleFieldSpecified = value
        End Set
    End Property
    
    Public Property CreatedTime() As Date
        Get
            Return Me.createdTimeField
        End Get
        Set
            Me.createdTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedTimeSpecified() As Boolean
        Get
            Return Me.createdTimeFieldSpecified
        End Get
        Set
            Me.createdTimeFieldSpecified = value
        End Set
    End Property
    
    Public Property FinanceOfferID() As String
        Get
            Return Me.financeOfferIDField
        End Get
        Set
            Me.financeOfferIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unwrapped: each code becomes its own PaymentMethods element, so three methods give three
    ''' consecutive PaymentMethods elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PaymentMethods")>  _
    Public Property PaymentMethods() As BuyerPaymentMethodCodeType()
        Get
            Return Me.paymentMethodsField
        End Get
        Set
            Me.paymentMethodsField = value
        End Set
    End Property
    
    Public Property SellerEmail() As String
        Get
            Return Me.sellerEmailField
        End Get
        Set
            Me.sellerEmailField = value
        End Set
    End Property
    
    Public Property ShippingAddress() As AddressType
        Get
            Return Me.shippingAddressField
        End Get
        Set
            Me.shippingAddressField = value
        End Set
    End Property
    
    Public Property ShippingServiceSelected() As ShippingServiceOptionsType
        Get
            Return Me.shippingServiceSelectedField
        End Get
        Set
            Me.shippingServiceSelectedField = value
        End Set
    End Property
    
    Public Property Subtotal() As AmountType
        Get
            Return Me.subtotalField
        End Get
        Set
            Me.subtotalField = value
        End Set
    End Property
    
    Public Property Total() As AmountType
        Get
            Return Me.totalField
        End Get
        Set
            Me.totalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unwrapped repeated ExternalTransaction elements, gathered into this array on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ExternalTransaction")>  _
    Public Property ExternalTransaction() As ExternalTransactionType()
        Get
            Return Me.externalTransactionField
        End Get
        Set
            Me.externalTransactionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Emitted only when DigitalDeliverySpecified is True. An explicit False must also set that
    ''' flag to reach the XML.
    ''' </summary>
    Public Property DigitalDelivery() As Boolean
        Get
            Return Me.digitalDeliveryField
        End Get
        Set
            Me.digitalDeliveryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DigitalDeliverySpecified() As Boolean
        Get
            Return Me.digitalDeliveryFieldSpecified
        End Get
        Set
            Me.digitalDeliveryFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as one TransactionArray wrapper with a Transaction child per entry. Two transactions
    ''' give
    ''' &lt;TransactionArray&gt;&lt;Transaction&gt;…&lt;/Transaction&gt;&lt;Transaction&gt;…&lt;/Transaction&gt;&lt;/TransactionArray&gt;.
    ''' IsNullable false means no nil marker is written for an entry, and Nothing for the whole
    ''' array omits the wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Transaction", IsNullable:=false)>  _
    Public Property TransactionArray() As TransactionType()
        Get
            Return Me.transactionArrayField
        End Get
        Set
            Me.transactionArrayField = value
        End Set
    End Property
    
    Public Property BuyerUserID() As String
        Get
            Return Me.buyerUserIDField
        End Get
        Set
            Me.buyerUserIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds order child elements that match no property here, so they survive a read and a
    ''' rewrite.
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
''' The checkout state of an order: payment status, last change time, payment method and completion
''' status. Each of the four value members has its own Specified flag, and the class keeps unmatched
''' elements in Any.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class CheckoutStatusType
    
    ''' <summary>
    ''' Written only when eBayPaymentStatusFieldSpecified is True.
    ''' </summary>
    Private eBayPaymentStatusField As PaymentStatusCodeType
    
    Private eBayPaymentStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' An absent LastModifiedTime element leaves Date.MinValue with its flag False. Compare times
    ''' only when LastModifiedTimeSpecified is True.
    ''' </summary>
    Private lastModifiedTimeField As Date
    
    Private lastModifiedTimeFieldSpecified As Boolean
    
    Private paymentMethodField As BuyerPaymentMethodCodeType
    
    Private paymentMethodFieldSpecified As Boolean
    
    Private statusField As CompleteStatusCodeType
    
    Private statusFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' The lowercase leading letter is kept in the element name, because no XmlElement attribute
    ''' renames it. Renaming the property changes the XML element name.
    ''' </summary>
    Public Property eBayPaymentStatus() As PaymentStatusCodeType
        Get
            Return Me.eBayPaymentStatusField
        End Get
        Set
            Me.eBayPaymentStatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property eBayPaymentStatusSpecified() As Boolean
        Get
            Return Me.eBayPaymentStatusFieldSpecified
        End Get
        Set
            Me.eBayPaymentStatusFieldSpecified = value
        End Set
    End Property
    
    Public Property LastModifiedTime() As Date
        Get
            Return Me.lastModifiedTimeField
        End Get
        Set
            Me.lastModifiedTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedTimeSpecified() As Boolean
        Get
            Return Me.lastModifiedTimeFieldSpecified
        End Get
        Set
            Me.lastModifiedTimeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A single method, distinct from OrderType.PaymentMethods. Written only when
    ''' PaymentMethodSpecified is True.
    ''' </summary>
    Public Property PaymentMethod() As BuyerPaymentMethodCodeType
        Get
            Return Me.paymentMethodField
        End Get
        Set
            Me.paymentMethodField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentMethodSpecified() As Boolean
        Get
            Return Me.paymentMethodFieldSpecified
        End Get
        Set
            Me.paymentMethodFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The completion status is written only when StatusSpecified is True. A reader must check that
    ''' flag, because the default value also appears when the element was missing.
    ''' </summary>
    Public Property Status() As CompleteStatusCodeType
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
    
    ''' <summary>
    ''' Collects child elements of the checkout status that match no property and writes them back
    ''' on serialization.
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
