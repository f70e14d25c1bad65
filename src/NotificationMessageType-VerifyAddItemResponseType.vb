' Maps response messages in the urn:ebay:apis:eBLBaseComponents namespace to .NET objects for
' XmlSerializer. The types are an abstract base that holds the fields every response shares, error
' and duplicate-invocation detail types nested inside it, and concrete response classes that
' derive from the base and add call-specific fields. When reading, the serializer uses the
' XmlInclude list on the base to pick the concrete class named by xsi:type. It then fills each
' property, sets the matching Specified flag for each optional value-type element it finds, and
' puts unrecognised child elements into the Any arrays. Writing reverses this. Every accessor here
' only reads or writes its backing field, with no checks.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class NotificationMessageType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Holds the body of an incoming notification message. Because the class inherits
    ''' AbstractResponseType, a notification also carries every shared response field, such as
    ''' Timestamp, Ack and NotificationSignature. A null string here means no MessageBody element is
    ''' written, because XmlSerializer omits null string elements that are not marked nullable.
    ''' </summary>
    Private messageBodyField As String
    
    ''' <summary>
    ''' Kept as an opaque string. Nothing in these classes parses or checks it.
    ''' </summary>
    Private eIASField As String
    
    '''<remarks/>
    Public Property MessageBody() As String
        Get
            ' Returns the stored reference unchanged. It is null if the element was absent when
            ' the object was read.
            Return Me.messageBodyField
        End Get
        Set
            Me.messageBodyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EIAS() As String
        Get
            ' EIAS is a plain string element with no Specified partner. Absence is shown by null,
            ' not by a flag.
            Return Me.eIASField
        End Get
        Set
            Me.eIASField = value
        End Set
    End Property
End Class

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddDisputeResponseResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddDisputeResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddItemResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddLiveAuctionItemResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddMemberMessageAAQToPartnerResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddMemberMessageRTQResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddMemberMessagesAAQToBidderResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddOrderResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddSecondChanceItemResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddToItemDescriptionResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddToWatchListResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(AddTransactionConfirmationItemResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ApproveLiveAuctionBiddersResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(CompleteSaleResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeleteMyMessagesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(EndItemResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FetchTokenResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAccountResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAdFormatLeadsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAllBiddersResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetApiAccessRulesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAttributesCSResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetAttributesXSLResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBestOffersResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetBidderListResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCategoriesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCategory2CSResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCategory2FinanceOfferResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCategoryFeaturesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCategoryListingsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCategoryMappingsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetChallengeTokenResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCharitiesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetContextualKeywordsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCrossPromotionsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDescriptionTemplatesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDisputeResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetFeedbackResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetFinanceOffersResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetHighBiddersResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetItemResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetItemRecommendationsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetItemShippingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetItemTransactionsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetItemsAwaitingFeedbackResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLiveAuctionBiddersResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLiveAuctionCatalogDetailsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMemberMessagesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMyMessagesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMyeBayBuyingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMyeBayRemindersResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMyeBayResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMyeBaySellingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetNotificationPreferencesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetNotificationsUsageResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetOrderTransactionsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetOrdersResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPictureManagerDetailsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPictureManagerOptionsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPopularKeywordsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetProductFamilyMembersResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetProductFinderResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetProductFinderXSLResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetProductSearchPageResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetProductSearchResultsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetProductSellingPagesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetPromotionRulesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRecommendationsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetReturnURLResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRuNameResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSearchResultsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSearchResultsExpressResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSellerEventsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSellerListResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSellerPaymentsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSellerTransactionsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetStoreCategoryUpdateStatusResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetStoreCustomPageResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetStoreOptionsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetStorePreferencesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetStoreResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetSuggestedCategoriesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetTaxTableResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserContactDetailsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserDisputesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserPreferencesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetUserResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetVeROReasonCodeDetailsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetVeROReportStatusResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetWantItNowPostResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GetWantItNowSearchResultsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GeteBayDetailsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GeteBayOfficialTimeResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(IssueRefundResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(LeaveFeedbackResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(PlaceOfferResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RelistItemResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RemoveFromWatchListResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespondToBestOfferResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespondToFeedbackResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RespondToWantItNowPostResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReviseCheckoutStatusResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReviseItemResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReviseLiveAuctionItemResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReviseMyMessagesFoldersResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ReviseMyMessagesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SellerReverseDisputeResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SendInvoiceResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetNotificationPreferencesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetPictureManagerDetailsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetPromotionRulesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetReturnURLResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStoreCategoriesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStoreCustomPageResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStorePreferencesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetStoreResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetTaxTableResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetUserNotesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SetUserPreferencesResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ValidateChallengeInputResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ValidateTestUserRegistrationResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(VeROReportItemsResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(VerifyAddItemResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(VerifyAddSecondChanceItemResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(NotificationMessageType))>  _
Partial Public MustInherit Class AbstractResponseType
    
    ''' <summary>
    ''' The base class is MustInherit, so XmlSerializer cannot create it directly. A document read
    ''' as AbstractResponseType must name one of the XmlInclude types through xsi:type, or reading
    ''' fails. A new concrete response class therefore also needs an XmlInclude entry on this class
    ''' before it can be read or written polymorphically. Timestamp is a Date value type with no
    ''' "missing" state of its own, so it is paired with the flag below.
    ''' </summary>
    Private timestampField As Date
    
    ''' <summary>
    ''' Follows the XmlSerializer "Specified" convention. When writing, the Timestamp element is
    ''' emitted only if this is True. When reading, the serializer sets it to True only if a
    ''' Timestamp element was present.
    ''' </summary>
    Private timestampFieldSpecified As Boolean
    
    ''' <summary>
    ''' Enum value type. When the Ack element is missing it keeps the enum's zero value, which looks
    ''' like a real value unless AckSpecified is checked.
    ''' </summary>
    Private ackField As AckCodeType
    
    ''' <summary>
    ''' Partner flag for Ack, following the same Specified convention as timestampFieldSpecified.
    ''' </summary>
    Private ackFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference-type strings such as this one need no Specified flag, because null already means
    ''' "not present" to the serializer.
    ''' </summary>
    Private correlationIDField As String
    
    ''' <summary>
    ''' Because the Errors property carries XmlElementAttribute("Errors"), each ErrorType is written
    ''' as a repeated sibling Errors element directly under the response, with no wrapper element. A
    ''' null array writes no Errors elements at all.
    ''' </summary>
    Private errorsField() As ErrorType
    
    Private messageField As String
    
    Private versionField As String
    
    Private buildField As String
    
    Private notificationEventNameField As String
    
    ''' <summary>
    ''' Nested complex object. Null means the element is absent, and a non-null instance is written
    ''' as a child element using DuplicateInvocationDetailsType's own mapping.
    ''' </summary>
    Private duplicateInvocationDetailsField As DuplicateInvocationDetailsType
    
    Private recipientUserIDField As String
    
    Private eIASTokenField As String
    
    Private notificationSignatureField As String
    
    Private hardExpirationWarningField As String
    
    ''' <summary>
    ''' Collects any child element that matches no other property, through XmlAnyElementAttribute.
    ''' Unknown elements survive a read-then-write round trip instead of being dropped.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property Timestamp() As Date
        Get
            ' Returns Date.MinValue (1 January 0001) when the element was never read or set. Use
            ' TimestampSpecified to tell that apart from a real timestamp.
            Return Me.timestampField
        End Get
        Set
            ' Setting Timestamp does not set TimestampSpecified. For example, a caller that
            ' assigns Timestamp but leaves the flag False gets a serialized response with no
            ' Timestamp element.
            Me.timestampField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TimestampSpecified() As Boolean
        Get
            ' Marked XmlIgnore so that the flag itself never appears as an element. The serializer
            ' reads and writes it only as the presence switch for Timestamp.
            Return Me.timestampFieldSpecified
        End Get
        Set
            Me.timestampFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Ack() As AckCodeType
        Get
            ' Gives the stored enum value whether or not an Ack element was read. Check
            ' AckSpecified first.
            Return Me.ackField
        End Get
        Set
            ' As with Timestamp, assigning Ack alone is not enough for it to be written.
            ' AckSpecified must also be True.
            Me.ackField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AckSpecified() As Boolean
        Get
            Return Me.ackFieldSpecified
        End Get
        Set
            ' Clearing this flag drops Ack from output even when Ack holds a non-zero value.
            Me.ackFieldSpecified = value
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
    <System.Xml.Serialization.XmlElementAttribute("Errors")>  _
    Public Property Errors() As ErrorType()
        Get
            ' Returns the internal array reference, not a copy. Changing an element of the
            ' returned array changes this response's errors directly.
            Return Me.errorsField
        End Get
        Set
            ' Stores the caller's array reference as it is. An empty array and null both produce
            ' no Errors elements when written.
            Me.errorsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Build() As String
        Get
            Return Me.buildField
        End Get
        Set
            Me.buildField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NotificationEventName() As String
        Get
            Return Me.notificationEventNameField
        End Get
        Set
            Me.notificationEventNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DuplicateInvocationDetails() As DuplicateInvocationDetailsType
        Get
            ' May be null. Callers must check it before reading DuplicateInvocationID or Status
            ' from it.
            Return Me.duplicateInvocationDetailsField
        End Get
        Set
            Me.duplicateInvocationDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RecipientUserID() As String
        Get
            Return Me.recipientUserIDField
        End Get
        Set
            Me.recipientUserIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EIASToken() As String
        Get
            Return Me.eIASTokenField
        End Get
        Set
            Me.eIASTokenField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NotificationSignature() As String
        Get
            ' The signature is only stored here as text. No verification happens in these
            ' accessors.
            Return Me.notificationSignatureField
        End Get
        Set
            Me.notificationSignatureField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HardExpirationWarning() As String
        Get
            Return Me.hardExpirationWarningField
        End Get
        Set
            Me.hardExpirationWarningField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Null when no unrecognised child elements were read. Otherwise it holds them in
            ' document order as XmlElement nodes.
            Return Me.anyField
        End Get
        Set
            ' Elements assigned here are written back out as extra children of the response when
            ' it is serialized.
            Me.anyField = value
        End Set
    End Property
End Class

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class DuplicateInvocationDetailsType
    
    ''' <summary>
    ''' DuplicateInvocationDetailsType is a standalone nested type, not derived from
    ''' AbstractResponseType. It appears only as the DuplicateInvocationDetails child of a response.
    ''' </summary>
    Private duplicateInvocationIDField As String
    
    ''' <summary>
    ''' Enum value type whose presence is tracked by statusFieldSpecified, because a missing Status
    ''' element would otherwise read as the enum's zero value.
    ''' </summary>
    Private statusField As InvocationStatusType
    
    ''' <summary>
    ''' Set by the serializer only when a Status element was present, and consulted by it before
    ''' writing Status.
    ''' </summary>
    Private statusFieldSpecified As Boolean
    
    Private invocationTrackingIDField As String
    
    ''' <summary>
    ''' Holds unrecognised child elements of the DuplicateInvocationDetails element, kept apart from
    ''' the response-level Any array.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property DuplicateInvocationID() As String
        Get
            Return Me.duplicateInvocationIDField
        End Get
        Set
            Me.duplicateInvocationIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Status() As InvocationStatusType
        Get
            ' Check StatusSpecified before relying on this value.
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StatusSpecified() As Boolean
        Get
            Return Me.statusFieldSpecified
        End Get
        Set
            ' Must be set to True alongside Status for Status to be written.
            Me.statusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property InvocationTrackingID() As String
        Get
            Return Me.invocationTrackingIDField
        End Get
        Set
            Me.invocationTrackingIDField = value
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
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ErrorParameterType
    
    ''' <summary>
    ''' Written as a child element named Value, not as the element's text content, since the Value
    ''' property carries no XmlText attribute.
    ''' </summary>
    Private valueField As String
    
    ''' <summary>
    ''' Captures unknown child elements of one error parameter.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Mapped by XmlAttributeAttribute, so ParamID is an attribute on the parameter's element
    ''' rather than a child element. A null value omits the attribute.
    ''' </summary>
    Private paramIDField As String
    
    '''<remarks/>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ParamID() As String
        Get
            ' Returns null when the attribute was missing in the source XML.
            Return Me.paramIDField
        End Get
        Set
            Me.paramIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ErrorType
    
    ''' <summary>
    ''' ErrorType describes one error or warning entry of a response's Errors sequence. Strings are
    ''' nullable and need no flag. The Boolean and enum members each have a Specified partner, so
    ''' absent elements can be told apart from False or the enum's zero value.
    ''' </summary>
    Private shortMessageField As String
    
    Private longMessageField As String
    
    ''' <summary>
    ''' Declared with DataType "token", so the schema maps it to xs:token. It stays a string on the
    ''' .NET side and is not parsed as a number.
    ''' </summary>
    Private errorCodeField As String
    
    ''' <summary>
    ''' Boolean value type. An absent UserDisplayHint element reads as False, the same as an
    ''' explicit false.
    ''' </summary>
    Private userDisplayHintField As Boolean
    
    ''' <summary>
    ''' Example: with UserDisplayHint = True but this flag False, no UserDisplayHint element is
    ''' written, and a reader of that output gets False with the flag False.
    ''' </summary>
    Private userDisplayHintFieldSpecified As Boolean
    
    ''' <summary>
    ''' Enum with a Specified partner. Read the severity only when SeverityCodeSpecified is True.
    ''' </summary>
    Private severityCodeField As SeverityCodeType
    
    Private severityCodeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The ErrorParameters property uses XmlElementAttribute("ErrorParameters"), so each parameter
    ''' is a repeated ErrorParameters element with no wrapper, in array order.
    ''' </summary>
    Private errorParametersField() As ErrorParameterType
    
    ''' <summary>
    ''' Enum value type paired with errorClassificationFieldSpecified under the same presence rule
    ''' as SeverityCode.
    ''' </summary>
    Private errorClassificationField As ErrorClassificationCodeType
    
    Private errorClassificationFieldSpecified As Boolean
    
    ''' <summary>
    ''' Keeps unrecognised children of one Errors element.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="token")>  _
    Public Property ErrorCode() As String
        Get
            ' The code is returned as text. Comparisons against it are string comparisons.
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UserDisplayHint() As Boolean
        Get
            Return Me.userDisplayHintField
        End Get
        Set
            Me.userDisplayHintField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserDisplayHintSpecified() As Boolean
        Get
            Return Me.userDisplayHintFieldSpecified
        End Get
        Set
            Me.userDisplayHintFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SeverityCode() As SeverityCodeType
        Get
            ' Holds the enum's zero value when no SeverityCode element was read.
            Return Me.severityCodeField
        End Get
        Set
            Me.severityCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SeverityCodeSpecified() As Boolean
        Get
            Return Me.severityCodeFieldSpecified
        End Get
        Set
            Me.severityCodeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ErrorParameters")>  _
    Public Property ErrorParameters() As ErrorParameterType()
        Get
            ' Returns the stored array reference. It is null when no ErrorParameters elements were
            ' read.
            Return Me.errorParametersField
        End Get
        Set
            Me.errorParametersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ErrorClassification() As ErrorClassificationCodeType
        Get
            ' Meaningful only when ErrorClassificationSpecified is True.
            Return Me.errorClassificationField
        End Get
        Set
            Me.errorClassificationField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ErrorClassificationSpecified() As Boolean
        Get
            Return Me.errorClassificationFieldSpecified
        End Get
        Set
            Me.errorClassificationFieldSpecified = value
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
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SetUserPreferencesResponseType
    Inherits AbstractResponseType
    
End Class

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SetUserNotesResponseType
    Inherits AbstractResponseType
    
End Class

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SetTaxTableResponseType
    Inherits AbstractResponseType
    
End Class

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SetStorePreferencesResponseType
    Inherits AbstractResponseType
    
End Class

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SetStoreCustomPageResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Adds a single nested StoreCustomPageType child to the shared response fields. Null leaves
    ''' the CustomPage element out.
    ''' </summary>
    Private customPageField As StoreCustomPageType
    
    '''<remarks/>
    Public Property CustomPage() As StoreCustomPageType
        Get
            ' Returns the same object instance that was read or assigned, not a copy.
            Return Me.customPageField
        End Get
        Set
            Me.customPageField = value
        End Set
    End Property
End Class

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ValidateChallengeInputResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Boolean result with a Specified partner. If the ValidToken element is missing, the getter
    ''' still returns False, so only ValidTokenSpecified separates "not valid" from "not reported".
    ''' </summary>
    Private validTokenField As Boolean
    
    ''' <summary>
    ''' Set True by the serializer when a ValidToken element is read, and required to be True for
    ''' ValidToken to be written.
    ''' </summary>
    Private validTokenFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property ValidToken() As Boolean
        Get
            ' Returns False by default. Pair it with ValidTokenSpecified before acting on it.
            Return Me.validTokenField
        End Get
        Set
            Me.validTokenField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ValidTokenSpecified() As Boolean
        Get
            Return Me.validTokenFieldSpecified
        End Get
        Set
            Me.validTokenFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ValidateTestUserRegistrationResponseType
    Inherits AbstractResponseType
    
End Class

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class VeROReportItemsResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Long value type. Without its Specified flag, a missing element and a packet ID of 0 would be
    ''' indistinguishable.
    ''' </summary>
    Private veROReportPacketIDField As Long
    
    ''' <summary>
    ''' Presence switch for VeROReportPacketID under the XmlSerializer Specified convention.
    ''' </summary>
    Private veROReportPacketIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Enum value type with its own Specified partner below.
    ''' </summary>
    Private veROReportPacketStatusField As VeROReportPacketStatusCodeType
    
    Private veROReportPacketStatusFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property VeROReportPacketID() As Long
        Get
            ' Returns 0 when no VeROReportPacketID element was read.
            Return Me.veROReportPacketIDField
        End Get
        Set
            Me.veROReportPacketIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VeROReportPacketIDSpecified() As Boolean
        Get
            Return Me.veROReportPacketIDFieldSpecified
        End Get
        Set
            Me.veROReportPacketIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VeROReportPacketStatus() As VeROReportPacketStatusCodeType
        Get
            Return Me.veROReportPacketStatusField
        End Get
        Set
            ' Assigning a status does not set VeROReportPacketStatusSpecified. Set both for the
            ' status to be written.
            Me.veROReportPacketStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VeROReportPacketStatusSpecified() As Boolean
        Get
            Return Me.veROReportPacketStatusFieldSpecified
        End Get
        Set
            Me.veROReportPacketStatusFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class VerifyAddSecondChanceItemResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' The Fees property carries XmlArrayItemAttribute("Fee", IsNullable:=false). Unlike Errors,
    ''' the fees are written inside a wrapper Fees element, one Fee child per entry. A null array
    ''' omits the wrapper.
    ''' </summary>
    Private feesField() As FeeType
    
    ''' <summary>
    ''' Date value type with a Specified partner, so a missing StartTime is not mistaken for
    ''' Date.MinValue.
    ''' </summary>
    Private startTimeField As Date
    
    ''' <summary>
    ''' True only when a StartTime element was read, or when a caller sets it so that StartTime is
    ''' written.
    ''' </summary>
    Private startTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same presence scheme as StartTime, using endTimeFieldSpecified.
    ''' </summary>
    Private endTimeField As Date
    
    Private endTimeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Fee", IsNullable:=false)>  _
    Public Property Fees() As FeeType()
        Get
            ' Returns the internal array reference, so edits to its entries show up in this
            ' object.
            Return Me.feesField
        End Get
        Set
            Me.feesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StartTime() As Date
        Get
            ' Returns Date.MinValue when StartTime was absent. Check StartTimeSpecified first.
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndTime() As Date
        Get
            Return Me.endTimeField
        End Get
        Set
            ' Assigning EndTime alone does not make it serialize. EndTimeSpecified must also be
            ' True.
            Me.endTimeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class VerifyAddItemResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' VerifyAddItemResponseType adds item, fee, category and express-listing data to the shared
    ''' response fields. The strings and nested objects use null for absence. Only ExpressListing, a
    ''' Boolean, needs a Specified flag.
    ''' </summary>
    Private itemIDField As String
    
    ''' <summary>
    ''' Uses the same wrapped Fees/Fee array mapping as VerifyAddSecondChanceItemResponseType.
    ''' </summary>
    Private feesField() As FeeType
    
    ''' <summary>
    ''' Boolean value type. A missing element reads as False, so check expressListingFieldSpecified
    ''' to know whether it was reported.
    ''' </summary>
    Private expressListingField As Boolean
    
    ''' <summary>
    ''' Presence switch for ExpressListing, set by the serializer on read and checked by it on
    ''' write.
    ''' </summary>
    Private expressListingFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nested complex object. Null omits the ExpressItemRequirements element.
    ''' </summary>
    Private expressItemRequirementsField As ExpressItemRequirementsType
    
    ''' <summary>
    ''' Held as a string, so IDs are compared as text, not numerically.
    ''' </summary>
    Private categoryIDField As String
    
    ''' <summary>
    ''' A second category ID, independent of CategoryID. Either may be null while the other is set.
    ''' </summary>
    Private category2IDField As String
    
    '''<remarks/>
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Fee", IsNullable:=false)>  _
    Public Property Fees() As FeeType()
        Get
            ' Returns the stored array reference. It is null when no Fees wrapper element was
            ' read.
            Return Me.feesField
        End Get
        Set
            Me.feesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpressListing() As Boolean
        Get
            ' Reads False both when the element said false and when it was absent. Use
            ' ExpressListingSpecified to tell them apart.
            Return Me.expressListingField
        End Get
        Set
            Me.expressListingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressListingSpecified() As Boolean
        Get
            Return Me.expressListingFieldSpecified
        End Get
        Set
            ' Clearing this flag removes ExpressListing from serialized output whatever its
            ' current value.
            Me.expressListingFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpressItemRequirements() As ExpressItemRequirementsType
        Get
            ' May be null. Check it before reading members of the nested requirements object.
            Return Me.expressItemRequirementsField
        End Get
        Set
            Me.expressItemRequirementsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CategoryID() As String
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Category2ID() As String
        Get
            Return Me.category2IDField
        End Get
        Set
            ' Stores the value as given. Like every setter in these classes, it runs no format or
            ' range check.
            Me.category2IDField = value
        End Set
    End Property
End Class
