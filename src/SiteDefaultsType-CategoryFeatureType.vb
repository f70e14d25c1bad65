' Defines three XML-serializable data types for the namespace named in their XmlType attributes:
' SiteDefaultsType and CategoryFeatureType carry parallel sets of feature settings, and both hold
' an array of ListingDurationReferenceType items. XmlSerializer fills these objects from XML and
' writes them back out, using each public property name as the element name unless an attribute
' renames it. Each Boolean, enum and Double setting in the two feature classes is paired with a
' Specified flag that the serializer reads before writing and sets after reading, so callers must
' set the flag together with the value. Unrecognised child elements are kept in the Any array so
' they survive a read-then-write round trip.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SiteDefaultsType
    
    ''' <summary>
    ''' Holds the repeated ListingDuration entries and is Nothing after construction; a Nothing
    ''' array produces no ListingDuration elements on output, and code reading this after
    ''' deserialization should allow for Nothing as well as an empty array.
    ''' </summary>
    Private listingDurationField() As ListingDurationReferenceType
    
    ''' <summary>
    ''' Being a Boolean this value cannot be Nothing, so False alone cannot tell an absent element
    ''' from an explicit false; that is why a separate presence flag sits beside it.
    ''' </summary>
    Private shippingTermsRequiredField As Boolean
    
    ''' <summary>
    ''' Presence flag for the field above; it starts False, so a new object writes no
    ''' ShippingTermsRequired element until this is set True.
    ''' </summary>
    Private shippingTermsRequiredFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written as xs:boolean text, so True becomes the element content true, and only while the
    ''' next field is True.
    ''' </summary>
    Private bestOfferEnabledField As Boolean
    
    ''' <summary>
    ''' The serializer sets this True whenever a BestOfferEnabled element is read, even if its text
    ''' is false, so the pair of False value and True flag means an explicit false.
    ''' </summary>
    Private bestOfferEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' Value and flag are kept apart, and the name is used exactly as the XML element name since no
    ''' attribute renames it.
    ''' </summary>
    Private dutchBINEnabledField As Boolean
    
    Private dutchBINEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' Read and written only through UserConsentRequired and its Specified twin; the two fields
    ''' change independently, since neither setter touches the other.
    ''' </summary>
    Private userConsentRequiredField As Boolean
    
    Private userConsentRequiredFieldSpecified As Boolean
    
    Private homePageFeaturedEnabledField As Boolean
    
    Private homePageFeaturedEnabledFieldSpecified As Boolean
    
    Private proPackEnabledField As Boolean
    
    Private proPackEnabledFieldSpecified As Boolean
    
    Private basicUpgradePackEnabledField As Boolean
    
    Private basicUpgradePackEnabledFieldSpecified As Boolean
    
    Private valuePackEnabledField As Boolean
    
    Private valuePackEnabledFieldSpecified As Boolean
    
    Private proPackPlusEnabledField As Boolean
    
    Private proPackPlusEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' Enum-typed setting: a new object holds the enum's zero value, and the serializer writes the
    ''' member's XML name as element text, so the value matters only once the flag below is True.
    ''' </summary>
    Private adFormatEnabledField As AdFormatEnabledCodeType
    
    Private adFormatEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' An incoming element whose text matches no member of DigitalDeliveryEnabledCodeType makes
    ''' deserialization throw rather than leave this at its default.
    ''' </summary>
    Private digitalDeliveryEnabledField As DigitalDeliveryEnabledCodeType
    
    Private digitalDeliveryEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' This and the fields after it follow the same value-plus-flag layout; a new optional setting
    ''' added here needs both fields and both properties to serialize optionally.
    ''' </summary>
    Private bestOfferCounterEnabledField As Boolean
    
    Private bestOfferCounterEnabledFieldSpecified As Boolean
    
    Private bestOfferAutoDeclineEnabledField As Boolean
    
    Private bestOfferAutoDeclineEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' Four LocalMarket Booleans follow, each with its own flag; they are independent fields, so
    ''' nothing in this class keeps more than one of them from being True at once.
    ''' </summary>
    Private localMarketSpecialitySubscriptionField As Boolean
    
    Private localMarketSpecialitySubscriptionFieldSpecified As Boolean
    
    Private localMarketRegularSubscriptionField As Boolean
    
    Private localMarketRegularSubscriptionFieldSpecified As Boolean
    
    Private localMarketPremiumSubscriptionField As Boolean
    
    Private localMarketPremiumSubscriptionFieldSpecified As Boolean
    
    Private localMarketNonSubscriptionField As Boolean
    
    Private localMarketNonSubscriptionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Three separate value/flag pairs with no coupling in this class between ExpressEnabled and
    ''' the two Required settings after it.
    ''' </summary>
    Private expressEnabledField As Boolean
    
    Private expressEnabledFieldSpecified As Boolean
    
    Private expressPicturesRequiredField As Boolean
    
    Private expressPicturesRequiredFieldSpecified As Boolean
    
    Private expressConditionRequiredField As Boolean
    
    Private expressConditionRequiredFieldSpecified As Boolean
    
    ''' <summary>
    ''' The only floating-point setting; it is 0.0 after construction, and while its flag is False
    ''' even a deliberately set value such as 25.5 is left out of the XML.
    ''' </summary>
    Private minimumReservePriceField As Double
    
    Private minimumReservePriceFieldSpecified As Boolean
    
    Private sellerContactDetailsEnabledField As Boolean
    
    Private sellerContactDetailsEnabledFieldSpecified As Boolean
    
    Private transactionConfirmationRequestEnabledField As Boolean
    
    Private transactionConfirmationRequestEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' Defaults to False like its neighbours and means something to the serializer only together
    ''' with the flag that follows.
    ''' </summary>
    Private storeInventoryEnabledField As Boolean
    
    Private storeInventoryEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' These two Booleans are handled exactly like the other feature settings; the name prefix has
    ''' no effect on serialization.
    ''' </summary>
    Private skypeMeTransactionalEnabledField As Boolean
    
    Private skypeMeTransactionalEnabledFieldSpecified As Boolean
    
    Private skypeMeNonTransactionalEnabledField As Boolean
    
    Private skypeMeNonTransactionalEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' The three LocalListingDistances strings have no Specified flags: as references, Nothing
    ''' already means the element is omitted, while an empty string is written as an empty element.
    ''' </summary>
    Private localListingDistancesRegularField As String
    
    Private localListingDistancesSpecialtyField As String
    
    Private localListingDistancesNonSubscriptionField As String
    
    ''' <summary>
    ''' Receives child elements that the serializer does not map to any property above, so
    ''' unexpected XML content is kept and written back instead of being dropped.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' Only calls the base constructor, so each field starts at its type default (False, 0.0,
        ' the enum's zero value or Nothing); with every Specified flag False, a fresh instance
        ' serializes to an element with no children.
        MyBase.New
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ListingDuration")>  _
    Public Property ListingDuration() As ListingDurationReferenceType()
        Get
            ' Returns the stored array itself, not a copy, so changes a caller makes to its slots
            ' or items show up in this object and in later serialization.
            Return Me.listingDurationField
        End Get
        Set
            ' XmlElement("ListingDuration") makes each item a sibling ListingDuration element with
            ' no wrapping parent; for example, a two-item array gives two consecutive
            ' ListingDuration elements.
            Me.listingDurationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShippingTermsRequired() As Boolean
        Get
            ' Returns the stored value even when ShippingTermsRequiredSpecified is False, in which
            ' case it is only the default False and not data read from XML.
            Return Me.shippingTermsRequiredField
        End Get
        Set
            ' Changes only the value; a caller that wants it sent must also set
            ' ShippingTermsRequiredSpecified to True.
            Me.shippingTermsRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingTermsRequiredSpecified() As Boolean
        Get
            ' XmlSerializer reads this before writing ShippingTermsRequired; XmlIgnore keeps the
            ' flag itself out of the XML, and the naming pattern of property name plus Specified
            ' is what links the two.
            Return Me.shippingTermsRequiredFieldSpecified
        End Get
        Set
            ' The serializer calls this with True when the element is present in incoming XML;
            ' setting it False later suppresses the element on the next write without clearing the
            ' value.
            Me.shippingTermsRequiredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BestOfferEnabled() As Boolean
        Get
            ' Returns False both for an explicit false and for a missing element;
            ' BestOfferEnabledSpecified tells the two apart.
            Return Me.bestOfferEnabledField
        End Get
        Set
            Me.bestOfferEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BestOfferEnabledSpecified() As Boolean
        Get
            ' Worked case: after reading XML whose BestOfferEnabled element has the text false,
            ' this returns True while BestOfferEnabled returns False.
            Return Me.bestOfferEnabledFieldSpecified
        End Get
        Set
            Me.bestOfferEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DutchBINEnabled() As Boolean
        Get
            ' The element name is DutchBINEnabled, taken from the property name since no
            ' XmlElement attribute renames it.
            Return Me.dutchBINEnabledField
        End Get
        Set
            Me.dutchBINEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DutchBINEnabledSpecified() As Boolean
        Get
            ' Consulted only at serialization time, so it can be set before or after the
            ' DutchBINEnabled value.
            Return Me.dutchBINEnabledFieldSpecified
        End Get
        Set
            Me.dutchBINEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UserConsentRequired() As Boolean
        Get
            Return Me.userConsentRequiredField
        End Get
        Set
            Me.userConsentRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserConsentRequiredSpecified() As Boolean
        Get
            ' Stays False after deserialization when the input lacks UserConsentRequired, leaving
            ' the value at its False default.
            Return Me.userConsentRequiredFieldSpecified
        End Get
        Set
            Me.userConsentRequiredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HomePageFeaturedEnabled() As Boolean
        Get
            Return Me.homePageFeaturedEnabledField
        End Get
        Set
            Me.homePageFeaturedEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HomePageFeaturedEnabledSpecified() As Boolean
        Get
            ' Public so code building an object can mark HomePageFeaturedEnabled as present
            ' directly, without going through the serializer.
            Return Me.homePageFeaturedEnabledFieldSpecified
        End Get
        Set
            Me.homePageFeaturedEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProPackEnabled() As Boolean
        Get
            Return Me.proPackEnabledField
        End Get
        Set
            Me.proPackEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProPackEnabledSpecified() As Boolean
        Get
            ' Code copying settings between objects needs this flag copied too, or a True
            ' ProPackEnabled value reaches the serializer marked absent and is dropped.
            Return Me.proPackEnabledFieldSpecified
        End Get
        Set
            Me.proPackEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BasicUpgradePackEnabled() As Boolean
        Get
            Return Me.basicUpgradePackEnabledField
        End Get
        Set
            Me.basicUpgradePackEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BasicUpgradePackEnabledSpecified() As Boolean
        Get
            ' Without this set, BasicUpgradePackEnabled is omitted whatever its value, so a
            ' receiver of the XML sees no setting at all rather than false.
            Return Me.basicUpgradePackEnabledFieldSpecified
        End Get
        Set
            Me.basicUpgradePackEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValuePackEnabled() As Boolean
        Get
            Return Me.valuePackEnabledField
        End Get
        Set
            Me.valuePackEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ValuePackEnabledSpecified() As Boolean
        Get
            ' Presence flag for ValuePackEnabled; the setter stores it without looking at the
            ' value, so a True flag with a False value is written as an explicit false.
            Return Me.valuePackEnabledFieldSpecified
        End Get
        Set
            Me.valuePackEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProPackPlusEnabled() As Boolean
        Get
            Return Me.proPackPlusEnabledField
        End Get
        Set
            Me.proPackPlusEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProPackPlusEnabledSpecified() As Boolean
        Get
            ' Same contract as the other Specified properties: True on read when the element
            ' exists, and checked before ProPackPlusEnabled is written.
            Return Me.proPackPlusEnabledFieldSpecified
        End Get
        Set
            Me.proPackPlusEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AdFormatEnabled() As AdFormatEnabledCodeType
        Get
            ' Returns the enum's zero value when nothing was read, and that may also be a real
            ' member; AdFormatEnabledSpecified tells whether the value came from XML.
            Return Me.adFormatEnabledField
        End Get
        Set
            ' Accepts any value of the enum type, including a numeric cast with no named member;
            ' such a value has no XML text form and makes serialization throw.
            Me.adFormatEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AdFormatEnabledSpecified() As Boolean
        Get
            ' Only when this is True is AdFormatEnabled converted to its member name and written.
            Return Me.adFormatEnabledFieldSpecified
        End Get
        Set
            Me.adFormatEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DigitalDeliveryEnabled() As DigitalDeliveryEnabledCodeType
        Get
            Return Me.digitalDeliveryEnabledField
        End Get
        Set
            Me.digitalDeliveryEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DigitalDeliveryEnabledSpecified() As Boolean
        Get
            ' Presence flag for DigitalDeliveryEnabled, working the same way as
            ' AdFormatEnabledSpecified.
            Return Me.digitalDeliveryEnabledFieldSpecified
        End Get
        Set
            Me.digitalDeliveryEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BestOfferCounterEnabled() As Boolean
        Get
            Return Me.bestOfferCounterEnabledField
        End Get
        Set
            Me.bestOfferCounterEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BestOfferCounterEnabledSpecified() As Boolean
        Get
            ' Flag for BestOfferCounterEnabled; it is independent of BestOfferEnabledSpecified, so
            ' either can be written without the other.
            Return Me.bestOfferCounterEnabledFieldSpecified
        End Get
        Set
            Me.bestOfferCounterEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BestOfferAutoDeclineEnabled() As Boolean
        Get
            Return Me.bestOfferAutoDeclineEnabledField
        End Get
        Set
            Me.bestOfferAutoDeclineEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BestOfferAutoDeclineEnabledSpecified() As Boolean
        Get
            ' Controls output of BestOfferAutoDeclineEnabled alone; no property here sets or
            ' clears several flags together.
            Return Me.bestOfferAutoDeclineEnabledFieldSpecified
        End Get
        Set
            Me.bestOfferAutoDeclineEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocalMarketSpecialitySubscription() As Boolean
        Get
            Return Me.localMarketSpecialitySubscriptionField
        End Get
        Set
            Me.localMarketSpecialitySubscriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LocalMarketSpecialitySubscriptionSpecified() As Boolean
        Get
            ' Presence flag for the Speciality subscription setting; the spelling of the property
            ' name is what the serializer uses for the element.
            Return Me.localMarketSpecialitySubscriptionFieldSpecified
        End Get
        Set
            Me.localMarketSpecialitySubscriptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocalMarketRegularSubscription() As Boolean
        Get
            Return Me.localMarketRegularSubscriptionField
        End Get
        Set
            Me.localMarketRegularSubscriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LocalMarketRegularSubscriptionSpecified() As Boolean
        Get
            ' Set True on read only if a LocalMarketRegularSubscription element was present in the
            ' input.
            Return Me.localMarketRegularSubscriptionFieldSpecified
        End Get
        Set
            Me.localMarketRegularSubscriptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocalMarketPremiumSubscription() As Boolean
        Get
            Return Me.localMarketPremiumSubscriptionField
        End Get
        Set
            Me.localMarketPremiumSubscriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LocalMarketPremiumSubscriptionSpecified() As Boolean
        Get
            ' Must be True for LocalMarketPremiumSubscription to appear in output, even when the
            ' value is True.
            Return Me.localMarketPremiumSubscriptionFieldSpecified
        End Get
        Set
            Me.localMarketPremiumSubscriptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocalMarketNonSubscription() As Boolean
        Get
            Return Me.localMarketNonSubscriptionField
        End Get
        Set
            Me.localMarketNonSubscriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LocalMarketNonSubscriptionSpecified() As Boolean
        Get
            ' Presence flag for LocalMarketNonSubscription, handled the same way as the three
            ' subscription flags above.
            Return Me.localMarketNonSubscriptionFieldSpecified
        End Get
        Set
            Me.localMarketNonSubscriptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpressEnabled() As Boolean
        Get
            Return Me.expressEnabledField
        End Get
        Set
            Me.expressEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressEnabledSpecified() As Boolean
        Get
            ' Flag for ExpressEnabled; it does not affect whether the two Express Required
            ' settings are written.
            Return Me.expressEnabledFieldSpecified
        End Get
        Set
            Me.expressEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpressPicturesRequired() As Boolean
        Get
            Return Me.expressPicturesRequiredField
        End Get
        Set
            Me.expressPicturesRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressPicturesRequiredSpecified() As Boolean
        Get
            ' Governs only ExpressPicturesRequired; each Express flag has to be set on its own.
            Return Me.expressPicturesRequiredFieldSpecified
        End Get
        Set
            Me.expressPicturesRequiredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpressConditionRequired() As Boolean
        Get
            Return Me.expressConditionRequiredField
        End Get
        Set
            Me.expressConditionRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressConditionRequiredSpecified() As Boolean
        Get
            ' Presence flag for ExpressConditionRequired; False after construction.
            Return Me.expressConditionRequiredFieldSpecified
        End Get
        Set
            Me.expressConditionRequiredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MinimumReservePrice() As Double
        Get
            ' The value is read from xs:double text, so element text 10.50 gives 10.5, and parsing
            ' does not depend on the machine's culture settings.
            Return Me.minimumReservePriceField
        End Get
        Set
            ' No range check: negative, NaN or infinite values are stored and written as given,
            ' with NaN and infinity using the XML spellings NaN and INF.
            Me.minimumReservePriceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MinimumReservePriceSpecified() As Boolean
        Get
            ' Leaving this False keeps MinimumReservePrice out of the output even when the value
            ' is non-zero.
            Return Me.minimumReservePriceFieldSpecified
        End Get
        Set
            Me.minimumReservePriceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerContactDetailsEnabled() As Boolean
        Get
            Return Me.sellerContactDetailsEnabledField
        End Get
        Set
            Me.sellerContactDetailsEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SellerContactDetailsEnabledSpecified() As Boolean
        Get
            ' Presence flag for SellerContactDetailsEnabled, read by the serializer before writing
            ' that element.
            Return Me.sellerContactDetailsEnabledFieldSpecified
        End Get
        Set
            Me.sellerContactDetailsEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionConfirmationRequestEnabled() As Boolean
        Get
            Return Me.transactionConfirmationRequestEnabledField
        End Get
        Set
            Me.transactionConfirmationRequestEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TransactionConfirmationRequestEnabledSpecified() As Boolean
        Get
            ' Presence flag for TransactionConfirmationRequestEnabled; the property name, not the
            ' field name, fixes the element name.
            Return Me.transactionConfirmationRequestEnabledFieldSpecified
        End Get
        Set
            Me.transactionConfirmationRequestEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StoreInventoryEnabled() As Boolean
        Get
            Return Me.storeInventoryEnabledField
        End Get
        Set
            Me.storeInventoryEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StoreInventoryEnabledSpecified() As Boolean
        Get
            ' Must be True for StoreInventoryEnabled to be written; reading an element with that
            ' name sets it True.
            Return Me.storeInventoryEnabledFieldSpecified
        End Get
        Set
            Me.storeInventoryEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SkypeMeTransactionalEnabled() As Boolean
        Get
            Return Me.skypeMeTransactionalEnabledField
        End Get
        Set
            Me.skypeMeTransactionalEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SkypeMeTransactionalEnabledSpecified() As Boolean
        Get
            ' Presence flag for SkypeMeTransactionalEnabled, independent of the NonTransactional
            ' pair below.
            Return Me.skypeMeTransactionalEnabledFieldSpecified
        End Get
        Set
            Me.skypeMeTransactionalEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SkypeMeNonTransactionalEnabled() As Boolean
        Get
            Return Me.skypeMeNonTransactionalEnabledField
        End Get
        Set
            Me.skypeMeNonTransactionalEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SkypeMeNonTransactionalEnabledSpecified() As Boolean
        Get
            ' Presence flag for SkypeMeNonTransactionalEnabled; the last value/flag pair in this
            ' class before the distance strings.
            Return Me.skypeMeNonTransactionalEnabledFieldSpecified
        End Get
        Set
            Me.skypeMeNonTransactionalEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocalListingDistancesRegular() As String
        Get
            ' Returns Nothing when the element was absent on read; the text is kept as it
            ' appeared, with no parsing into numbers here.
            Return Me.localListingDistancesRegularField
        End Get
        Set
            ' Assigning Nothing removes the element from the next write; there is no Specified
            ' property because the reference itself carries presence.
            Me.localListingDistancesRegularField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocalListingDistancesSpecialty() As String
        Get
            ' Same Nothing-means-absent rule as LocalListingDistancesRegular; the content is
            ' opaque text to this class.
            Return Me.localListingDistancesSpecialtyField
        End Get
        Set
            Me.localListingDistancesSpecialtyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocalListingDistancesNonSubscription() As String
        Get
            ' Third of the distance strings; an empty string and Nothing produce different XML, an
            ' empty element versus none.
            Return Me.localListingDistancesNonSubscriptionField
        End Get
        Set
            Me.localListingDistancesNonSubscriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Returns Nothing when no unmapped elements were read, otherwise those elements in the
            ' order they were met.
            Return Me.anyField
        End Get
        Set
            ' Elements assigned here are written out as they are, so each must be a complete
            ' XmlElement; a Nothing array adds nothing to the output.
            Me.anyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Partial Class ListingDurationReferenceType
    
    ''' <summary>
    ''' Value of the type XML attribute on a ListingDuration element; the XmlAttribute on the
    ''' property makes it an attribute rather than a child element.
    ''' </summary>
    Private typeField As ListingTypeCodeType
    
    ''' <summary>
    ''' While False the type attribute is omitted, which is the only way to leave this enum out of
    ''' the XML.
    ''' </summary>
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer carried as the element's text content; it has no Specified flag, so it is always
    ''' written, as 0 when never set.
    ''' </summary>
    Private valueField As Integer
    
    '''<remarks/>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' Leaves type at the enum's zero value, typeSpecified False and Value 0, so a new item
        ' serializes as a ListingDuration element with text 0 and no attribute.
        MyBase.New
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property [type]() As ListingTypeCodeType
        Get
            ' Brackets let the reserved word Type be used as a property name; the serializer still
            ' uses the plain attribute name type.
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property typeSpecified() As Boolean
        Get
            ' The lower-case name matches the property name type plus Specified, which is how
            ' XmlSerializer pairs it with the attribute.
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Integer
        Get
            ' Example: a ListingDuration element with a type attribute naming a
            ' ListingTypeCodeType member and text 30 yields Value 30 and typeSpecified True.
            Return Me.valueField
        End Get
        Set
            ' Non-numeric or out-of-range text makes deserialization throw, because the text is
            ' parsed as xs:int; for example 3000000000 exceeds the Integer range.
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class CategoryFeatureType
    
    ''' <summary>
    ''' A plain string with no Specified flag, written only when not Nothing; unlike
    ''' SiteDefaultsType, this class has no LocalListingDistances strings.
    ''' </summary>
    Private categoryIDField As String
    
    ''' <summary>
    ''' Same ListingDuration array shape as in SiteDefaultsType, so the same item objects can be
    ''' referenced from objects of both types.
    ''' </summary>
    Private listingDurationField() As ListingDurationReferenceType
    
    ''' <summary>
    ''' From here the value/flag pairs match SiteDefaultsType field for field; copying between the
    ''' two types must move each Specified flag with its value.
    ''' </summary>
    Private shippingTermsRequiredField As Boolean
    
    Private shippingTermsRequiredFieldSpecified As Boolean
    
    Private bestOfferEnabledField As Boolean
    
    Private bestOfferEnabledFieldSpecified As Boolean
    
    Private dutchBINEnabledField As Boolean
    
    Private dutchBINEnabledFieldSpecified As Boolean
    
    Private userConsentRequiredField As Boolean
    
    Private userConsentRequiredFieldSpecified As Boolean
    
    Private homePageFeaturedEnabledField As Boolean
    
    Private homePageFeaturedEnabledFieldSpecified As Boolean
    
    Private proPackEnabledField As Boolean
    
    Private proPackEnabledFieldSpecified As Boolean
    
    Private basicUpgradePackEnabledField As Boolean
    
    Private basicUpgradePackEnabledFieldSpecified As Boolean
    
    Private valuePackEnabledField As Boolean
    
    Private valuePackEnabledFieldSpecified As Boolean
    
    Private proPackPlusEnabledField As Boolean
    
    Private proPackPlusEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same enum-plus-flag handling as in SiteDefaultsType, including the exception on unknown text
    ''' when reading.
    ''' </summary>
    Private adFormatEnabledField As AdFormatEnabledCodeType
    
    Private adFormatEnabledFieldSpecified As Boolean
    
    Private digitalDeliveryEnabledField As DigitalDeliveryEnabledCodeType
    
    Private digitalDeliveryEnabledFieldSpecified As Boolean
    
    Private bestOfferCounterEnabledField As Boolean
    
    Private bestOfferCounterEnabledFieldSpecified As Boolean
    
    Private bestOfferAutoDeclineEnabledField As Boolean
    
    Private bestOfferAutoDeclineEnabledFieldSpecified As Boolean
    
    Private localMarketSpecialitySubscriptionField As Boolean
    
    Private localMarketSpecialitySubscriptionFieldSpecified As Boolean
    
    Private localMarketRegularSubscriptionField As Boolean
    
    Private localMarketRegularSubscriptionFieldSpecified As Boolean
    
    Private localMarketPremiumSubscriptionField As Boolean
    
    Private localMarketPremiumSubscriptionFieldSpecified As Boolean
    
    Private localMarketNonSubscriptionField As Boolean
    
    Private localMarketNonSubscriptionFieldSpecified As Boolean
    
    Private expressEnabledField As Boolean
    
    Private expressEnabledFieldSpecified As Boolean
    
    Private expressPicturesRequiredField As Boolean
    
    Private expressPicturesRequiredFieldSpecified As Boolean
    
    Private expressConditionRequiredField As Boolean
    
    Private expressConditionRequiredFieldSpecified As Boolean
    
    ''' <summary>
    ''' 0.0 after construction; written only when minimumReservePriceFieldSpecified is True.
    ''' </summary>
    Private minimumReservePriceField As Double
    
    Private minimumReservePriceFieldSpecified As Boolean
    
    Private sellerContactDetailsEnabledField As Boolean
    
    Private sellerContactDetailsEnabledFieldSpecified As Boolean
    
    Private transactionConfirmationRequestEnabledField As Boolean
    
    Private transactionConfirmationRequestEnabledFieldSpecified As Boolean
    
    Private storeInventoryEnabledField As Boolean
    
    Private storeInventoryEnabledFieldSpecified As Boolean
    
    Private skypeMeTransactionalEnabledField As Boolean
    
    Private skypeMeTransactionalEnabledFieldSpecified As Boolean
    
    Private skypeMeNonTransactionalEnabledField As Boolean
    
    Private skypeMeNonTransactionalEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unmapped child elements of this type land here, so they are kept separate from those of any
    ''' SiteDefaultsType object.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' Every field starts at its default, so CategoryID and ListingDuration are Nothing and
        ' each Specified flag is False.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Property CategoryID() As String
        Get
            ' Returns Nothing if the incoming XML had no CategoryID element; nothing here checks
            ' its format.
            Return Me.categoryIDField
        End Get
        Set
            ' Any string is accepted, including an empty one, which is written as an empty
            ' CategoryID element.
            Me.categoryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ListingDuration")>  _
    Public Property ListingDuration() As ListingDurationReferenceType()
        Get
            ' Returns the stored array reference, so edits through it change this object directly.
            Return Me.listingDurationField
        End Get
        Set
            ' Each item becomes its own ListingDuration element; a Nothing item inside the array
            ' writes no element for that slot.
            Me.listingDurationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ShippingTermsRequired() As Boolean
        Get
            Return Me.shippingTermsRequiredField
        End Get
        Set
            Me.shippingTermsRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingTermsRequiredSpecified() As Boolean
        Get
            ' XmlIgnore keeps this out of the XML while the serializer uses it to decide whether
            ' ShippingTermsRequired is written.
            Return Me.shippingTermsRequiredFieldSpecified
        End Get
        Set
            Me.shippingTermsRequiredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BestOfferEnabled() As Boolean
        Get
            Return Me.bestOfferEnabledField
        End Get
        Set
            Me.bestOfferEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BestOfferEnabledSpecified() As Boolean
        Get
            ' After a read, True means the input contained BestOfferEnabled, whatever its text.
            Return Me.bestOfferEnabledFieldSpecified
        End Get
        Set
            Me.bestOfferEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DutchBINEnabled() As Boolean
        Get
            Return Me.dutchBINEnabledField
        End Get
        Set
            Me.dutchBINEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DutchBINEnabledSpecified() As Boolean
        Get
            Return Me.dutchBINEnabledFieldSpecified
        End Get
        Set
            Me.dutchBINEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UserConsentRequired() As Boolean
        Get
            Return Me.userConsentRequiredField
        End Get
        Set
            Me.userConsentRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserConsentRequiredSpecified() As Boolean
        Get
            Return Me.userConsentRequiredFieldSpecified
        End Get
        Set
            Me.userConsentRequiredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HomePageFeaturedEnabled() As Boolean
        Get
            Return Me.homePageFeaturedEnabledField
        End Get
        Set
            Me.homePageFeaturedEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HomePageFeaturedEnabledSpecified() As Boolean
        Get
            Return Me.homePageFeaturedEnabledFieldSpecified
        End Get
        Set
            Me.homePageFeaturedEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProPackEnabled() As Boolean
        Get
            Return Me.proPackEnabledField
        End Get
        Set
            Me.proPackEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProPackEnabledSpecified() As Boolean
        Get
            Return Me.proPackEnabledFieldSpecified
        End Get
        Set
            Me.proPackEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BasicUpgradePackEnabled() As Boolean
        Get
            Return Me.basicUpgradePackEnabledField
        End Get
        Set
            Me.basicUpgradePackEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BasicUpgradePackEnabledSpecified() As Boolean
        Get
            Return Me.basicUpgradePackEnabledFieldSpecified
        End Get
        Set
            Me.basicUpgradePackEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValuePackEnabled() As Boolean
        Get
            Return Me.valuePackEnabledField
        End Get
        Set
            Me.valuePackEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ValuePackEnabledSpecified() As Boolean
        Get
            Return Me.valuePackEnabledFieldSpecified
        End Get
        Set
            Me.valuePackEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProPackPlusEnabled() As Boolean
        Get
            Return Me.proPackPlusEnabledField
        End Get
        Set
            Me.proPackPlusEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProPackPlusEnabledSpecified() As Boolean
        Get
            Return Me.proPackPlusEnabledFieldSpecified
        End Get
        Set
            Me.proPackPlusEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AdFormatEnabled() As AdFormatEnabledCodeType
        Get
            Return Me.adFormatEnabledField
        End Get
        Set
            Me.adFormatEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AdFormatEnabledSpecified() As Boolean
        Get
            ' Must be True for AdFormatEnabled to be written; on read, only an element naming a
            ' known enum member gets here without an exception.
            Return Me.adFormatEnabledFieldSpecified
        End Get
        Set
            Me.adFormatEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DigitalDeliveryEnabled() As DigitalDeliveryEnabledCodeType
        Get
            Return Me.digitalDeliveryEnabledField
        End Get
        Set
            Me.digitalDeliveryEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DigitalDeliveryEnabledSpecified() As Boolean
        Get
            Return Me.digitalDeliveryEnabledFieldSpecified
        End Get
        Set
            Me.digitalDeliveryEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BestOfferCounterEnabled() As Boolean
        Get
            Return Me.bestOfferCounterEnabledField
        End Get
        Set
            Me.bestOfferCounterEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BestOfferCounterEnabledSpecified() As Boolean
        Get
            Return Me.bestOfferCounterEnabledFieldSpecified
        End Get
        Set
            Me.bestOfferCounterEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BestOfferAutoDeclineEnabled() As Boolean
        Get
            Return Me.bestOfferAutoDeclineEnabledField
        End Get
        Set
            Me.bestOfferAutoDeclineEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BestOfferAutoDeclineEnabledSpecified() As Boolean
        Get
            Return Me.bestOfferAutoDeclineEnabledFieldSpecified
        End Get
        Set
            Me.bestOfferAutoDeclineEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocalMarketSpecialitySubscription() As Boolean
        Get
            Return Me.localMarketSpecialitySubscriptionField
        End Get
        Set
            Me.localMarketSpecialitySubscriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LocalMarketSpecialitySubscriptionSpecified() As Boolean
        Get
            Return Me.localMarketSpecialitySubscriptionFieldSpecified
        End Get
        Set
            Me.localMarketSpecialitySubscriptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocalMarketRegularSubscription() As Boolean
        Get
            Return Me.localMarketRegularSubscriptionField
        End Get
        Set
            Me.localMarketRegularSubscriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LocalMarketRegularSubscriptionSpecified() As Boolean
        Get
            Return Me.localMarketRegularSubscriptionFieldSpecified
        End Get
        Set
            Me.localMarketRegularSubscriptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocalMarketPremiumSubscription() As Boolean
        Get
            Return Me.localMarketPremiumSubscriptionField
        End Get
        Set
            Me.localMarketPremiumSubscriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LocalMarketPremiumSubscriptionSpecified() As Boolean
        Get
            Return Me.localMarketPremiumSubscriptionFieldSpecified
        End Get
        Set
            Me.localMarketPremiumSubscriptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LocalMarketNonSubscription() As Boolean
        Get
            Return Me.localMarketNonSubscriptionField
        End Get
        Set
            Me.localMarketNonSubscriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LocalMarketNonSubscriptionSpecified() As Boolean
        Get
            Return Me.localMarketNonSubscriptionFieldSpecified
        End Get
        Set
            Me.localMarketNonSubscriptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpressEnabled() As Boolean
        Get
            Return Me.expressEnabledField
        End Get
        Set
            Me.expressEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressEnabledSpecified() As Boolean
        Get
            Return Me.expressEnabledFieldSpecified
        End Get
        Set
            Me.expressEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpressPicturesRequired() As Boolean
        Get
            Return Me.expressPicturesRequiredField
        End Get
        Set
            Me.expressPicturesRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressPicturesRequiredSpecified() As Boolean
        Get
            Return Me.expressPicturesRequiredFieldSpecified
        End Get
        Set
            Me.expressPicturesRequiredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpressConditionRequired() As Boolean
        Get
            Return Me.expressConditionRequiredField
        End Get
        Set
            Me.expressConditionRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressConditionRequiredSpecified() As Boolean
        Get
            Return Me.expressConditionRequiredFieldSpecified
        End Get
        Set
            Me.expressConditionRequiredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MinimumReservePrice() As Double
        Get
            ' Reads the stored Double even when unspecified, in which case it is only the 0.0
            ' default.
            Return Me.minimumReservePriceField
        End Get
        Set
            ' Setting, for example, 15 still writes nothing until MinimumReservePriceSpecified is
            ' also set True.
            Me.minimumReservePriceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MinimumReservePriceSpecified() As Boolean
        Get
            ' Set True by the serializer when a MinimumReservePrice element was present in the
            ' input.
            Return Me.minimumReservePriceFieldSpecified
        End Get
        Set
            Me.minimumReservePriceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerContactDetailsEnabled() As Boolean
        Get
            Return Me.sellerContactDetailsEnabledField
        End Get
        Set
            Me.sellerContactDetailsEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SellerContactDetailsEnabledSpecified() As Boolean
        Get
            Return Me.sellerContactDetailsEnabledFieldSpecified
        End Get
        Set
            Me.sellerContactDetailsEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionConfirmationRequestEnabled() As Boolean
        Get
            Return Me.transactionConfirmationRequestEnabledField
        End Get
        Set
            Me.transactionConfirmationRequestEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TransactionConfirmationRequestEnabledSpecified() As Boolean
        Get
            Return Me.transactionConfirmationRequestEnabledFieldSpecified
        End Get
        Set
            Me.transactionConfirmationRequestEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StoreInventoryEnabled() As Boolean
        Get
            Return Me.storeInventoryEnabledField
        End Get
        Set
            Me.storeInventoryEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StoreInventoryEnabledSpecified() As Boolean
        Get
            Return Me.storeInventoryEnabledFieldSpecified
        End Get
        Set
            Me.storeInventoryEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SkypeMeTransactionalEnabled() As Boolean
        Get
            Return Me.skypeMeTransactionalEnabledField
        End Get
        Set
            Me.skypeMeTransactionalEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SkypeMeTransactionalEnabledSpecified() As Boolean
        Get
            Return Me.skypeMeTransactionalEnabledFieldSpecified
        End Get
        Set
            Me.skypeMeTransactionalEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SkypeMeNonTransactionalEnabled() As Boolean
        Get
            Return Me.skypeMeNonTransactionalEnabledField
        End Get
        Set
            Me.skypeMeNonTransactionalEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SkypeMeNonTransactionalEnabledSpecified() As Boolean
        Get
            Return Me.skypeMeNonTransactionalEnabledFieldSpecified
        End Get
        Set
            Me.skypeMeNonTransactionalEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Nothing when the input had no unmapped child elements.
            Return Me.anyField
        End Get
        Set
            ' Replaces the whole array; elements assigned here are written back out alongside the
            ' mapped properties.
            Me.anyField = value
        End Set
    End Property
End Class
