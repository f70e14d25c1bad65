Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class eBayAPIInterfaceService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event ApproveLiveAuctionBiddersCompleted As ApproveLiveAuctionBiddersCompletedEventHandler
    
    '''<remarks/>
    Public Event CompleteSaleCompleted As CompleteSaleCompletedEventHandler
    
    '''<remarks/>
    Public Event DeleteMyMessagesCompleted As DeleteMyMessagesCompletedEventHandler
    
    '''<remarks/>
    Public Event EndItemCompleted As EndItemCompletedEventHandler
    
    '''<remarks/>
    Public Event FetchTokenCompleted As FetchTokenCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAccountCompleted As GetAccountCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAdFormatLeadsCompleted As GetAdFormatLeadsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAllBiddersCompleted As GetAllBiddersCompletedEventHandler
    
    '''<remarks/>
    Public Event GetApiAccessRulesCompleted As GetApiAccessRulesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAttributesCSCompleted As GetAttributesCSCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAttributesXSLCompleted As GetAttributesXSLCompletedEventHandler
    
    '''<remarks/>
    Public Event GetBestOffersCompleted As GetBestOffersCompletedEventHandler
    
    '''<remarks/>
    Public Event GetBidderListCompleted As GetBidderListCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCategoriesCompleted As GetCategoriesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCategory2CSCompleted As GetCategory2CSCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCategory2FinanceOfferCompleted As GetCategory2FinanceOfferCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCategoryFeaturesCompleted As GetCategoryFeaturesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCategoryListingsCompleted As GetCategoryListingsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCategoryMappingsCompleted As GetCategoryMappingsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetChallengeTokenCompleted As GetChallengeTokenCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCharitiesCompleted As GetCharitiesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetContextualKeywordsCompleted As GetContextualKeywordsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCrossPromotionsCompleted As GetCrossPromotionsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDescriptionTemplatesCompleted As GetDescriptionTemplatesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDisputeCompleted As GetDisputeCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFeedbackCompleted As GetFeedbackCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFinanceOffersCompleted As GetFinanceOffersCompletedEventHandler
    
    '''<remarks/>
    Public Event GetHighBiddersCompleted As GetHighBiddersCompletedEventHandler
    
    '''<remarks/>
    Public Event GetItemCompleted As GetItemCompletedEventHandler
    
    '''<remarks/>
    Public Event GetItemRecommendationsCompleted As GetItemRecommendationsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetItemShippingCompleted As GetItemShippingCompletedEventHandler
    
    '''<remarks/>
    Public Event GetItemTransactionsCompleted As GetItemTransactionsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetItemsAwaitingFeedbackCompleted As GetItemsAwaitingFeedbackCompletedEventHandler
    
    '''<remarks/>
    Public Event GetLiveAuctionBiddersCompleted As GetLiveAuctionBiddersCompletedEventHandler
    
    '''<remarks/>
    Public Event GetLiveAuctionCatalogDetailsCompleted As GetLiveAuctionCatalogDetailsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMemberMessagesCompleted As GetMemberMessagesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMyMessagesCompleted As GetMyMessagesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMyeBayCompleted As GetMyeBayCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMyeBayBuyingCompleted As GetMyeBayBuyingCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMyeBayRemindersCompleted As GetMyeBayRemindersCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMyeBaySellingCompleted As GetMyeBaySellingCompletedEventHandler
    
    '''<remarks/>
    Public Event GetNotificationPreferencesCompleted As GetNotificationPreferencesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetNotificationsUsageCompleted As GetNotificationsUsageCompletedEventHandler
    
    '''<remarks/>
    Public Event GetOrderTransactionsCompleted As GetOrderTransactionsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetOrdersCompleted As GetOrdersCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPictureManagerDetailsCompleted As GetPictureManagerDetailsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPictureManagerOptionsCompleted As GetPictureManagerOptionsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPopularKeywordsCompleted As GetPopularKeywordsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetProductFamilyMembersCompleted As GetProductFamilyMembersCompletedEventHandler
    
    '''<remarks/>
    Public Event GetProductFinderCompleted As GetProductFinderCompletedEventHandler
    
    '''<remarks/>
    Public Event GetProductFinderXSLCompleted As GetProductFinderXSLCompletedEventHandler
    
End Class
