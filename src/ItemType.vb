' Holds one item record as a property bag that XmlSerializer maps to and from XML elements in the
' namespace declared on the class, with other record types, code types and arrays hanging off it.
' Each property only reads or writes its own backing field, and no member validates, converts or
' links one value to another. Consistency between related values such as prices, quantities,
' categories and counts is therefore left to callers. Most Boolean, Integer, Long, Date and
' code-typed members travel with a companion Specified flag that decides whether their element is
' written at all. Two Boolean members rely on a default-value rule instead. Incoming elements that
' match no property are kept in Any, so a read-then-write cycle does not drop them.
Imports System.Data.SqlClient
Imports System.Web.Services
Imports System.Xml

''' <summary>
''' Serializable lets runtime binary serialization copy the private fields directly, not the
''' properties. XmlType puts the type in the given XML namespace, so member elements are expected in
''' that namespace, and elements from another namespace will not bind to these properties on read.
''' DebuggerStepThrough makes the debugger step over these accessors rather than into them.
''' </summary>
<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.XmlType([Namespace]:="urn:ebay:apis:eBLBaseComponents"), _
 System.ComponentModel.DesignerCategory("code"), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ItemType

    ''' <summary>
    ''' The backing fields mirror the public properties one to one. A field ending in FieldSpecified
    ''' only records whether its partner should appear in XML and carries no data of its own.
    ''' </summary>
    Private applicationDataField As String
    Private attributeSetArrayField() As AttributeSetType
    Private attributeArrayField() As AttributeType
    Private lookupAttributeArrayField() As LookupAttributeType
    ''' <summary>
    ''' Like every Boolean field here, this starts at False. Without its Specified partner, False
    ''' cannot be told apart from a value that was never set.
    ''' </summary>
    Private applyShippingDiscountField As Boolean
    Private applyShippingDiscountFieldSpecified As Boolean
    Private autoPayField As Boolean
    Private autoPayFieldSpecified As Boolean
    Private paymentDetailsField As PaymentDetailsType
    Private biddingDetailsField As BiddingDetailsType
    Private motorsGermanySearchableField As Boolean
    Private motorsGermanySearchableFieldSpecified As Boolean
    Private buyerProtectionField As BuyerProtectionCodeType
    Private buyerProtectionFieldSpecified As Boolean
    Private buyItNowPriceField As AmountType
    Private categoryMappingAllowedField As Boolean
    Private charityField As CharityType
    Private countryField As CountryCodeType
    Private countryFieldSpecified As Boolean
    Private crossPromotionField As CrossPromotionsType
    Private currencyField As CurrencyCodeType
    Private currencyFieldSpecified As Boolean
    Private descriptionField As String
    Private descriptionReviseModeField As DescriptionReviseModeCodeType
    Private descriptionReviseModeFieldSpecified As Boolean
    Private distanceField As DistanceType
    Private financeOfferIDField As String
    ''' <summary>
    ''' Numeric fields start at 0. A stored 0 means either "sent as 0" or "absent", and only
    ''' giftIconFieldSpecified tells which.
    ''' </summary>
    Private giftIconField As Integer
    Private giftIconFieldSpecified As Boolean
    Private giftServicesField() As GiftServicesCodeType
    Private hitCounterField As HitCounterCodeType
    Private hitCounterFieldSpecified As Boolean
    Private itemIDField As String
    Private listingDetailsField As ListingDetailsType
    Private listingDesignerField As ListingDesignerType
    Private listingDurationField As String
    Private listingEnhancementField() As ListingEnhancementsCodeType
    Private listingTypeField As ListingTypeCodeType
    Private listingTypeFieldSpecified As Boolean
    Private listingSubtypeField As ListingSubtypeEnum
    Private listingSubtypeFieldSpecified As Boolean
    Private locationField As String
    Private lotSizeField As Integer
    Private lotSizeFieldSpecified As Boolean
    Private nowAndNewField As Boolean
    Private nowAndNewFieldSpecified As Boolean
    Private partnerCodeField As String
    Private partnerNameField As String
    Private paymentMethodsField() As BuyerPaymentMethodCodeType
    Private payPalEmailAddressField As String
    Private primaryCategoryField As CategoryType
    Private privateListingField As Boolean
    Private privateListingFieldSpecified As Boolean
    Private productListingDetailsField As ProductListingDetailsType
    Private proximitySearchDetailsField As ProximitySearchDetailsType
    Private quantityField As Integer
    Private quantityFieldSpecified As Boolean
    Private privateNotesField As String
    Private regionIDField As String
    Private relistLinkField As Boolean
    Private relistLinkFieldSpecified As Boolean
    Private reservePriceField As AmountType
    Private reviseStatusField As ReviseStatusType
    ''' <summary>
    ''' Starts at Date.MinValue until assigned. That value is harmless only because
    ''' scheduleTimeFieldSpecified also starts False, which keeps it from being written.
    ''' </summary>
    Private scheduleTimeField As Date
    Private scheduleTimeFieldSpecified As Boolean
    Private secondaryCategoryField As CategoryType
    Private freeAddedCategoryField As CategoryType
    Private siteHostedPictureField As SiteHostedPictureType
    Private sellerField As UserType
    Private sellingStatusField As SellingStatusType
    Private shippingOptionField As ShippingOptionCodeType
    Private shippingOptionFieldSpecified As Boolean
    Private shippingDetailsField As ShippingDetailsType
    Private shippingRegionsField() As ShippingRegionCodeType
    Private shippingTermsField As ShippingTermsCodeType
    Private shippingTermsFieldSpecified As Boolean
    Private shipToLocationsField() As String
    Private siteField As SiteCodeType
    Private siteFieldSpecified As Boolean
    Private startPriceField As AmountType
    Private storefrontField As StorefrontType
    Private subTitleField As String
    ''' <summary>
    ''' Holds the duration text exactly as read or assigned. Nothing in the class converts it to or
    ''' from a TimeSpan.
    ''' </summary>
    Private timeLeftField As String
    Private titleField As String
    Private uUIDField As String
    Private vATDetailsField As VATDetailsType
    Private vendorHostedPictureField As VendorHostedPictureType
    Private sellerVacationNoteField As String
    Private watchCountField As Long
    Private watchCountFieldSpecified As Boolean
    Private hitCountField As Long
    Private hitCountFieldSpecified As Boolean
    Private disableBuyerRequirementsField As Boolean
    Private disableBuyerRequirementsFieldSpecified As Boolean
    Private buyerRequirementsField As BuyerRequirementsType
    Private bestOfferDetailsField As BestOfferDetailsType
    Private anythingPointsField As Boolean
    Private anythingPointsFieldSpecified As Boolean
    Private liveAuctionDetailsField As LiveAuctionDetailsType
    Private locationDefaultedField As Boolean
    Private locationDefaultedFieldSpecified As Boolean
    Private thirdPartyCheckoutField As Boolean
    Private thirdPartyCheckoutFieldSpecified As Boolean
    Private useTaxTableField As Boolean
    Private useTaxTableFieldSpecified As Boolean
    Private getItFastField As Boolean
    Private getItFastFieldSpecified As Boolean
    Private buyerResponsibleForShippingField As Boolean
    Private buyerResponsibleForShippingFieldSpecified As Boolean
    Private limitedWarrantyEligibleField As Boolean
    Private limitedWarrantyEligibleFieldSpecified As Boolean
    Private eBayNotesField As String
    Private questionCountField As Long
    Private questionCountFieldSpecified As Boolean
    Private relistedField As Boolean
    Private relistedFieldSpecified As Boolean
    Private quantityAvailableField As Integer
    Private quantityAvailableFieldSpecified As Boolean
    Private sKUField As String
    Private categoryBasedAttributesPrefillField As Boolean
    Private searchDetailsField As SearchDetailsType
    Private postalCodeField As String
    Private shippingTermsInDescriptionField As Boolean
    Private shippingTermsInDescriptionFieldSpecified As Boolean
    Private externalProductIDField As ExternalProductIDType
    Private sellerInventoryIDField As String
    Private pictureDetailsField As PictureDetailsType
    Private digitalDeliveryDetailsField As DigitalDeliveryDetailsType
    Private dispatchTimeMaxField As Integer
    Private dispatchTimeMaxFieldSpecified As Boolean
    Private skypeEnabledField As Boolean
    Private skypeEnabledFieldSpecified As Boolean
    Private skypeIDField As String
    Private skypeOptionField() As SkypeOptionCodeType
    Private skypeContactOptionField() As SkypeContactOptionCodeType
    Private bestOfferEnabledField As Boolean
    Private bestOfferEnabledFieldSpecified As Boolean
    Private localListingField As Boolean
    Private localListingFieldSpecified As Boolean
    Private thirdPartyCheckoutIntegrationField As Boolean
    Private thirdPartyCheckoutIntegrationFieldSpecified As Boolean
    Private expressOptOutField As Boolean
    Private expressOptOutFieldSpecified As Boolean
    Private listingCheckoutRedirectPreferenceField As ListingCheckoutRedirectPreferenceType
    Private expressDetailsField As ExpressDetailsType
    Private sellerContactDetailsField As AddressType
    Private totalQuestionCountField As Long
    Private totalQuestionCountFieldSpecified As Boolean
    Private proxyItemField As Boolean
    Private proxyItemFieldSpecified As Boolean
    ''' <summary>
    ''' Receives every child element the serializer could not match to a named property. It stays
    ''' Nothing when the input had none.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement

    ''' <summary>
    ''' XmlSerializer needs this public parameterless constructor to create instances while reading,
    ''' so removing it or adding required parameters breaks deserialization. The two assignments
    ''' keep the stored values equal to the DefaultValue(False) declared on their properties. As a
    ''' result, a new instance writes neither element, and a read document lacking them leaves both
    ''' False.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.categoryMappingAllowedField = False
        Me.categoryBasedAttributesPrefillField = False
    End Sub

    ''' <summary>
    ''' String members need no Specified flag: a Nothing value is simply not written, while a
    ''' zero-length string still produces an element. XmlSerializer writes elements in property
    ''' declaration order, so moving a property within this class changes where its element appears
    ''' in the output.
    ''' </summary>
    Public Property ApplicationData() As String
        Get
            Return Me.applicationDataField
        End Get
        Set(ByVal value As String)
            Me.applicationDataField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArrayItem turns this array into a wrapper element named AttributeSetArray whose children
    ''' are AttributeSet elements. For example, two entries become one AttributeSetArray element
    ''' holding two AttributeSet children. IsNullable:=False means Nothing entries are not written
    ''' as nil elements. A Nothing array writes no wrapper at all.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItem("AttributeSet", IsNullable:=False)> _
    Public Property AttributeSetArray() As AttributeSetType()
        Get
            Return Me.attributeSetArrayField
        End Get
        Set(ByVal value As AttributeSetType())
            Me.attributeSetArrayField = value
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper layout, with Attribute children. The getter returns the stored array itself, so
    ''' changing an entry through the returned array changes this item without going through the
    ''' setter.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItem("Attribute", IsNullable:=False)> _
    Public Property AttributeArray() As AttributeType()
        Get
            Return Me.attributeArrayField
        End Get
        Set(ByVal value As AttributeType())
            Me.attributeArrayField = value
        End Set
    End Property

    ''' <summary>
    ''' Third wrapper-style array, with LookupAttribute children. The three attribute arrays are
    ''' independent, and nothing here keeps them consistent with each other or with PrimaryCategory.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItem("LookupAttribute", IsNullable:=False)> _
    Public Property LookupAttributeArray() As LookupAttributeType()
        Get
            Return Me.lookupAttributeArrayField
        End Get
        Set(ByVal value As LookupAttributeType())
            Me.lookupAttributeArrayField = value
        End Set
    End Property

    ''' <summary>
    ''' This Boolean is written only when ApplyShippingDiscountSpecified is True. Setting
    ''' ApplyShippingDiscount = True alone produces no element, and setting the flag as well
    ''' produces the element with text true. Setting only the flag writes false, the field's
    ''' starting value.
    ''' </summary>
    Public Property ApplyShippingDiscount() As Boolean
        Get
            Return Me.applyShippingDiscountField
        End Get
        Set(ByVal value As Boolean)
            Me.applyShippingDiscountField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer pairs a public Boolean named after a member plus Specified with that member.
    ''' On write the flag gates the element, and on read it is set to True when the element was
    ''' present. XmlIgnore stops the flag itself from becoming an element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnore()> _
    Public Property ApplyShippingDiscountSpecified() As Boolean
        Get
            Return Me.applyShippingDiscountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.applyShippingDiscountFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing as above. After a read, AutoPay = False with AutoPaySpecified = False means the
    ''' element was absent, whereas False with the flag True means it was sent as false.
    ''' </summary>
    Public Property AutoPay() As Boolean
        Get
            Return Me.autoPayField
        End Get
        Set(ByVal value As Boolean)
            Me.autoPayField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property AutoPaySpecified() As Boolean
        Get
            Return Me.autoPayFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.autoPayFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reference-typed child object: Nothing means no element. Otherwise the nested object's own
    ''' members are written inside a PaymentDetails element.
    ''' </summary>
    Public Property PaymentDetails() As PaymentDetailsType
        Get
            Return Me.paymentDetailsField
        End Get
        Set(ByVal value As PaymentDetailsType)
            Me.paymentDetailsField = value
        End Set
    End Property

    ''' <summary>
    ''' Also omitted when Nothing. Assigning one BiddingDetailsType instance to two items shares it,
    ''' so later edits through either item show in both.
    ''' </summary>
    Public Property BiddingDetails() As BiddingDetailsType
        Get
            Return Me.biddingDetailsField
        End Get
        Set(ByVal value As BiddingDetailsType)
            Me.biddingDetailsField = value
        End Set
    End Property

    ''' <summary>
    ''' Written only together with MotorsGermanySearchableSpecified. Nothing here ties it to Site or
    ''' Country.
    ''' </summary>
    Public Property MotorsGermanySearchable() As Boolean
        Get
            Return Me.motorsGermanySearchableField
        End Get
        Set(ByVal value As Boolean)
            Me.motorsGermanySearchableField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property MotorsGermanySearchableSpecified() As Boolean
        Get
            Return Me.motorsGermanySearchableFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.motorsGermanySearchableFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Code-typed member with a Specified companion. A value left at the type's default is never
    ''' sent by accident, because the flag starts False.
    ''' </summary>
    Public Property BuyerProtection() As BuyerProtectionCodeType
        Get
            Return Me.buyerProtectionField
        End Get
        Set(ByVal value As BuyerProtectionCodeType)
            Me.buyerProtectionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property BuyerProtectionSpecified() As Boolean
        Get
            Return Me.buyerProtectionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.buyerProtectionFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Prices are AmountType objects rather than numbers. This class does not compare
    ''' BuyItNowPrice, StartPrice and ReservePrice, so no ordering rule among them is enforced here.
    ''' </summary>
    Public Property BuyItNowPrice() As AmountType
        Get
            Return Me.buyItNowPriceField
        End Get
        Set(ByVal value As AmountType)
            Me.buyItNowPriceField = value
        End Set
    End Property

    ''' <summary>
    ''' There is no Specified flag here. DefaultValue(False) tells XmlSerializer to omit the element
    ''' whenever the value equals False, so only True is ever written. If the attribute and the
    ''' constructor disagreed, a fresh instance would write an element it was meant to skip, or a
    ''' read would report a value the document never held.
    ''' </summary>
    <System.ComponentModel.DefaultValue(False)> _
    Public Property CategoryMappingAllowed() As Boolean
        Get
            Return Me.categoryMappingAllowedField
        End Get
        Set(ByVal value As Boolean)
            Me.categoryMappingAllowedField = value
        End Set
    End Property

    Public Property Charity() As CharityType
        Get
            Return Me.charityField
        End Get
        Set(ByVal value As CharityType)
            Me.charityField = value
        End Set
    End Property

    ''' <summary>
    ''' Country and Currency are gated separately. Setting Currency without CurrencySpecified leaves
    ''' it out even when Country is sent.
    ''' </summary>
    Public Property Country() As CountryCodeType
        Get
            Return Me.countryField
        End Get
        Set(ByVal value As CountryCodeType)
            Me.countryField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property CountrySpecified() As Boolean
        Get
            Return Me.countryFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.countryFieldSpecified = value
        End Set
    End Property

    Public Property CrossPromotion() As CrossPromotionsType
        Get
            Return Me.crossPromotionField
        End Get
        Set(ByVal value As CrossPromotionsType)
            Me.crossPromotionField = value
        End Set
    End Property

    Public Property Currency() As CurrencyCodeType
        Get
            Return Me.currencyField
        End Get
        Set(ByVal value As CurrencyCodeType)
            Me.currencyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property CurrencySpecified() As Boolean
        Get
            Return Me.currencyFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.currencyFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The value is written as element text, so characters such as &lt; and &amp; are escaped by
    ''' the XML writer on output and unescaped on read. The property always holds the plain text.
    ''' </summary>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As String)
            Me.descriptionField = value
        End Set
    End Property

    ''' <summary>
    ''' The mode has its own Specified flag, independent of whether Description is Nothing. A mode
    ''' can therefore be sent without a Description, and the reverse.
    ''' </summary>
    Public Property DescriptionReviseMode() As DescriptionReviseModeCodeType
        Get
            Return Me.descriptionReviseModeField
        End Get
        Set(ByVal value As DescriptionReviseModeCodeType)
            Me.descriptionReviseModeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property DescriptionReviseModeSpecified() As Boolean
        Get
            Return Me.descriptionReviseModeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.descriptionReviseModeFieldSpecified = value
        End Set
    End Property

    Public Property Distance() As DistanceType
        Get
            Return Me.distanceField
        End Get
        Set(ByVal value As DistanceType)
            Me.distanceField = value
        End Set
    End Property

    Public Property FinanceOfferID() As String
        Get
            Return Me.financeOfferIDField
        End Get
        Set(ByVal value As String)
            Me.financeOfferIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer maps to xs:int, so incoming text outside the Int32 range makes deserialization fail
    ''' rather than wrap. Example: GiftIcon = 0 with GiftIconSpecified = True writes a GiftIcon
    ''' element with text 0.
    ''' </summary>
    Public Property GiftIcon() As Integer
        Get
            Return Me.giftIconField
        End Get
        Set(ByVal value As Integer)
            Me.giftIconField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property GiftIconSpecified() As Boolean
        Get
            Return Me.giftIconFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.giftIconFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlElement on an array flattens it: each entry becomes its own GiftServices element directly
    ''' inside the item, with no wrapper. Three entries give three sibling elements, and Nothing
    ''' gives none.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("GiftServices")> _
    Public Property GiftServices() As GiftServicesCodeType()
        Get
            Return Me.giftServicesField
        End Get
        Set(ByVal value As GiftServicesCodeType())
            Me.giftServicesField = value
        End Set
    End Property

    Public Property HitCounter() As HitCounterCodeType
        Get
            Return Me.hitCounterField
        End Get
        Set(ByVal value As HitCounterCodeType)
            Me.hitCounterField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property HitCounterSpecified() As Boolean
        Get
            Return Me.hitCounterFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.hitCounterFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A plain string that nothing here generates or checks. Leaving it Nothing omits the element.
    ''' </summary>
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set(ByVal value As String)
            Me.itemIDField = value
        End Set
    End Property

    Public Property ListingDetails() As ListingDetailsType
        Get
            Return Me.listingDetailsField
        End Get
        Set(ByVal value As ListingDetailsType)
            Me.listingDetailsField = value
        End Set
    End Property

    Public Property ListingDesigner() As ListingDesignerType
        Get
            Return Me.listingDesignerField
        End Get
        Set(ByVal value As ListingDesignerType)
            Me.listingDesignerField = value
        End Set
    End Property

    ''' <summary>
    ''' DataType token marks the element as xs:token, but the property still stores and returns
    ''' whatever string it is given. Callers supply the exact text.
    ''' </summary>
    <System.Xml.Serialization.XmlElement(DataType:="token")> _
    Public Property ListingDuration() As String
        Get
            Return Me.listingDurationField
        End Get
        Set(ByVal value As String)
            Me.listingDurationField = value
        End Set
    End Property

    ''' <summary>
    ''' Flattened like GiftServices, with one ListingEnhancement element per entry. Duplicate
    ''' entries are written twice, because nothing here removes them.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("ListingEnhancement")> _
    Public Property ListingEnhancement() As ListingEnhancementsCodeType()
        Get
            Return Me.listingEnhancementField
        End Get
        Set(ByVal value As ListingEnhancementsCodeType())
            Me.listingEnhancementField = value
        End Set
    End Property

    ''' <summary>
    ''' ListingType and ListingSubtype have separate Specified flags. Sending a subtype does not
    ''' force the type to be sent.
    ''' </summary>
    Public Property ListingType() As ListingTypeCodeType
        Get
            Return Me.listingTypeField
        End Get
        Set(ByVal value As ListingTypeCodeType)
            Me.listingTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property ListingTypeSpecified() As Boolean
        Get
            Return Me.listingTypeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.listingTypeFieldSpecified = value
        End Set
    End Property

    Public Property ListingSubtype() As ListingSubtypeEnum
        Get
            Return Me.listingSubtypeField
        End Get
        Set(ByVal value As ListingSubtypeEnum)
            Me.listingSubtypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property ListingSubtypeSpecified() As Boolean
        Get
            Return Me.listingSubtypeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.listingSubtypeFieldSpecified = value
        End Set
    End Property

    Public Property Location() As String
        Get
            Return Me.locationField
        End Get
        Set(ByVal value As String)
            Me.locationField = value
        End Set
    End Property

    ''' <summary>
    ''' Written only with LotSizeSpecified set. Any Integer, including 0 or a negative number, is
    ''' stored as given.
    ''' </summary>
    Public Property LotSize() As Integer
        Get
            Return Me.lotSizeField
        End Get
        Set(ByVal value As Integer)
            Me.lotSizeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property LotSizeSpecified() As Boolean
        Get
            Return Me.lotSizeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lotSizeFieldSpecified = value
        End Set
    End Property

    Public Property NowAndNew() As Boolean
        Get
            Return Me.nowAndNewField
        End Get
        Set(ByVal value As Boolean)
            Me.nowAndNewField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property NowAndNewSpecified() As Boolean
        Get
            Return Me.nowAndNewFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.nowAndNewFieldSpecified = value
        End Set
    End Property

    Public Property PartnerCode() As String
        Get
            Return Me.partnerCodeField
        End Get
        Set(ByVal value As String)
            Me.partnerCodeField = value
        End Set
    End Property

    Public Property PartnerName() As String
        Get
            Return Me.partnerNameField
        End Get
        Set(ByVal value As String)
            Me.partnerNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Flattened into repeated PaymentMethods elements in array order. Order and duplicates are
    ''' preserved exactly on write.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("PaymentMethods")> _
    Public Property PaymentMethods() As BuyerPaymentMethodCodeType()
        Get
            Return Me.paymentMethodsField
        End Get
        Set(ByVal value As BuyerPaymentMethodCodeType())
            Me.paymentMethodsField = value
        End Set
    End Property

    ''' <summary>
    ''' Plain string, not checked for format in this class.
    ''' </summary>
    Public Property PayPalEmailAddress() As String
        Get
            Return Me.payPalEmailAddressField
        End Get
        Set(ByVal value As String)
            Me.payPalEmailAddressField = value
        End Set
    End Property

    ''' <summary>
    ''' PrimaryCategory, SecondaryCategory and FreeAddedCategory are three separate CategoryType
    ''' references. Assigning the same instance to two of them shares it, so edits through one
    ''' property show up in the other.
    ''' </summary>
    Public Property PrimaryCategory() As CategoryType
        Get
            Return Me.primaryCategoryField
        End Get
        Set(ByVal value As CategoryType)
            Me.primaryCategoryField = value
        End Set
    End Property

    Public Property PrivateListing() As Boolean
        Get
            Return Me.privateListingField
        End Get
        Set(ByVal value As Boolean)
            Me.privateListingField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property PrivateListingSpecified() As Boolean
        Get
            Return Me.privateListingFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.privateListingFieldSpecified = value
        End Set
    End Property

    Public Property ProductListingDetails() As ProductListingDetailsType
        Get
            Return Me.productListingDetailsField
        End Get
        Set(ByVal value As ProductListingDetailsType)
            Me.productListingDetailsField = value
        End Set
    End Property

    Public Property ProximitySearchDetails() As ProximitySearchDetailsType
        Get
            Return Me.proximitySearchDetailsField
        End Get
        Set(ByVal value As ProximitySearchDetailsType)
            Me.proximitySearchDetailsField = value
        End Set
    End Property

    ''' <summary>
    ''' Quantity and QuantityAvailable are stored separately and never derived from each other.
    ''' Example: Quantity = 10 and QuantityAvailable = 7 both round-trip unchanged, and nothing
    ''' checks that 7 does not exceed 10.
    ''' </summary>
    Public Property Quantity() As Integer
        Get
            Return Me.quantityField
        End Get
        Set(ByVal value As Integer)
            Me.quantityField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property QuantitySpecified() As Boolean
        Get
            Return Me.quantityFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.quantityFieldSpecified = value
        End Set
    End Property

    Public Property PrivateNotes() As String
        Get
            Return Me.privateNotesField
        End Get
        Set(ByVal value As String)
            Me.privateNotesField = value
        End Set
    End Property

    Public Property RegionID() As String
        Get
            Return Me.regionIDField
        End Get
        Set(ByVal value As String)
            Me.regionIDField = value
        End Set
    End Property

    Public Property RelistLink() As Boolean
        Get
            Return Me.relistLinkField
        End Get
        Set(ByVal value As Boolean)
            Me.relistLinkField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property RelistLinkSpecified() As Boolean
        Get
            Return Me.relistLinkFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.relistLinkFieldSpecified = value
        End Set
    End Property

    Public Property ReservePrice() As AmountType
        Get
            Return Me.reservePriceField
        End Get
        Set(ByVal value As AmountType)
            Me.reservePriceField = value
        End Set
    End Property

    ''' <summary>
    ''' Reference-typed like the other detail objects. A value read from one document and copied
    ''' into a new item is sent again unless set to Nothing.
    ''' </summary>
    Public Property ReviseStatus() As ReviseStatusType
        Get
            Return Me.reviseStatusField
        End Get
        Set(ByVal value As ReviseStatusType)
            Me.reviseStatusField = value
        End Set
    End Property

    ''' <summary>
    ''' Date maps to xs:dateTime, and XmlSerializer keeps the value's Kind. A Utc value is written
    ''' with a Z suffix, a Local one with the machine's offset, and an Unspecified one with no
    ''' offset. The same clock time can therefore mean different instants to the reader. It is
    ''' written only when ScheduleTimeSpecified is True.
    ''' </summary>
    Public Property ScheduleTime() As Date
        Get
            Return Me.scheduleTimeField
        End Get
        Set(ByVal value As Date)
            Me.scheduleTimeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property ScheduleTimeSpecified() As Boolean
        Get
            Return Me.scheduleTimeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.scheduleTimeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same reference rules as PrimaryCategory. An item may carry any combination of the three
    ''' categories, as nothing here requires one when another is set.
    ''' </summary>
    Public Property SecondaryCategory() As CategoryType
        Get
            Return Me.secondaryCategoryField
        End Get
        Set(ByVal value As CategoryType)
            Me.secondaryCategoryField = value
        End Set
    End Property

    Public Property FreeAddedCategory() As CategoryType
        Get
            Return Me.freeAddedCategoryField
        End Get
        Set(ByVal value As CategoryType)
            Me.freeAddedCategoryField = value
        End Set
    End Property

    Public Property SiteHostedPicture() As SiteHostedPictureType
        Get
            Return Me.siteHostedPictureField
        End Get
        Set(ByVal value As SiteHostedPictureType)
            Me.siteHostedPictureField = value
        End Set
    End Property

    Public Property Seller() As UserType
        Get
            Return Me.sellerField
        End Get
        Set(ByVal value As UserType)
            Me.sellerField = value
        End Set
    End Property

    Public Property SellingStatus() As SellingStatusType
        Get
            Return Me.sellingStatusField
        End Get
        Set(ByVal value As SellingStatusType)
            Me.sellingStatusField = value
        End Set
    End Property

    Public Property ShippingOption() As ShippingOptionCodeType
        Get
            Return Me.shippingOptionField
        End Get
        Set(ByVal value As ShippingOptionCodeType)
            Me.shippingOptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property ShippingOptionSpecified() As Boolean
        Get
            Return Me.shippingOptionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.shippingOptionFieldSpecified = value
        End Set
    End Property

    Public Property ShippingDetails() As ShippingDetailsType
        Get
            Return Me.shippingDetailsField
        End Get
        Set(ByVal value As ShippingDetailsType)
            Me.shippingDetailsField = value
        End Set
    End Property

    ''' <summary>
    ''' Flattened array of region codes, one ShippingRegions element per entry. Nothing here checks
    ''' it against ShipToLocations.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("ShippingRegions")> _
    Public Property ShippingRegions() As ShippingRegionCodeType()
        Get
            Return Me.shippingRegionsField
        End Get
        Set(ByVal value As ShippingRegionCodeType())
            Me.shippingRegionsField = value
        End Set
    End Property

    Public Property ShippingTerms() As ShippingTermsCodeType
        Get
            Return Me.shippingTermsField
        End Get
        Set(ByVal value As ShippingTermsCodeType)
            Me.shippingTermsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property ShippingTermsSpecified() As Boolean
        Get
            Return Me.shippingTermsFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.shippingTermsFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Flattened string array, one ShipToLocations element per entry. The strings are sent as
    ''' given, without trimming or case changes.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("ShipToLocations")> _
    Public Property ShipToLocations() As String()
        Get
            Return Me.shipToLocationsField
        End Get
        Set(ByVal value As String())
            Me.shipToLocationsField = value
        End Set
    End Property

    ''' <summary>
    ''' Gated by SiteSpecified like the other code-typed members. Site, Country and Currency are not
    ''' cross-checked.
    ''' </summary>
    Public Property Site() As SiteCodeType
        Get
            Return Me.siteField
        End Get
        Set(ByVal value As SiteCodeType)
            Me.siteField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property SiteSpecified() As Boolean
        Get
            Return Me.siteFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.siteFieldSpecified = value
        End Set
    End Property

    Public Property StartPrice() As AmountType
        Get
            Return Me.startPriceField
        End Get
        Set(ByVal value As AmountType)
            Me.startPriceField = value
        End Set
    End Property

    Public Property Storefront() As StorefrontType
        Get
            Return Me.storefrontField
        End Get
        Set(ByVal value As StorefrontType)
            Me.storefrontField = value
        End Set
    End Property

    Public Property SubTitle() As String
        Get
            Return Me.subTitleField
        End Get
        Set(ByVal value As String)
            Me.subTitleField = value
        End Set
    End Property

    ''' <summary>
    ''' DataType duration declares the element as xs:duration, but the value stays a String that is
    ''' neither checked nor converted here. A caller wanting a TimeSpan must parse it, for example
    ''' with XmlConvert.ToTimeSpan, which turns P1DT2H into one day and two hours.
    ''' </summary>
    <System.Xml.Serialization.XmlElement(DataType:="duration")> _
    Public Property TimeLeft() As String
        Get
            Return Me.timeLeftField
        End Get
        Set(ByVal value As String)
            Me.timeLeftField = value
        End Set
    End Property

    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set(ByVal value As String)
            Me.titleField = value
        End Set
    End Property

    ''' <summary>
    ''' Kept as free text. Nothing here creates a value or checks its form, so two items may carry
    ''' the same UUID unless callers prevent it.
    ''' </summary>
    Public Property UUID() As String
        Get
            Return Me.uUIDField
        End Get
        Set(ByVal value As String)
            Me.uUIDField = value
        End Set
    End Property

    Public Property VATDetails() As VATDetailsType
        Get
            Return Me.vATDetailsField
        End Get
        Set(ByVal value As VATDetailsType)
            Me.vATDetailsField = value
        End Set
    End Property

    Public Property VendorHostedPicture() As VendorHostedPictureType
        Get
            Return Me.vendorHostedPictureField
        End Get
        Set(ByVal value As VendorHostedPictureType)
            Me.vendorHostedPictureField = value
        End Set
    End Property

    Public Property SellerVacationNote() As String
        Get
            Return Me.sellerVacationNoteField
        End Get
        Set(ByVal value As String)
            Me.sellerVacationNoteField = value
        End Set
    End Property

    ''' <summary>
    ''' Count members use Long, which maps to xs:long, so values beyond the Int32 range still
    ''' round-trip. A read sets their Specified flags when present. A caller that writes a read item
    ''' back will therefore resend these counts unless it clears the flags.
    ''' </summary>
    Public Property WatchCount() As Long
        Get
            Return Me.watchCountField
        End Get
        Set(ByVal value As Long)
            Me.watchCountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property WatchCountSpecified() As Boolean
        Get
            Return Me.watchCountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.watchCountFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same Long-plus-flag pattern as WatchCount. Nothing here relates it to HitCounter, which is a
    ''' separate code-typed member with its own flag.
    ''' </summary>
    Public Property HitCount() As Long
        Get
            Return Me.hitCountField
        End Get
        Set(ByVal value As Long)
            Me.hitCountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property HitCountSpecified() As Boolean
        Get
            Return Me.hitCountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.hitCountFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DisableBuyerRequirements and the BuyerRequirements object are independent. Both can be set
    ''' at once, and nothing here decides which one wins.
    ''' </summary>
    Public Property DisableBuyerRequirements() As Boolean
        Get
            Return Me.disableBuyerRequirementsField
        End Get
        Set(ByVal value As Boolean)
            Me.disableBuyerRequirementsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property DisableBuyerRequirementsSpecified() As Boolean
        Get
            Return Me.disableBuyerRequirementsFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.disableBuyerRequirementsFieldSpecified = value
        End Set
    End Property

    Public Property BuyerRequirements() As BuyerRequirementsType
        Get
            Return Me.buyerRequirementsField
        End Get
        Set(ByVal value As BuyerRequirementsType)
            Me.buyerRequirementsField = value
        End Set
    End Property

    ''' <summary>
    ''' The BestOfferDetails object and the BestOfferEnabled flag further down are stored and sent
    ''' separately. Either can appear without the other.
    ''' </summary>
    Public Property BestOfferDetails() As BestOfferDetailsType
        Get
            Return Me.bestOfferDetailsField
        End Get
        Set(ByVal value As BestOfferDetailsType)
            Me.bestOfferDetailsField = value
        End Set
    End Property

    Public Property AnythingPoints() As Boolean
        Get
            Return Me.anythingPointsField
        End Get
        Set(ByVal value As Boolean)
            Me.anythingPointsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property AnythingPointsSpecified() As Boolean
        Get
            Return Me.anythingPointsFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.anythingPointsFieldSpecified = value
        End Set
    End Property

    Public Property LiveAuctionDetails() As LiveAuctionDetailsType
        Get
            Return Me.liveAuctionDetailsField
        End Get
        Set(ByVal value As LiveAuctionDetailsType)
            Me.liveAuctionDetailsField = value
        End Set
    End Property

    Public Property LocationDefaulted() As Boolean
        Get
            Return Me.locationDefaultedField
        End Get
        Set(ByVal value As Boolean)
            Me.locationDefaultedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property LocationDefaultedSpecified() As Boolean
        Get
            Return Me.locationDefaultedFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.locationDefaultedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' ThirdPartyCheckout and ThirdPartyCheckoutIntegration are two unrelated Booleans, each with
    ''' its own Specified flag.
    ''' </summary>
    Public Property ThirdPartyCheckout() As Boolean
        Get
            Return Me.thirdPartyCheckoutField
        End Get
        Set(ByVal value As Boolean)
            Me.thirdPartyCheckoutField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property ThirdPartyCheckoutSpecified() As Boolean
        Get
            Return Me.thirdPartyCheckoutFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.thirdPartyCheckoutFieldSpecified = value
        End Set
    End Property

    Public Property UseTaxTable() As Boolean
        Get
            Return Me.useTaxTableField
        End Get
        Set(ByVal value As Boolean)
            Me.useTaxTableField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property UseTaxTableSpecified() As Boolean
        Get
            Return Me.useTaxTableFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.useTaxTableFieldSpecified = value
        End Set
    End Property

    Public Property GetItFast() As Boolean
        Get
            Return Me.getItFastField
        End Get
        Set(ByVal value As Boolean)
            Me.getItFastField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property GetItFastSpecified() As Boolean
        Get
            Return Me.getItFastFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.getItFastFieldSpecified = value
        End Set
    End Property

    Public Property BuyerResponsibleForShipping() As Boolean
        Get
            Return Me.buyerResponsibleForShippingField
        End Get
        Set(ByVal value As Boolean)
            Me.buyerResponsibleForShippingField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property BuyerResponsibleForShippingSpecified() As Boolean
        Get
            Return Me.buyerResponsibleForShippingFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.buyerResponsibleForShippingFieldSpecified = value
        End Set
    End Property

    Public Property LimitedWarrantyEligible() As Boolean
        Get
            Return Me.limitedWarrantyEligibleField
        End Get
        Set(ByVal value As Boolean)
            Me.limitedWarrantyEligibleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property LimitedWarrantyEligibleSpecified() As Boolean
        Get
            Return Me.limitedWarrantyEligibleFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.limitedWarrantyEligibleFieldSpecified = value
        End Set
    End Property

    Public Property eBayNotes() As String
        Get
            Return Me.eBayNotesField
        End Get
        Set(ByVal value As String)
            Me.eBayNotesField = value
        End Set
    End Property

    ''' <summary>
    ''' QuestionCount and TotalQuestionCount are separate Long values. Neither is computed from the
    ''' other here.
    ''' </summary>
    Public Property QuestionCount() As Long
        Get
            Return Me.questionCountField
        End Get
        Set(ByVal value As Long)
            Me.questionCountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property QuestionCountSpecified() As Boolean
        Get
            Return Me.questionCountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.questionCountFieldSpecified = value
        End Set
    End Property

    Public Property Relisted() As Boolean
        Get
            Return Me.relistedField
        End Get
        Set(ByVal value As Boolean)
            Me.relistedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property RelistedSpecified() As Boolean
        Get
            Return Me.relistedFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.relistedFieldSpecified = value
        End Set
    End Property

    Public Property QuantityAvailable() As Integer
        Get
            Return Me.quantityAvailableField
        End Get
        Set(ByVal value As Integer)
            Me.quantityAvailableField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property QuantityAvailableSpecified() As Boolean
        Get
            Return Me.quantityAvailableFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.quantityAvailableFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' SKU and SellerInventoryID are both free strings with no Specified flag. Nothing here keeps
    ''' them equal or unique.
    ''' </summary>
    Public Property SKU() As String
        Get
            Return Me.sKUField
        End Get
        Set(ByVal value As String)
            Me.sKUField = value
        End Set
    End Property

    ''' <summary>
    ''' Second DefaultValue(False) member, following the same rule as CategoryMappingAllowed.
    ''' Setting it back to False after True removes the element from the next write instead of
    ''' sending false.
    ''' </summary>
    <System.ComponentModel.DefaultValue(False)> _
    Public Property CategoryBasedAttributesPrefill() As Boolean
        Get
            Return Me.categoryBasedAttributesPrefillField
        End Get
        Set(ByVal value As Boolean)
            Me.categoryBasedAttributesPrefillField = value
        End Set
    End Property

    Public Property SearchDetails() As SearchDetailsType
        Get
            Return Me.searchDetailsField
        End Get
        Set(ByVal value As SearchDetailsType)
            Me.searchDetailsField = value
        End Set
    End Property

    Public Property PostalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set(ByVal value As String)
            Me.postalCodeField = value
        End Set
    End Property

    Public Property ShippingTermsInDescription() As Boolean
        Get
            Return Me.shippingTermsInDescriptionField
        End Get
        Set(ByVal value As Boolean)
            Me.shippingTermsInDescriptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property ShippingTermsInDescriptionSpecified() As Boolean
        Get
            Return Me.shippingTermsInDescriptionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.shippingTermsInDescriptionFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Reference-typed. Nothing means no ExternalProductID element, and the nested members are
    ''' written by ExternalProductIDType's own mapping.
    ''' </summary>
    Public Property ExternalProductID() As ExternalProductIDType
        Get
            Return Me.externalProductIDField
        End Get
        Set(ByVal value As ExternalProductIDType)
            Me.externalProductIDField = value
        End Set
    End Property

    Public Property SellerInventoryID() As String
        Get
            Return Me.sellerInventoryIDField
        End Get
        Set(ByVal value As String)
            Me.sellerInventoryIDField = value
        End Set
    End Property

    Public Property PictureDetails() As PictureDetailsType
        Get
            Return Me.pictureDetailsField
        End Get
        Set(ByVal value As PictureDetailsType)
            Me.pictureDetailsField = value
        End Set
    End Property

    Public Property DigitalDeliveryDetails() As DigitalDeliveryDetailsType
        Get
            Return Me.digitalDeliveryDetailsField
        End Get
        Set(ByVal value As DigitalDeliveryDetailsType)
            Me.digitalDeliveryDetailsField = value
        End Set
    End Property

    ''' <summary>
    ''' Integer with a Specified flag. A negative number is stored and written as given, since
    ''' nothing here limits the range.
    ''' </summary>
    Public Property DispatchTimeMax() As Integer
        Get
            Return Me.dispatchTimeMaxField
        End Get
        Set(ByVal value As Integer)
            Me.dispatchTimeMaxField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property DispatchTimeMaxSpecified() As Boolean
        Get
            Return Me.dispatchTimeMaxFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.dispatchTimeMaxFieldSpecified = value
        End Set
    End Property

    Public Property SkypeEnabled() As Boolean
        Get
            Return Me.skypeEnabledField
        End Get
        Set(ByVal value As Boolean)
            Me.skypeEnabledField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property SkypeEnabledSpecified() As Boolean
        Get
            Return Me.skypeEnabledFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.skypeEnabledFieldSpecified = value
        End Set
    End Property

    Public Property SkypeID() As String
        Get
            Return Me.skypeIDField
        End Get
        Set(ByVal value As String)
            Me.skypeIDField = value
        End Set
    End Property

    ''' <summary>
    ''' This and the next array are flattened like GiftServices, one element per entry named by the
    ''' attribute. A zero-length array writes nothing, just as Nothing does.
    ''' </summary>
    <System.Xml.Serialization.XmlElement("SkypeOption")> _
    Public Property SkypeOption() As SkypeOptionCodeType()
        Get
            Return Me.skypeOptionField
        End Get
        Set(ByVal value As SkypeOptionCodeType())
            Me.skypeOptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElement("SkypeContactOption")> _
    Public Property SkypeContactOption() As SkypeContactOptionCodeType()
        Get
            Return Me.skypeContactOptionField
        End Get
        Set(ByVal value As SkypeContactOptionCodeType())
            Me.skypeContactOptionField = value
        End Set
    End Property

    Public Property BestOfferEnabled() As Boolean
        Get
            Return Me.bestOfferEnabledField
        End Get
        Set(ByVal value As Boolean)
            Me.bestOfferEnabledField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property BestOfferEnabledSpecified() As Boolean
        Get
            Return Me.bestOfferEnabledFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.bestOfferEnabledFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Another independent Boolean gated by its Specified partner. Setting it does not change any
    ''' other member.
    ''' </summary>
    Public Property LocalListing() As Boolean
        Get
            Return Me.localListingField
        End Get
        Set(ByVal value As Boolean)
            Me.localListingField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property LocalListingSpecified() As Boolean
        Get
            Return Me.localListingFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.localListingFieldSpecified = value
        End Set
    End Property

    Public Property ThirdPartyCheckoutIntegration() As Boolean
        Get
            Return Me.thirdPartyCheckoutIntegrationField
        End Get
        Set(ByVal value As Boolean)
            Me.thirdPartyCheckoutIntegrationField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property ThirdPartyCheckoutIntegrationSpecified() As Boolean
        Get
            Return Me.thirdPartyCheckoutIntegrationFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.thirdPartyCheckoutIntegrationFieldSpecified = value
        End Set
    End Property

    Public Property ExpressOptOut() As Boolean
        Get
            Return Me.expressOptOutField
        End Get
        Set(ByVal value As Boolean)
            Me.expressOptOutField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property ExpressOptOutSpecified() As Boolean
        Get
            Return Me.expressOptOutFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.expressOptOutFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' No Specified companion and no attribute, so whether it is written depends only on
    ''' ListingCheckoutRedirectPreferenceType's own serialization.
    ''' </summary>
    Public Property ListingCheckoutRedirectPreference() As ListingCheckoutRedirectPreferenceType
        Get
            Return Me.listingCheckoutRedirectPreferenceField
        End Get
        Set(ByVal value As ListingCheckoutRedirectPreferenceType)
            Me.listingCheckoutRedirectPreferenceField = value
        End Set
    End Property

    Public Property ExpressDetails() As ExpressDetailsType
        Get
            Return Me.expressDetailsField
        End Get
        Set(ByVal value As ExpressDetailsType)
            Me.expressDetailsField = value
        End Set
    End Property

    ''' <summary>
    ''' Holds a full AddressType object. The serializer writes it as a nested element named
    ''' SellerContactDetails.
    ''' </summary>
    Public Property SellerContactDetails() As AddressType
        Get
            Return Me.sellerContactDetailsField
        End Get
        Set(ByVal value As AddressType)
            Me.sellerContactDetailsField = value
        End Set
    End Property

    Public Property TotalQuestionCount() As Long
        Get
            Return Me.totalQuestionCountField
        End Get
        Set(ByVal value As Long)
            Me.totalQuestionCountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnore()> _
    Public Property TotalQuestionCountSpecified() As Boolean
        Get
            Return Me.totalQuestionCountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.totalQuestionCountFieldSpecified = value
        End Set
    End Property

    Public Property ProxyItem() As Boolean
        Get
            Return Me.proxyItemField
        End Get
        Set(ByVal value As Boolean)
            Me.proxyItemField = value
        End Set
    End Property

    ''' <summary>
    ''' Last Specified companion. Every Specified property is matched to its partner by
    ''' XmlSerializer purely by name, so renaming one side without the other silently breaks the
    ''' gating.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnore()> _
    Public Property ProxyItemSpecified() As Boolean
        Get
            Return Me.proxyItemFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.proxyItemFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlAnyElement collects every child element that matches no named property into this array on
    ''' read. On write it emits the array in declaration order, here after all named elements. This
    ''' lets a read-modify-write cycle keep elements unknown to this class, while setting Any to
    ''' Nothing drops them.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyElement()> _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement())
            Me.anyField = value
        End Set
    End Property

End Class
