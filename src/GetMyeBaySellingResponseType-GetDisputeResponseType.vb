' Defines plain data classes that XmlSerializer fills from response XML and writes back to it, in
' the namespace set by each XmlTypeAttribute. Each class keeps private fields behind public
' read/write properties with no logic, so data moves only from the serializer or calling code
' through the setters and back out through the getters. Every class here except OfferType inherits
' AbstractResponseType, so base members are serialized along with the ones declared here.
' OfferType is an element type used by GetHighBiddersResponseType.BidArray. Value-typed members
' are paired with an XmlIgnore Boolean ending in Specified, which decides whether the value is
' written and reports whether it was read.
Option Strict On
Option Explicit On



''' <summary>
''' XmlTypeAttribute binds the type to the urn namespace, so the serializer matches child elements
''' only when they are in that namespace. DebuggerStepThrough makes the debugger step over the
''' trivial accessors, and Serializable lets the fields also go through runtime serialization. With
''' no XmlElementAttribute on the properties, each property maps to a child element with the
''' property's own name, so renaming a property changes the XML it reads and writes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetMyeBaySellingResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' This field is reference-typed, so no Specified flag is needed: Nothing means the
    ''' SellingSummary element is left out when writing, and it stays Nothing when the element is
    ''' absent on reading.
    ''' </summary>
    Private sellingSummaryField As SellingSummaryType
    
    Private scheduledListField As PaginatedItemArrayType
    
    Private activeListField As PaginatedItemArrayType
    
    ''' <summary>
    ''' SoldList alone uses the order/transaction page type, while the other three lists share
    ''' PaginatedItemArrayType, so code that walks the item lists generically cannot treat this one
    ''' the same way.
    ''' </summary>
    Private soldListField As PaginatedOrderTransactionArrayType
    
    Private unsoldListField As PaginatedItemArrayType
    
    ''' <summary>
    ''' Setters store the reference as given, with no copy or check, so later changes to the
    ''' assigned object show through this property.
    ''' </summary>
    Public Property SellingSummary() As SellingSummaryType
        Get
            Return Me.sellingSummaryField
        End Get
        Set
            Me.sellingSummaryField = value
        End Set
    End Property
    
    Public Property ScheduledList() As PaginatedItemArrayType
        Get
            Return Me.scheduledListField
        End Get
        Set
            Me.scheduledListField = value
        End Set
    End Property
    
    Public Property ActiveList() As PaginatedItemArrayType
        Get
            Return Me.activeListField
        End Get
        Set
            Me.activeListField = value
        End Set
    End Property
    
    Public Property SoldList() As PaginatedOrderTransactionArrayType
        Get
            Return Me.soldListField
        End Get
        Set
            Me.soldListField = value
        End Set
    End Property
    
    Public Property UnsoldList() As PaginatedItemArrayType
        Get
            Return Me.unsoldListField
        End Get
        Set
            Me.unsoldListField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds two members of the same RemindersType. Only the element name, BuyingReminders or
''' SellingReminders, tells them apart when reading, because the property name is what maps each one
''' to XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetMyeBayRemindersResponseType
    Inherits AbstractResponseType
    
    Private buyingRemindersField As RemindersType
    
    Private sellingRemindersField As RemindersType
    
    Public Property BuyingReminders() As RemindersType
        Get
            Return Me.buyingRemindersField
        End Get
        Set
            Me.buyingRemindersField = value
        End Set
    End Property
    
    Public Property SellingReminders() As RemindersType
        Get
            Return Me.sellingRemindersField
        End Get
        Set
            Me.sellingRemindersField = value
        End Set
    End Property
End Class

''' <summary>
''' Mixes three shapes. Paginated wrappers hold the watch, bid, best-offer, won and lost lists, list
''' types hold the favorites, and a flat array holds the second-chance offers. Only WonList uses the
''' order/transaction page type, mirroring SoldList in the selling response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetMyeBayBuyingResponseType
    Inherits AbstractResponseType
    
    Private buyingSummaryField As BuyingSummaryType
    
    Private watchListField As PaginatedItemArrayType
    
    Private bidListField As PaginatedItemArrayType
    
    Private bestOfferListField As PaginatedItemArrayType
    
    Private wonListField As PaginatedOrderTransactionArrayType
    
    Private lostListField As PaginatedItemArrayType
    
    Private favoriteSearchesField As MyeBayFavoriteSearchListType
    
    Private favoriteSellersField As MyeBayFavoriteSellerListType
    
    ''' <summary>
    ''' This is a raw array rather than a list type, so the serializer builds the array itself.
    ''' Assigning it shares the caller's array instead of copying it.
    ''' </summary>
    Private secondChanceOfferField() As ItemType
    
    Public Property BuyingSummary() As BuyingSummaryType
        Get
            Return Me.buyingSummaryField
        End Get
        Set
            Me.buyingSummaryField = value
        End Set
    End Property
    
    Public Property WatchList() As PaginatedItemArrayType
        Get
            Return Me.watchListField
        End Get
        Set
            Me.watchListField = value
        End Set
    End Property
    
    Public Property BidList() As PaginatedItemArrayType
        Get
            Return Me.bidListField
        End Get
        Set
            Me.bidListField = value
        End Set
    End Property
    
    Public Property BestOfferList() As PaginatedItemArrayType
        Get
            Return Me.bestOfferListField
        End Get
        Set
            Me.bestOfferListField = value
        End Set
    End Property
    
    Public Property WonList() As PaginatedOrderTransactionArrayType
        Get
            Return Me.wonListField
        End Get
        Set
            Me.wonListField = value
        End Set
    End Property
    
    Public Property LostList() As PaginatedItemArrayType
        Get
            Return Me.lostListField
        End Get
        Set
            Me.lostListField = value
        End Set
    End Property
    
    Public Property FavoriteSearches() As MyeBayFavoriteSearchListType
        Get
            Return Me.favoriteSearchesField
        End Get
        Set
            Me.favoriteSearchesField = value
        End Set
    End Property
    
    Public Property FavoriteSellers() As MyeBayFavoriteSellerListType
        Get
            Return Me.favoriteSellersField
        End Get
        Set
            Me.favoriteSellersField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElementAttribute flattens the array. Each ItemType is written as its own
    ''' SecondChanceOffer element directly inside the response, with no wrapper. For example, an
    ''' array of three items produces three sibling SecondChanceOffer elements, and Nothing produces
    ''' none. Compare GetMyeBayResponseType.SecondChanceOffers, which uses a list type instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SecondChanceOffer")>  _
    Public Property SecondChanceOffer() As ItemType()
        Get
            Return Me.secondChanceOfferField
        End Get
        Set
            Me.secondChanceOfferField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries four item collections as bare ItemType arrays inside wrapper elements, rather than the
''' paginated types used by the separate buying response. The favorites members use the same list
''' types as that buying response, so one handler can serve both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetMyeBayResponseType
    Inherits AbstractResponseType
    
    Private biddingItemArrayField() As ItemType
    
    Private lostItemArrayField() As ItemType
    
    Private watchItemArrayField() As ItemType
    
    Private wonItemArrayField() As ItemType
    
    Private favoriteSearchesField As MyeBayFavoriteSearchListType
    
    Private favoriteSellersField As MyeBayFavoriteSellerListType
    
    Private secondChanceOffersField As MyeBaySecondChanceOfferListType
    
    ''' <summary>
    ''' XmlArrayItemAttribute writes a BiddingItemArray wrapper with one Item child per entry. For
    ''' example, two ItemType values become a wrapper holding two Item elements. IsNullable False
    ''' means a Nothing entry gets no xsi:nil placeholder, and a Nothing array omits the wrapper
    ''' altogether.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
    Public Property BiddingItemArray() As ItemType()
        Get
            Return Me.biddingItemArrayField
        End Get
        Set
            Me.biddingItemArrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This uses the same wrapper-and-Item layout as BiddingItemArray. All four arrays name their
    ''' children Item, so the enclosing wrapper name is the only thing that sorts an item into the
    ''' right array on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
    Public Property LostItemArray() As ItemType()
        Get
            Return Me.lostItemArrayField
        End Get
        Set
            Me.lostItemArrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Watched items follow the same layout, with Item children inside a WatchItemArray wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
    Public Property WatchItemArray() As ItemType()
        Get
            Return Me.watchItemArrayField
        End Get
        Set
            Me.watchItemArrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Won items follow the same layout, with Item children inside a WonItemArray wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
    Public Property WonItemArray() As ItemType()
        Get
            Return Me.wonItemArrayField
        End Get
        Set
            Me.wonItemArrayField = value
        End Set
    End Property
    
    Public Property FavoriteSearches() As MyeBayFavoriteSearchListType
        Get
            Return Me.favoriteSearchesField
        End Get
        Set
            Me.favoriteSearchesField = value
        End Set
    End Property
    
    Public Property FavoriteSellers() As MyeBayFavoriteSellerListType
        Get
            Return Me.favoriteSellersField
        End Get
        Set
            Me.favoriteSellersField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is a single list-typed element, unlike the buying response, which flattens bare
    ''' SecondChanceOffer items. Code moving offers between the two types has to convert between
    ''' these shapes.
    ''' </summary>
    Public Property SecondChanceOffers() As MyeBaySecondChanceOfferListType
        Get
            Return Me.secondChanceOffersField
        End Get
        Set
            Me.secondChanceOffersField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a summary object with two wrapped arrays, whose child element names differ from the
''' property names: Alert under Alerts and Message under Messages.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetMyMessagesResponseType
    Inherits AbstractResponseType
    
    Private summaryField As MyMessagesSummaryType
    
    Private alertsField() As MyMessagesAlertType
    
    Private messagesField() As MyMessagesMessageType
    
    Public Property Summary() As MyMessagesSummaryType
        Get
            Return Me.summaryField
        End Get
        Set
            Me.summaryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry is read from and written to an Alert child of the Alerts wrapper. Nothing entries
    ''' are skipped because IsNullable is False.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Alert", IsNullable:=false)>  _
    Public Property Alerts() As MyMessagesAlertType()
        Get
            Return Me.alertsField
        End Get
        Set
            Me.alertsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry maps to a Message child of the Messages wrapper. Renaming the item name in the
    ''' attribute would stop existing XML from populating the array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Message", IsNullable:=false)>  _
    Public Property Messages() As MyMessagesMessageType()
        Get
            Return Me.messagesField
        End Get
        Set
            Me.messagesField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one flat array, with no wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetLiveAuctionCatalogDetailsResponseType
    Inherits AbstractResponseType
    
    Private liveAuctionCatalogField() As LiveAuctionCatalogType
    
    ''' <summary>
    ''' Every LiveAuctionCatalog element directly under the response becomes one array entry, in
    ''' document order, and writing emits one such element per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("LiveAuctionCatalog")>  _
    Public Property LiveAuctionCatalog() As LiveAuctionCatalogType()
        Get
            Return Me.liveAuctionCatalogField
        End Get
        Set
            Me.liveAuctionCatalogField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the bidder list plus three counts and a page number, each Integer paired with a Specified
''' flag. The counts are stored independently of BidderDetails, so nothing here keeps them
''' consistent with the array's length.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetLiveAuctionBiddersResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' The serializer reads this from a BidderDetails wrapper of BidderDetail children; see the
    ''' property attribute below.
    ''' </summary>
    Private bidderDetailsField() As BidderDetailType
    
    ''' <summary>
    ''' Integer defaults to 0, so without the matching flag a zero read from XML and a missing
    ''' element look the same.
    ''' </summary>
    Private totalPendingField As Integer
    
    Private totalPendingFieldSpecified As Boolean
    
    Private totalApprovedField As Integer
    
    Private totalApprovedFieldSpecified As Boolean
    
    Private totalDeniedField As Integer
    
    Private totalDeniedFieldSpecified As Boolean
    
    Private pageNumberField As Integer
    
    Private pageNumberFieldSpecified As Boolean
    
    Private paginationResultField As PaginationResultType
    
    ''' <summary>
    ''' Each BidderDetailType maps to a BidderDetail child of the BidderDetails wrapper, and Nothing
    ''' entries are not written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("BidderDetail", IsNullable:=false)>  _
    Public Property BidderDetails() As BidderDetailType()
        Get
            Return Me.bidderDetailsField
        End Get
        Set
            Me.bidderDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This value is written only when TotalPendingSpecified is True. For example, TotalPending = 0
    ''' with the flag False emits nothing, while setting the flag True emits a TotalPending element
    ''' containing 0.
    ''' </summary>
    Public Property TotalPending() As Integer
        Get
            Return Me.totalPendingField
        End Get
        Set
            Me.totalPendingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. By the serializer's naming convention, it
    ''' gates the TotalPending element on writing and is set True when that element is present on
    ''' reading.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalPendingSpecified() As Boolean
        Get
            Return Me.totalPendingFieldSpecified
        End Get
        Set
            Me.totalPendingFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like TotalPending, this is emitted only when TotalApprovedSpecified is True.
    ''' </summary>
    Public Property TotalApproved() As Integer
        Get
            Return Me.totalApprovedField
        End Get
        Set
            Me.totalApprovedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalApprovedSpecified() As Boolean
        Get
            Return Me.totalApprovedFieldSpecified
        End Get
        Set
            Me.totalApprovedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like TotalPending, this is emitted only when TotalDeniedSpecified is True.
    ''' </summary>
    Public Property TotalDenied() As Integer
        Get
            Return Me.totalDeniedField
        End Get
        Set
            Me.totalDeniedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalDeniedSpecified() As Boolean
        Get
            Return Me.totalDeniedFieldSpecified
        End Get
        Set
            Me.totalDeniedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Read PageNumberSpecified first. If a response carries a PageNumber element with 3, this
    ''' returns 3 and the flag becomes True. If the element is absent, this returns 0 and the flag
    ''' stays False.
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
    
    ''' <summary>
    ''' This reference-typed pagination block needs no flag. Nothing means it was absent.
    ''' </summary>
    Public Property PaginationResult() As PaginationResultType
        Get
            Return Me.paginationResultField
        End Get
        Set
            Me.paginationResultField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a single paginated transaction collection. Nothing means the ItemsAwaitingFeedback element
''' was absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetItemsAwaitingFeedbackResponseType
    Inherits AbstractResponseType
    
    Private itemsAwaitingFeedbackField As PaginatedTransactionArrayType
    
    Public Property ItemsAwaitingFeedback() As PaginatedTransactionArrayType
        Get
            Return Me.itemsAwaitingFeedbackField
        End Get
        Set
            Me.itemsAwaitingFeedbackField = value
        End Set
    End Property
End Class

''' <summary>
''' Combines paging data, the item and its transactions. Five value-typed members each carry a
''' Specified flag, and the Item and TransactionArray references use Nothing for absence.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetItemTransactionsResponseType
    Inherits AbstractResponseType
    
    Private paginationResultField As PaginationResultType
    
    ''' <summary>
    ''' A Boolean defaults to False, which is indistinguishable from an explicit False unless
    ''' hasMoreTransactionsFieldSpecified is also checked.
    ''' </summary>
    Private hasMoreTransactionsField As Boolean
    
    Private hasMoreTransactionsFieldSpecified As Boolean
    
    Private transactionsPerPageField As Integer
    
    Private transactionsPerPageFieldSpecified As Boolean
    
    Private pageNumberField As Integer
    
    Private pageNumberFieldSpecified As Boolean
    
    Private returnedTransactionCountActualField As Integer
    
    Private returnedTransactionCountActualFieldSpecified As Boolean
    
    Private itemField As ItemType
    
    Private transactionArrayField() As TransactionType
    
    Private payPalPreferredField As Boolean
    
    Private payPalPreferredFieldSpecified As Boolean
    
    Public Property PaginationResult() As PaginationResultType
        Get
            Return Me.paginationResultField
        End Get
        Set
            Me.paginationResultField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value is meaningful only when HasMoreTransactionsSpecified is True. A loop that stops on
    ''' False would stop the same way whether the element said False or was missing.
    ''' </summary>
    Public Property HasMoreTransactions() As Boolean
        Get
            Return Me.hasMoreTransactionsField
        End Get
        Set
            Me.hasMoreTransactionsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasMoreTransactionsSpecified() As Boolean
        Get
            Return Me.hasMoreTransactionsFieldSpecified
        End Get
        Set
            Me.hasMoreTransactionsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' TransactionsPerPage is written only when TransactionsPerPageSpecified is True, and setting
    ''' the value alone leaves the flag unchanged.
    ''' </summary>
    Public Property TransactionsPerPage() As Integer
        Get
            Return Me.transactionsPerPageField
        End Get
        Set
            Me.transactionsPerPageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TransactionsPerPageSpecified() As Boolean
        Get
            Return Me.transactionsPerPageFieldSpecified
        End Get
        Set
            Me.transactionsPerPageFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' PageNumber is stored separately from PaginationResult, and nothing here keeps the two in
    ''' step.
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
    
    ''' <summary>
    ''' This count is held independently of TransactionArray, so it can differ from
    ''' TransactionArray.Length. Each is serialized exactly as set.
    ''' </summary>
    Public Property ReturnedTransactionCountActual() As Integer
        Get
            Return Me.returnedTransactionCountActualField
        End Get
        Set
            Me.returnedTransactionCountActualField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReturnedTransactionCountActualSpecified() As Boolean
        Get
            Return Me.returnedTransactionCountActualFieldSpecified
        End Get
        Set
            Me.returnedTransactionCountActualFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This reuses ItemType, the same type as GetItemResponseType.Item, so item-handling code can
    ''' take either.
    ''' </summary>
    Public Property Item() As ItemType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each TransactionType maps to a Transaction child inside a TransactionArray wrapper. A
    ''' Nothing array omits the wrapper.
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
    
    ''' <summary>
    ''' Like the other Boolean members, this default False is only meaningful when
    ''' PayPalPreferredSpecified is True.
    ''' </summary>
    Public Property PayPalPreferred() As Boolean
        Get
            Return Me.payPalPreferredField
        End Get
        Set
            Me.payPalPreferredField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PayPalPreferredSpecified() As Boolean
        Get
            Return Me.payPalPreferredFieldSpecified
        End Get
        Set
            Me.payPalPreferredFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one reference-typed ShippingDetails member. Nothing both omits the element on writing and
''' signals its absence after reading.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetItemShippingResponseType
    Inherits AbstractResponseType
    
    Private shippingDetailsField As ShippingDetailsType
    
    Public Property ShippingDetails() As ShippingDetailsType
        Get
            Return Me.shippingDetailsField
        End Get
        Set
            Me.shippingDetailsField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one flat array: each GetRecommendationsResponseContainer element directly under the
''' response becomes one entry, with no wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetItemRecommendationsResponseType
    Inherits AbstractResponseType
    
    Private getRecommendationsResponseContainerField() As GetRecommendationsResponseContainerType
    
    <System.Xml.Serialization.XmlElementAttribute("GetRecommendationsResponseContainer")>  _
    Public Property GetRecommendationsResponseContainer() As GetRecommendationsResponseContainerType()
        Get
            Return Me.getRecommendationsResponseContainerField
        End Get
        Set
            Me.getRecommendationsResponseContainerField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the single ItemType returned, as a ShippingDetails-style plain reference with no Specified
''' flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetItemResponseType
    Inherits AbstractResponseType
    
    Private itemField As ItemType
    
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
''' Holds the bid list and a listing status. The enum status is a value type and so carries a
''' Specified flag, while the array uses Nothing for absence.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetHighBiddersResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' The serializer fills this array from Offer children of a BidArray wrapper, each becoming an
    ''' OfferType.
    ''' </summary>
    Private bidArrayField() As OfferType
    
    ''' <summary>
    ''' An enum field starts at its zero value, so ListingStatus should be trusted only when
    ''' listingStatusFieldSpecified is True.
    ''' </summary>
    Private listingStatusField As ListingStatusCodeType
    
    Private listingStatusFieldSpecified As Boolean
    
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
    ''' This enum is written using the serializer's enum text. It is emitted only when
    ''' ListingStatusSpecified is True.
    ''' </summary>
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
''' A standalone element type, not a response, so it has no base class. Value-typed members (enums,
''' Integer, Boolean, Date) come with Specified flags, reference-typed members (String, AmountType,
''' UserType) use Nothing for absence, and Any keeps unmatched elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class OfferType
    
    ''' <summary>
    ''' This enum field's default zero value is kept and never written while actionFieldSpecified is
    ''' False.
    ''' </summary>
    Private actionField As BidActionCodeType
    
    Private actionFieldSpecified As Boolean
    
    Private currencyField As CurrencyCodeType
    
    Private currencyFieldSpecified As Boolean
    
    ''' <summary>
    ''' A String needs no flag: Nothing omits the ItemID element.
    ''' </summary>
    Private itemIDField As String
    
    ''' <summary>
    ''' This AmountType member needs no flag because it is a reference type. MaxBid, HighestBid and
    ''' ConvertedPrice all share AmountType, so only their element names distinguish them.
    ''' </summary>
    Private maxBidField As AmountType
    
    Private quantityField As Integer
    
    Private quantityFieldSpecified As Boolean
    
    Private secondChanceEnabledField As Boolean
    
    Private secondChanceEnabledFieldSpecified As Boolean
    
    Private siteCurrencyField As CurrencyCodeType
    
    Private siteCurrencyFieldSpecified As Boolean
    
    ''' <summary>
    ''' Date is a value type that defaults to its minimum value, so timeBidFieldSpecified is what
    ''' shows whether a real time was read.
    ''' </summary>
    Private timeBidField As Date
    
    Private timeBidFieldSpecified As Boolean
    
    Private highestBidField As AmountType
    
    Private convertedPriceField As AmountType
    
    Private transactionIDField As String
    
    Private userField As UserType
    
    Private userConsentField As Boolean
    
    Private userConsentFieldSpecified As Boolean
    
    Private bidCountField As Integer
    
    Private bidCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' This field holds raw XmlElement nodes that matched no other member of OfferType.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    Public Property Action() As BidActionCodeType
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActionSpecified() As Boolean
        Get
            Return Me.actionFieldSpecified
        End Get
        Set
            Me.actionFieldSpecified = value
        End Set
    End Property
    
    Public Property Currency() As CurrencyCodeType
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CurrencySpecified() As Boolean
        Get
            Return Me.currencyFieldSpecified
        End Get
        Set
            Me.currencyFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The identifier is kept as the raw String from the XML, with no parsing or validation here.
    ''' </summary>
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    Public Property MaxBid() As AmountType
        Get
            Return Me.maxBidField
        End Get
        Set
            Me.maxBidField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Quantity is written only when QuantitySpecified is True. For example, Quantity = 1 with the
    ''' flag left False produces no Quantity element.
    ''' </summary>
    Public Property Quantity() As Integer
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property QuantitySpecified() As Boolean
        Get
            Return Me.quantityFieldSpecified
        End Get
        Set
            Me.quantityFieldSpecified = value
        End Set
    End Property
    
    Public Property SecondChanceEnabled() As Boolean
        Get
            Return Me.secondChanceEnabledField
        End Get
        Set
            Me.secondChanceEnabledField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SecondChanceEnabledSpecified() As Boolean
        Get
            Return Me.secondChanceEnabledFieldSpecified
        End Get
        Set
            Me.secondChanceEnabledFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is kept separately from Currency. Each has its own Specified flag, so either can be
    ''' present without the other.
    ''' </summary>
    Public Property SiteCurrency() As CurrencyCodeType
        Get
            Return Me.siteCurrencyField
        End Get
        Set
            Me.siteCurrencyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SiteCurrencySpecified() As Boolean
        Get
            Return Me.siteCurrencyFieldSpecified
        End Get
        Set
            Me.siteCurrencyFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is serialized as xs:dateTime text and emitted only when TimeBidSpecified is True.
    ''' Setting this property does not set the flag.
    ''' </summary>
    Public Property TimeBid() As Date
        Get
            Return Me.timeBidField
        End Get
        Set
            Me.timeBidField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TimeBidSpecified() As Boolean
        Get
            Return Me.timeBidFieldSpecified
        End Get
        Set
            Me.timeBidFieldSpecified = value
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
    
    Public Property ConvertedPrice() As AmountType
        Get
            Return Me.convertedPriceField
        End Get
        Set
            Me.convertedPriceField = value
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
    
    ''' <summary>
    ''' The whole UserType object is nested as a User child element. Nothing omits it.
    ''' </summary>
    Public Property User() As UserType
        Get
            Return Me.userField
        End Get
        Set
            Me.userField = value
        End Set
    End Property
    
    Public Property UserConsent() As Boolean
        Get
            Return Me.userConsentField
        End Get
        Set
            Me.userConsentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserConsentSpecified() As Boolean
        Get
            Return Me.userConsentFieldSpecified
        End Get
        Set
            Me.userConsentFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given, and nothing here relates it to BidArray's length or to any other member.
    ''' </summary>
    Public Property BidCount() As Integer
        Get
            Return Me.bidCountField
        End Get
        Set
            Me.bidCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BidCountSpecified() As Boolean
        Get
            Return Me.bidCountFieldSpecified
        End Get
        Set
            Me.bidCountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAnyElementAttribute collects every child element that no other property claims, so
    ''' unrecognized content is kept in this array and written back out on serialization instead of
    ''' being dropped.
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
''' Pairs a Count with a wrapped FinanceOffer array. Count is a separate stored value: for example,
''' Count = 5 with a three-entry array serializes both as given, with nothing checking that they
''' match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetFinanceOffersResponseType
    Inherits AbstractResponseType
    
    Private countField As Integer
    
    Private countFieldSpecified As Boolean
    
    Private financeOfferArrayField() As FinanceOfferType
    
    ''' <summary>
    ''' Count is emitted only when CountSpecified is True, so a Count of 0 is not written unless the
    ''' flag is set.
    ''' </summary>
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
    ''' Each FinanceOfferType maps to a FinanceOffer child inside the FinanceOfferArray wrapper, and
    ''' Nothing entries are skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("FinanceOffer", IsNullable:=false)>  _
    Public Property FinanceOfferArray() As FinanceOfferType()
        Get
            Return Me.financeOfferArrayField
        End Get
        Set
            Me.financeOfferArrayField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a wrapped detail array, a summary object and two Integer totals. The totals are stored
''' independently of the array, so FeedbackDetailItemTotal need not equal
''' FeedbackDetailArray.Length.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetFeedbackResponseType
    Inherits AbstractResponseType
    
    Private feedbackDetailArrayField() As FeedbackDetailType
    
    Private feedbackDetailItemTotalField As Integer
    
    Private feedbackDetailItemTotalFieldSpecified As Boolean
    
    Private feedbackSummaryField As FeedbackSummaryType
    
    Private feedbackScoreField As Integer
    
    Private feedbackScoreFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each FeedbackDetailType maps to a FeedbackDetail child of the FeedbackDetailArray wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("FeedbackDetail", IsNullable:=false)>  _
    Public Property FeedbackDetailArray() As FeedbackDetailType()
        Get
            Return Me.feedbackDetailArrayField
        End Get
        Set
            Me.feedbackDetailArrayField = value
        End Set
    End Property
    
    Public Property FeedbackDetailItemTotal() As Integer
        Get
            Return Me.feedbackDetailItemTotalField
        End Get
        Set
            Me.feedbackDetailItemTotalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FeedbackDetailItemTotalSpecified() As Boolean
        Get
            Return Me.feedbackDetailItemTotalFieldSpecified
        End Get
        Set
            Me.feedbackDetailItemTotalFieldSpecified = value
        End Set
    End Property
    
    Public Property FeedbackSummary() As FeedbackSummaryType
        Get
            Return Me.feedbackSummaryField
        End Get
        Set
            Me.feedbackSummaryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' FeedbackScore is written only when FeedbackScoreSpecified is True. After reading, a 0 with
    ''' the flag False means the element was absent, not a score of zero.
    ''' </summary>
    Public Property FeedbackScore() As Integer
        Get
            Return Me.feedbackScoreField
        End Get
        Set
            Me.feedbackScoreField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FeedbackScoreSpecified() As Boolean
        Get
            Return Me.feedbackScoreFieldSpecified
        End Get
        Set
            Me.feedbackScoreFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one reference-typed DisputeType member. Nothing means the Dispute element was absent or
''' will be omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetDisputeResponseType
    Inherits AbstractResponseType
    
    Private disputeField As DisputeType
    
    Public Property Dispute() As DisputeType
        Get
            Return Me.disputeField
        End Get
        Set
            Me.disputeField = value
        End Set
    End Property
End Class
