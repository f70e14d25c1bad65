Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="eBayAPISoapBinding", [Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AbstractRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AbstractResponseType))>  _
Partial Public Class eBayAPIInterfaceService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Backing field for RequesterCredentials. It starts as Nothing and changes only through
    ''' the property setter.
    ''' </summary>
    Private requesterCredentialsField As CustomSecurityHeaderType
    
    ''' <summary>
    ''' One SendOrPostCallback per asynchronous operation. The name before "OperationCompleted"
    ''' matches the operation and its public Completed event.
    ''' </summary>
    Private AddDisputeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddDisputeResponseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddLiveAuctionItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddMemberMessageAAQToPartnerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddMemberMessageRTQOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddMemberMessagesAAQToBidderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddOrderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddSecondChanceItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddToItemDescriptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddToWatchListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddTransactionConfirmationItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ApproveLiveAuctionBiddersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CompleteSaleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteMyMessagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EndItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FetchTokenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAccountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAdFormatLeadsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAllBiddersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetApiAccessRulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAttributesCSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAttributesXSLOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetBestOffersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetBidderListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCategoriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCategory2CSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCategory2FinanceOfferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCategoryFeaturesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCategoryListingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCategoryMappingsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetChallengeTokenOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCharitiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetContextualKeywordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCrossPromotionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDescriptionTemplatesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDisputeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFeedbackOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFinanceOffersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetHighBiddersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetItemRecommendationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetItemShippingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetItemTransactionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetItemsAwaitingFeedbackOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetLiveAuctionBiddersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetLiveAuctionCatalogDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMemberMessagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMyMessagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMyeBayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMyeBayBuyingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMyeBayRemindersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMyeBaySellingOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetNotificationPreferencesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetNotificationsUsageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOrderTransactionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOrdersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPictureManagerDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPictureManagerOptionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPopularKeywordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetProductFamilyMembersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetProductFinderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetProductFinderXSLOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetProductSearchPageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetProductSearchResultsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetProductSellingPagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPromotionRulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetRecommendationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetReturnURLOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetRuNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSearchResultsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSearchResultsExpressOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSellerEventsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSellerListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSellerPaymentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSellerTransactionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetStoreOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetStoreCategoryUpdateStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetStoreCustomPageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetStoreOptionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetStorePreferencesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSuggestedCategoriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetTaxTableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserContactDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserDisputesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserPreferencesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetVeROReasonCodeDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetVeROReportStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetWantItNowPostOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetWantItNowSearchResultsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GeteBayDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GeteBayOfficialTimeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private IssueRefundOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LeaveFeedbackOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PlaceOfferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RelistItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RemoveFromWatchListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RespondToBestOfferOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RespondToFeedbackOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RespondToWantItNowPostOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReviseCheckoutStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReviseItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReviseLiveAuctionItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReviseMyMessagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReviseMyMessagesFoldersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SellerReverseDisputeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SendInvoiceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetNotificationPreferencesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPictureManagerDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPromotionRulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetReturnURLOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetStoreOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetStoreCategoriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetStoreCustomPageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetStorePreferencesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetTaxTableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetUserNotesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetUserPreferencesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ValidateChallengeInputOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ValidateTestUserRegistrationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private VeROReportItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private VerifyAddItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private VerifyAddSecondChanceItemOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Records whether the credentials choice counts as the caller's own. It is False only
    ''' after the constructor turned default credentials on for a local file-system URL. Any
    ''' explicit set of UseDefaultCredentials makes it True.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' This goes through the shadowing Url setter, not the base one. The tracking flag is
        ' still False here, so the setter's check runs against the base class's initial Url
        ' before the configured address is stored.
        Me.Url = My.MySettings.Default.VeldaDex_com_ebay_developer_eBayAPIInterfaceService
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' Setting UseDefaultCredentials through this class's property also sets the
            ' tracking flag to True. The next line must therefore come after it, to mark the
            ' choice as automatic.
            Me.UseDefaultCredentials = true
            ' Marks default credentials as chosen by the constructor, not the caller. A later
            ' Url change to a non-local address may then turn them off again.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a non-local starting URL the setting is treated as explicit. Later Url
            ' changes then leave UseDefaultCredentials alone, even if they point to a local
            ' file-system service.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Plain pass-through to the backing field. It does no validation or copying, and Nothing
    ''' is accepted and stored as is.
    ''' </summary>
    Public Property RequesterCredentials() As CustomSecurityHeaderType
        Get
            Return Me.requesterCredentialsField
        End Get
        Set
            Me.requesterCredentialsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' Default credentials are dropped only when all three hold: the current URL is a
            ' local file-system one, the caller never chose the credentials setting, and the
            ' new URL is not local. An explicit choice is never overridden by a URL change.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows, not Overrides: only assignments made through this class's type mark the setting
    ''' as explicit. Writes through a base-class reference change the value but leave the flag
    ''' as it was.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            ' The base value is written before the flag. Both always change together here, so
            ' any assignment, True or False, locks the value against later Url changes.
            MyBase.UseDefaultCredentials = value
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    '''<remarks/>
    Public Event AddDisputeCompleted As AddDisputeCompletedEventHandler
    
    '''<remarks/>
    Public Event AddDisputeResponseCompleted As AddDisputeResponseCompletedEventHandler
    
    '''<remarks/>
    Public Event AddItemCompleted As AddItemCompletedEventHandler
    
    '''<remarks/>
    Public Event AddLiveAuctionItemCompleted As AddLiveAuctionItemCompletedEventHandler
    
    '''<remarks/>
    Public Event AddMemberMessageAAQToPartnerCompleted As AddMemberMessageAAQToPartnerCompletedEventHandler
    
    '''<remarks/>
    Public Event AddMemberMessageRTQCompleted As AddMemberMessageRTQCompletedEventHandler
    
    '''<remarks/>
    Public Event AddMemberMessagesAAQToBidderCompleted As AddMemberMessagesAAQToBidderCompletedEventHandler
    
    '''<remarks/>
    Public Event AddOrderCompleted As AddOrderCompletedEventHandler
    
    '''<remarks/>
    Public Event AddSecondChanceItemCompleted As AddSecondChanceItemCompletedEventHandler
    
    '''<remarks/>
    Public Event AddToItemDescriptionCompleted As AddToItemDescriptionCompletedEventHandler
    
    '''<remarks/>
    Public Event AddToWatchListCompleted As AddToWatchListCompletedEventHandler
    
    '''<remarks/>
    Public Event AddTransactionConfirmationItemCompleted As AddTransactionConfirmationItemCompletedEventHandler
    
End Class
