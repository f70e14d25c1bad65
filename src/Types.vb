' Defines XML-serializable data classes whose public properties map one-to-one onto child
' elements, or in one class onto attributes, within a single shared XML namespace. The classes
' nest: CrossPromotionsType holds PromotedItemType entries, which hold PromotionDetailsType
' entries, and several classes hold AmountType prices or other types declared elsewhere. Each
' Integer, Boolean, Single, Date or code-typed member is paired with an XmlIgnore'd Specified
' flag, following the XmlSerializer convention. When writing, the element appears only if its flag
' is True; when reading, the flag is set only if the element was present. Reference-typed members
' such as strings, arrays and AmountType carry no flag and are omitted when Nothing. Every class
' ends with an Any array that catches elements the other members do not map, so unrecognised
' content survives a read-and-write round trip.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Describes one attribute. attributeID and attributeLabel are written as XML attributes on the
''' enclosing element, not as children, and the values sit in repeated Value child elements. The
''' class attributes on this and every other class here do the same job: XmlType places the type in
''' the shared namespace, Serializable allows runtime serialization of the private fields (including
''' the Specified flags), DebuggerStepThrough makes the debugger step over the accessors, and
''' DesignerCategory keeps the designer from opening the class as a component.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> _
Public Class AttributeType

    ''' <summary>
    ''' Backing array for Value. Each entry becomes its own sibling Value element with no wrapping
    ''' list element. A Nothing array writes no Value elements at all.
    ''' </summary>
    Private valueField() As ValType

    ''' <summary>
    ''' Holds child elements that match no other member when XML is read. They are written back on
    ''' output, so content this class does not model is kept rather than dropped.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement

    Private attributeIDField As Integer

    ''' <summary>
    ''' Gates the attributeID attribute. Assigning attributeID alone does not put it in the output.
    ''' For example, setting attributeID = 0 without setting this flag to True emits no attribute.
    ''' </summary>
    Private attributeIDFieldSpecified As Boolean

    Private attributeLabelField As String

    <System.Xml.Serialization.XmlElementAttribute("Value")> _
    Public Property Value() As ValType()
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As ValType())
            Me.valueField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyElementAttribute()> _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement())
            Me.anyField = value
        End Set
    End Property

    ''' <summary>
    ''' Serialized as an XML attribute, which the Specified convention also covers. On reading, a
    ''' missing attribute leaves this at 0 and attributeIDSpecified False, so a genuine 0 can only
    ''' be told apart through the flag.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property attributeID() As Integer
        Get
            Return Me.attributeIDField
        End Get
        Set(ByVal value As Integer)
            Me.attributeIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property attributeIDSpecified() As Boolean
        Get
            Return Me.attributeIDFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.attributeIDFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written as an attribute only when not Nothing. An empty string still produces an attribute
    ''' with an empty value.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property attributeLabel() As String
        Get
            Return Me.attributeLabelField
        End Get
        Set(ByVal value As String)
            Me.attributeLabelField = value
        End Set
    End Property
End Class

''' <summary>
''' A plain Name/Value pair of strings written as child elements. Strings are reference types, so no
''' Specified flags are needed: Nothing omits the element and any other value, including an empty
''' string, writes it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> _
Public Class LookupAttributeType

    Private nameField As String

    Private valueField As String

    Private anyField() As System.Xml.XmlElement

    ''' <summary>
    ''' XmlSerializer emits elements in the order the properties are declared, so Name is written
    ''' before Value. Moving properties changes the element sequence in the output.
    ''' </summary>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property

    ''' <summary>
    ''' Catch-all for unmapped child elements, so they are carried through a read-and-write round
    ''' trip.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyElementAttribute()> _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement())
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds two integer payment deadlines, each with its own presence flag. Setting HoursToDeposit =
''' 48 while HoursToDepositSpecified stays False writes neither element. Reading that XML back
''' yields 0 with the flag False, so code should test the flag before treating 0 as a real value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> _
Public Class PaymentDetailsType

    Private hoursToDepositField As Integer

    ''' <summary>
    ''' Presence flag for HoursToDeposit. It must be set to True together with the value, or the
    ''' value is never sent.
    ''' </summary>
    Private hoursToDepositFieldSpecified As Boolean

    Private daysToFullPaymentField As Integer

    Private daysToFullPaymentFieldSpecified As Boolean

    Private anyField() As System.Xml.XmlElement

    Public Property HoursToDeposit() As Integer
        Get
            Return Me.hoursToDepositField
        End Get
        Set(ByVal value As Integer)
            Me.hoursToDepositField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property HoursToDepositSpecified() As Boolean
        Get
            Return Me.hoursToDepositFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.hoursToDepositFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Works the same way as HoursToDeposit. It is written only when DaysToFullPaymentSpecified is
    ''' True, and it stays 0 with the flag False when the element is absent on read.
    ''' </summary>
    Public Property DaysToFullPayment() As Integer
        Get
            Return Me.daysToFullPaymentField
        End Get
        Set(ByVal value As Integer)
            Me.daysToFullPaymentField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DaysToFullPaymentSpecified() As Boolean
        Get
            Return Me.daysToFullPaymentFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.daysToFullPaymentFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyElementAttribute()> _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement())
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' Bid-related figures. The two AmountType members are reference types: they are omitted when
''' Nothing and carry no flag. The three value-type members each depend on their Specified flag. The
''' two prices are independent members, and nothing here derives one from the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> _
Public Class BiddingDetailsType

    ''' <summary>
    ''' AmountType is a reference type, so leaving it Nothing suppresses the element with no flag
    ''' involved.
    ''' </summary>
    Private convertedMaxBidField As AmountType

    Private maxBidField As AmountType

    ''' <summary>
    ''' Only written when QuantityBidSpecified is True. For example, QuantityBid = 3 with the flag
    ''' False sends nothing, and a reader sees 0.
    ''' </summary>
    Private quantityBidField As Integer

    Private quantityBidFieldSpecified As Boolean

    Private quantityWonField As Integer

    Private quantityWonFieldSpecified As Boolean

    ''' <summary>
    ''' Stored False by default, so absence and an explicit False look the same here.
    ''' WinningSpecified is the only way to tell them apart. An explicit False sets the flag to
    ''' True, while a missing element leaves it False.
    ''' </summary>
    Private winningField As Boolean

    Private winningFieldSpecified As Boolean

    Private anyField() As System.Xml.XmlElement

    Public Property ConvertedMaxBid() As AmountType
        Get
            Return Me.convertedMaxBidField
        End Get
        Set(ByVal value As AmountType)
            Me.convertedMaxBidField = value
        End Set
    End Property

    Public Property MaxBid() As AmountType
        Get
            Return Me.maxBidField
        End Get
        Set(ByVal value As AmountType)
            Me.maxBidField = value
        End Set
    End Property

    Public Property QuantityBid() As Integer
        Get
            Return Me.quantityBidField
        End Get
        Set(ByVal value As Integer)
            Me.quantityBidField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property QuantityBidSpecified() As Boolean
        Get
            Return Me.quantityBidFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.quantityBidFieldSpecified = value
        End Set
    End Property

    Public Property QuantityWon() As Integer
        Get
            Return Me.quantityWonField
        End Get
        Set(ByVal value As Integer)
            Me.quantityWonField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property QuantityWonSpecified() As Boolean
        Get
            Return Me.quantityWonFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.quantityWonFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' To send an explicit False, set Winning = False and also WinningSpecified = True. Otherwise
    ''' the element is left out.
    ''' </summary>
    Public Property Winning() As Boolean
        Get
            Return Me.winningField
        End Get
        Set(ByVal value As Boolean)
            Me.winningField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property WinningSpecified() As Boolean
        Get
            Return Me.winningFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.winningFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyElementAttribute()> _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement())
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' Charity details. The string members (name, ID, mission, logo URL) are present whenever
''' non-Nothing. CharityNumber, DonationPercent, Status and CharityListing each need their Specified
''' flag to appear in the output. CharityNumber is an Integer, while CharityID is a String with
''' different presence rules, so code must check each one separately.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> _
Public Class CharityType

    Private charityNameField As String

    Private charityNumberField As Integer

    Private charityNumberFieldSpecified As Boolean

    ''' <summary>
    ''' A Single, written as xs:float text using invariant formatting regardless of the thread
    ''' culture. For example, 10.5 is written as "10.5", never "10,5".
    ''' </summary>
    Private donationPercentField As Single

    Private donationPercentFieldSpecified As Boolean

    Private charityIDField As String

    Private missionField As String

    Private logoURLField As String

    ''' <summary>
    ''' Status is gated by StatusSpecified, like the numeric members. Without the flag, the default
    ''' value of CharityStatusCodeType is held in memory but never written.
    ''' </summary>
    Private statusField As CharityStatusCodeType

    Private statusFieldSpecified As Boolean

    Private charityListingField As Boolean

    Private charityListingFieldSpecified As Boolean

    Private anyField() As System.Xml.XmlElement

    Public Property CharityName() As String
        Get
            Return Me.charityNameField
        End Get
        Set(ByVal value As String)
            Me.charityNameField = value
        End Set
    End Property

    Public Property CharityNumber() As Integer
        Get
            Return Me.charityNumberField
        End Get
        Set(ByVal value As Integer)
            Me.charityNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CharityNumberSpecified() As Boolean
        Get
            Return Me.charityNumberFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.charityNumberFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only written when DonationPercentSpecified is True. An unset value reads back as 0 with the
    ''' flag False.
    ''' </summary>
    Public Property DonationPercent() As Single
        Get
            Return Me.donationPercentField
        End Get
        Set(ByVal value As Single)
            Me.donationPercentField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DonationPercentSpecified() As Boolean
        Get
            Return Me.donationPercentFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.donationPercentFieldSpecified = value
        End Set
    End Property

    Public Property CharityID() As String
        Get
            Return Me.charityIDField
        End Get
        Set(ByVal value As String)
            Me.charityIDField = value
        End Set
    End Property

    Public Property Mission() As String
        Get
            Return Me.missionField
        End Get
        Set(ByVal value As String)
            Me.missionField = value
        End Set
    End Property

    Public Property LogoURL() As String
        Get
            Return Me.logoURLField
        End Get
        Set(ByVal value As String)
            Me.logoURLField = value
        End Set
    End Property

    ''' <summary>
    ''' The value is written only when StatusSpecified is True, so assigning Status alone has no
    ''' effect on the output.
    ''' </summary>
    Public Property Status() As CharityStatusCodeType
        Get
            Return Me.statusField
        End Get
        Set(ByVal value As CharityStatusCodeType)
            Me.statusField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property StatusSpecified() As Boolean
        Get
            Return Me.statusFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.statusFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same presence rule as the other flagged members. An explicit False needs
    ''' CharityListingSpecified = True to be sent.
    ''' </summary>
    Public Property CharityListing() As Boolean
        Get
            Return Me.charityListingField
        End Get
        Set(ByVal value As Boolean)
            Me.charityListingField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CharityListingSpecified() As Boolean
        Get
            Return Me.charityListingFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.charityListingFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyElementAttribute()> _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement())
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' A cross-promotion block for one item. It holds identifying strings, two flagged scheme and
''' method members, a ShippingDiscount Boolean, and a list of PromotedItemType entries written as
''' repeated PromotedItem elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> _
Public Class CrossPromotionsType

    Private itemIDField As String

    Private primarySchemeField As PromotionSchemeCodeType

    Private primarySchemeFieldSpecified As Boolean

    Private promotionMethodField As PromotionMethodCodeType

    Private promotionMethodFieldSpecified As Boolean

    Private sellerIDField As String

    ''' <summary>
    ''' This Boolean has no Specified companion, so XmlSerializer always writes it. An object that
    ''' never had it set still sends "false", and a missing element on read also yields False.
    ''' </summary>
    Private shippingDiscountField As Boolean

    Private sellerKeyField As String

    Private storeNameField As String

    ''' <summary>
    ''' Each array entry becomes one PromotedItem element. Nothing or an empty array writes none.
    ''' Entries are written in array order.
    ''' </summary>
    Private promotedItemField() As PromotedItemType

    Private anyField() As System.Xml.XmlElement

    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set(ByVal value As String)
            Me.itemIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Only written when PrimarySchemeSpecified is True.
    ''' </summary>
    Public Property PrimaryScheme() As PromotionSchemeCodeType
        Get
            Return Me.primarySchemeField
        End Get
        Set(ByVal value As PromotionSchemeCodeType)
            Me.primarySchemeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PrimarySchemeSpecified() As Boolean
        Get
            Return Me.primarySchemeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.primarySchemeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only written when PromotionMethodSpecified is True. Otherwise the default value stays local
    ''' to the object.
    ''' </summary>
    Public Property PromotionMethod() As PromotionMethodCodeType
        Get
            Return Me.promotionMethodField
        End Get
        Set(ByVal value As PromotionMethodCodeType)
            Me.promotionMethodField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PromotionMethodSpecified() As Boolean
        Get
            Return Me.promotionMethodFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.promotionMethodFieldSpecified = value
        End Set
    End Property

    Public Property SellerID() As String
        Get
            Return Me.sellerIDField
        End Get
        Set(ByVal value As String)
            Me.sellerIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the flagged members above, this is written on every serialization, so false and "not
    ''' provided" cannot be distinguished here.
    ''' </summary>
    Public Property ShippingDiscount() As Boolean
        Get
            Return Me.shippingDiscountField
        End Get
        Set(ByVal value As Boolean)
            Me.shippingDiscountField = value
        End Set
    End Property

    Public Property SellerKey() As String
        Get
            Return Me.sellerKeyField
        End Get
        Set(ByVal value As String)
            Me.sellerKeyField = value
        End Set
    End Property

    Public Property StoreName() As String
        Get
            Return Me.storeNameField
        End Get
        Set(ByVal value As String)
            Me.storeNameField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name PromotedItem is used for each entry rather than a wrapper, so readers see a
    ''' flat sequence of siblings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PromotedItem")> _
    Public Property PromotedItem() As PromotedItemType()
        Get
            Return Me.promotedItemField
        End Get
        Set(ByVal value As PromotedItemType())
            Me.promotedItemField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyElementAttribute()> _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement())
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' One promoted item inside a CrossPromotionsType. It holds URLs and a title as strings, an
''' AmountType price, four flagged members (Position, PromotionPriceType, SelectionType,
''' ListingType), a nested list of PromotionDetailsType entries, and a duration kept as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> _
Public Class PromotedItemType

    Private itemIDField As String

    Private pictureURLField As String

    Private selfHostedURLField As String

    ''' <summary>
    ''' Only written when PositionSpecified is True. A Position of 0 and an absent position both
    ''' read back as 0, and only the flag separates them.
    ''' </summary>
    Private positionField As Integer

    Private positionFieldSpecified As Boolean

    ''' <summary>
    ''' Reference-typed price with no flag: Nothing omits it. Its companion PromotionPriceType is
    ''' flagged separately, so either can be present without the other.
    ''' </summary>
    Private promotionPriceField As AmountType

    Private promotionPriceTypeField As PromotionItemPriceTypeCodeType

    Private promotionPriceTypeFieldSpecified As Boolean

    Private selectionTypeField As PromotionItemSelectionCodeType

    Private selectionTypeFieldSpecified As Boolean

    Private titleField As String

    Private listingTypeField As ListingTypeCodeType

    Private listingTypeFieldSpecified As Boolean

    ''' <summary>
    ''' Each entry is written as a separate PromotionDetails element, nested inside this item's
    ''' element.
    ''' </summary>
    Private promotionDetailsField() As PromotionDetailsType

    ''' <summary>
    ''' Kept as a String rather than a TimeSpan. The text passes through as-is, so callers must
    ''' parse it themselves.
    ''' </summary>
    Private timeLeftField As String

    Private anyField() As System.Xml.XmlElement

    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set(ByVal value As String)
            Me.itemIDField = value
        End Set
    End Property

    Public Property PictureURL() As String
        Get
            Return Me.pictureURLField
        End Get
        Set(ByVal value As String)
            Me.pictureURLField = value
        End Set
    End Property

    Public Property SelfHostedURL() As String
        Get
            Return Me.selfHostedURLField
        End Get
        Set(ByVal value As String)
            Me.selfHostedURLField = value
        End Set
    End Property

    Public Property Position() As Integer
        Get
            Return Me.positionField
        End Get
        Set(ByVal value As Integer)
            Me.positionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PositionSpecified() As Boolean
        Get
            Return Me.positionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.positionFieldSpecified = value
        End Set
    End Property

    Public Property PromotionPrice() As AmountType
        Get
            Return Me.promotionPriceField
        End Get
        Set(ByVal value As AmountType)
            Me.promotionPriceField = value
        End Set
    End Property

    ''' <summary>
    ''' Only written when PromotionPriceTypeSpecified is True.
    ''' </summary>
    Public Property PromotionPriceType() As PromotionItemPriceTypeCodeType
        Get
            Return Me.promotionPriceTypeField
        End Get
        Set(ByVal value As PromotionItemPriceTypeCodeType)
            Me.promotionPriceTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PromotionPriceTypeSpecified() As Boolean
        Get
            Return Me.promotionPriceTypeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.promotionPriceTypeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only written when SelectionTypeSpecified is True.
    ''' </summary>
    Public Property SelectionType() As PromotionItemSelectionCodeType
        Get
            Return Me.selectionTypeField
        End Get
        Set(ByVal value As PromotionItemSelectionCodeType)
            Me.selectionTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SelectionTypeSpecified() As Boolean
        Get
            Return Me.selectionTypeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.selectionTypeFieldSpecified = value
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
    ''' Only written when ListingTypeSpecified is True.
    ''' </summary>
    Public Property ListingType() As ListingTypeCodeType
        Get
            Return Me.listingTypeField
        End Get
        Set(ByVal value As ListingTypeCodeType)
            Me.listingTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ListingTypeSpecified() As Boolean
        Get
            Return Me.listingTypeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.listingTypeFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("PromotionDetails")> _
    Public Property PromotionDetails() As PromotionDetailsType()
        Get
            Return Me.promotionDetailsField
        End Get
        Set(ByVal value As PromotionDetailsType())
            Me.promotionDetailsField = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to the XML Schema duration type, but held as the raw string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="duration")> _
    Public Property TimeLeft() As String
        Get
            Return Me.timeLeftField
        End Get
        Set(ByVal value As String)
            Me.timeLeftField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyElementAttribute()> _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement())
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' Per-promotion pricing for a promoted item. It holds two AmountType prices that are omitted when
''' Nothing, plus a flagged price-type member and a flagged bid count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> _
Public Class PromotionDetailsType

    Private promotionPriceField As AmountType

    Private promotionPriceTypeField As PromotionItemPriceTypeCodeType

    Private promotionPriceTypeFieldSpecified As Boolean

    ''' <summary>
    ''' Written only when BidCountSpecified is True. A reader that sees BidCount = 0 with the flag
    ''' False should treat the count as not provided rather than as zero bids.
    ''' </summary>
    Private bidCountField As Integer

    Private bidCountFieldSpecified As Boolean

    ''' <summary>
    ''' An independent member. This class does not compute it from PromotionPrice, so the two are
    ''' set and read separately.
    ''' </summary>
    Private convertedPromotionPriceField As AmountType

    Private anyField() As System.Xml.XmlElement

    Public Property PromotionPrice() As AmountType
        Get
            Return Me.promotionPriceField
        End Get
        Set(ByVal value As AmountType)
            Me.promotionPriceField = value
        End Set
    End Property

    ''' <summary>
    ''' Only written when PromotionPriceTypeSpecified is True.
    ''' </summary>
    Public Property PromotionPriceType() As PromotionItemPriceTypeCodeType
        Get
            Return Me.promotionPriceTypeField
        End Get
        Set(ByVal value As PromotionItemPriceTypeCodeType)
            Me.promotionPriceTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property PromotionPriceTypeSpecified() As Boolean
        Get
            Return Me.promotionPriceTypeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.promotionPriceTypeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Set BidCountSpecified to True together with this value, or the count is not sent.
    ''' </summary>
    Public Property BidCount() As Integer
        Get
            Return Me.bidCountField
        End Get
        Set(ByVal value As Integer)
            Me.bidCountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property BidCountSpecified() As Boolean
        Get
            Return Me.bidCountFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.bidCountFieldSpecified = value
        End Set
    End Property

    Public Property ConvertedPromotionPrice() As AmountType
        Get
            Return Me.convertedPromotionPriceField
        End Get
        Set(ByVal value As AmountType)
            Me.convertedPromotionPriceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyElementAttribute()> _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement())
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' A distance measure with a unit. Neither member has a Specified flag: the Integer is always
''' written and the string is written when non-Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> _
Public Class DistanceType

    ''' <summary>
    ''' No presence flag, so an unset instance still writes DistanceMeasurement as 0, and a missing
    ''' element reads back as 0.
    ''' </summary>
    Private distanceMeasurementField As Integer

    ''' <summary>
    ''' A free-text unit string. Nothing here checks or converts it, so DistanceMeasurement has
    ''' meaning only together with this value.
    ''' </summary>
    Private distanceUnitField As String

    Private anyField() As System.Xml.XmlElement

    Public Property DistanceMeasurement() As Integer
        Get
            Return Me.distanceMeasurementField
        End Get
        Set(ByVal value As Integer)
            Me.distanceMeasurementField = value
        End Set
    End Property

    Public Property DistanceUnit() As String
        Get
            Return Me.distanceUnitField
        End Get
        Set(ByVal value As String)
            Me.distanceUnitField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAnyElementAttribute()> _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement())
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' Listing-level details. Most Boolean members come in value/Specified pairs, and StartTime and
''' EndTime are flagged Dates. Three converted prices and a minimum best-offer price are AmountType
''' references. The URL members use the anyURI type. Every flagged member is written only when its
''' flag is True, and every reference member only when it is not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> _
Public Class ListingDetailsType

    ''' <summary>
    ''' The first of several Boolean/Specified pairs. For each pair, an explicit False is sent only
    ''' if its flag is also True.
    ''' </summary>
    Private adultField As Boolean

    Private adultFieldSpecified As Boolean

    Private bindingAuctionField As Boolean

    Private bindingAuctionFieldSpecified As Boolean

    Private checkoutEnabledField As Boolean

    Private checkoutEnabledFieldSpecified As Boolean

    ''' <summary>
    ''' The three converted prices are separate references. Any of them may be Nothing and omitted
    ''' regardless of the others.
    ''' </summary>
    Private convertedBuyItNowPriceField As AmountType

    Private convertedStartPriceField As AmountType

    Private convertedReservePriceField As AmountType

    ''' <summary>
    ''' HasReservePrice is kept separately from ConvertedReservePrice. The code does not link them,
    ''' so one may be set while the other is not.
    ''' </summary>
    Private hasReservePriceField As Boolean

    Private hasReservePriceFieldSpecified As Boolean

    Private regionNameField As String

    Private relistedItemIDField As String

    Private secondChanceOriginalItemIDField As String

    ''' <summary>
    ''' A Date written as xs:dateTime when StartTimeSpecified is True. If the element is missing on
    ''' read, this keeps the default Date value and the flag stays False, so test the flag rather
    ''' than comparing dates.
    ''' </summary>
    Private startTimeField As Date

    Private startTimeFieldSpecified As Boolean

    ''' <summary>
    ''' Follows the same rule as StartTime. It is only written or trusted when EndTimeSpecified is
    ''' True.
    ''' </summary>
    Private endTimeField As Date

    Private endTimeFieldSpecified As Boolean

    Private viewItemURLField As String

    Private hasUnansweredQuestionsField As Boolean

    Private hasUnansweredQuestionsFieldSpecified As Boolean

    Private hasPublicMessagesField As Boolean

    Private hasPublicMessagesFieldSpecified As Boolean

    Private buyItNowAvailableField As Boolean

    Private buyItNowAvailableFieldSpecified As Boolean

    ''' <summary>
    ''' Only written when SellerBusinessTypeSpecified is True.
    ''' </summary>
    Private sellerBusinessTypeField As SellerBusinessCodeType

    Private sellerBusinessTypeFieldSpecified As Boolean

    Private minimumBestOfferPriceField As AmountType

    Private minimumBestOfferMessageField As String

    ''' <summary>
    ''' Held as a plain String rather than as DistanceType, so any format the sender uses is kept
    ''' as-is.
    ''' </summary>
    Private localListingDistanceField As String

    Private expressListingField As Boolean

    Private expressListingFieldSpecified As Boolean

    ''' <summary>
    ''' A nested reference type that is omitted when Nothing and carries no flag.
    ''' </summary>
    Private expressItemRequirementsField As ExpressItemRequirementsType

    Private tCROriginalItemIDField As String

    Private viewItemURLForNaturalSearchField As String

    Private anyField() As System.Xml.XmlElement

    Public Property Adult() As Boolean
        Get
            Return Me.adultField
        End Get
        Set(ByVal value As Boolean)
            Me.adultField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property AdultSpecified() As Boolean
        Get
            Return Me.adultFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.adultFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only written when BindingAuctionSpecified is True.
    ''' </summary>
    Public Property BindingAuction() As Boolean
        Get
            Return Me.bindingAuctionField
        End Get
        Set(ByVal value As Boolean)
            Me.bindingAuctionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property BindingAuctionSpecified() As Boolean
        Get
            Return Me.bindingAuctionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.bindingAuctionFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only written when CheckoutEnabledSpecified is True.
    ''' </summary>
    Public Property CheckoutEnabled() As Boolean
        Get
            Return Me.checkoutEnabledField
        End Get
        Set(ByVal value As Boolean)
            Me.checkoutEnabledField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property CheckoutEnabledSpecified() As Boolean
        Get
            Return Me.checkoutEnabledFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.checkoutEnabledFieldSpecified = value
        End Set
    End Property

    Public Property ConvertedBuyItNowPrice() As AmountType
        Get
            Return Me.convertedBuyItNowPriceField
        End Get
        Set(ByVal value As AmountType)
            Me.convertedBuyItNowPriceField = value
        End Set
    End Property

    Public Property ConvertedStartPrice() As AmountType
        Get
            Return Me.convertedStartPriceField
        End Get
        Set(ByVal value As AmountType)
            Me.convertedStartPriceField = value
        End Set
    End Property

    Public Property ConvertedReservePrice() As AmountType
        Get
            Return Me.convertedReservePriceField
        End Get
        Set(ByVal value As AmountType)
            Me.convertedReservePriceField = value
        End Set
    End Property

    Public Property HasReservePrice() As Boolean
        Get
            Return Me.hasReservePriceField
        End Get
        Set(ByVal value As Boolean)
            Me.hasReservePriceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property HasReservePriceSpecified() As Boolean
        Get
            Return Me.hasReservePriceFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.hasReservePriceFieldSpecified = value
        End Set
    End Property

    Public Property RegionName() As String
        Get
            Return Me.regionNameField
        End Get
        Set(ByVal value As String)
            Me.regionNameField = value
        End Set
    End Property

    Public Property RelistedItemID() As String
        Get
            Return Me.relistedItemIDField
        End Get
        Set(ByVal value As String)
            Me.relistedItemIDField = value
        End Set
    End Property

    Public Property SecondChanceOriginalItemID() As String
        Get
            Return Me.secondChanceOriginalItemIDField
        End Get
        Set(ByVal value As String)
            Me.secondChanceOriginalItemIDField = value
        End Set
    End Property

    ''' <summary>
    ''' To send a start time, assign it and set StartTimeSpecified to True. Assigning only the Date
    ''' leaves the element out.
    ''' </summary>
    Public Property StartTime() As Date
        Get
            Return Me.startTimeField
        End Get
        Set(ByVal value As Date)
            Me.startTimeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.startTimeFieldSpecified = value
        End Set
    End Property

    Public Property EndTime() As Date
        Get
            Return Me.endTimeField
        End Get
        Set(ByVal value As Date)
            Me.endTimeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property EndTimeSpecified() As Boolean
        Get
            Return Me.endTimeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.endTimeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to xs:anyURI but stored as a String, so no URI parsing happens on assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")> _
    Public Property ViewItemURL() As String
        Get
            Return Me.viewItemURLField
        End Get
        Set(ByVal value As String)
            Me.viewItemURLField = value
        End Set
    End Property

    ''' <summary>
    ''' Gated by HasUnansweredQuestionsSpecified like the other flagged Booleans.
    ''' </summary>
    Public Property HasUnansweredQuestions() As Boolean
        Get
            Return Me.hasUnansweredQuestionsField
        End Get
        Set(ByVal value As Boolean)
            Me.hasUnansweredQuestionsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property HasUnansweredQuestionsSpecified() As Boolean
        Get
            Return Me.hasUnansweredQuestionsFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.hasUnansweredQuestionsFieldSpecified = value
        End Set
    End Property

    Public Property HasPublicMessages() As Boolean
        Get
            Return Me.hasPublicMessagesField
        End Get
        Set(ByVal value As Boolean)
            Me.hasPublicMessagesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property HasPublicMessagesSpecified() As Boolean
        Get
            Return Me.hasPublicMessagesFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.hasPublicMessagesFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Only written when BuyItNowAvailableSpecified is True.
    ''' </summary>
    Public Property BuyItNowAvailable() As Boolean
        Get
            Return Me.buyItNowAvailableField
        End Get
        Set(ByVal value As Boolean)
            Me.buyItNowAvailableField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property BuyItNowAvailableSpecified() As Boolean
        Get
            Return Me.buyItNowAvailableFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.buyItNowAvailableFieldSpecified = value
        End Set
    End Property

    Public Property SellerBusinessType() As SellerBusinessCodeType
        Get
            Return Me.sellerBusinessTypeField
        End Get
        Set(ByVal value As SellerBusinessCodeType)
            Me.sellerBusinessTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SellerBusinessTypeSpecified() As Boolean
        Get
            Return Me.sellerBusinessTypeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.sellerBusinessTypeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Omitted when Nothing. MinimumBestOfferMessage is an independent string, and nothing ties the
    ''' two together.
    ''' </summary>
    Public Property MinimumBestOfferPrice() As AmountType
        Get
            Return Me.minimumBestOfferPriceField
        End Get
        Set(ByVal value As AmountType)
            Me.minimumBestOfferPriceField = value
        End Set
    End Property

    Public Property MinimumBestOfferMessage() As String
        Get
            Return Me.minimumBestOfferMessageField
        End Get
        Set(ByVal value As String)
            Me.minimumBestOfferMessageField = value
        End Set
    End Property

    Public Property LocalListingDistance() As String
        Get
            Return Me.localListingDistanceField
        End Get
        Set(ByVal value As String)
            Me.localListingDistanceField = value
        End Set
    End Property

    ''' <summary>
    ''' Only written when ExpressListingSpecified is True. ExpressItemRequirements below is set
    ''' separately.
    ''' </summary>
    Public Property ExpressListing() As Boolean
        Get
            Return Me.expressListingField
        End Get
        Set(ByVal value As Boolean)
            Me.expressListingField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ExpressListingSpecified() As Boolean
        Get
            Return Me.expressListingFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.expressListingFieldSpecified = value
        End Set
    End Property

    Public Property ExpressItemRequirements() As ExpressItemRequirementsType
        Get
            Return Me.expressItemRequirementsField
        End Get
        Set(ByVal value As ExpressItemRequirementsType)
            Me.expressItemRequirementsField = value
        End Set
    End Property

    Public Property TCROriginalItemID() As String
        Get
            Return Me.tCROriginalItemIDField
        End Get
        Set(ByVal value As String)
            Me.tCROriginalItemIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Mapped to xs:anyURI like ViewItemURL and stored as a plain String.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")> _
    Public Property ViewItemURLForNaturalSearch() As String
        Get
            Return Me.viewItemURLForNaturalSearchField
        End Get
        Set(ByVal value As String)
            Me.viewItemURLForNaturalSearchField = value
        End Set
    End Property

    ''' <summary>
    ''' Catch-all for unmapped child elements, kept across a read-and-write round trip like the Any
    ''' member of every other class here.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyElementAttribute()> _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set(ByVal value As System.Xml.XmlElement())
            Me.anyField = value
        End Set
    End Property
End Class
