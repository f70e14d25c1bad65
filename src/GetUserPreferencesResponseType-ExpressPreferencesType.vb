' Defines the XML shape of a user-preferences reply so that XmlSerializer can turn it into objects
' and back. GetUserPreferencesResponseType extends AbstractResponseType with nine optional
' preference groups, and the other classes here are groups nested beneath it, such as combined
' payment down to flat-rate insurance ranges. Every property only passes a private field through,
' with no checks, so the serializer's rules alone decide what is read and written. Value-typed
' members are written only when their paired Specified flag is True, reference members only when
' not Nothing, and each Any array keeps child elements that match no property. Option Strict Off
' permits implicit narrowing conversions and late binding here.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetUserPreferencesResponseType
    Inherits VeldaDex.com.ebay.developer.AbstractResponseType
    
    ''' <summary>
    ''' Each of the nine fields holds a whole nested group. They need no Specified flag because they
    ''' are reference types: XmlSerializer writes the element only when the field is not Nothing,
    ''' and leaves the field Nothing when the reply lacks the element, so test for Nothing before
    ''' drilling in.
    ''' </summary>
    Private bidderNoticePreferencesField As BidderNoticePreferencesType
    
    ''' <summary>
    ''' Entry to the deepest branch here: CombinedPaymentPreferencesType carries calculated and flat
    ''' shipping groups, and the flat group carries the FlatRateInsuranceRangeCost list.
    ''' </summary>
    Private combinedPaymentPreferencesField As CombinedPaymentPreferencesType
    
    ''' <summary>
    ''' Nothing after reading means the reply had no CrossPromotionPreferences element at all. That
    ''' differs from an element that is present with every inner Specified flag False.
    ''' </summary>
    Private crossPromotionPreferencesField As CrossPromotionPreferencesType
    
    Private sellerPaymentPreferencesField As SellerPaymentPreferencesType
    
    Private sellerFavoriteItemPreferencesField As SellerFavoriteItemPreferencesType
    
    Private endOfAuctionEmailPreferencesField As EndOfAuctionEmailPreferencesType
    
    ''' <summary>
    ''' Its type wraps a Boolean property of the same name, so the XML nests an eBxOptInPreference
    ''' element inside another one, and reading the value takes two steps.
    ''' </summary>
    Private eBxOptInPreferenceField As eBxOptInPreferenceType
    
    ''' <summary>
    ''' ExpressPreferencesType holds a selling-preference code with its flag, plus an account
    ''' string.
    ''' </summary>
    Private expressPreferencesField As ExpressPreferencesType
    
    Private proStoresPreferenceField As ProStoresCheckoutPreferenceType
    
    '''<remarks/>
    Public Property BidderNoticePreferences() As BidderNoticePreferencesType
        Get
            ' Returns the stored reference itself, so changes made through it alter this
            ' response's group in place.
            Return Me.bidderNoticePreferencesField
        End Get
        Set
            ' Assigning Nothing drops the BidderNoticePreferences element on the next
            ' serialization. Nothing ties the groups to each other, so any mix of present and
            ' absent groups is accepted.
            Me.bidderNoticePreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CombinedPaymentPreferences() As CombinedPaymentPreferencesType
        Get
            Return Me.combinedPaymentPreferencesField
        End Get
        Set
            Me.combinedPaymentPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CrossPromotionPreferences() As CrossPromotionPreferencesType
        Get
            Return Me.crossPromotionPreferencesField
        End Get
        Set
            Me.crossPromotionPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerPaymentPreferences() As SellerPaymentPreferencesType
        Get
            Return Me.sellerPaymentPreferencesField
        End Get
        Set
            Me.sellerPaymentPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerFavoriteItemPreferences() As SellerFavoriteItemPreferencesType
        Get
            Return Me.sellerFavoriteItemPreferencesField
        End Get
        Set
            Me.sellerFavoriteItemPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndOfAuctionEmailPreferences() As EndOfAuctionEmailPreferencesType
        Get
            Return Me.endOfAuctionEmailPreferencesField
        End Get
        Set
            Me.endOfAuctionEmailPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property eBxOptInPreference() As eBxOptInPreferenceType
        Get
            ' Reaching the Boolean takes eBxOptInPreference.eBxOptInPreference, after checking
            ' this value for Nothing and then the inner Specified flag.
            Return Me.eBxOptInPreferenceField
        End Get
        Set
            Me.eBxOptInPreferenceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpressPreferences() As ExpressPreferencesType
        Get
            Return Me.expressPreferencesField
        End Get
        Set
            Me.expressPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProStoresPreference() As ProStoresCheckoutPreferenceType
        Get
            ' As with every group here, Nothing after reading means the reply held no
            ' ProStoresPreference element.
            Return Me.proStoresPreferenceField
        End Get
        Set
            Me.proStoresPreferenceField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class BidderNoticePreferencesType
    
    ''' <summary>
    ''' The value and its flag work as a pair. Reading an element whose text is false gives False
    ''' with the flag True, while a missing element gives False with the flag False, so only the
    ''' flag tells an explicit false from absence.
    ''' </summary>
    Private unsuccessfulBidderNoticeIncludeMyItemsField As Boolean
    
    ''' <summary>
    ''' Follows XmlSerializer's XxxSpecified naming rule for the property above. The serializer sets
    ''' it True when the element is read and checks it before writing the element.
    ''' </summary>
    Private unsuccessfulBidderNoticeIncludeMyItemsFieldSpecified As Boolean
    
    ''' <summary>
    ''' Collects child elements that match no declared property, in document order, instead of
    ''' dropping them, and writes them back out on serialization. It stays Nothing when there are
    ''' none.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property UnsuccessfulBidderNoticeIncludeMyItems() As Boolean
        Get
            Return Me.unsuccessfulBidderNoticeIncludeMyItemsField
        End Get
        Set
            Me.unsuccessfulBidderNoticeIncludeMyItemsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UnsuccessfulBidderNoticeIncludeMyItemsSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML; it only steers whether its sibling
            ' element is written.
            Return Me.unsuccessfulBidderNoticeIncludeMyItemsFieldSpecified
        End Get
        Set
            Me.unsuccessfulBidderNoticeIncludeMyItemsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            ' Each XmlElement in the assigned array is written as a child of this group on
            ' serialization. Assigning Nothing writes no extra children.
            Me.anyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class CombinedPaymentPreferencesType
    
    ''' <summary>
    ''' Independent of FlatShippingPreferences, so both, one or neither may be present. Nothing here
    ''' omits the CalculatedShippingPreferences element.
    ''' </summary>
    Private calculatedShippingPreferencesField As CalculatedShippingPreferencesType
    
    ''' <summary>
    ''' An enum field always holds some value, so a reply without this element leaves its zero value
    ''' here. Read CombinedPaymentOptionSpecified first to know whether the value came from the XML.
    ''' </summary>
    Private combinedPaymentOptionField As CombinedPaymentOptionCodeType
    
    ''' <summary>
    ''' For example, setting CombinedPaymentOption alone and then serializing writes no
    ''' CombinedPaymentOption element, because this flag is still False. Set it True alongside the
    ''' value to send it.
    ''' </summary>
    Private combinedPaymentOptionFieldSpecified As Boolean
    
    ''' <summary>
    ''' The period follows the same pattern as the option above, with its own flag that is set and
    ''' checked separately from the option's flag.
    ''' </summary>
    Private combinedPaymentPeriodField As CombinedPaymentPeriodCodeType
    
    Private combinedPaymentPeriodFieldSpecified As Boolean
    
    Private flatShippingPreferencesField As FlatShippingPreferencesType
    
    ''' <summary>
    ''' Unrecognised children of CombinedPaymentPreferences land here, as in the other groups.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property CalculatedShippingPreferences() As CalculatedShippingPreferencesType
        Get
            Return Me.calculatedShippingPreferencesField
        End Get
        Set
            Me.calculatedShippingPreferencesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CombinedPaymentOption() As CombinedPaymentOptionCodeType
        Get
            Return Me.combinedPaymentOptionField
        End Get
        Set
            ' The setter leaves CombinedPaymentOptionSpecified untouched, so code filling this
            ' object to send must set both.
            Me.combinedPaymentOptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CombinedPaymentOptionSpecified() As Boolean
        Get
            Return Me.combinedPaymentOptionFieldSpecified
        End Get
        Set
            Me.combinedPaymentOptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CombinedPaymentPeriod() As CombinedPaymentPeriodCodeType
        Get
            Return Me.combinedPaymentPeriodField
        End Get
        Set
            Me.combinedPaymentPeriodField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CombinedPaymentPeriodSpecified() As Boolean
        Get
            Return Me.combinedPaymentPeriodFieldSpecified
        End Get
        Set
            Me.combinedPaymentPeriodFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FlatShippingPreferences() As FlatShippingPreferencesType
        Get
            Return Me.flatShippingPreferencesField
        End Get
        Set
            Me.flatShippingPreferencesField = value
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class CalculatedShippingPreferencesType
    
    ''' <summary>
    ''' This amount covers the whole order. As a reference type it is written only when not Nothing,
    ''' so it has no flag, unlike the three code fields after it.
    ''' </summary>
    Private calculatedShippingAmountForEntireOrderField As AmountType
    
    ''' <summary>
    ''' Each of the three codes below carries its own flag. For example, after reading a reply that
    ''' has only InsuranceOption, InsuranceOptionSpecified is True, while the charge and rate flags
    ''' stay False and their fields hold enum zero values.
    ''' </summary>
    Private calculatedShippingChargeOptionField As CalculatedShippingChargeOptionCodeType
    
    Private calculatedShippingChargeOptionFieldSpecified As Boolean
    
    Private calculatedShippingRateOptionField As CalculatedShippingRateOptionCodeType
    
    Private calculatedShippingRateOptionFieldSpecified As Boolean
    
    ''' <summary>
    ''' This pair is separate from the same-named InsuranceOption pair in
    ''' FlatShippingPreferencesType; setting one leaves the other untouched.
    ''' </summary>
    Private insuranceOptionField As InsuranceOptionCodeType
    
    Private insuranceOptionFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property CalculatedShippingAmountForEntireOrder() As AmountType
        Get
            ' Returns Nothing when the reply omitted CalculatedShippingAmountForEntireOrder.
            Return Me.calculatedShippingAmountForEntireOrderField
        End Get
        Set
            Me.calculatedShippingAmountForEntireOrderField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CalculatedShippingChargeOption() As CalculatedShippingChargeOptionCodeType
        Get
            Return Me.calculatedShippingChargeOptionField
        End Get
        Set
            Me.calculatedShippingChargeOptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CalculatedShippingChargeOptionSpecified() As Boolean
        Get
            Return Me.calculatedShippingChargeOptionFieldSpecified
        End Get
        Set
            Me.calculatedShippingChargeOptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CalculatedShippingRateOption() As CalculatedShippingRateOptionCodeType
        Get
            Return Me.calculatedShippingRateOptionField
        End Get
        Set
            Me.calculatedShippingRateOptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CalculatedShippingRateOptionSpecified() As Boolean
        Get
            Return Me.calculatedShippingRateOptionFieldSpecified
        End Get
        Set
            Me.calculatedShippingRateOptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property InsuranceOption() As InsuranceOptionCodeType
        Get
            Return Me.insuranceOptionField
        End Get
        Set
            Me.insuranceOptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InsuranceOptionSpecified() As Boolean
        Get
            Return Me.insuranceOptionFieldSpecified
        End Get
        Set
            Me.insuranceOptionFieldSpecified = value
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class FlatShippingPreferencesType
    
    ''' <summary>
    ''' Two amounts that apply per additional item. Each is written only when not Nothing, and
    ''' either may be set without the other.
    ''' </summary>
    Private amountPerAdditionalItemField As AmountType
    
    Private deductionAmountPerAdditionalItemField As AmountType
    
    ''' <summary>
    ''' Backing array for the repeated FlatRateInsuranceRangeCost elements, shaped by the
    ''' XmlElementAttribute on its property.
    ''' </summary>
    Private flatRateInsuranceRangeCostField() As FlatRateInsuranceRangeCostType
    
    ''' <summary>
    ''' The rate-option code with its flag: a reply without FlatShippingRateOption leaves the enum
    ''' zero value here and a False flag.
    ''' </summary>
    Private flatShippingRateOptionField As FlatShippingRateOptionCodeType
    
    Private flatShippingRateOptionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of CalculatedShippingPreferencesType's InsuranceOption, even though the name and
    ''' enum type match.
    ''' </summary>
    Private insuranceOptionField As InsuranceOptionCodeType
    
    Private insuranceOptionFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property AmountPerAdditionalItem() As AmountType
        Get
            Return Me.amountPerAdditionalItemField
        End Get
        Set
            Me.amountPerAdditionalItemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DeductionAmountPerAdditionalItem() As AmountType
        Get
            Return Me.deductionAmountPerAdditionalItemField
        End Get
        Set
            Me.deductionAmountPerAdditionalItemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("FlatRateInsuranceRangeCost")>  _
    Public Property FlatRateInsuranceRangeCost() As FlatRateInsuranceRangeCostType()
        Get
            ' The XmlElementAttribute makes the array serialize as repeated
            ' FlatRateInsuranceRangeCost elements with no wrapper element. An array of three
            ' entries writes three sibling elements, and a reply with none leaves the field
            ' Nothing.
            Return Me.flatRateInsuranceRangeCostField
        End Get
        Set
            ' The setter keeps the caller's array reference rather than a copy, so later edits to
            ' that array show up here.
            Me.flatRateInsuranceRangeCostField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FlatShippingRateOption() As FlatShippingRateOptionCodeType
        Get
            Return Me.flatShippingRateOptionField
        End Get
        Set
            Me.flatShippingRateOptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FlatShippingRateOptionSpecified() As Boolean
        Get
            Return Me.flatShippingRateOptionFieldSpecified
        End Get
        Set
            Me.flatShippingRateOptionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property InsuranceOption() As InsuranceOptionCodeType
        Get
            Return Me.insuranceOptionField
        End Get
        Set
            Me.insuranceOptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InsuranceOptionSpecified() As Boolean
        Get
            Return Me.insuranceOptionFieldSpecified
        End Get
        Set
            Me.insuranceOptionFieldSpecified = value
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class FlatRateInsuranceRangeCostType
    
    ''' <summary>
    ''' One insurance range code paired with its cost. The range code needs its flag, but
    ''' InsuranceCost is written whenever it is not Nothing, so an entry can carry a cost with no
    ''' range or a range with no cost.
    ''' </summary>
    Private flatRateInsuranceRangeField As FlatRateInsuranceRangeCodeType
    
    ''' <summary>
    ''' Set this True together with FlatRateInsuranceRange when building an entry to send; otherwise
    ''' only InsuranceCost and Any are written.
    ''' </summary>
    Private flatRateInsuranceRangeFieldSpecified As Boolean
    
    Private insuranceCostField As AmountType
    
    ''' <summary>
    ''' Keeps unrecognised children of each range entry, separately for every array element.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property FlatRateInsuranceRange() As FlatRateInsuranceRangeCodeType
        Get
            Return Me.flatRateInsuranceRangeField
        End Get
        Set
            Me.flatRateInsuranceRangeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FlatRateInsuranceRangeSpecified() As Boolean
        Get
            Return Me.flatRateInsuranceRangeFieldSpecified
        End Get
        Set
            Me.flatRateInsuranceRangeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property InsuranceCost() As AmountType
        Get
            Return Me.insuranceCostField
        End Get
        Set
            Me.insuranceCostField = value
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class CrossPromotionPreferencesType
    
    ''' <summary>
    ''' Master Boolean of the group. False with CrossPromotionEnabledSpecified False means the reply
    ''' omitted it, while False with the flag True means the reply said false.
    ''' </summary>
    Private crossPromotionEnabledField As Boolean
    
    Private crossPromotionEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' Six filter codes follow: three for cross-sell and three for up-sell, with the same enum type
    ''' in matching positions. Each has its own flag, so setting CrossSellItemSortFilter and its
    ''' flag while UpSellItemSortFilterSpecified stays False writes only the cross-sell element.
    ''' </summary>
    Private crossSellItemFormatSortFilterField As ItemFormatSortFilterCodeType
    
    Private crossSellItemFormatSortFilterFieldSpecified As Boolean
    
    Private crossSellGallerySortFilterField As GallerySortFilterCodeType
    
    Private crossSellGallerySortFilterFieldSpecified As Boolean
    
    Private crossSellItemSortFilterField As ItemSortFilterCodeType
    
    Private crossSellItemSortFilterFieldSpecified As Boolean
    
    ''' <summary>
    ''' The up-sell filters mirror the cross-sell ones above; nothing copies values between the two
    ''' sets.
    ''' </summary>
    Private upSellItemFormatSortFilterField As ItemFormatSortFilterCodeType
    
    Private upSellItemFormatSortFilterFieldSpecified As Boolean
    
    Private upSellGallerySortFilterField As GallerySortFilterCodeType
    
    Private upSellGallerySortFilterFieldSpecified As Boolean
    
    Private upSellItemSortFilterField As ItemSortFilterCodeType
    
    Private upSellItemSortFilterFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unrecognised children of CrossPromotionPreferences are kept here and written back on
    ''' serialization.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property CrossPromotionEnabled() As Boolean
        Get
            Return Me.crossPromotionEnabledField
        End Get
        Set
            Me.crossPromotionEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CrossPromotionEnabledSpecified() As Boolean
        Get
            Return Me.crossPromotionEnabledFieldSpecified
        End Get
        Set
            Me.crossPromotionEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CrossSellItemFormatSortFilter() As ItemFormatSortFilterCodeType
        Get
            Return Me.crossSellItemFormatSortFilterField
        End Get
        Set
            ' Assigning a value does not mark it as specified;
            ' CrossSellItemFormatSortFilterSpecified must be set separately before sending.
            Me.crossSellItemFormatSortFilterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CrossSellItemFormatSortFilterSpecified() As Boolean
        Get
            Return Me.crossSellItemFormatSortFilterFieldSpecified
        End Get
        Set
            Me.crossSellItemFormatSortFilterFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CrossSellGallerySortFilter() As GallerySortFilterCodeType
        Get
            Return Me.crossSellGallerySortFilterField
        End Get
        Set
            Me.crossSellGallerySortFilterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CrossSellGallerySortFilterSpecified() As Boolean
        Get
            Return Me.crossSellGallerySortFilterFieldSpecified
        End Get
        Set
            Me.crossSellGallerySortFilterFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CrossSellItemSortFilter() As ItemSortFilterCodeType
        Get
            Return Me.crossSellItemSortFilterField
        End Get
        Set
            Me.crossSellItemSortFilterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CrossSellItemSortFilterSpecified() As Boolean
        Get
            Return Me.crossSellItemSortFilterFieldSpecified
        End Get
        Set
            Me.crossSellItemSortFilterFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UpSellItemFormatSortFilter() As ItemFormatSortFilterCodeType
        Get
            Return Me.upSellItemFormatSortFilterField
        End Get
        Set
            Me.upSellItemFormatSortFilterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UpSellItemFormatSortFilterSpecified() As Boolean
        Get
            Return Me.upSellItemFormatSortFilterFieldSpecified
        End Get
        Set
            Me.upSellItemFormatSortFilterFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UpSellGallerySortFilter() As GallerySortFilterCodeType
        Get
            Return Me.upSellGallerySortFilterField
        End Get
        Set
            Me.upSellGallerySortFilterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UpSellGallerySortFilterSpecified() As Boolean
        Get
            Return Me.upSellGallerySortFilterFieldSpecified
        End Get
        Set
            Me.upSellGallerySortFilterFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UpSellItemSortFilter() As ItemSortFilterCodeType
        Get
            Return Me.upSellItemSortFilterField
        End Get
        Set
            Me.upSellItemSortFilterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UpSellItemSortFilterSpecified() As Boolean
        Get
            Return Me.upSellItemSortFilterFieldSpecified
        End Get
        Set
            Me.upSellItemSortFilterFieldSpecified = value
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class eBxOptInPreferenceType
    
    ''' <summary>
    ''' The inner Boolean of the nested eBxOptInPreference element, paired with its flag like the
    ''' other Booleans here.
    ''' </summary>
    Private eBxOptInPreferenceField As Boolean
    
    ''' <summary>
    ''' False after reading means the inner element was absent, even when the outer group element
    ''' exists.
    ''' </summary>
    Private eBxOptInPreferenceFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds extra children of the outer eBxOptInPreference element that match no declared
    ''' property.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property eBxOptInPreference() As Boolean
        Get
            Return Me.eBxOptInPreferenceField
        End Get
        Set
            Me.eBxOptInPreferenceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property eBxOptInPreferenceSpecified() As Boolean
        Get
            Return Me.eBxOptInPreferenceFieldSpecified
        End Get
        Set
            Me.eBxOptInPreferenceFieldSpecified = value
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ExpressPreferencesType
    
    ''' <summary>
    ''' A selling-preference code with the usual flag pair: an absent element leaves the enum zero
    ''' value and ExpressSellingPreferenceSpecified False.
    ''' </summary>
    Private expressSellingPreferenceField As ExpressSellingPreferenceCodeType
    
    Private expressSellingPreferenceFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain string, written only when not Nothing; no format or length check is made on it
    ''' before sending.
    ''' </summary>
    Private defaultPayPalAccountField As String
    
    ''' <summary>
    ''' Keeps unrecognised children of ExpressPreferences in document order.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property ExpressSellingPreference() As ExpressSellingPreferenceCodeType
        Get
            Return Me.expressSellingPreferenceField
        End Get
        Set
            Me.expressSellingPreferenceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpressSellingPreferenceSpecified() As Boolean
        Get
            Return Me.expressSellingPreferenceFieldSpecified
        End Get
        Set
            Me.expressSellingPreferenceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DefaultPayPalAccount() As String
        Get
            ' Returns Nothing when the reply omitted DefaultPayPalAccount.
            Return Me.defaultPayPalAccountField
        End Get
        Set
            Me.defaultPayPalAccountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            ' Reading an ExpressPreferences element that holds only declared children leaves this
            ' Nothing, and assigning Nothing writes no extra children.
            Me.anyField = value
        End Set
    End Property
End Class
