' Defines request message classes for the urn:ebay:apis:eBLBaseComponents XML namespace, each
' deriving from AbstractRequestType and holding one call's parameters as plain properties over
' private backing fields. A caller fills an instance and hands it to
' System.Xml.Serialization.XmlSerializer, which turns each public property into a child element;
' no property validates, converts or links values. Optional value-type members come in pairs: the
' value plus an XmlIgnore'd Boolean ...Specified flag, which the serializer checks before writing
' the element and sets when it reads one back. Such a value only reaches the XML after its flag is
' set to True, while reference-typed members are left out when they are Nothing. Several classes
' add no members at all and serialize only what they inherit.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class LeaveFeedbackRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Item identifier is kept as a String and sent exactly as given; when it is Nothing the
    ''' serializer writes no ItemID element.
    ''' </summary>
    Private itemIDField As String
    
    ''' <summary>
    ''' Free-text body of the feedback; no length or content check happens here, so any limits are
    ''' enforced only by whoever receives the request.
    ''' </summary>
    Private commentTextField As String
    
    ''' <summary>
    ''' An enum field always holds some member (its zero member by default), so it cannot signal
    ''' absence by itself; whether it is sent depends only on commentTypeFieldSpecified.
    ''' </summary>
    Private commentTypeField As CommentTypeCodeType
    
    ''' <summary>
    ''' Starts False on a new instance, so CommentType is omitted until CommentTypeSpecified is set
    ''' to True; XmlSerializer sets it True when it reads a CommentType element back in.
    ''' </summary>
    Private commentTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference-typed like ItemID, so no companion flag is needed; Nothing simply omits the
    ''' TransactionID element.
    ''' </summary>
    Private transactionIDField As String
    
    ''' <summary>
    ''' User name the feedback is aimed at, stored as plain text with no lookup or trimming.
    ''' </summary>
    Private targetUserField As String
    
    '''<remarks/>
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            ' The setter stores the value as is and touches no other field, so ItemID,
            ' TransactionID and TargetUser can be set in any order.
            Me.itemIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CommentText() As String
        Get
            Return Me.commentTextField
        End Get
        Set
            Me.commentTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CommentType() As CommentTypeCodeType
        Get
            Return Me.commentTypeField
        End Get
        Set
            ' Assigning CommentType does not flip CommentTypeSpecified; setting CommentType to any
            ' member while the flag stays False still produces XML with no CommentType element.
            Me.commentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentTypeSpecified() As Boolean
        Get
            ' XmlSerializer calls this getter, matched to CommentType by the Specified suffix,
            ' before deciding whether to write CommentType; XmlIgnore keeps the flag itself from
            ' becoming an element.
            Return Me.commentTypeFieldSpecified
        End Get
        Set
            Me.commentTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionID() As String
        Get
            Return Me.transactionIDField
        End Get
        Set
            Me.transactionIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TargetUser() As String
        Get
            Return Me.targetUserField
        End Get
        Set
            Me.targetUserField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class IssueRefundRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Identifier of the item being refunded; with transactionIDField it names the sale the refund
    ''' applies to, though this class does not check that both are present.
    ''' </summary>
    Private itemIDField As String
    
    Private transactionIDField As String
    
    ''' <summary>
    ''' Reason code held as an enum; it is written only when refundReasonFieldSpecified is True.
    ''' </summary>
    Private refundReasonField As RefundReasonCodeType
    
    ''' <summary>
    ''' Default False keeps RefundReason out of the XML until a caller opts in through
    ''' RefundReasonSpecified.
    ''' </summary>
    Private refundReasonFieldSpecified As Boolean
    
    ''' <summary>
    ''' Second optional enum with its own independent flag; RefundType and RefundReason can be sent
    ''' or omitted separately.
    ''' </summary>
    Private refundTypeField As RefundTypeCodeType
    
    Private refundTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Amount held as a reference to an AmountType object, so Nothing omits the element and no
    ''' Specified flag is involved.
    ''' </summary>
    Private refundAmountField As AmountType
    
    ''' <summary>
    ''' Optional message text; Nothing omits it, whereas an empty string still yields an empty
    ''' RefundMessage element.
    ''' </summary>
    Private refundMessageField As String
    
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
    Public Property TransactionID() As String
        Get
            Return Me.transactionIDField
        End Get
        Set
            Me.transactionIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RefundReason() As RefundReasonCodeType
        Get
            Return Me.refundReasonField
        End Get
        Set
            ' Setting RefundReason alone leaves RefundReasonSpecified False; both must be set for
            ' the element to appear.
            Me.refundReasonField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RefundReasonSpecified() As Boolean
        Get
            Return Me.refundReasonFieldSpecified
        End Get
        Set
            Me.refundReasonFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RefundType() As RefundTypeCodeType
        Get
            Return Me.refundTypeField
        End Get
        Set
            ' With RefundTypeSpecified True and RefundReasonSpecified False, the serialized
            ' request carries RefundType but no RefundReason, whatever value RefundReason holds.
            Me.refundTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RefundTypeSpecified() As Boolean
        Get
            Return Me.refundTypeFieldSpecified
        End Get
        Set
            Me.refundTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RefundAmount() As AmountType
        Get
            Return Me.refundAmountField
        End Get
        Set
            ' Stores the caller's object reference without copying, so later changes to that same
            ' AmountType instance show up the next time the request is serialized.
            Me.refundAmountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RefundMessage() As String
        Get
            Return Me.refundMessageField
        End Get
        Set
            Me.refundMessageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GeteBayOfficialTimeRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GeteBayDetailsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Array of detail-name codes; the XmlElement attribute on the property writes each entry as a
    ''' sibling DetailName element directly under the request, with no wrapper element.
    ''' </summary>
    Private detailNameField() As DetailNameCodeType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DetailName")>  _
    Public Property DetailName() As DetailNameCodeType()
        Get
            ' A two-entry array serializes as two consecutive DetailName elements; Nothing or an
            ' empty array serializes as none.
            Return Me.detailNameField
        End Get
        Set
            ' Keeps the caller's array itself, so editing its elements after assignment changes
            ' what is sent.
            Me.detailNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetWantItNowSearchResultsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Category identifier kept as text; Nothing leaves the CategoryID element out.
    ''' </summary>
    Private categoryIDField As String
    
    ''' <summary>
    ''' Search text; an empty string is still written as an empty Query element, unlike Nothing.
    ''' </summary>
    Private queryField As String
    
    ''' <summary>
    ''' Boolean value half of a pair; a Boolean cannot express 'not given', so
    ''' searchInDescriptionFieldSpecified carries that instead.
    ''' </summary>
    Private searchInDescriptionField As Boolean
    
    ''' <summary>
    ''' SearchInDescription False with this flag True sends an explicit false element; with the flag
    ''' False nothing is sent, even if the value is True.
    ''' </summary>
    Private searchInDescriptionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Works like searchInDescriptionField, paired with searchWorldwideFieldSpecified.
    ''' </summary>
    Private searchWorldwideField As Boolean
    
    Private searchWorldwideFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paging settings held by reference; Nothing omits the Pagination element entirely.
    ''' </summary>
    Private paginationField As PaginationType
    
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
    Public Property Query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SearchInDescription() As Boolean
        Get
            Return Me.searchInDescriptionField
        End Get
        Set
            Me.searchInDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SearchInDescriptionSpecified() As Boolean
        Get
            Return Me.searchInDescriptionFieldSpecified
        End Get
        Set
            Me.searchInDescriptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SearchWorldwide() As Boolean
        Get
            Return Me.searchWorldwideField
        End Get
        Set
            Me.searchWorldwideField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SearchWorldwideSpecified() As Boolean
        Get
            Return Me.searchWorldwideFieldSpecified
        End Get
        Set
            Me.searchWorldwideFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetWantItNowPostRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' The only parameter this request adds; Nothing produces a request without a PostID element.
    ''' </summary>
    Private postIDField As String
    
    '''<remarks/>
    Public Property PostID() As String
        Get
            Return Me.postIDField
        End Get
        Set
            Me.postIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetVeROReasonCodeDetailsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Long reason code whose default is 0; reasonCodeIDFieldSpecified decides whether that number
    ''' is sent at all.
    ''' </summary>
    Private reasonCodeIDField As Long
    
    ''' <summary>
    ''' Because the flag starts False, an untouched instance does not send a ReasonCodeID of 0;
    ''' assigning 0 deliberately still needs ReasonCodeIDSpecified set to True.
    ''' </summary>
    Private reasonCodeIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with returnAllSitesFieldSpecified in the same way as ReasonCodeID.
    ''' </summary>
    Private returnAllSitesField As Boolean
    
    Private returnAllSitesFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property ReasonCodeID() As Long
        Get
            Return Me.reasonCodeIDField
        End Get
        Set
            ' The setter does not set ReasonCodeIDSpecified, so callers must set both properties
            ' for the code to reach the XML.
            Me.reasonCodeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReasonCodeIDSpecified() As Boolean
        Get
            Return Me.reasonCodeIDFieldSpecified
        End Get
        Set
            Me.reasonCodeIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReturnAllSites() As Boolean
        Get
            Return Me.returnAllSitesField
        End Get
        Set
            Me.returnAllSitesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReturnAllSitesSpecified() As Boolean
        Get
            Return Me.returnAllSitesFieldSpecified
        End Get
        Set
            Me.returnAllSitesFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetUserPreferencesRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Unlike the later preference flags, this Boolean and the next three have no Specified
    ''' companion, so XmlSerializer writes them on every request and an untouched instance sends
    ''' explicit false values.
    ''' </summary>
    Private showBidderNoticePreferencesField As Boolean
    
    Private showCombinedPaymentPreferencesField As Boolean
    
    Private showCrossPromotionPreferencesField As Boolean
    
    Private showSellerPaymentPreferencesField As Boolean
    
    ''' <summary>
    ''' First of four Booleans that do have Specified companions, so each is omitted until its flag
    ''' is set.
    ''' </summary>
    Private showEndOfAuctionEmailPreferencesField As Boolean
    
    ''' <summary>
    ''' Defaults to False, leaving ShowEndOfAuctionEmailPreferences out of the XML even when it
    ''' holds True.
    ''' </summary>
    Private showEndOfAuctionEmailPreferencesFieldSpecified As Boolean
    
    Private showSellerFavoriteItemPreferencesField As Boolean
    
    Private showSellerFavoriteItemPreferencesFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with showeBxOptInPreferenceFieldSpecified; the value and flag are independent fields
    ''' and are never synchronized by the setters.
    ''' </summary>
    Private showeBxOptInPreferenceField As Boolean
    
    Private showeBxOptInPreferenceFieldSpecified As Boolean
    
    ''' <summary>
    ''' Last pair in this class; the same rule applies, the value being sent only while
    ''' showProStoresPreferencesFieldSpecified is True.
    ''' </summary>
    Private showProStoresPreferencesField As Boolean
    
    Private showProStoresPreferencesFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property ShowBidderNoticePreferences() As Boolean
        Get
            Return Me.showBidderNoticePreferencesField
        End Get
        Set
            ' Assigning False here still results in a ShowBidderNoticePreferences element, because
            ' this property has no flag to suppress it.
            Me.showBidderNoticePreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShowCombinedPaymentPreferences() As Boolean
        Get
            Return Me.showCombinedPaymentPreferencesField
        End Get
        Set
            Me.showCombinedPaymentPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShowCrossPromotionPreferences() As Boolean
        Get
            Return Me.showCrossPromotionPreferencesField
        End Get
        Set
            Me.showCrossPromotionPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShowSellerPaymentPreferences() As Boolean
        Get
            Return Me.showSellerPaymentPreferencesField
        End Get
        Set
            Me.showSellerPaymentPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShowEndOfAuctionEmailPreferences() As Boolean
        Get
            Return Me.showEndOfAuctionEmailPreferencesField
        End Get
        Set
            ' Setting True here has no visible effect on the XML until
            ' ShowEndOfAuctionEmailPreferencesSpecified is also True.
            Me.showEndOfAuctionEmailPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShowEndOfAuctionEmailPreferencesSpecified() As Boolean
        Get
            Return Me.showEndOfAuctionEmailPreferencesFieldSpecified
        End Get
        Set
            Me.showEndOfAuctionEmailPreferencesFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShowSellerFavoriteItemPreferences() As Boolean
        Get
            Return Me.showSellerFavoriteItemPreferencesField
        End Get
        Set
            ' Stores the value only; ShowSellerFavoriteItemPreferencesSpecified must be set
            ' separately for it to be sent.
            Me.showSellerFavoriteItemPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShowSellerFavoriteItemPreferencesSpecified() As Boolean
        Get
            Return Me.showSellerFavoriteItemPreferencesFieldSpecified
        End Get
        Set
            Me.showSellerFavoriteItemPreferencesFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShoweBxOptInPreference() As Boolean
        Get
            Return Me.showeBxOptInPreferenceField
        End Get
        Set
            Me.showeBxOptInPreferenceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShoweBxOptInPreferenceSpecified() As Boolean
        Get
            Return Me.showeBxOptInPreferenceFieldSpecified
        End Get
        Set
            Me.showeBxOptInPreferenceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShowProStoresPreferences() As Boolean
        Get
            Return Me.showProStoresPreferencesField
        End Get
        Set
            ' On deserialization the serializer fills this field and sets the matching Specified
            ' flag only if the element was present.
            Me.showProStoresPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShowProStoresPreferencesSpecified() As Boolean
        Get
            Return Me.showProStoresPreferencesFieldSpecified
        End Get
        Set
            Me.showProStoresPreferencesFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetUserContactDetailsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Item identifier for the contact lookup; all three fields in this class are strings, so each
    ''' one is omitted when Nothing.
    ''' </summary>
    Private itemIDField As String
    
    Private contactIDField As String
    
    ''' <summary>
    ''' Identifier of the requesting user, passed through as text with no format check here.
    ''' </summary>
    Private requesterIDField As String
    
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
    Public Property ContactID() As String
        Get
            Return Me.contactIDField
        End Get
        Set
            Me.contactIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RequesterID() As String
        Get
            Return Me.requesterIDField
        End Get
        Set
            Me.requesterIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetTaxTableRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSuggestedCategoriesRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Sole parameter of this request; the text is sent as given, and Nothing yields no Query
    ''' element.
    ''' </summary>
    Private queryField As String
    
    '''<remarks/>
    Public Property Query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetStorePreferencesRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetStoreOptionsRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetStoreCustomPageRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Page identifier kept as a String even when it looks numeric, so leading zeros or other
    ''' formatting survive unchanged.
    ''' </summary>
    Private pageIDField As String
    
    '''<remarks/>
    Public Property PageID() As String
        Get
            Return Me.pageIDField
        End Get
        Set
            Me.pageIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetStoreCategoryUpdateStatusRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Task number as a Long, sent only when taskIDFieldSpecified is True; the default 0 is
    ''' otherwise never written.
    ''' </summary>
    Private taskIDField As Long
    
    ''' <summary>
    ''' Must be set True through TaskIDSpecified after assigning TaskID, or the request carries no
    ''' TaskID element.
    ''' </summary>
    Private taskIDFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property TaskID() As Long
        Get
            Return Me.taskIDField
        End Get
        Set
            Me.taskIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TaskIDSpecified() As Boolean
        Get
            Return Me.taskIDFieldSpecified
        End Get
        Set
            Me.taskIDFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetStoreRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Boolean paired with categoryStructureOnlyFieldSpecified; omitted by default.
    ''' </summary>
    Private categoryStructureOnlyField As Boolean
    
    Private categoryStructureOnlyFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer default 0; rootCategoryIDFieldSpecified decides whether any value, including 0, is
    ''' written.
    ''' </summary>
    Private rootCategoryIDField As Integer
    
    Private rootCategoryIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Setting LevelLimit to 2 while LevelLimitSpecified is False sends no LevelLimit element, so
    ''' the receiver sees the limit as absent rather than 2.
    ''' </summary>
    Private levelLimitField As Integer
    
    Private levelLimitFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property CategoryStructureOnly() As Boolean
        Get
            Return Me.categoryStructureOnlyField
        End Get
        Set
            Me.categoryStructureOnlyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CategoryStructureOnlySpecified() As Boolean
        Get
            Return Me.categoryStructureOnlyFieldSpecified
        End Get
        Set
            Me.categoryStructureOnlyFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RootCategoryID() As Integer
        Get
            Return Me.rootCategoryIDField
        End Get
        Set
            ' Stores the number with no range check; negative values are serialized like any other
            ' once the flag is True.
            Me.rootCategoryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RootCategoryIDSpecified() As Boolean
        Get
            Return Me.rootCategoryIDFieldSpecified
        End Get
        Set
            Me.rootCategoryIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LevelLimit() As Integer
        Get
            Return Me.levelLimitField
        End Get
        Set
            Me.levelLimitField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LevelLimitSpecified() As Boolean
        Get
            Return Me.levelLimitFieldSpecified
        End Get
        Set
            Me.levelLimitFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSellerTransactionsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Lower bound of the modification-time window; it is sent only when modTimeFromFieldSpecified
    ''' is True.
    ''' </summary>
    Private modTimeFromField As Date
    
    Private modTimeFromFieldSpecified As Boolean
    
    ''' <summary>
    ''' Upper bound of the window; the class does not check that ModTimeTo falls after ModTimeFrom,
    ''' nor that both bounds are set together.
    ''' </summary>
    Private modTimeToField As Date
    
    Private modTimeToFieldSpecified As Boolean
    
    Private paginationField As PaginationType
    
    ''' <summary>
    ''' Boolean paired with includeFinalValueFeeFieldSpecified; left unsent by default.
    ''' </summary>
    Private includeFinalValueFeeField As Boolean
    
    Private includeFinalValueFeeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same pattern for IncludeContainingOrder: the value travels only while its Specified flag is
    ''' True.
    ''' </summary>
    Private includeContainingOrderField As Boolean
    
    Private includeContainingOrderFieldSpecified As Boolean
    
    ''' <summary>
    ''' String array serialized through the XmlArrayItem attribute on SKUArray: a wrapper SKUArray
    ''' element holds one SKU element per entry, unlike the flat DetailName list.
    ''' </summary>
    Private sKUArrayField() As String
    
    '''<remarks/>
    Public Property ModTimeFrom() As Date
        Get
            Return Me.modTimeFromField
        End Get
        Set
            ' The Date is stored as given; how the serializer renders its time zone depends on the
            ' value's Kind, so callers should settle that before assigning.
            Me.modTimeFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ModTimeFromSpecified() As Boolean
        Get
            Return Me.modTimeFromFieldSpecified
        End Get
        Set
            Me.modTimeFromFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ModTimeTo() As Date
        Get
            Return Me.modTimeToField
        End Get
        Set
            Me.modTimeToField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ModTimeToSpecified() As Boolean
        Get
            Return Me.modTimeToFieldSpecified
        End Get
        Set
            Me.modTimeToFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IncludeFinalValueFee() As Boolean
        Get
            Return Me.includeFinalValueFeeField
        End Get
        Set
            Me.includeFinalValueFeeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeFinalValueFeeSpecified() As Boolean
        Get
            Return Me.includeFinalValueFeeFieldSpecified
        End Get
        Set
            Me.includeFinalValueFeeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IncludeContainingOrder() As Boolean
        Get
            Return Me.includeContainingOrderField
        End Get
        Set
            Me.includeContainingOrderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeContainingOrderSpecified() As Boolean
        Get
            Return Me.includeContainingOrderFieldSpecified
        End Get
        Set
            Me.includeContainingOrderFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("SKU", IsNullable:=false)>  _
    Public Property SKUArray() As String()
        Get
            ' An array of "A" and "B" serializes as an SKUArray element containing two SKU
            ' children; Nothing omits the wrapper altogether.
            Return Me.sKUArrayField
        End Get
        Set
            ' Keeps the caller's array reference, so later edits to its entries change the next
            ' serialization.
            Me.sKUArrayField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSellerPaymentsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Payment-status enum paired with paymentStatusFieldSpecified; without the flag no status
    ''' filter element is written.
    ''' </summary>
    Private paymentStatusField As RCSPaymentStatusCodeType
    
    Private paymentStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' Start of the payment-time window, paired with paymentTimeFromFieldSpecified.
    ''' </summary>
    Private paymentTimeFromField As Date
    
    Private paymentTimeFromFieldSpecified As Boolean
    
    ''' <summary>
    ''' End of the window; as in GetSellerTransactionsRequestType, the order of the two bounds is
    ''' not checked here.
    ''' </summary>
    Private paymentTimeToField As Date
    
    Private paymentTimeToFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paging settings held by reference; Nothing leaves out the Pagination element.
    ''' </summary>
    Private paginationField As PaginationType
    
    '''<remarks/>
    Public Property PaymentStatus() As RCSPaymentStatusCodeType
        Get
            Return Me.paymentStatusField
        End Get
        Set
            ' Assigning a status does not mark it as specified; PaymentStatusSpecified must also
            ' be set True for the element to appear.
            Me.paymentStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentStatusSpecified() As Boolean
        Get
            Return Me.paymentStatusFieldSpecified
        End Get
        Set
            Me.paymentStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaymentTimeFrom() As Date
        Get
            Return Me.paymentTimeFromField
        End Get
        Set
            Me.paymentTimeFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentTimeFromSpecified() As Boolean
        Get
            Return Me.paymentTimeFromFieldSpecified
        End Get
        Set
            Me.paymentTimeFromFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaymentTimeTo() As Date
        Get
            Return Me.paymentTimeToField
        End Get
        Set
            ' Storing PaymentTimeTo alone, with PaymentTimeToSpecified still False, sends only the
            ' start bound if that one is flagged, or neither bound if it is not.
            Me.paymentTimeToField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentTimeToSpecified() As Boolean
        Get
            Return Me.paymentTimeToFieldSpecified
        End Get
        Set
            Me.paymentTimeToFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            ' Stores the reference as is; changes made to the same PaginationType object after
            ' assignment are picked up by the next serialization.
            Me.paginationField = value
        End Set
    End Property
End Class
