' Defines request classes, each deriving from AbstractRequestType, that
' System.Xml.Serialization.XmlSerializer turns into XML in the namespace given by each XmlType
' attribute. Each class only stores values: every property reads or writes one private field with
' no checks, so Nothing, empty arrays and zeros are kept as given. Each value-type member
' (Integer, Boolean, Date or enum) has an XmlIgnore companion named with Specified; the serializer
' writes the element only when that companion is True, and sets it to True when it reads the
' element back. Reference-type members such as strings, arrays and PaginationType are left out of
' the XML when they are Nothing. Callers set the properties and the matching flags, then hand the
' object to the serializer; nothing here enforces which members must be present.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Declares no members of its own, so its XML body holds only what it inherits from
''' AbstractRequestType. The attributes make it usable by XmlSerializer and by runtime binary
''' serialization, which copies every private field including the Specified flags, and make the
''' debugger step over its code.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLiveAuctionCatalogDetailsRequestType
    Inherits AbstractRequestType
    
End Class

''' <summary>
''' Asks with a catalog number, an optional list of bidder status codes and paging settings. Only
''' UserCatalogID needs a companion flag; the array and PaginationType members are reference types
''' and are simply omitted when Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLiveAuctionBiddersRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' An Integer defaults to 0, so without the companion flag the serializer could not tell a
    ''' deliberate 0 from an unset value.
    ''' </summary>
    Private userCatalogIDField As Integer
    
    Private userCatalogIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' The setter stores the caller's array reference without copying it, so later edits to that
    ''' array show up the next time the request is serialized.
    ''' </summary>
    Private bidderStatusField() As BidderStatusCodeType
    
    Private paginationField As PaginationType
    
    Public Property UserCatalogID() As Integer
        Get
            Return Me.userCatalogIDField
        End Get
        Set
            Me.userCatalogIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. Setting UserCatalogID = 42 alone sends no
    ''' UserCatalogID element; setting this flag to True as well writes the element with 42.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserCatalogIDSpecified() As Boolean
        Get
            Return Me.userCatalogIDFieldSpecified
        End Get
        Set
            Me.userCatalogIDFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Naming the element this way makes each array entry its own sibling BidderStatus element with
    ''' no wrapper. An array of three codes gives three elements, and Nothing or an empty array
    ''' gives none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("BidderStatus")>  _
    Public Property BidderStatus() As BidderStatusCodeType()
        Get
            Return Me.bidderStatusField
        End Get
        Set
            Me.bidderStatusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing value leaves the Pagination element out entirely.
    ''' </summary>
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds an optional sort code and paging. Sort is an enum, which is a value type, so it is sent
''' only while SortSpecified is True, whatever value it holds.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemsAwaitingFeedbackRequestType
    Inherits AbstractRequestType
    
    Private sortField As ItemSortTypeCodeType
    
    Private sortFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same rule as the other paging members in this file: Nothing means no Pagination element.
    ''' </summary>
    Private paginationField As PaginationType
    
    Public Property Sort() As ItemSortTypeCodeType
        Get
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property
    
    ''' <summary>
    ''' If this is left False, Sort is omitted even after a value has been assigned to it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SortSpecified() As Boolean
        Get
            Return Me.sortFieldSpecified
        End Get
        Set
            Me.sortFieldSpecified = value
        End Set
    End Property
    
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property
End Class

''' <summary>
''' Looks up transactions by item identifier. It adds an optional modification-time window, a
''' transaction identifier, paging and two Boolean switches, and each value-type member is paired
''' with its own flag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemTransactionsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Written only when not Nothing; the class does not check its format.
    ''' </summary>
    Private itemIDField As String
    
    ''' <summary>
    ''' ModTimeFrom and ModTimeTo are gated separately, so either end of the window can be sent
    ''' alone. Nothing here checks that the start comes before the end.
    ''' </summary>
    Private modTimeFromField As Date
    
    Private modTimeFromFieldSpecified As Boolean
    
    Private modTimeToField As Date
    
    Private modTimeToFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of ItemID: either, both or neither may be set, and each is omitted when Nothing.
    ''' </summary>
    Private transactionIDField As String
    
    Private paginationField As PaginationType
    
    ''' <summary>
    ''' False is a real value here. With IncludeFinalValueFeeSpecified True and this False, the
    ''' element is written as false instead of being left out.
    ''' </summary>
    Private includeFinalValueFeeField As Boolean
    
    Private includeFinalValueFeeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of IncludeFinalValueFee, so any mix of the two switches and their flags is
    ''' accepted.
    ''' </summary>
    Private includeContainingOrderField As Boolean
    
    Private includeContainingOrderFieldSpecified As Boolean
    
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    Public Property ModTimeFrom() As Date
        Get
            Return Me.modTimeFromField
        End Get
        Set
            Me.modTimeFromField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True after assigning ModTimeFrom for the date to appear. The Date is then
    ''' written as an xs:dateTime value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ModTimeFromSpecified() As Boolean
        Get
            Return Me.modTimeFromFieldSpecified
        End Get
        Set
            Me.modTimeFromFieldSpecified = value
        End Set
    End Property
    
    Public Property ModTimeTo() As Date
        Get
            Return Me.modTimeToField
        End Get
        Set
            Me.modTimeToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ModTimeToSpecified() As Boolean
        Get
            Return Me.modTimeToFieldSpecified
        End Get
        Set
            Me.modTimeToFieldSpecified = value
        End Set
    End Property
    
    Public Property TransactionID() As String
        Get
            Return Me.transactionIDField
        End Get
        Set
            Me.transactionIDField = value
        End Set
    End Property
    
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property
    
    Public Property IncludeFinalValueFee() As Boolean
        Get
            Return Me.includeFinalValueFeeField
        End Get
        Set
            Me.includeFinalValueFeeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading a response-shaped XML back into this class sets the flag True only if the element
    ''' was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeFinalValueFeeSpecified() As Boolean
        Get
            Return Me.includeFinalValueFeeFieldSpecified
        End Get
        Set
            Me.includeFinalValueFeeFieldSpecified = value
        End Set
    End Property
    
    Public Property IncludeContainingOrder() As Boolean
        Get
            Return Me.includeContainingOrderField
        End Get
        Set
            Me.includeContainingOrderField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeContainingOrderSpecified() As Boolean
        Get
            Return Me.includeContainingOrderFieldSpecified
        End Get
        Set
            Me.includeContainingOrderFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds only a list of recommendation containers. Each entry becomes its own
''' GetRecommendationsRequestContainer element, written in array order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemRecommendationsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' The getter returns the stored array itself, so callers can change its entries in place
    ''' before serializing.
    ''' </summary>
    Private getRecommendationsRequestContainerField() As GetRecommendationsRequestContainerType
    
    <System.Xml.Serialization.XmlElementAttribute("GetRecommendationsRequestContainer")>  _
    Public Property GetRecommendationsRequestContainer() As GetRecommendationsRequestContainerType()
        Get
            Return Me.getRecommendationsRequestContainerField
        End Get
        Set
            Me.getRecommendationsRequestContainerField = value
        End Set
    End Property
End Class

''' <summary>
''' Asks for one item by identifier, with three optional Boolean switches. Each switch is sent only
''' when its Specified flag is True, so a switch left untouched sends nothing rather than false.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetItemRequestType
    Inherits AbstractRequestType
    
    Private itemIDField As String
    
    ''' <summary>
    ''' Setting IncludeExpressRequirements = True without also setting
    ''' IncludeExpressRequirementsSpecified = True produces no element at all; both must be set.
    ''' </summary>
    Private includeExpressRequirementsField As Boolean
    
    Private includeExpressRequirementsFieldSpecified As Boolean
    
    Private includeWatchCountField As Boolean
    
    Private includeWatchCountFieldSpecified As Boolean
    
    Private includeCrossPromotionField As Boolean
    
    Private includeCrossPromotionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written as given when not Nothing. Nothing leaves only the switches and inherited members in
    ''' the request.
    ''' </summary>
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    Public Property IncludeExpressRequirements() As Boolean
        Get
            Return Me.includeExpressRequirementsField
        End Get
        Set
            Me.includeExpressRequirementsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Deserializing an element for this switch sets this flag True, which lets callers tell
    ''' whether a value was actually present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeExpressRequirementsSpecified() As Boolean
        Get
            Return Me.includeExpressRequirementsFieldSpecified
        End Get
        Set
            Me.includeExpressRequirementsFieldSpecified = value
        End Set
    End Property
    
    Public Property IncludeWatchCount() As Boolean
        Get
            Return Me.includeWatchCountField
        End Get
        Set
            Me.includeWatchCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeWatchCountSpecified() As Boolean
        Get
            Return Me.includeWatchCountFieldSpecified
        End Get
        Set
            Me.includeWatchCountFieldSpecified = value
        End Set
    End Property
    
    Public Property IncludeCrossPromotion() As Boolean
        Get
            Return Me.includeCrossPromotionField
        End Get
        Set
            Me.includeCrossPromotionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The three switch flags are independent; for example, sending only IncludeCrossPromotion
    ''' needs just this flag and its value set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeCrossPromotionSpecified() As Boolean
        Get
            Return Me.includeCrossPromotionFieldSpecified
        End Get
        Set
            Me.includeCrossPromotionFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a single item identifier. If ItemID is Nothing, the request body holds only inherited
''' members.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetHighBiddersRequestType
    Inherits AbstractRequestType
    
    Private itemIDField As String
    
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Both filters are optional: FinanceOfferID is omitted when Nothing, and LastModifiedDate is
''' omitted while its flag is False.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFinanceOffersRequestType
    Inherits AbstractRequestType
    
    Private financeOfferIDField As String
    
    ''' <summary>
    ''' An unassigned Date holds Date.MinValue; the companion flag is what keeps that value out of
    ''' the XML.
    ''' </summary>
    Private lastModifiedDateField As Date
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Public Property FinanceOfferID() As String
        Get
            Return Me.financeOfferIDField
        End Get
        Set
            Me.financeOfferIDField = value
        End Set
    End Property
    
    Public Property LastModifiedDate() As Date
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting LastModifiedDate alone is not enough; this must also be True for the date to be
    ''' sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Three reference-type members and no companion flags; each one is written only when it is not
''' Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFeedbackRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Paging here is optional in the same way as elsewhere: Nothing sends no paging element.
    ''' </summary>
    Private paginationField As PaginationType
    
    Private userIDField As String
    
    Private feedbackIDField As String
    
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property
    
    Public Property UserID() As String
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
        End Set
    End Property
    
    Public Property FeedbackID() As String
        Get
            Return Me.feedbackIDField
        End Get
        Set
            Me.feedbackIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one dispute identifier, stored and sent exactly as given, or omitted when Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDisputeRequestType
    Inherits AbstractRequestType
    
    Private disputeIDField As String
    
    Public Property DisputeID() As String
        Get
            Return Me.disputeIDField
        End Get
        Set
            Me.disputeIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Combines an optional category identifier with a last-modified time and a Boolean switch. The
''' time and the switch are each gated by their own flag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDescriptionTemplatesRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' A string, so it is sent whenever it is not Nothing, with no flag involved.
    ''' </summary>
    Private categoryIDField As String
    
    Private lastModifiedTimeField As Date
    
    Private lastModifiedTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' With MotorVehiclesSpecified True, the element is written even when this value is False.
    ''' </summary>
    Private motorVehiclesField As Boolean
    
    Private motorVehiclesFieldSpecified As Boolean
    
    Public Property CategoryID() As String
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    Public Property LastModifiedTime() As Date
        Get
            Return Me.lastModifiedTimeField
        End Get
        Set
            Me.lastModifiedTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False by default, so LastModifiedTime stays out of the request until this is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedTimeSpecified() As Boolean
        Get
            Return Me.lastModifiedTimeFieldSpecified
        End Get
        Set
            Me.lastModifiedTimeFieldSpecified = value
        End Set
    End Property
    
    Public Property MotorVehicles() As Boolean
        Get
            Return Me.motorVehiclesField
        End Get
        Set
            Me.motorVehiclesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MotorVehiclesSpecified() As Boolean
        Get
            Return Me.motorVehiclesFieldSpecified
        End Get
        Set
            Me.motorVehiclesFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Combines an item identifier with two enum members, a PromotionMethodCodeType and a
''' TradingRoleCodeType, each sent only when its flag is set. The serializer writes enum values by
''' the XML names their types define.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCrossPromotionsRequestType
    Inherits AbstractRequestType
    
    Private itemIDField As String
    
    Private promotionMethodField As PromotionMethodCodeType
    
    Private promotionMethodFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored as a TradingRoleCodeType even though the property name differs from the type's name;
    ''' the element takes the property name.
    ''' </summary>
    Private promotionViewModeField As TradingRoleCodeType
    
    Private promotionViewModeFieldSpecified As Boolean
    
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    Public Property PromotionMethod() As PromotionMethodCodeType
        Get
            Return Me.promotionMethodField
        End Get
        Set
            Me.promotionMethodField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PromotionMethodSpecified() As Boolean
        Get
            Return Me.promotionMethodFieldSpecified
        End Get
        Set
            Me.promotionMethodFieldSpecified = value
        End Set
    End Property
    
    Public Property PromotionViewMode() As TradingRoleCodeType
        Get
            Return Me.promotionViewModeField
        End Get
        Set
            Me.promotionViewModeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of PromotionMethodSpecified, so either enum can be sent without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PromotionViewModeSpecified() As Boolean
        Get
            Return Me.promotionViewModeFieldSpecified
        End Get
        Set
            Me.promotionViewModeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a page address, an encoding name and a repeated category identifier, all reference types
''' with no companion flags.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetContextualKeywordsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' The field is a plain String; the class applies no check to its content.
    ''' </summary>
    Private uRLField As String
    
    Private encodingField As String
    
    Private categoryIDField() As String
    
    ''' <summary>
    ''' DataType anyURI sets the schema type the serializer uses for this element, while the value
    ''' is still held as a plain String.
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
    
    Public Property Encoding() As String
        Get
            Return Me.encodingField
        End Get
        Set
            Me.encodingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each string becomes a separate CategoryID element. Two entries give two elements; Nothing
    ''' gives none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CategoryID")>  _
    Public Property CategoryID() As String()
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Searches by identifier, name or free-text query, plus integer region and domain codes, a
''' description switch and a match mode. The three strings need no flags, while each of the four
''' value-type members has one.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCharitiesRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' CharityID, CharityName and Query are independent strings; any combination may be sent, and
    ''' each is omitted when Nothing.
    ''' </summary>
    Private charityIDField As String
    
    Private charityNameField As String
    
    Private queryField As String
    
    ''' <summary>
    ''' A bare Integer whose value 0 is legal. That value is sent only when CharityRegionSpecified
    ''' is True.
    ''' </summary>
    Private charityRegionField As Integer
    
    Private charityRegionFieldSpecified As Boolean
    
    Private charityDomainField As Integer
    
    Private charityDomainFieldSpecified As Boolean
    
    Private includeDescriptionField As Boolean
    
    Private includeDescriptionFieldSpecified As Boolean
    
    Private matchTypeField As StringMatchCodeType
    
    Private matchTypeFieldSpecified As Boolean
    
    Public Property CharityID() As String
        Get
            Return Me.charityIDField
        End Get
        Set
            Me.charityIDField = value
        End Set
    End Property
    
    Public Property CharityName() As String
        Get
            Return Me.charityNameField
        End Get
        Set
            Me.charityNameField = value
        End Set
    End Property
    
    Public Property Query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
    
    Public Property CharityRegion() As Integer
        Get
            Return Me.charityRegionField
        End Get
        Set
            Me.charityRegionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CharityRegionSpecified() As Boolean
        Get
            Return Me.charityRegionFieldSpecified
        End Get
        Set
            Me.charityRegionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same rule as CharityRegion: its own flag decides whether the number, including
    ''' 0, is written.
    ''' </summary>
    Public Property CharityDomain() As Integer
        Get
            Return Me.charityDomainField
        End Get
        Set
            Me.charityDomainField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CharityDomainSpecified() As Boolean
        Get
            Return Me.charityDomainFieldSpecified
        End Get
        Set
            Me.charityDomainFieldSpecified = value
        End Set
    End Property
    
    Public Property IncludeDescription() As Boolean
        Get
            Return Me.includeDescriptionField
        End Get
        Set
            Me.includeDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False omits IncludeDescription, even if it has been set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeDescriptionSpecified() As Boolean
        Get
            Return Me.includeDescriptionFieldSpecified
        End Get
        Set
            Me.includeDescriptionFieldSpecified = value
        End Set
    End Property
    
    Public Property MatchType() As StringMatchCodeType
        Get
            Return Me.matchTypeField
        End Get
        Set
            Me.matchTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MatchTypeSpecified() As Boolean
        Get
            ' Sent only while MatchTypeSpecified is True, and then written by the XML name of the
            ' chosen StringMatchCodeType value.
            Return Me.matchTypeFieldSpecified
        End Get
        Set
            Me.matchTypeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Like the catalog details request, it declares nothing of its own; any content it serializes
''' comes from AbstractRequestType.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetChallengeTokenRequestType
    Inherits AbstractRequestType
    
End Class

''' <summary>
''' Carries a single CategoryVersion string, omitted from the XML when Nothing and otherwise sent as
''' given.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCategoryMappingsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' The value is never parsed or compared here; it is passed through unchanged.
    ''' </summary>
    Private categoryVersionField As String
    
    Public Property CategoryVersion() As String
        Get
            Return Me.categoryVersionField
        End Get
        Set
            Me.categoryVersionField = value
        End Set
    End Property
End Class
