' Defines plain data classes that XmlSerializer maps to and from XML elements and attributes in
' the urn:ebay:apis:eBLBaseComponents namespace, for buyer requirements, listing search and
' delivery details, and product-finder search results. Each class only stores values; it has no
' validation and no logic. Data moves both ways: deserialization fills the fields from an incoming
' document, and serialization writes the set fields out again. The classes nest, so a
' ResponseAttributeSetType holds ProductFamilyType items, which hold ProductType items. A
' value-typed member with a matching XxxSpecified flag appears in the XML only when that flag is
' True.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class BuyerRequirementsType
    
    ''' <summary>
    ''' Groups the conditions a buyer must meet, as booleans, an integer score and two nested
    ''' requirement objects. Each Boolean or Integer backing field has its own Specified field,
    ''' because a value type cannot be Nothing and so cannot say by itself that it was left out.
    ''' </summary>
    Private shipToRegistrationCountryField As Boolean
    
    ''' <summary>
    ''' XmlSerializer writes ShipToRegistrationCountry only when this flag is True, and sets it to
    ''' True when it reads the element. Setting the value alone is not enough to send it.
    ''' </summary>
    Private shipToRegistrationCountryFieldSpecified As Boolean
    
    Private zeroFeedbackScoreField As Boolean
    
    Private zeroFeedbackScoreFieldSpecified As Boolean
    
    ''' <summary>
    ''' For example, setting MinimumFeedbackScore to 5 while MinimumFeedbackScoreSpecified stays
    ''' False writes no element, and an object read back from that XML holds 0.
    ''' </summary>
    Private minimumFeedbackScoreField As Integer
    
    Private minimumFeedbackScoreFieldSpecified As Boolean
    
    Private maximumUnpaidItemStrikesField As Boolean
    
    Private maximumUnpaidItemStrikesFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference-typed, so there is no Specified flag: Nothing leaves the element out, and any
    ''' non-Nothing instance is written even if all of its own flags are False.
    ''' </summary>
    Private maximumItemRequirementsField As MaximumItemRequirementsType
    
    Private linkedPayPalAccountField As Boolean
    
    Private linkedPayPalAccountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Follows the same rule as MaximumItemRequirements: Nothing omits the element, and a missing
    ''' element leaves the field Nothing after a read.
    ''' </summary>
    Private verifiedUserRequirementsField As VerifiedUserRequirementsType
    
    Public Property ShipToRegistrationCountry() As Boolean
        Get
            Return Me.shipToRegistrationCountryField
        End Get
        Set
            Me.shipToRegistrationCountryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still reads the flag by its
    ''' name pattern to decide whether ShipToRegistrationCountry is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShipToRegistrationCountrySpecified() As Boolean
        Get
            Return Me.shipToRegistrationCountryFieldSpecified
        End Get
        Set
            Me.shipToRegistrationCountryFieldSpecified = value
        End Set
    End Property
    
    Public Property ZeroFeedbackScore() As Boolean
        Get
            Return Me.zeroFeedbackScoreField
        End Get
        Set
            Me.zeroFeedbackScoreField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ZeroFeedbackScoreSpecified() As Boolean
        Get
            Return Me.zeroFeedbackScoreFieldSpecified
        End Get
        Set
            Me.zeroFeedbackScoreFieldSpecified = value
        End Set
    End Property
    
    Public Property MinimumFeedbackScore() As Integer
        Get
            Return Me.minimumFeedbackScoreField
        End Get
        Set
            Me.minimumFeedbackScoreField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MinimumFeedbackScoreSpecified() As Boolean
        Get
            Return Me.minimumFeedbackScoreFieldSpecified
        End Get
        Set
            Me.minimumFeedbackScoreFieldSpecified = value
        End Set
    End Property
    
    Public Property MaximumUnpaidItemStrikes() As Boolean
        Get
            Return Me.maximumUnpaidItemStrikesField
        End Get
        Set
            Me.maximumUnpaidItemStrikesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumUnpaidItemStrikesSpecified() As Boolean
        Get
            Return Me.maximumUnpaidItemStrikesFieldSpecified
        End Get
        Set
            Me.maximumUnpaidItemStrikesFieldSpecified = value
        End Set
    End Property
    
    Public Property MaximumItemRequirements() As MaximumItemRequirementsType
        Get
            Return Me.maximumItemRequirementsField
        End Get
        Set
            Me.maximumItemRequirementsField = value
        End Set
    End Property
    
    Public Property LinkedPayPalAccount() As Boolean
        Get
            Return Me.linkedPayPalAccountField
        End Get
        Set
            Me.linkedPayPalAccountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LinkedPayPalAccountSpecified() As Boolean
        Get
            Return Me.linkedPayPalAccountFieldSpecified
        End Get
        Set
            Me.linkedPayPalAccountFieldSpecified = value
        End Set
    End Property
    
    Public Property VerifiedUserRequirements() As VerifiedUserRequirementsType
        Get
            Return Me.verifiedUserRequirementsField
        End Get
        Set
            Me.verifiedUserRequirementsField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class MaximumItemRequirementsType
    
    ''' <summary>
    ''' Holds a count and a score, each gated by its own Specified flag. An instance is written only
    ''' when BuyerRequirementsType.MaximumItemRequirements is not Nothing, and then only its flagged
    ''' members appear inside that element.
    ''' </summary>
    Private maximumItemCountField As Integer
    
    Private maximumItemCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Uses the same element name as BuyerRequirementsType.MinimumFeedbackScore, but it lives under
    ''' a different parent element. Setting one never changes the other, and each has its own
    ''' Specified flag.
    ''' </summary>
    Private minimumFeedbackScoreField As Integer
    
    Private minimumFeedbackScoreFieldSpecified As Boolean
    
    ''' <summary>
    ''' MaximumItemCount defaults to 0 and is emitted only when MaximumItemCountSpecified is True. A
    ''' deliberate 0 therefore also needs the flag set.
    ''' </summary>
    Public Property MaximumItemCount() As Integer
        Get
            Return Me.maximumItemCountField
        End Get
        Set
            Me.maximumItemCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaximumItemCountSpecified() As Boolean
        Get
            Return Me.maximumItemCountFieldSpecified
        End Get
        Set
            Me.maximumItemCountFieldSpecified = value
        End Set
    End Property
    
    Public Property MinimumFeedbackScore() As Integer
        Get
            Return Me.minimumFeedbackScoreField
        End Get
        Set
            Me.minimumFeedbackScoreField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MinimumFeedbackScoreSpecified() As Boolean
        Get
            Return Me.minimumFeedbackScoreFieldSpecified
        End Get
        Set
            Me.minimumFeedbackScoreFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class VerifiedUserRequirementsType
    
    ''' <summary>
    ''' Pairs a Boolean and an Integer, each gated by its own Specified flag. An instance with both
    ''' flags False still produces an empty element when it is assigned to its parent.
    ''' </summary>
    Private verifiedUserField As Boolean
    
    Private verifiedUserFieldSpecified As Boolean
    
    Private minimumFeedbackScoreField As Integer
    
    Private minimumFeedbackScoreFieldSpecified As Boolean
    
    Public Property VerifiedUser() As Boolean
        Get
            Return Me.verifiedUserField
        End Get
        Set
            Me.verifiedUserField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VerifiedUserSpecified() As Boolean
        Get
            Return Me.verifiedUserFieldSpecified
        End Get
        Set
            Me.verifiedUserFieldSpecified = value
        End Set
    End Property
    
    Public Property MinimumFeedbackScore() As Integer
        Get
            Return Me.minimumFeedbackScoreField
        End Get
        Set
            Me.minimumFeedbackScoreField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MinimumFeedbackScoreSpecified() As Boolean
        Get
            Return Me.minimumFeedbackScoreFieldSpecified
        End Get
        Set
            Me.minimumFeedbackScoreFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class LiveAuctionDetailsType
    
    ''' <summary>
    ''' Carries identifiers, a lot number and a price range for a live-auction listing. The two
    ''' integer IDs use Specified flags, while the string, the AmountType members and the Any array
    ''' are simply omitted when they are Nothing.
    ''' </summary>
    Private userCatalogIDField As Integer
    
    Private userCatalogIDFieldSpecified As Boolean
    
    Private scheduleIDField As Integer
    
    Private scheduleIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' LotNumber is a string, so Nothing omits the element. An empty string, by contrast, is
    ''' written as an empty element.
    ''' </summary>
    Private lotNumberField As String
    
    ''' <summary>
    ''' HighEstimate and LowEstimate are independent references; nothing here checks that the low
    ''' value stays below the high one.
    ''' </summary>
    Private highEstimateField As AmountType
    
    Private lowEstimateField As AmountType
    
    ''' <summary>
    ''' Receives every child element the serializer cannot match to a named member, so unknown
    ''' elements survive a read followed by a write.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    Public Property UserCatalogID() As Integer
        Get
            Return Me.userCatalogIDField
        End Get
        Set
            Me.userCatalogIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserCatalogIDSpecified() As Boolean
        Get
            Return Me.userCatalogIDFieldSpecified
        End Get
        Set
            Me.userCatalogIDFieldSpecified = value
        End Set
    End Property
    
    Public Property ScheduleID() As Integer
        Get
            Return Me.scheduleIDField
        End Get
        Set
            Me.scheduleIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ScheduleIDSpecified() As Boolean
        Get
            Return Me.scheduleIDFieldSpecified
        End Get
        Set
            Me.scheduleIDFieldSpecified = value
        End Set
    End Property
    
    Public Property LotNumber() As String
        Get
            Return Me.lotNumberField
        End Get
        Set
            Me.lotNumberField = value
        End Set
    End Property
    
    Public Property HighEstimate() As AmountType
        Get
            Return Me.highEstimateField
        End Get
        Set
            Me.highEstimateField = value
        End Set
    End Property
    
    Public Property LowEstimate() As AmountType
        Get
            Return Me.lowEstimateField
        End Get
        Set
            Me.lowEstimateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAnyElement with no name matches any unmapped element. Its items are written back in array
    ''' order after the named members, following the order in which the properties are declared.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SearchDetailsType
    
    ''' <summary>
    ''' Holds three optional Boolean search flags plus an Any array for unrecognized elements. Each
    ''' flag counts only when its Specified companion is True; with all companions False, the
    ''' element is written empty.
    ''' </summary>
    Private buyItNowEnabledField As Boolean
    
    Private buyItNowEnabledFieldSpecified As Boolean
    
    Private pictureField As Boolean
    
    Private pictureFieldSpecified As Boolean
    
    Private recentListingField As Boolean
    
    Private recentListingFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' A False value sent on purpose needs BuyItNowEnabledSpecified set to True as well, or the
    ''' element is dropped and the receiver cannot tell False from absent.
    ''' </summary>
    Public Property BuyItNowEnabled() As Boolean
        Get
            Return Me.buyItNowEnabledField
        End Get
        Set
            Me.buyItNowEnabledField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BuyItNowEnabledSpecified() As Boolean
        Get
            Return Me.buyItNowEnabledFieldSpecified
        End Get
        Set
            Me.buyItNowEnabledFieldSpecified = value
        End Set
    End Property
    
    Public Property Picture() As Boolean
        Get
            Return Me.pictureField
        End Get
        Set
            Me.pictureField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PictureSpecified() As Boolean
        Get
            Return Me.pictureFieldSpecified
        End Get
        Set
            Me.pictureFieldSpecified = value
        End Set
    End Property
    
    Public Property RecentListing() As Boolean
        Get
            Return Me.recentListingField
        End Get
        Set
            Me.recentListingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecentListingSpecified() As Boolean
        Get
            Return Me.recentListingFieldSpecified
        End Get
        Set
            Me.recentListingFieldSpecified = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class DigitalDeliveryDetailsType
    
    ''' <summary>
    ''' Describes digital delivery with free-text strings, an enum-valued Method and a URL. Only
    ''' Method has a Specified flag, because it is the only value-typed member.
    ''' </summary>
    Private requirementsField As String
    
    ''' <summary>
    ''' An enum is a value type, so an unset methodField holds the enum's zero value.
    ''' MethodSpecified alone tells whether a method was given.
    ''' </summary>
    Private methodField As DigitalDeliveryMethodCodeType
    
    Private methodFieldSpecified As Boolean
    
    Private uRLField As String
    
    Private instructionsField As String
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property Requirements() As String
        Get
            Return Me.requirementsField
        End Get
        Set
            Me.requirementsField = value
        End Set
    End Property
    
    Public Property Method() As DigitalDeliveryMethodCodeType
        Get
            Return Me.methodField
        End Get
        Set
            Me.methodField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MethodSpecified() As Boolean
        Get
            Return Me.methodFieldSpecified
        End Get
        Set
            Me.methodFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType anyURI maps the string to xs:anyURI. The property does not check the text; it only
    ''' stores whatever string it is given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = value
        End Set
    End Property
    
    Public Property Instructions() As String
        Get
            Return Me.instructionsField
        End Get
        Set
            Me.instructionsField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ListingCheckoutRedirectPreferenceType
    
    ''' <summary>
    ''' Holds two optional strings and an Any array. Because every member is a reference type, each
    ''' one is omitted simply by leaving it Nothing.
    ''' </summary>
    Private proStoresStoreNameField As String
    
    Private sellerThirdPartyUsernameField As String
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property ProStoresStoreName() As String
        Get
            Return Me.proStoresStoreNameField
        End Get
        Set
            Me.proStoresStoreNameField = value
        End Set
    End Property
    
    Public Property SellerThirdPartyUsername() As String
        Get
            Return Me.sellerThirdPartyUsernameField
        End Get
        Set
            Me.sellerThirdPartyUsernameField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ExpressDetailsType
    
    ''' <summary>
    ''' Holds two image URIs and a condition string, all optional by being Nothing, plus an Any
    ''' array for extra elements.
    ''' </summary>
    Private expressLargeImageField As String
    
    Private expressSmallImageField As String
    
    Private conditionField As String
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Both image properties are typed as anyURI for the schema but are stored as plain strings,
    ''' with no format check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property ExpressLargeImage() As String
        Get
            Return Me.expressLargeImageField
        End Get
        Set
            Me.expressLargeImageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property ExpressSmallImage() As String
        Get
            Return Me.expressSmallImageField
        End Get
        Set
            Me.expressSmallImageField = value
        End Set
    End Property
    
    Public Property Condition() As String
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ProductSearchPageType
    
    ''' <summary>
    ''' Describes a product search page through element names, a characteristics set, a search type
    ''' and sort and data-element lists. The array members are written as repeated sibling elements,
    ''' and only SearchType needs a Specified flag.
    ''' </summary>
    Private dataElementsField() As String
    
    Private searchCharacteristicsSetField As CharacteristicsSetType
    
    Private searchTypeField As CharacteristicsSearchCodeType
    
    Private searchTypeFieldSpecified As Boolean
    
    Private sortCharacteristicsField() As CharacteristicType
    
    Private dataElementSetField() As DataElementSetType
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Naming the element on an array property flattens it: each string becomes its own
    ''' DataElements element directly under the parent, with no wrapper. A Nothing array writes
    ''' nothing, so callers should handle Nothing before iterating after a read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DataElements")>  _
    Public Property DataElements() As String()
        Get
            Return Me.dataElementsField
        End Get
        Set
            Me.dataElementsField = value
        End Set
    End Property
    
    Public Property SearchCharacteristicsSet() As CharacteristicsSetType
        Get
            Return Me.searchCharacteristicsSetField
        End Get
        Set
            Me.searchCharacteristicsSetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' SearchType is an enum and is emitted only when SearchTypeSpecified is True; otherwise the
    ''' receiver sees no search type at all.
    ''' </summary>
    Public Property SearchType() As CharacteristicsSearchCodeType
        Get
            Return Me.searchTypeField
        End Get
        Set
            Me.searchTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SearchTypeSpecified() As Boolean
        Get
            Return Me.searchTypeFieldSpecified
        End Get
        Set
            Me.searchTypeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as one SortCharacteristics element per array item, in array order, so the order of
    ''' the items here is the order in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SortCharacteristics")>  _
    Public Property SortCharacteristics() As CharacteristicType()
        Get
            Return Me.sortCharacteristicsField
        End Get
        Set
            Me.sortCharacteristicsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each DataElementSetType item becomes a separate DataElementSet element, and its
    ''' attributeSetID is written as an attribute on that element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DataElementSet")>  _
    Public Property DataElementSet() As DataElementSetType()
        Get
            Return Me.dataElementSetField
        End Get
        Set
            Me.dataElementSetField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class DataElementSetType
    
    ''' <summary>
    ''' Mixes child elements with an XML attribute: DataElement and DataElementID are elements,
    ''' while attributeSetID sits on the element's own tag. Both integers are gated by Specified
    ''' flags.
    ''' </summary>
    Private dataElementField As String
    
    Private dataElementIDField As Integer
    
    Private dataElementIDFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    Private attributeSetIDField As Integer
    
    Private attributeSetIDFieldSpecified As Boolean
    
    Public Property DataElement() As String
        Get
            Return Me.dataElementField
        End Get
        Set
            Me.dataElementField = value
        End Set
    End Property
    
    ''' <summary>
    ''' If DataElementIDSpecified is False, this ID is neither written nor meaningful after a read,
    ''' even though it reads as 0.
    ''' </summary>
    Public Property DataElementID() As Integer
        Get
            Return Me.dataElementIDField
        End Get
        Set
            Me.dataElementIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DataElementIDSpecified() As Boolean
        Get
            Return Me.dataElementIDFieldSpecified
        End Get
        Set
            Me.dataElementIDFieldSpecified = value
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
    
    ''' <summary>
    ''' XmlAttribute makes this an attribute named attributeSetID. The lowercase property name is
    ''' kept because the attribute name is taken from it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property attributeSetID() As Integer
        Get
            Return Me.attributeSetIDField
        End Get
        Set
            Me.attributeSetIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gates the attribute the same way element flags gate elements: with this flag False, no
    ''' attributeSetID attribute appears on the tag.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property attributeSetIDSpecified() As Boolean
        Get
            Return Me.attributeSetIDFieldSpecified
        End Get
        Set
            Me.attributeSetIDFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ResponseAttributeSetType
    
    ''' <summary>
    ''' Holds paging counts, flags and arrays for a product-search result. Unlike the other classes,
    ''' its Integer and Boolean members have no Specified flags, so they are always written.
    ''' </summary>
    Private approximatePagesField As Integer
    
    Private attributeSetIDField As Integer
    
    Private hasMoreField As Boolean
    
    ''' <summary>
    ''' ProductFamilies and ProductFinderConstraints are flattened arrays; each item becomes a
    ''' repeated element named after the property.
    ''' </summary>
    Private productFamiliesField() As ProductFamilyType
    
    Private productFinderConstraintsField() As ProductFinderConstraintType
    
    Private tooManyMatchesFoundField As Boolean
    
    ''' <summary>
    ''' With no Specified flag, a TotalProducts of 0 is still written as 0. On a read, a missing
    ''' element also leaves 0, so absence and an explicit 0 look the same.
    ''' </summary>
    Private totalProductsField As Integer
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property ApproximatePages() As Integer
        Get
            Return Me.approximatePagesField
        End Get
        Set
            Me.approximatePagesField = value
        End Set
    End Property
    
    Public Property AttributeSetID() As Integer
        Get
            Return Me.attributeSetIDField
        End Get
        Set
            Me.attributeSetIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' HasMore and TooManyMatchesFound default to False and are always written. A reader cannot
    ''' tell a sent False from one that was left out.
    ''' </summary>
    Public Property HasMore() As Boolean
        Get
            Return Me.hasMoreField
        End Get
        Set
            Me.hasMoreField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ProductFamilies")>  _
    Public Property ProductFamilies() As ProductFamilyType()
        Get
            Return Me.productFamiliesField
        End Get
        Set
            Me.productFamiliesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ProductFinderConstraints")>  _
    Public Property ProductFinderConstraints() As ProductFinderConstraintType()
        Get
            Return Me.productFinderConstraintsField
        End Get
        Set
            Me.productFinderConstraintsField = value
        End Set
    End Property
    
    Public Property TooManyMatchesFound() As Boolean
        Get
            Return Me.tooManyMatchesFoundField
        End Get
        Set
            Me.tooManyMatchesFoundField = value
        End Set
    End Property
    
    Public Property TotalProducts() As Integer
        Get
            Return Me.totalProductsField
        End Get
        Set
            Me.totalProductsField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ProductFamilyType
    
    ''' <summary>
    ''' Groups a parent product with its family members. The hasMoreChildren flag is written as an
    ''' attribute of the family element, not as a child element.
    ''' </summary>
    Private parentProductField As ProductType
    
    ''' <summary>
    ''' FamilyMembers uses the same ProductType as ParentProduct, so the same members and attributes
    ''' apply to each member element.
    ''' </summary>
    Private familyMembersField() As ProductType
    
    Private anyField() As System.Xml.XmlElement
    
    Private hasMoreChildrenField As Boolean
    
    Private hasMoreChildrenFieldSpecified As Boolean
    
    Public Property ParentProduct() As ProductType
        Get
            Return Me.parentProductField
        End Get
        Set
            Me.parentProductField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("FamilyMembers")>  _
    Public Property FamilyMembers() As ProductType()
        Get
            Return Me.familyMembersField
        End Get
        Set
            Me.familyMembersField = value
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
    
    ''' <summary>
    ''' Written as an attribute only when hasMoreChildrenSpecified is True. If that flag is False,
    ''' the attribute is omitted and the field reads as False.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property hasMoreChildren() As Boolean
        Get
            Return Me.hasMoreChildrenField
        End Get
        Set
            Me.hasMoreChildrenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property hasMoreChildrenSpecified() As Boolean
        Get
            Return Me.hasMoreChildrenFieldSpecified
        End Get
        Set
            Me.hasMoreChildrenFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ProductType
    
    ''' <summary>
    ''' Describes one product: its characteristics, a details URL, an item count and a price range
    ''' as child elements, with productID, stockPhotoURL and title as attributes on the product's
    ''' own tag.
    ''' </summary>
    Private characteristicsSetField As CharacteristicsSetType
    
    Private detailsURLField As String
    
    Private numItemsField As Integer
    
    Private numItemsFieldSpecified As Boolean
    
    Private minPriceField As AmountType
    
    Private maxPriceField As AmountType
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' productID, stockPhotoURL and title are string attributes. Each one is omitted when Nothing,
    ''' while an empty string yields an attribute with an empty value.
    ''' </summary>
    Private productIDField As String
    
    Private stockPhotoURLField As String
    
    Private titleField As String
    
    Public Property CharacteristicsSet() As CharacteristicsSetType
        Get
            Return Me.characteristicsSetField
        End Get
        Set
            Me.characteristicsSetField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property DetailsURL() As String
        Get
            Return Me.detailsURLField
        End Get
        Set
            Me.detailsURLField = value
        End Set
    End Property
    
    ''' <summary>
    ''' NumItems needs NumItemsSpecified to be True to be written; for example, 12 with the flag
    ''' False produces no NumItems element.
    ''' </summary>
    Public Property NumItems() As Integer
        Get
            Return Me.numItemsField
        End Get
        Set
            Me.numItemsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumItemsSpecified() As Boolean
        Get
            Return Me.numItemsFieldSpecified
        End Get
        Set
            Me.numItemsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' MinPrice and MaxPrice are separate references with no check between them; either one may be
    ''' Nothing and is then omitted.
    ''' </summary>
    Public Property MinPrice() As AmountType
        Get
            Return Me.minPriceField
        End Get
        Set
            Me.minPriceField = value
        End Set
    End Property
    
    Public Property MaxPrice() As AmountType
        Get
            Return Me.maxPriceField
        End Get
        Set
            Me.maxPriceField = value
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
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property productID() As String
        Get
            Return Me.productIDField
        End Get
        Set
            Me.productIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The anyURI data type applies to the attribute value in the same way it does for elements:
    ''' the value is typed for the schema and is not checked here.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>  _
    Public Property stockPhotoURL() As String
        Get
            Return Me.stockPhotoURLField
        End Get
        Set
            Me.stockPhotoURLField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ProductFinderConstraintType
    
    ''' <summary>
    ''' Pairs a display name with a display value and keeps any unmatched child elements in Any.
    ''' Instances appear in ResponseAttributeSetType.ProductFinderConstraints, one element per array
    ''' item.
    ''' </summary>
    Private displayNameField As String
    
    Private displayValueField As String
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property DisplayName() As String
        Get
            Return Me.displayNameField
        End Get
        Set
            Me.displayNameField = value
        End Set
    End Property
    
    Public Property DisplayValue() As String
        Get
            Return Me.displayValueField
        End Get
        Set
            Me.displayValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Collects unknown children inside each constraint element, so extra data attached to a
    ''' constraint is kept instead of being dropped on a read.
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
