''' <summary>
''' Groups eight independent user-preference sections into one request for XmlSerializer in the
''' eBLBaseComponents namespace, alongside what AbstractRequestType contributes. Every section is a
''' reference type with no Specified flag, so a section left Nothing is simply not written. A
''' request can therefore carry any subset of the sections. No section depends on another, and
''' setting one never touches the rest.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42")> _
Public Class SetUserPreferencesRequestType
    Inherits AbstractRequestType

    ''' <summary>
    ''' All eight fields start as Nothing, so a newly created request serializes no preference
    ''' sections until callers assign them.
    ''' </summary>
    Private bidderNoticePreferencesField As BidderNoticePreferencesType

    Private combinedPaymentPreferencesField As CombinedPaymentPreferencesType

    Private crossPromotionPreferencesField As CrossPromotionPreferencesType

    Private sellerPaymentPreferencesField As SellerPaymentPreferencesType

    Private sellerFavoriteItemPreferencesField As SellerFavoriteItemPreferencesType

    Private endOfAuctionEmailPreferencesField As EndOfAuctionEmailPreferencesType

    Private eBxOptInPreferenceField As eBxOptInPreferenceType

    Private expressPreferencesField As ExpressPreferencesType

    Public Property BidderNoticePreferences() As BidderNoticePreferencesType
        Get
            Return Me.bidderNoticePreferencesField
        End Get
        Set(ByVal value As BidderNoticePreferencesType)
            Me.bidderNoticePreferencesField = value
        End Set
    End Property

    Public Property CombinedPaymentPreferences() As CombinedPaymentPreferencesType
        Get
            Return Me.combinedPaymentPreferencesField
        End Get
        Set(ByVal value As CombinedPaymentPreferencesType)
            Me.combinedPaymentPreferencesField = value
        End Set
    End Property

    Public Property CrossPromotionPreferences() As CrossPromotionPreferencesType
        Get
            Return Me.crossPromotionPreferencesField
        End Get
        Set(ByVal value As CrossPromotionPreferencesType)
            Me.crossPromotionPreferencesField = value
        End Set
    End Property

    Public Property SellerPaymentPreferences() As SellerPaymentPreferencesType
        Get
            Return Me.sellerPaymentPreferencesField
        End Get
        Set(ByVal value As SellerPaymentPreferencesType)
            Me.sellerPaymentPreferencesField = value
        End Set
    End Property

    Public Property SellerFavoriteItemPreferences() As SellerFavoriteItemPreferencesType
        Get
            Return Me.sellerFavoriteItemPreferencesField
        End Get
        Set(ByVal value As SellerFavoriteItemPreferencesType)
            Me.sellerFavoriteItemPreferencesField = value
        End Set
    End Property

    Public Property EndOfAuctionEmailPreferences() As EndOfAuctionEmailPreferencesType
        Get
            Return Me.endOfAuctionEmailPreferencesField
        End Get
        Set(ByVal value As EndOfAuctionEmailPreferencesType)
            Me.endOfAuctionEmailPreferencesField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer takes element names from property names, so this one is written as
    ''' eBxOptInPreference with a lowercase first letter. Renaming the property would change the
    ''' element name it produces and accepts.
    ''' </summary>
    Public Property eBxOptInPreference() As eBxOptInPreferenceType
        Get
            Return Me.eBxOptInPreferenceField
        End Get
        Set(ByVal value As eBxOptInPreferenceType)
            Me.eBxOptInPreferenceField = value
        End Set
    End Property

    ''' <summary>
    ''' As with the other sections, the object is stored by reference. Later changes to the assigned
    ''' ExpressPreferencesType are seen when this request is serialized.
    ''' </summary>
    Public Property ExpressPreferences() As ExpressPreferencesType
        Get
            Return Me.expressPreferencesField
        End Get
        Set(ByVal value As ExpressPreferencesType)
            Me.expressPreferencesField = value
        End Set
    End Property
End Class
