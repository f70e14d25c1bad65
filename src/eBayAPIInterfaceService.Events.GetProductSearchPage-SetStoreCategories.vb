' Declares one completion event per web service operation on a partial SOAP client class, covering
' the operation names from GetProductSearchPage through SetStoreCategories. Each event is typed by
' its own delegate, so subscribers are kept on one list per operation. The class inherits
' SoapHttpClientProtocol for its HTTP transport, but these declarations only hold subscriber lists
' and start no call themselves. When an event is raised, its handlers run in the order they were
' attached.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class eBayAPIInterfaceService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The class is partial, so these event names share one member namespace with every other
    ''' part of the class. Declaring any of them again in another part, or adding a member with
    ''' the same name, stops the build. Each handler attached with AddHandler keeps its target
    ''' object referenced by this client instance until RemoveHandler runs. So a form that
    ''' subscribes and never unsubscribes lives at least as long as the client does.
    ''' </summary>
    Public Event GetProductSearchPageCompleted As GetProductSearchPageCompletedEventHandler
    
    ''' <summary>
    ''' A handler's parameters must be compatible with GetProductSearchResultsCompletedEventHandler.
    ''' A Handles clause or AddHandler call naming a method with an incompatible signature fails at
    ''' compile time rather than at run time.
    ''' </summary>
    Public Event GetProductSearchResultsCompleted As GetProductSearchResultsCompletedEventHandler
    
    Public Event GetProductSellingPagesCompleted As GetProductSellingPagesCompletedEventHandler
    
    Public Event GetPromotionRulesCompleted As GetPromotionRulesCompletedEventHandler
    
    Public Event GetRecommendationsCompleted As GetRecommendationsCompletedEventHandler
    
    Public Event GetReturnURLCompleted As GetReturnURLCompletedEventHandler
    
    Public Event GetRuNameCompleted As GetRuNameCompletedEventHandler
    
    ''' <summary>
    ''' GetSearchResults and GetSearchResultsExpress are separate events with separate delegate
    ''' types. A handler attached to one is held on a different list from the other and does not
    ''' receive the other's completions.
    ''' </summary>
    Public Event GetSearchResultsCompleted As GetSearchResultsCompletedEventHandler
    
    Public Event GetSearchResultsExpressCompleted As GetSearchResultsExpressCompletedEventHandler
    
    Public Event GetSellerEventsCompleted As GetSellerEventsCompletedEventHandler
    
    Public Event GetSellerListCompleted As GetSellerListCompletedEventHandler
    
    Public Event GetSellerPaymentsCompleted As GetSellerPaymentsCompletedEventHandler
    
    Public Event GetSellerTransactionsCompleted As GetSellerTransactionsCompletedEventHandler
    
    Public Event GetStoreCompleted As GetStoreCompletedEventHandler
    
    ''' <summary>
    ''' GetStore, GetStoreCategoryUpdateStatus, GetStoreCustomPage, GetStoreOptions and
    ''' GetStorePreferences differ only by suffix. Attaching to the wrong one compiles only if the
    ''' two delegate signatures happen to be compatible, so check the event name itself.
    ''' </summary>
    Public Event GetStoreCategoryUpdateStatusCompleted As GetStoreCategoryUpdateStatusCompletedEventHandler
    
    Public Event GetStoreCustomPageCompleted As GetStoreCustomPageCompletedEventHandler
    
    Public Event GetStoreOptionsCompleted As GetStoreOptionsCompletedEventHandler
    
    Public Event GetStorePreferencesCompleted As GetStorePreferencesCompletedEventHandler
    
    Public Event GetSuggestedCategoriesCompleted As GetSuggestedCategoriesCompletedEventHandler
    
    Public Event GetTaxTableCompleted As GetTaxTableCompletedEventHandler
    
    ''' <summary>
    ''' Because handlers form one multicast list, an exception thrown by an earlier handler on this
    ''' event stops the later handlers on the same event from running.
    ''' </summary>
    Public Event GetUserCompleted As GetUserCompletedEventHandler
    
    Public Event GetUserContactDetailsCompleted As GetUserContactDetailsCompletedEventHandler
    
    Public Event GetUserDisputesCompleted As GetUserDisputesCompletedEventHandler
    
    Public Event GetUserPreferencesCompleted As GetUserPreferencesCompletedEventHandler
    
    Public Event GetVeROReasonCodeDetailsCompleted As GetVeROReasonCodeDetailsCompletedEventHandler
    
    Public Event GetVeROReportStatusCompleted As GetVeROReportStatusCompletedEventHandler
    
    Public Event GetWantItNowPostCompleted As GetWantItNowPostCompletedEventHandler
    
    Public Event GetWantItNowSearchResultsCompleted As GetWantItNowSearchResultsCompletedEventHandler
    
    ''' <summary>
    ''' The names follow ordinal character order rather than case-insensitive order. Lowercase e
    ''' (code 101) sorts after uppercase W (code 87), so GeteBayDetails comes after
    ''' GetWantItNowSearchResults.
    ''' </summary>
    Public Event GeteBayDetailsCompleted As GeteBayDetailsCompletedEventHandler
    
    Public Event GeteBayOfficialTimeCompleted As GeteBayOfficialTimeCompletedEventHandler
    
    ''' <summary>
    ''' From here the names begin with other verbs but keep the same order, with I, L, P, R and then
    ''' S.
    ''' </summary>
    Public Event IssueRefundCompleted As IssueRefundCompletedEventHandler
    
    Public Event LeaveFeedbackCompleted As LeaveFeedbackCompletedEventHandler
    
    Public Event PlaceOfferCompleted As PlaceOfferCompletedEventHandler
    
    Public Event RelistItemCompleted As RelistItemCompletedEventHandler
    
    Public Event RemoveFromWatchListCompleted As RemoveFromWatchListCompletedEventHandler
    
    Public Event RespondToBestOfferCompleted As RespondToBestOfferCompletedEventHandler
    
    Public Event RespondToFeedbackCompleted As RespondToFeedbackCompletedEventHandler
    
    Public Event RespondToWantItNowPostCompleted As RespondToWantItNowPostCompletedEventHandler
    
    Public Event ReviseCheckoutStatusCompleted As ReviseCheckoutStatusCompletedEventHandler
    
    Public Event ReviseItemCompleted As ReviseItemCompletedEventHandler
    
    Public Event ReviseLiveAuctionItemCompleted As ReviseLiveAuctionItemCompletedEventHandler
    
    Public Event ReviseMyMessagesCompleted As ReviseMyMessagesCompletedEventHandler
    
    ''' <summary>
    ''' ReviseMyMessages and ReviseMyMessagesFolders are distinct events, each with its own delegate
    ''' type and its own subscriber list.
    ''' </summary>
    Public Event ReviseMyMessagesFoldersCompleted As ReviseMyMessagesFoldersCompletedEventHandler
    
    Public Event SellerReverseDisputeCompleted As SellerReverseDisputeCompletedEventHandler
    
    Public Event SendInvoiceCompleted As SendInvoiceCompletedEventHandler
    
    Public Event SetNotificationPreferencesCompleted As SetNotificationPreferencesCompletedEventHandler
    
    Public Event SetPictureManagerDetailsCompleted As SetPictureManagerDetailsCompletedEventHandler
    
    Public Event SetPromotionRulesCompleted As SetPromotionRulesCompletedEventHandler
    
    Public Event SetReturnURLCompleted As SetReturnURLCompletedEventHandler
    
    Public Event SetStoreCompleted As SetStoreCompletedEventHandler
    
    ''' <summary>
    ''' SetStore and SetStoreCategories keep separate handler lists, so a handler attached to
    ''' SetStoreCompleted is not invoked when this event is raised.
    ''' </summary>
    Public Event SetStoreCategoriesCompleted As SetStoreCategoriesCompletedEventHandler
    
End Class
