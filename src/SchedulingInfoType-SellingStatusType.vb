' Defines data classes that System.Xml.Serialization.XmlSerializer maps to and from XML elements
' in the namespace named on each class. Each class has private backing fields behind public
' properties with no logic, so all behavior comes from the serialization attributes. Most
' value-type members are paired with a Boolean Specified property. The serializer checks that flag
' before writing the member and sets it after reading, so code can tell a missing element from a
' default value. Most classes also keep an Any array that holds child elements no property claims,
' so they survive a read and write round trip. Option Strict Off allows implicit narrowing
' conversions and late binding throughout.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Scheduling limits held as three optional integers. Under Option Strict Off, assigning a Long or
''' Double to these Integer properties compiles, but a value beyond the Integer range throws
''' OverflowException at run time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SchedulingInfoType
    
    ''' <summary>
    ''' Integer defaults to 0, so a 0 here cannot show on its own whether the value was received;
    ''' the paired Specified field records that.
    ''' </summary>
    Private maxScheduledMinutesField As Integer
    
    ''' <summary>
    ''' The serializer sets this to True when it reads a MaxScheduledMinutes element. When it is
    ''' False on write, the element is omitted even if the value is nonzero. Example:
    ''' MaxScheduledMinutes = 30 with this flag left False writes nothing.
    ''' </summary>
    Private maxScheduledMinutesFieldSpecified As Boolean
    
    Private minScheduledMinutesField As Integer
    
    Private minScheduledMinutesFieldSpecified As Boolean
    
    Private maxScheduledItemsField As Integer
    
    Private maxScheduledItemsFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds child elements that match no declared property, in document order. It stays Nothing
    ''' when none were read, and its contents are written back on serialization.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    Public Property MaxScheduledMinutes() As Integer
        Get
            Return Me.maxScheduledMinutesField
        End Get
        Set
            Me.maxScheduledMinutesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; the serializer still finds it by the
    ''' member-plus-Specified naming pattern. Setting MaxScheduledMinutes does not set this flag, so
    ''' callers must set both.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxScheduledMinutesSpecified() As Boolean
        Get
            Return Me.maxScheduledMinutesFieldSpecified
        End Get
        Set
            Me.maxScheduledMinutesFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing links MinScheduledMinutes to MaxScheduledMinutes, so a minimum above the maximum is
    ''' stored and written exactly as given.
    ''' </summary>
    Public Property MinScheduledMinutes() As Integer
        Get
            Return Me.minScheduledMinutesField
        End Get
        Set
            Me.minScheduledMinutesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MinScheduledMinutesSpecified() As Boolean
        Get
            Return Me.minScheduledMinutesFieldSpecified
        End Get
        Set
            Me.minScheduledMinutesFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when MaxScheduledItemsSpecified is True. Example: 10 with the flag True
    ''' produces the element with text 10.
    ''' </summary>
    Public Property MaxScheduledItems() As Integer
        Get
            Return Me.maxScheduledItemsField
        End Get
        Set
            Me.maxScheduledItemsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxScheduledItemsSpecified() As Boolean
        Get
            Return Me.maxScheduledItemsFieldSpecified
        End Get
        Set
            Me.maxScheduledItemsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAnyElement with no name matches any element that no other property claims, so elements
    ''' outside the declared members are kept rather than dropped.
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
''' Store details made of two strings and an enum status. The strings need no Specified flag because
''' the serializer omits a reference member whose value is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ProStoresDetailsType
    
    Private sellerThirdPartyUsernameField As String
    
    Private storeNameField As String
    
    ''' <summary>
    ''' As an enum, Status defaults to its first member, which cannot be told apart from a real
    ''' value without StatusSpecified.
    ''' </summary>
    Private statusField As EnableCodeType
    
    Private statusFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property SellerThirdPartyUsername() As String
        Get
            Return Me.sellerThirdPartyUsernameField
        End Get
        Set
            Me.sellerThirdPartyUsernameField = value
        End Set
    End Property
    
    Public Property StoreName() As String
        Get
            Return Me.storeNameField
        End Get
        Set
            Me.storeNameField = value
        End Set
    End Property
    
    Public Property Status() As EnableCodeType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for Status to be written. After reading a document with no Status element, this
    ''' stays False and Status keeps its default.
    ''' </summary>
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
    ''' Captures unrecognized child elements so they are written back out unchanged.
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
''' Seller eligibility data: Boolean members, each with a Specified partner, plus four
''' FeedbackRequirementsType references that are written only when they are not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ExpressSellerRequirementsType
    
    ''' <summary>
    ''' The Boolean default is False, so a False that was sent and a False that was never received
    ''' differ only in ExpressSellingPreferenceSpecified.
    ''' </summary>
    Private expressSellingPreferenceField As Boolean
    
    Private expressSellingPreferenceFieldSpecified As Boolean
    
    Private expressApprovedField As Boolean
    
    Private expressApprovedFieldSpecified As Boolean
    
    Private goodStandingField As Boolean
    
    Private goodStandingFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each feedback reference is an object with a Boolean text value and an optional minimum
    ''' attribute; leaving one as Nothing omits its element entirely.
    ''' </summary>
    Private feedbackScoreField As FeedbackRequirementsType
    
    Private positiveFeedbackPercentField As FeedbackRequirementsType
    
    Private feedbackAsSellerScoreField As FeedbackRequirementsType
    
    Private positiveFeedbackAsSellerPercentField As FeedbackRequirementsType
    
    Private businessSellerField As Boolean
    
    Private businessSellerFieldSpecified As Boolean
    
    Private eligiblePayPalAccountField As Boolean
    
    Private eligiblePayPalAccountFieldSpecified As Boolean
    
    Private payPalAccountAcceptsUnconfirmedAddressField As Boolean
    
    Private payPalAccountAcceptsUnconfirmedAddressFieldSpecified As Boolean
    
    Private combinedPaymentsAcceptedField As Boolean
    
    Private combinedPaymentsAcceptedFieldSpecified As Boolean
    
    Private feedbackPublicField As Boolean
    
    Private feedbackPublicFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property ExpressSellingPreference() As Boolean
        Get
            Return Me.expressSellingPreferenceField
        End Get
        Set
            Me.expressSellingPreferenceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting ExpressSellingPreference to True while this flag is False still leaves the element
    ''' out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressSellingPreferenceSpecified() As Boolean
        Get
            Return Me.expressSellingPreferenceFieldSpecified
        End Get
        Set
            Me.expressSellingPreferenceFieldSpecified = value
        End Set
    End Property
    
    Public Property ExpressApproved() As Boolean
        Get
            Return Me.expressApprovedField
        End Get
        Set
            Me.expressApprovedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressApprovedSpecified() As Boolean
        Get
            Return Me.expressApprovedFieldSpecified
        End Get
        Set
            Me.expressApprovedFieldSpecified = value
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property GoodStandingSpecified() As Boolean
        Get
            Return Me.goodStandingFieldSpecified
        End Get
        Set
            Me.goodStandingFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores the reference as given. A single FeedbackRequirementsType assigned to two
    ''' of these properties is therefore shared, and a change to it shows in both.
    ''' </summary>
    Public Property FeedbackScore() As FeedbackRequirementsType
        Get
            Return Me.feedbackScoreField
        End Get
        Set
            Me.feedbackScoreField = value
        End Set
    End Property
    
    Public Property PositiveFeedbackPercent() As FeedbackRequirementsType
        Get
            Return Me.positiveFeedbackPercentField
        End Get
        Set
            Me.positiveFeedbackPercentField = value
        End Set
    End Property
    
    Public Property FeedbackAsSellerScore() As FeedbackRequirementsType
        Get
            Return Me.feedbackAsSellerScoreField
        End Get
        Set
            Me.feedbackAsSellerScoreField = value
        End Set
    End Property
    
    Public Property PositiveFeedbackAsSellerPercent() As FeedbackRequirementsType
        Get
            Return Me.positiveFeedbackAsSellerPercentField
        End Get
        Set
            Me.positiveFeedbackAsSellerPercentField = value
        End Set
    End Property
    
    Public Property BusinessSeller() As Boolean
        Get
            Return Me.businessSellerField
        End Get
        Set
            Me.businessSellerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other flags here, this is the only record of whether BusinessSeller came from the
    ''' document or is just the default False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BusinessSellerSpecified() As Boolean
        Get
            Return Me.businessSellerFieldSpecified
        End Get
        Set
            Me.businessSellerFieldSpecified = value
        End Set
    End Property
    
    Public Property EligiblePayPalAccount() As Boolean
        Get
            Return Me.eligiblePayPalAccountField
        End Get
        Set
            Me.eligiblePayPalAccountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EligiblePayPalAccountSpecified() As Boolean
        Get
            Return Me.eligiblePayPalAccountFieldSpecified
        End Get
        Set
            Me.eligiblePayPalAccountFieldSpecified = value
        End Set
    End Property
    
    Public Property PayPalAccountAcceptsUnconfirmedAddress() As Boolean
        Get
            Return Me.payPalAccountAcceptsUnconfirmedAddressField
        End Get
        Set
            Me.payPalAccountAcceptsUnconfirmedAddressField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PayPalAccountAcceptsUnconfirmedAddressSpecified() As Boolean
        Get
            Return Me.payPalAccountAcceptsUnconfirmedAddressFieldSpecified
        End Get
        Set
            Me.payPalAccountAcceptsUnconfirmedAddressFieldSpecified = value
        End Set
    End Property
    
    Public Property CombinedPaymentsAccepted() As Boolean
        Get
            Return Me.combinedPaymentsAcceptedField
        End Get
        Set
            Me.combinedPaymentsAcceptedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CombinedPaymentsAcceptedSpecified() As Boolean
        Get
            Return Me.combinedPaymentsAcceptedFieldSpecified
        End Get
        Set
            Me.combinedPaymentsAcceptedFieldSpecified = value
        End Set
    End Property
    
    Public Property FeedbackPublic() As Boolean
        Get
            Return Me.feedbackPublicField
        End Get
        Set
            Me.feedbackPublicField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FeedbackPublicSpecified() As Boolean
        Get
            Return Me.feedbackPublicFieldSpecified
        End Get
        Set
            Me.feedbackPublicFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds any child elements not mapped to the properties above, so they are preserved when
    ''' re-serialized.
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
''' Maps an element whose text is a Boolean and that carries an optional minimum attribute. It has
''' no Any array, so unknown child content is not kept.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class FeedbackRequirementsType
    
    ''' <summary>
    ''' minimum is a string, so its contents are neither parsed nor range-checked; Nothing omits the
    ''' attribute.
    ''' </summary>
    Private minimumField As String
    
    ''' <summary>
    ''' There is no Specified flag here, so the text is always written, as false when it was never
    ''' set.
    ''' </summary>
    Private valueField As Boolean
    
    ''' <summary>
    ''' XmlAttribute without a name uses the member name, so the attribute is named minimum in lower
    ''' case, exactly as the property is spelled.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property minimum() As String
        Get
            Return Me.minimumField
        End Get
        Set
            Me.minimumField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText makes this Boolean the element's text content. On read, text that is not a valid
    ''' xs:boolean (true, false, 1 or 0) makes deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Boolean
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' A list of charity identifiers plus any unrecognized child elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class CharityAffiliationsType
    
    Private charityIDField() As CharityIDType
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' A named XmlElement on an array flattens it: each item becomes its own CharityID element
    ''' directly inside this one, with no wrapper element. Example: two items produce two sibling
    ''' CharityID elements, while an empty array or Nothing produces none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CharityID")>  _
    Public Property CharityID() As CharityIDType()
        Get
            Return Me.charityIDField
        End Get
        Set
            Me.charityIDField = value
        End Set
    End Property
    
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
''' A single identifier whose text content is the ID string and whose type is an attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class CharityIDType
    
    ''' <summary>
    ''' type has no Specified partner, so the attribute is always written, using the enum's default
    ''' member when it was never set.
    ''' </summary>
    Private typeField As CharityAffiliationTypeCodeType
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As CharityAffiliationTypeCodeType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' When Value is Nothing, the element is still written but with only the type attribute and no
    ''' text.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Charity seller status plus its affiliations. The status enum is made optional by
''' CharitySellerStatusSpecified, and the affiliations by leaving the array as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class CharitySellerType
    
    Private charitySellerStatusField As CharitySellerStatusCodeType
    
    ''' <summary>
    ''' Must be True for CharitySellerStatus to be written; after a read, it shows whether the
    ''' status element was present.
    ''' </summary>
    Private charitySellerStatusFieldSpecified As Boolean
    
    Private charityAffiliationField() As CharityAffiliationType
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property CharitySellerStatus() As CharitySellerStatusCodeType
        Get
            Return Me.charitySellerStatusField
        End Get
        Set
            Me.charitySellerStatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CharitySellerStatusSpecified() As Boolean
        Get
            Return Me.charitySellerStatusFieldSpecified
        End Get
        Set
            Me.charitySellerStatusFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened into repeated CharityAffiliation elements with no wrapper. Each item keeps its own
    ''' unknown content in its Any array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CharityAffiliation")>  _
    Public Property CharityAffiliation() As CharityAffiliationType()
        Get
            Return Me.charityAffiliationField
        End Get
        Set
            Me.charityAffiliationField = value
        End Set
    End Property
    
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
''' An affiliation carries id and type as attributes and any child elements in Any. Unlike
''' CharityIDType, it holds no text content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class CharityAffiliationType
    
    ''' <summary>
    ''' Since id and type are attributes, this is the only property that maps child elements, so
    ''' every child element of an affiliation lands here.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    Private idField As String
    
    Private typeField As CharityAffiliationTypeCodeType
    
    Private typeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' id is written as an attribute only when it is not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As CharityAffiliationTypeCodeType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike CharityIDType.type, this attribute is optional. It is written only when typeSpecified
    ''' is True, and after a read the flag shows whether the attribute was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property typeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' A snapshot of a listing's state: counts, flags and money amounts. AmountType and UserType
''' members are written only when they are not Nothing, and value-type members only when their
''' Specified flags are True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SellingStatusType
    
    ''' <summary>
    ''' BidCount is Integer while BidderCount is Long. Assigning a BidderCount above 2147483647 to
    ''' BidCount throws OverflowException through the implicit conversion that Option Strict Off
    ''' allows.
    ''' </summary>
    Private bidCountField As Integer
    
    Private bidCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each amount is a separate reference. Setting CurrentPrice does not update
    ''' ConvertedCurrentPrice, BidIncrement or MinimumToBid, and the class computes none of them
    ''' from the others.
    ''' </summary>
    Private bidIncrementField As AmountType
    
    Private convertedCurrentPriceField As AmountType
    
    Private currentPriceField As AmountType
    
    ''' <summary>
    ''' HighBidder holds a UserType reference; Nothing omits the element.
    ''' </summary>
    Private highBidderField As UserType
    
    Private leadCountField As Integer
    
    Private leadCountFieldSpecified As Boolean
    
    Private minimumToBidField As AmountType
    
    Private quantitySoldField As Integer
    
    Private quantitySoldFieldSpecified As Boolean
    
    Private reserveMetField As Boolean
    
    Private reserveMetFieldSpecified As Boolean
    
    Private secondChanceEligibleField As Boolean
    
    Private secondChanceEligibleFieldSpecified As Boolean
    
    Private bidderCountField As Long
    
    Private bidderCountFieldSpecified As Boolean
    
    Private listingStatusField As ListingStatusCodeType
    
    Private listingStatusFieldSpecified As Boolean
    
    Private finalValueFeeField As AmountType
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property BidCount() As Integer
        Get
            Return Me.bidCountField
        End Get
        Set
            Me.bidCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading a document that contains a BidCount element sets this to True. Code that builds the
    ''' object must set it itself, e.g. BidCount = 3 with BidCountSpecified = True to write it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BidCountSpecified() As Boolean
        Get
            Return Me.bidCountFieldSpecified
        End Get
        Set
            Me.bidCountFieldSpecified = value
        End Set
    End Property
    
    Public Property BidIncrement() As AmountType
        Get
            Return Me.bidIncrementField
        End Get
        Set
            Me.bidIncrementField = value
        End Set
    End Property
    
    Public Property ConvertedCurrentPrice() As AmountType
        Get
            Return Me.convertedCurrentPriceField
        End Get
        Set
            Me.convertedCurrentPriceField = value
        End Set
    End Property
    
    Public Property CurrentPrice() As AmountType
        Get
            Return Me.currentPriceField
        End Get
        Set
            Me.currentPriceField = value
        End Set
    End Property
    
    Public Property HighBidder() As UserType
        Get
            Return Me.highBidderField
        End Get
        Set
            Me.highBidderField = value
        End Set
    End Property
    
    Public Property LeadCount() As Integer
        Get
            Return Me.leadCountField
        End Get
        Set
            Me.leadCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LeadCountSpecified() As Boolean
        Get
            Return Me.leadCountFieldSpecified
        End Get
        Set
            Me.leadCountFieldSpecified = value
        End Set
    End Property
    
    Public Property MinimumToBid() As AmountType
        Get
            Return Me.minimumToBidField
        End Get
        Set
            Me.minimumToBidField = value
        End Set
    End Property
    
    Public Property QuantitySold() As Integer
        Get
            Return Me.quantitySoldField
        End Get
        Set
            Me.quantitySoldField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property QuantitySoldSpecified() As Boolean
        Get
            Return Me.quantitySoldFieldSpecified
        End Get
        Set
            Me.quantitySoldFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A False ReserveMet and a missing one differ only in ReserveMetSpecified, so check that flag
    ''' before reading False as a real value.
    ''' </summary>
    Public Property ReserveMet() As Boolean
        Get
            Return Me.reserveMetField
        End Get
        Set
            Me.reserveMetField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReserveMetSpecified() As Boolean
        Get
            Return Me.reserveMetFieldSpecified
        End Get
        Set
            Me.reserveMetFieldSpecified = value
        End Set
    End Property
    
    Public Property SecondChanceEligible() As Boolean
        Get
            Return Me.secondChanceEligibleField
        End Get
        Set
            Me.secondChanceEligibleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SecondChanceEligibleSpecified() As Boolean
        Get
            Return Me.secondChanceEligibleFieldSpecified
        End Get
        Set
            Me.secondChanceEligibleFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Long, unlike the other counts here, so values beyond 2147483647 are held without overflow.
    ''' </summary>
    Public Property BidderCount() As Long
        Get
            Return Me.bidderCountField
        End Get
        Set
            Me.bidderCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BidderCountSpecified() As Boolean
        Get
            Return Me.bidderCountFieldSpecified
        End Get
        Set
            Me.bidderCountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The enum defaults to its first member. With ListingStatusSpecified False, the status is not
    ''' written, and after a read that default cannot be told apart from a received value.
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
    
    ''' <summary>
    ''' Nothing omits the element, so a missing fee reads back as Nothing rather than as a zero
    ''' amount.
    ''' </summary>
    Public Property FinalValueFee() As AmountType
        Get
            Return Me.finalValueFeeField
        End Get
        Set
            Me.finalValueFeeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Keeps child elements that match no property above, so they are written back on the next
    ''' serialization.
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
