' Holds an account record and its buyer and seller sub-records as plain data for XML serialization
' in the urn:ebay:apis:eBLBaseComponents namespace. Each class stores one private field per
' element and exposes it through a property whose getter and setter only read or write that field,
' with no checks. Data flows in two directions through the XmlSerializer. Incoming XML fills the
' properties, and outgoing objects are written back out. UserType reaches the other two classes
' through its BuyerInfo and SellerInfo references. Most value-type members have a matching Boolean
' Specified member, and whether they appear in the XML depends on that flag rather than on the
' stored value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' These attributes make the class usable by XmlSerializer under the eBLBaseComponents namespace
''' and allow runtime serialization of its fields. The debugger steps over its members, and design
''' tools open it as code. Element names come from the property names, so renaming a property
''' changes the XML it reads and writes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class UserType
    
    ''' <summary>
    ''' Each value-type field that has a sibling named with a FieldSpecified suffix follows the
    ''' XmlSerializer Specified pattern. The value is written only when the flag is True. On
    ''' reading, the flag becomes True only if the element was present. This pattern is the only way
    ''' to tell a real False, 0 or enum zero from an absent element.
    ''' </summary>
    Private aboutMePageField As Boolean
    
    Private aboutMePageFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference-type fields such as strings have no Specified partner. A Nothing value is simply
    ''' left out of the XML, and an absent element leaves the field Nothing.
    ''' </summary>
    Private eIASTokenField As String
    
    Private rESTTokenField As String
    
    Private emailField As String
    
    ''' <summary>
    ''' An example shows how the flag works. Set FeedbackScore to 0 with FeedbackScoreSpecified
    ''' False, and no element is written. Reading an element that holds 0 gives FeedbackScore 0 with
    ''' FeedbackScoreSpecified True.
    ''' </summary>
    Private feedbackScoreField As Integer
    
    Private feedbackScoreFieldSpecified As Boolean
    
    Private uniqueNegativeFeedbackCountField As Integer
    
    Private uniqueNegativeFeedbackCountFieldSpecified As Boolean
    
    Private uniquePositiveFeedbackCountField As Integer
    
    Private uniquePositiveFeedbackCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' The field is a Single, so fractional percentages keep single-precision accuracy. Nothing
    ''' here limits the value to a 0 to 100 range.
    ''' </summary>
    Private positiveFeedbackPercentField As Single
    
    Private positiveFeedbackPercentFieldSpecified As Boolean
    
    Private feedbackPrivateField As Boolean
    
    Private feedbackPrivateFieldSpecified As Boolean
    
    ''' <summary>
    ''' The enum field holds its zero value until set or read from XML. Check
    ''' FeedbackRatingStarSpecified before treating that value as received data.
    ''' </summary>
    Private feedbackRatingStarField As FeedbackRatingStarCodeType
    
    Private feedbackRatingStarFieldSpecified As Boolean
    
    Private iDVerifiedField As Boolean
    
    Private iDVerifiedFieldSpecified As Boolean
    
    Private eBayGoodStandingField As Boolean
    
    Private eBayGoodStandingFieldSpecified As Boolean
    
    Private newUserField As Boolean
    
    Private newUserFieldSpecified As Boolean
    
    ''' <summary>
    ''' This is a nested object reference with no Specified flag. When it is Nothing, the serializer
    ''' writes no RegistrationAddress element.
    ''' </summary>
    Private registrationAddressField As AddressType
    
    ''' <summary>
    ''' A Date field defaults to Date.MinValue when no element was read. RegistrationDateSpecified
    ''' is what separates that default from a real date.
    ''' </summary>
    Private registrationDateField As Date
    
    Private registrationDateFieldSpecified As Boolean
    
    Private siteField As SiteCodeType
    
    Private siteFieldSpecified As Boolean
    
    Private statusField As UserStatusCodeType
    
    Private statusFieldSpecified As Boolean
    
    ''' <summary>
    ''' UserID has no Specified flag. It is written whenever it is not Nothing, and an empty string
    ''' is still written as an element.
    ''' </summary>
    Private userIDField As String
    
    Private userIDChangedField As Boolean
    
    Private userIDChangedFieldSpecified As Boolean
    
    Private userIDLastChangedField As Date
    
    Private userIDLastChangedFieldSpecified As Boolean
    
    Private vATStatusField As VATStatusCodeType
    
    Private vATStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' The buyer and seller sub-records are separate objects reached only through these references.
    ''' Either one may be Nothing, and then its whole element is omitted.
    ''' </summary>
    Private buyerInfoField As BuyerType
    
    Private sellerInfoField As SellerType
    
    Private charityAffiliationsField As CharityAffiliationsType
    
    Private charitySellerField As CharitySellerType
    
    Private payPalAccountLevelField As PayPalAccountLevelCodeType
    
    Private payPalAccountLevelFieldSpecified As Boolean
    
    Private payPalAccountTypeField As PayPalAccountTypeCodeType
    
    Private payPalAccountTypeFieldSpecified As Boolean
    
    Private payPalAccountStatusField As PayPalAccountStatusCodeType
    
    Private payPalAccountStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' Array fields are serialized as repeated elements rather than a wrapped list, so no Specified
    ''' flag applies. A Nothing array produces no elements.
    ''' </summary>
    Private userSubscriptionField() As EBaySubscriptionTypeCodeType
    
    Private siteVerifiedField As Boolean
    
    Private siteVerifiedFieldSpecified As Boolean
    
    Private skypeIDField() As String
    
    Private eBayWikiReadOnlyField As Boolean
    
    Private eBayWikiReadOnlyFieldSpecified As Boolean
    
    Private tUVLevelField As Integer
    
    Private tUVLevelFieldSpecified As Boolean
    
    Private vATIDField As String
    
    Private motorsDealerField As Boolean
    
    Private motorsDealerFieldSpecified As Boolean
    
    Private sellerPaymentMethodField As SellerPaymentMethodCodeType
    
    Private sellerPaymentMethodFieldSpecified As Boolean
    
    Private biddingSummaryField As BiddingSummaryType
    
    Private userAnonymizedField As Boolean
    
    Private userAnonymizedFieldSpecified As Boolean
    
    ''' <summary>
    ''' This array collects child elements that match no other member during deserialization. Those
    ''' elements are written back out on serialization, so unknown content survives a
    ''' read-then-write round trip.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' The setter stores only the Boolean. It does not touch AboutMePageSpecified, so a caller who
    ''' wants the value sent must also set that flag to True.
    ''' </summary>
    Public Property AboutMePage() As Boolean
        Get
            Return Me.aboutMePageField
        End Get
        Set
            Me.aboutMePageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still reads and sets the flag
    ''' by its name to decide whether AboutMePage is written, and to record whether it was read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AboutMePageSpecified() As Boolean
        Get
            Return Me.aboutMePageFieldSpecified
        End Get
        Set
            Me.aboutMePageFieldSpecified = value
        End Set
    End Property
    
    Public Property EIASToken() As String
        Get
            Return Me.eIASTokenField
        End Get
        Set
            Me.eIASTokenField = value
        End Set
    End Property
    
    Public Property RESTToken() As String
        Get
            Return Me.rESTTokenField
        End Get
        Set
            Me.rESTTokenField = value
        End Set
    End Property
    
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No range check is made. Any Integer, including a negative one, is stored and serialized as
    ''' given once FeedbackScoreSpecified is True.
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
    
    Public Property UniqueNegativeFeedbackCount() As Integer
        Get
            Return Me.uniqueNegativeFeedbackCountField
        End Get
        Set
            Me.uniqueNegativeFeedbackCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UniqueNegativeFeedbackCountSpecified() As Boolean
        Get
            Return Me.uniqueNegativeFeedbackCountFieldSpecified
        End Get
        Set
            Me.uniqueNegativeFeedbackCountFieldSpecified = value
        End Set
    End Property
    
    Public Property UniquePositiveFeedbackCount() As Integer
        Get
            Return Me.uniquePositiveFeedbackCountField
        End Get
        Set
            Me.uniquePositiveFeedbackCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UniquePositiveFeedbackCountSpecified() As Boolean
        Get
            Return Me.uniquePositiveFeedbackCountFieldSpecified
        End Get
        Set
            Me.uniquePositiveFeedbackCountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' PositiveFeedbackPercent is emitted only with PositiveFeedbackPercentSpecified True.
    ''' Otherwise a stored value such as 98.5 is silently dropped from the output.
    ''' </summary>
    Public Property PositiveFeedbackPercent() As Single
        Get
            Return Me.positiveFeedbackPercentField
        End Get
        Set
            Me.positiveFeedbackPercentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PositiveFeedbackPercentSpecified() As Boolean
        Get
            Return Me.positiveFeedbackPercentFieldSpecified
        End Get
        Set
            Me.positiveFeedbackPercentFieldSpecified = value
        End Set
    End Property
    
    Public Property FeedbackPrivate() As Boolean
        Get
            Return Me.feedbackPrivateField
        End Get
        Set
            Me.feedbackPrivateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FeedbackPrivateSpecified() As Boolean
        Get
            Return Me.feedbackPrivateFieldSpecified
        End Get
        Set
            Me.feedbackPrivateFieldSpecified = value
        End Set
    End Property
    
    Public Property FeedbackRatingStar() As FeedbackRatingStarCodeType
        Get
            Return Me.feedbackRatingStarField
        End Get
        Set
            Me.feedbackRatingStarField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FeedbackRatingStarSpecified() As Boolean
        Get
            Return Me.feedbackRatingStarFieldSpecified
        End Get
        Set
            Me.feedbackRatingStarFieldSpecified = value
        End Set
    End Property
    
    Public Property IDVerified() As Boolean
        Get
            Return Me.iDVerifiedField
        End Get
        Set
            Me.iDVerifiedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IDVerifiedSpecified() As Boolean
        Get
            Return Me.iDVerifiedFieldSpecified
        End Get
        Set
            Me.iDVerifiedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name follows the property name exactly, including its lower-case first letter,
    ''' because no XmlElement attribute overrides it.
    ''' </summary>
    Public Property eBayGoodStanding() As Boolean
        Get
            Return Me.eBayGoodStandingField
        End Get
        Set
            Me.eBayGoodStandingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property eBayGoodStandingSpecified() As Boolean
        Get
            Return Me.eBayGoodStandingFieldSpecified
        End Get
        Set
            Me.eBayGoodStandingFieldSpecified = value
        End Set
    End Property
    
    Public Property NewUser() As Boolean
        Get
            Return Me.newUserField
        End Get
        Set
            Me.newUserField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NewUserSpecified() As Boolean
        Get
            Return Me.newUserFieldSpecified
        End Get
        Set
            Me.newUserFieldSpecified = value
        End Set
    End Property
    
    Public Property RegistrationAddress() As AddressType
        Get
            Return Me.registrationAddressField
        End Get
        Set
            Me.registrationAddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The value is written as an xs:dateTime string, but only when RegistrationDateSpecified is
    ''' True. A reader should check that flag before treating Date.MinValue as a real date.
    ''' </summary>
    Public Property RegistrationDate() As Date
        Get
            Return Me.registrationDateField
        End Get
        Set
            Me.registrationDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RegistrationDateSpecified() As Boolean
        Get
            Return Me.registrationDateFieldSpecified
        End Get
        Set
            Me.registrationDateFieldSpecified = value
        End Set
    End Property
    
    Public Property Site() As SiteCodeType
        Get
            Return Me.siteField
        End Get
        Set
            Me.siteField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SiteSpecified() As Boolean
        Get
            Return Me.siteFieldSpecified
        End Get
        Set
            Me.siteFieldSpecified = value
        End Set
    End Property
    
    Public Property Status() As UserStatusCodeType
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
    ''' UserID is stored as given, with no trimming or validation, and serialized under the element
    ''' name UserID.
    ''' </summary>
    Public Property UserID() As String
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
        End Set
    End Property
    
    Public Property UserIDChanged() As Boolean
        Get
            Return Me.userIDChangedField
        End Get
        Set
            Me.userIDChangedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserIDChangedSpecified() As Boolean
        Get
            Return Me.userIDChangedFieldSpecified
        End Get
        Set
            Me.userIDChangedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' UserIDLastChanged uses the same Date and Specified pairing as RegistrationDate. The two
    ''' dates are independent, and nothing checks their order.
    ''' </summary>
    Public Property UserIDLastChanged() As Date
        Get
            Return Me.userIDLastChangedField
        End Get
        Set
            Me.userIDLastChangedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserIDLastChangedSpecified() As Boolean
        Get
            Return Me.userIDLastChangedFieldSpecified
        End Get
        Set
            Me.userIDLastChangedFieldSpecified = value
        End Set
    End Property
    
    Public Property VATStatus() As VATStatusCodeType
        Get
            Return Me.vATStatusField
        End Get
        Set
            Me.vATStatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VATStatusSpecified() As Boolean
        Get
            Return Me.vATStatusFieldSpecified
        End Get
        Set
            Me.vATStatusFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the stored BuyerType instance itself. Changes made through it therefore
    ''' appear in this object's serialized output.
    ''' </summary>
    Public Property BuyerInfo() As BuyerType
        Get
            Return Me.buyerInfoField
        End Get
        Set
            Me.buyerInfoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The getter returns the stored SellerType instance. Setting it to Nothing drops every seller
    ''' element from the output.
    ''' </summary>
    Public Property SellerInfo() As SellerType
        Get
            Return Me.sellerInfoField
        End Get
        Set
            Me.sellerInfoField = value
        End Set
    End Property
    
    Public Property CharityAffiliations() As CharityAffiliationsType
        Get
            Return Me.charityAffiliationsField
        End Get
        Set
            Me.charityAffiliationsField = value
        End Set
    End Property
    
    Public Property CharitySeller() As CharitySellerType
        Get
            Return Me.charitySellerField
        End Get
        Set
            Me.charitySellerField = value
        End Set
    End Property
    
    Public Property PayPalAccountLevel() As PayPalAccountLevelCodeType
        Get
            Return Me.payPalAccountLevelField
        End Get
        Set
            Me.payPalAccountLevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PayPalAccountLevelSpecified() As Boolean
        Get
            Return Me.payPalAccountLevelFieldSpecified
        End Get
        Set
            Me.payPalAccountLevelFieldSpecified = value
        End Set
    End Property
    
    Public Property PayPalAccountType() As PayPalAccountTypeCodeType
        Get
            Return Me.payPalAccountTypeField
        End Get
        Set
            Me.payPalAccountTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PayPalAccountTypeSpecified() As Boolean
        Get
            Return Me.payPalAccountTypeFieldSpecified
        End Get
        Set
            Me.payPalAccountTypeFieldSpecified = value
        End Set
    End Property
    
    Public Property PayPalAccountStatus() As PayPalAccountStatusCodeType
        Get
            Return Me.payPalAccountStatusField
        End Get
        Set
            Me.payPalAccountStatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PayPalAccountStatusSpecified() As Boolean
        Get
            Return Me.payPalAccountStatusFieldSpecified
        End Get
        Set
            Me.payPalAccountStatusFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Naming the element on an array property makes each item a separate UserSubscription element
    ''' directly inside the user element, with no wrapper element around them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("UserSubscription")>  _
    Public Property UserSubscription() As EBaySubscriptionTypeCodeType()
        Get
            Return Me.userSubscriptionField
        End Get
        Set
            Me.userSubscriptionField = value
        End Set
    End Property
    
    Public Property SiteVerified() As Boolean
        Get
            Return Me.siteVerifiedField
        End Get
        Set
            Me.siteVerifiedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SiteVerifiedSpecified() As Boolean
        Get
            Return Me.siteVerifiedFieldSpecified
        End Get
        Set
            Me.siteVerifiedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each string in the array becomes its own SkypeID element, and the items keep their array
    ''' order. Duplicates are written as they stand.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SkypeID")>  _
    Public Property SkypeID() As String()
        Get
            Return Me.skypeIDField
        End Get
        Set
            Me.skypeIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The lower-case first letter of the property name carries into the element name, just as with
    ''' eBayGoodStanding.
    ''' </summary>
    Public Property eBayWikiReadOnly() As Boolean
        Get
            Return Me.eBayWikiReadOnlyField
        End Get
        Set
            Me.eBayWikiReadOnlyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property eBayWikiReadOnlySpecified() As Boolean
        Get
            Return Me.eBayWikiReadOnlyFieldSpecified
        End Get
        Set
            Me.eBayWikiReadOnlyFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' TUVLevel is an Integer paired with TUVLevelSpecified. A level of 0 is written only when that
    ''' flag is True.
    ''' </summary>
    Public Property TUVLevel() As Integer
        Get
            Return Me.tUVLevelField
        End Get
        Set
            Me.tUVLevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TUVLevelSpecified() As Boolean
        Get
            Return Me.tUVLevelFieldSpecified
        End Get
        Set
            Me.tUVLevelFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' VATID is a plain string with no Specified flag, left out only when Nothing.
    ''' </summary>
    Public Property VATID() As String
        Get
            Return Me.vATIDField
        End Get
        Set
            Me.vATIDField = value
        End Set
    End Property
    
    Public Property MotorsDealer() As Boolean
        Get
            Return Me.motorsDealerField
        End Get
        Set
            Me.motorsDealerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MotorsDealerSpecified() As Boolean
        Get
            Return Me.motorsDealerFieldSpecified
        End Get
        Set
            Me.motorsDealerFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This uses the same enum type as SellerType.PaymentMethod. The two members are stored
    ''' separately, and nothing keeps them in step.
    ''' </summary>
    Public Property SellerPaymentMethod() As SellerPaymentMethodCodeType
        Get
            Return Me.sellerPaymentMethodField
        End Get
        Set
            Me.sellerPaymentMethodField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SellerPaymentMethodSpecified() As Boolean
        Get
            Return Me.sellerPaymentMethodFieldSpecified
        End Get
        Set
            Me.sellerPaymentMethodFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' BiddingSummary is a nested object omitted when Nothing. It carries no Specified flag.
    ''' </summary>
    Public Property BiddingSummary() As BiddingSummaryType
        Get
            Return Me.biddingSummaryField
        End Get
        Set
            Me.biddingSummaryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' UserAnonymized is sent only with UserAnonymizedSpecified True. Its default False is
    ''' otherwise indistinguishable from an absent element.
    ''' </summary>
    Public Property UserAnonymized() As Boolean
        Get
            Return Me.userAnonymizedField
        End Get
        Set
            Me.userAnonymizedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserAnonymizedSpecified() As Boolean
        Get
            Return Me.userAnonymizedFieldSpecified
        End Get
        Set
            Me.userAnonymizedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAnyElement without a name catches any element that no other member of UserType claims.
    ''' This keeps unrecognised elements in the eBLBaseComponents content rather than discarding
    ''' them.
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
''' Buyer sub-record serialized under the same namespace. It carries only a shipping address plus a
''' catch-all for unmapped elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class BuyerType
    
    Private shippingAddressField As AddressType
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' The getter returns the stored AddressType instance itself. A Nothing value omits the
    ''' ShippingAddress element.
    ''' </summary>
    Public Property ShippingAddress() As AddressType
        Get
            Return Me.shippingAddressField
        End Get
        Set
            Me.shippingAddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This collects elements inside the buyer element that match no declared member, so they are
    ''' kept on round trips.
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
''' Seller sub-record with the same serializer setup as UserType. Several of its Boolean members
''' have no Specified partner, so they are written on every serialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SellerType
    
    ''' <summary>
    ''' PaisaPayStatus is a bare Integer with a Specified flag. Its values are not interpreted or
    ''' limited here.
    ''' </summary>
    Private paisaPayStatusField As Integer
    
    Private paisaPayStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' This Boolean has no Specified partner. It is written on every serialization, as False unless
    ''' set, and an absent element on reading leaves it False.
    ''' </summary>
    Private allowPaymentEditField As Boolean
    
    ''' <summary>
    ''' BillingCurrency is an enum value sent only when BillingCurrencySpecified is True.
    ''' </summary>
    Private billingCurrencyField As CurrencyCodeType
    
    Private billingCurrencyFieldSpecified As Boolean
    
    ''' <summary>
    ''' CheckoutEnabled and the Booleans that follow without a flag are always emitted. An unset
    ''' instance therefore reports False for each of them rather than leaving them out.
    ''' </summary>
    Private checkoutEnabledField As Boolean
    
    Private cIPBankAccountStoredField As Boolean
    
    Private goodStandingField As Boolean
    
    Private liveAuctionAuthorizedField As Boolean
    
    Private merchandizingPrefField As MerchandizingPrefCodeType
    
    Private merchandizingPrefFieldSpecified As Boolean
    
    Private qualifiesForB2BVATField As Boolean
    
    Private sellerGuaranteeLevelField As SellerGuaranteeLevelCodeType
    
    Private sellerGuaranteeLevelFieldSpecified As Boolean
    
    Private sellerLevelField As SellerLevelCodeType
    
    Private sellerLevelFieldSpecified As Boolean
    
    ''' <summary>
    ''' SellerPaymentAddress is a nested address reference, independent of
    ''' UserType.RegistrationAddress and BuyerType.ShippingAddress.
    ''' </summary>
    Private sellerPaymentAddressField As AddressType
    
    Private schedulingInfoField As SchedulingInfoType
    
    Private storeOwnerField As Boolean
    
    ''' <summary>
    ''' This string is serialized as xs:anyURI through its property attribute. The field itself
    ''' accepts any string.
    ''' </summary>
    Private storeURLField As String
    
    Private sellerBusinessTypeField As SellerBusinessCodeType
    
    Private sellerBusinessTypeFieldSpecified As Boolean
    
    Private registeredBusinessSellerField As Boolean
    
    Private registeredBusinessSellerFieldSpecified As Boolean
    
    Private expressEligibleField As Boolean
    
    Private expressEligibleFieldSpecified As Boolean
    
    Private paymentMethodField As SellerPaymentMethodCodeType
    
    Private paymentMethodFieldSpecified As Boolean
    
    Private proStoresPreferenceField As ProStoresCheckoutPreferenceType
    
    Private expressWalletField As Boolean
    
    Private expressWalletFieldSpecified As Boolean
    
    Private expressSellerRequirementsField As ExpressSellerRequirementsType
    
    Private charityRegisteredField As Boolean
    
    Private charityRegisteredFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property PaisaPayStatus() As Integer
        Get
            Return Me.paisaPayStatusField
        End Get
        Set
            Me.paisaPayStatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaisaPayStatusSpecified() As Boolean
        Get
            Return Me.paisaPayStatusFieldSpecified
        End Get
        Set
            Me.paisaPayStatusFieldSpecified = value
        End Set
    End Property
    
    Public Property AllowPaymentEdit() As Boolean
        Get
            Return Me.allowPaymentEditField
        End Get
        Set
            Me.allowPaymentEditField = value
        End Set
    End Property
    
    Public Property BillingCurrency() As CurrencyCodeType
        Get
            Return Me.billingCurrencyField
        End Get
        Set
            Me.billingCurrencyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BillingCurrencySpecified() As Boolean
        Get
            Return Me.billingCurrencyFieldSpecified
        End Get
        Set
            Me.billingCurrencyFieldSpecified = value
        End Set
    End Property
    
    Public Property CheckoutEnabled() As Boolean
        Get
            Return Me.checkoutEnabledField
        End Get
        Set
            Me.checkoutEnabledField = value
        End Set
    End Property
    
    Public Property CIPBankAccountStored() As Boolean
        Get
            Return Me.cIPBankAccountStoredField
        End Get
        Set
            Me.cIPBankAccountStoredField = value
        End Set
    End Property
    
    Public Property GoodStanding() As Boolean
        Get
            Return Me.goodStandingField
        End Get
        Set
            Me.goodStandingField = value
        End Set
    End Property
    
    Public Property LiveAuctionAuthorized() As Boolean
        Get
            Return Me.liveAuctionAuthorizedField
        End Get
        Set
            Me.liveAuctionAuthorizedField = value
        End Set
    End Property
    
    Public Property MerchandizingPref() As MerchandizingPrefCodeType
        Get
            Return Me.merchandizingPrefField
        End Get
        Set
            Me.merchandizingPrefField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MerchandizingPrefSpecified() As Boolean
        Get
            Return Me.merchandizingPrefFieldSpecified
        End Get
        Set
            Me.merchandizingPrefFieldSpecified = value
        End Set
    End Property
    
    Public Property QualifiesForB2BVAT() As Boolean
        Get
            Return Me.qualifiesForB2BVATField
        End Get
        Set
            Me.qualifiesForB2BVATField = value
        End Set
    End Property
    
    Public Property SellerGuaranteeLevel() As SellerGuaranteeLevelCodeType
        Get
            Return Me.sellerGuaranteeLevelField
        End Get
        Set
            Me.sellerGuaranteeLevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SellerGuaranteeLevelSpecified() As Boolean
        Get
            Return Me.sellerGuaranteeLevelFieldSpecified
        End Get
        Set
            Me.sellerGuaranteeLevelFieldSpecified = value
        End Set
    End Property
    
    Public Property SellerLevel() As SellerLevelCodeType
        Get
            Return Me.sellerLevelField
        End Get
        Set
            Me.sellerLevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SellerLevelSpecified() As Boolean
        Get
            Return Me.sellerLevelFieldSpecified
        End Get
        Set
            Me.sellerLevelFieldSpecified = value
        End Set
    End Property
    
    Public Property SellerPaymentAddress() As AddressType
        Get
            Return Me.sellerPaymentAddressField
        End Get
        Set
            Me.sellerPaymentAddressField = value
        End Set
    End Property
    
    Public Property SchedulingInfo() As SchedulingInfoType
        Get
            Return Me.schedulingInfoField
        End Get
        Set
            Me.schedulingInfoField = value
        End Set
    End Property
    
    Public Property StoreOwner() As Boolean
        Get
            Return Me.storeOwnerField
        End Get
        Set
            Me.storeOwnerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The DataType only sets the XML schema type used for the element. The setter does not parse
    ''' or check the string as a URI.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property StoreURL() As String
        Get
            Return Me.storeURLField
        End Get
        Set
            Me.storeURLField = value
        End Set
    End Property
    
    Public Property SellerBusinessType() As SellerBusinessCodeType
        Get
            Return Me.sellerBusinessTypeField
        End Get
        Set
            Me.sellerBusinessTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SellerBusinessTypeSpecified() As Boolean
        Get
            Return Me.sellerBusinessTypeFieldSpecified
        End Get
        Set
            Me.sellerBusinessTypeFieldSpecified = value
        End Set
    End Property
    
    Public Property RegisteredBusinessSeller() As Boolean
        Get
            Return Me.registeredBusinessSellerField
        End Get
        Set
            Me.registeredBusinessSellerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RegisteredBusinessSellerSpecified() As Boolean
        Get
            Return Me.registeredBusinessSellerFieldSpecified
        End Get
        Set
            Me.registeredBusinessSellerFieldSpecified = value
        End Set
    End Property
    
    Public Property ExpressEligible() As Boolean
        Get
            Return Me.expressEligibleField
        End Get
        Set
            Me.expressEligibleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressEligibleSpecified() As Boolean
        Get
            Return Me.expressEligibleFieldSpecified
        End Get
        Set
            Me.expressEligibleFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' PaymentMethod is written only with PaymentMethodSpecified True, and it is independent of
    ''' UserType.SellerPaymentMethod.
    ''' </summary>
    Public Property PaymentMethod() As SellerPaymentMethodCodeType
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
    ''' ProStoresPreference is a nested object with no Specified flag, omitted when Nothing.
    ''' </summary>
    Public Property ProStoresPreference() As ProStoresCheckoutPreferenceType
        Get
            Return Me.proStoresPreferenceField
        End Get
        Set
            Me.proStoresPreferenceField = value
        End Set
    End Property
    
    Public Property ExpressWallet() As Boolean
        Get
            Return Me.expressWalletField
        End Get
        Set
            Me.expressWalletField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressWalletSpecified() As Boolean
        Get
            Return Me.expressWalletFieldSpecified
        End Get
        Set
            Me.expressWalletFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' ExpressSellerRequirements is a nested object, omitted when Nothing. It has no tie to the
    ''' ExpressEligible or ExpressWallet flags.
    ''' </summary>
    Public Property ExpressSellerRequirements() As ExpressSellerRequirementsType
        Get
            Return Me.expressSellerRequirementsField
        End Get
        Set
            Me.expressSellerRequirementsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' CharityRegistered pairs with CharityRegisteredSpecified. Setting only this value leaves it
    ''' out of the output.
    ''' </summary>
    Public Property CharityRegistered() As Boolean
        Get
            Return Me.charityRegisteredField
        End Get
        Set
            Me.charityRegisteredField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CharityRegisteredSpecified() As Boolean
        Get
            Return Me.charityRegisteredFieldSpecified
        End Get
        Set
            Me.charityRegisteredFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This catches elements inside the seller element that match no declared member, so they are
    ''' kept across a read and write.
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
