' Defines request bodies that XmlSerializer turns into XML in the urn:ebay:apis:eBLBaseComponents
' namespace, each class adding call-specific elements to what it inherits from
' AbstractRequestType. The classes only hold data: a caller fills in properties, and the
' serializer reads the public properties, not the private fields, to build the message. Optional
' value-type elements come as a pair: a value and a matching Specified flag marked XmlIgnore. The
' serializer writes the value only when its flag is True and sets the flag when it reads the
' element back, so callers must set both. Strings, arrays and nested types need no flag, because
' Nothing leaves the element out.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds the filters, sort order and paging for a category listing search. XmlSerializer writes the
''' inherited AbstractRequestType members first and then these properties in the order they are
''' declared here, so moving a property changes where its element appears in the output. Element
''' names come from the property names, so renaming a property renames the element on the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetCategoryListingsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' A Boolean cannot be Nothing, so this field alone cannot tell False from not set. The flag
    ''' beneath it records whether the element is present.
    ''' </summary>
    Private motorsGermanySearchableField As Boolean
    
    ''' <summary>
    ''' Presence flag for the field above. While it is False, MotorsGermanySearchable is not
    ''' written, whatever its value. For example, setting MotorsGermanySearchable = True without
    ''' this flag sends nothing. Setting only this flag sends False, the field's default.
    ''' </summary>
    Private motorsGermanySearchableFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain String with no flag: Nothing leaves the CategoryID element out, and an empty string
    ''' still writes an empty element.
    ''' </summary>
    Private categoryIDField As String
    
    Private adFormatField As Boolean
    
    Private adFormatFieldSpecified As Boolean
    
    Private freeShippingField As Boolean
    
    Private freeShippingFieldSpecified As Boolean
    
    ''' <summary>
    ''' The enum field defaults to its zero value until set. CurrencySpecified decides whether that
    ''' value is written at all, so a zero value is never sent by accident unless the flag is
    ''' raised.
    ''' </summary>
    Private currencyField As CurrencyCodeType
    
    Private currencyFieldSpecified As Boolean
    
    Private itemTypeFilterField As ItemTypeFilterCodeType
    
    Private itemTypeFilterFieldSpecified As Boolean
    
    Private storesFixedPriceField As Boolean
    
    Private storesFixedPriceFieldSpecified As Boolean
    
    Private searchTypeField As CategoryListingsSearchCodeType
    
    Private searchTypeFieldSpecified As Boolean
    
    Private orderByField As CategoryListingsOrderCodeType
    
    Private orderByFieldSpecified As Boolean
    
    ''' <summary>
    ''' Pagination, SearchLocation and ProximitySearch are nested types with no Specified flag.
    ''' Assigning Nothing removes the whole sub-element, and assigning an instance writes its own
    ''' serialized members inside it.
    ''' </summary>
    Private paginationField As PaginationType
    
    Private searchLocationField As SearchLocationType
    
    Private proximitySearchField As ProximitySearchType
    
    Private includeGetItFastItemsField As Boolean
    
    Private includeGetItFastItemsFieldSpecified As Boolean
    
    Private paymentMethodField As PaymentMethodSearchCodeType
    
    Private paymentMethodFieldSpecified As Boolean
    
    Private includeConditionField As Boolean
    
    Private includeConditionFieldSpecified As Boolean
    
    Private includeFeedbackField As Boolean
    
    Private includeFeedbackFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored and sent as a String exactly as given, with no format check here. Nothing omits the
    ''' element.
    ''' </summary>
    Private localSearchPostalCodeField As String
    
    ''' <summary>
    ''' An Integer defaults to 0, so MaxRelatedSearchKeywordsSpecified is what separates "send 0"
    ''' from "send nothing". With the flag True and the value 0, the element is written as 0.
    ''' </summary>
    Private maxRelatedSearchKeywordsField As Integer
    
    Private maxRelatedSearchKeywordsFieldSpecified As Boolean
    
    Public Property MotorsGermanySearchable() As Boolean
        Get
            Return Me.motorsGermanySearchableField
        End Get
        Set
            Me.motorsGermanySearchableField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the name pattern
    ''' "&lt;property&gt;Specified", so renaming either half of the pair breaks the link and the
    ''' value is then always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MotorsGermanySearchableSpecified() As Boolean
        Get
            Return Me.motorsGermanySearchableFieldSpecified
        End Get
        Set
            Me.motorsGermanySearchableFieldSpecified = value
        End Set
    End Property
    
    Public Property CategoryID() As String
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    Public Property AdFormat() As Boolean
        Get
            Return Me.adFormatField
        End Get
        Set
            Me.adFormatField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AdFormatSpecified() As Boolean
        Get
            Return Me.adFormatFieldSpecified
        End Get
        Set
            Me.adFormatFieldSpecified = value
        End Set
    End Property
    
    Public Property FreeShipping() As Boolean
        Get
            Return Me.freeShippingField
        End Get
        Set
            Me.freeShippingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FreeShippingSpecified() As Boolean
        Get
            Return Me.freeShippingFieldSpecified
        End Get
        Set
            Me.freeShippingFieldSpecified = value
        End Set
    End Property
    
    Public Property Currency() As CurrencyCodeType
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CurrencySpecified() As Boolean
        Get
            Return Me.currencyFieldSpecified
        End Get
        Set
            Me.currencyFieldSpecified = value
        End Set
    End Property
    
    Public Property ItemTypeFilter() As ItemTypeFilterCodeType
        Get
            Return Me.itemTypeFilterField
        End Get
        Set
            Me.itemTypeFilterField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemTypeFilterSpecified() As Boolean
        Get
            Return Me.itemTypeFilterFieldSpecified
        End Get
        Set
            Me.itemTypeFilterFieldSpecified = value
        End Set
    End Property
    
    Public Property StoresFixedPrice() As Boolean
        Get
            Return Me.storesFixedPriceField
        End Get
        Set
            Me.storesFixedPriceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StoresFixedPriceSpecified() As Boolean
        Get
            Return Me.storesFixedPriceFieldSpecified
        End Get
        Set
            Me.storesFixedPriceFieldSpecified = value
        End Set
    End Property
    
    Public Property SearchType() As CategoryListingsSearchCodeType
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
    
    Public Property OrderBy() As CategoryListingsOrderCodeType
        Get
            Return Me.orderByField
        End Get
        Set
            Me.orderByField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OrderBySpecified() As Boolean
        Get
            Return Me.orderByFieldSpecified
        End Get
        Set
            Me.orderByFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Getter and setter pass the reference straight through. Changes made to the returned object
    ''' after assignment show up in the next serialization.
    ''' </summary>
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property
    
    Public Property SearchLocation() As SearchLocationType
        Get
            Return Me.searchLocationField
        End Get
        Set
            Me.searchLocationField = value
        End Set
    End Property
    
    Public Property ProximitySearch() As ProximitySearchType
        Get
            Return Me.proximitySearchField
        End Get
        Set
            Me.proximitySearchField = value
        End Set
    End Property
    
    Public Property IncludeGetItFastItems() As Boolean
        Get
            Return Me.includeGetItFastItemsField
        End Get
        Set
            Me.includeGetItFastItemsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeGetItFastItemsSpecified() As Boolean
        Get
            Return Me.includeGetItFastItemsFieldSpecified
        End Get
        Set
            Me.includeGetItFastItemsFieldSpecified = value
        End Set
    End Property
    
    Public Property PaymentMethod() As PaymentMethodSearchCodeType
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
    
    Public Property IncludeCondition() As Boolean
        Get
            Return Me.includeConditionField
        End Get
        Set
            Me.includeConditionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeConditionSpecified() As Boolean
        Get
            Return Me.includeConditionFieldSpecified
        End Get
        Set
            Me.includeConditionFieldSpecified = value
        End Set
    End Property
    
    Public Property IncludeFeedback() As Boolean
        Get
            Return Me.includeFeedbackField
        End Get
        Set
            Me.includeFeedbackField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeFeedbackSpecified() As Boolean
        Get
            Return Me.includeFeedbackFieldSpecified
        End Get
        Set
            Me.includeFeedbackFieldSpecified = value
        End Set
    End Property
    
    Public Property LocalSearchPostalCode() As String
        Get
            Return Me.localSearchPostalCodeField
        End Get
        Set
            Me.localSearchPostalCodeField = value
        End Set
    End Property
    
    Public Property MaxRelatedSearchKeywords() As Integer
        Get
            Return Me.maxRelatedSearchKeywordsField
        End Get
        Set
            Me.maxRelatedSearchKeywordsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxRelatedSearchKeywordsSpecified() As Boolean
        Get
            Return Me.maxRelatedSearchKeywordsFieldSpecified
        End Get
        Set
            Me.maxRelatedSearchKeywordsFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Asks for feature data of a category tree. LevelLimit and ViewAllNodes use the value-plus-flag
''' pattern, while CategoryID and the FeatureID array are left out when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetCategoryFeaturesRequestType
    Inherits AbstractRequestType
    
    Private categoryIDField As String
    
    Private levelLimitField As Integer
    
    Private levelLimitFieldSpecified As Boolean
    
    Private viewAllNodesField As Boolean
    
    Private viewAllNodesFieldSpecified As Boolean
    
    Private featureIDField() As FeatureIDCodeType
    
    Public Property CategoryID() As String
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' LevelLimit defaults to 0 and is written only while LevelLimitSpecified is True. No range is
    ''' enforced here, so negative values are sent unchanged.
    ''' </summary>
    Public Property LevelLimit() As Integer
        Get
            Return Me.levelLimitField
        End Get
        Set
            Me.levelLimitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LevelLimitSpecified() As Boolean
        Get
            Return Me.levelLimitFieldSpecified
        End Get
        Set
            Me.levelLimitFieldSpecified = value
        End Set
    End Property
    
    Public Property ViewAllNodes() As Boolean
        Get
            Return Me.viewAllNodesField
        End Get
        Set
            Me.viewAllNodesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ViewAllNodesSpecified() As Boolean
        Get
            Return Me.viewAllNodesFieldSpecified
        End Get
        Set
            Me.viewAllNodesFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement on an array property writes each entry as its own FeatureID element, with no
    ''' wrapper. For example, two codes give two sibling FeatureID elements, and an empty array or
    ''' Nothing gives none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("FeatureID")>  _
    Public Property FeatureID() As FeatureIDCodeType()
        Get
            Return Me.featureIDField
        End Get
        Set
            Me.featureIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Request with a category filter and an optional modification date. The date is only written when
''' its flag is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetCategory2FinanceOfferRequestType
    Inherits AbstractRequestType
    
    Private categoryIDField As String
    
    Private lastModifiedDateField As Date
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    Public Property CategoryID() As String
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date defaults to DateTime.MinValue. Without LastModifiedDateSpecified that default is never
    ''' written. When it is written as xs:dateTime, the value's Kind decides whether a time zone
    ''' offset appears.
    ''' </summary>
    Public Property LastModifiedDate() As Date
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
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
''' Two string filters only. Either one is left out of the XML when it is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetCategory2CSRequestType
    Inherits AbstractRequestType
    
    Private categoryIDField As String
    
    Private attributeSystemVersionField As String
    
    ''' <summary>
    ''' An identical CategoryID property also appears on other request classes here. They are
    ''' separate members, so changing one does not affect the others.
    ''' </summary>
    Public Property CategoryID() As String
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    Public Property AttributeSystemVersion() As String
        Get
            Return Me.attributeSystemVersionField
        End Get
        Set
            Me.attributeSystemVersionField = value
        End Set
    End Property
End Class

''' <summary>
''' Request covering the caller's bidding activity within an optional end-time window. Every filter
''' except UserID has a presence flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetBidderListRequestType
    Inherits AbstractRequestType
    
    Private activeItemsOnlyField As Boolean
    
    Private activeItemsOnlyFieldSpecified As Boolean
    
    Private endTimeFromField As Date
    
    Private endTimeFromFieldSpecified As Boolean
    
    Private endTimeToField As Date
    
    Private endTimeToFieldSpecified As Boolean
    
    Private userIDField As String
    
    Private granularityLevelField As GranularityLevelCodeType
    
    Private granularityLevelFieldSpecified As Boolean
    
    Public Property ActiveItemsOnly() As Boolean
        Get
            Return Me.activeItemsOnlyField
        End Get
        Set
            Me.activeItemsOnlyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActiveItemsOnlySpecified() As Boolean
        Get
            Return Me.activeItemsOnlyFieldSpecified
        End Get
        Set
            Me.activeItemsOnlyFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' EndTimeFrom and EndTimeTo are flagged independently. Either bound can be sent without the
    ''' other, and nothing here checks that the start comes before the end.
    ''' </summary>
    Public Property EndTimeFrom() As Date
        Get
            Return Me.endTimeFromField
        End Get
        Set
            Me.endTimeFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndTimeFromSpecified() As Boolean
        Get
            Return Me.endTimeFromFieldSpecified
        End Get
        Set
            Me.endTimeFromFieldSpecified = value
        End Set
    End Property
    
    Public Property EndTimeTo() As Date
        Get
            Return Me.endTimeToField
        End Get
        Set
            Me.endTimeToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndTimeToSpecified() As Boolean
        Get
            Return Me.endTimeToFieldSpecified
        End Get
        Set
            Me.endTimeToFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' UserID has no flag: Nothing omits it, and any other string, empty included, is written.
    ''' </summary>
    Public Property UserID() As String
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The granularity enum is only written when GranularityLevelSpecified is True. Otherwise the
    ''' receiving side applies whatever default it uses.
    ''' </summary>
    Public Property GranularityLevel() As GranularityLevelCodeType
        Get
            Return Me.granularityLevelField
        End Get
        Set
            Me.granularityLevelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property GranularityLevelSpecified() As Boolean
        Get
            Return Me.granularityLevelFieldSpecified
        End Get
        Set
            Me.granularityLevelFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Carries two string values, FileName and FileVersion, each left out of the XML when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetAttributesXSLRequestType
    Inherits AbstractRequestType
    
    Private fileNameField As String
    
    Private fileVersionField As String
    
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    Public Property FileVersion() As String
        Get
            Return Me.fileVersionField
        End Get
        Set
            Me.fileVersionField = value
        End Set
    End Property
End Class

''' <summary>
''' Mixes three ways of making an element optional: a flag-free String, a repeated Integer array, a
''' default-valued Boolean and a flagged Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetAttributesCSRequestType
    Inherits AbstractRequestType
    
    Private attributeSystemVersionField As String
    
    ''' <summary>
    ''' AttributeSetID has no XmlElement on its field, but the attribute on the property applies.
    ''' Each Integer is written as a separate sibling AttributeSetID element, and Nothing writes
    ''' none.
    ''' </summary>
    Private attributeSetIDField() As Integer
    
    ''' <summary>
    ''' The initializer matches the DefaultValue(False) on the property. Keeping the two equal means
    ''' a new instance writes no element for this field.
    ''' </summary>
    Private includeCategoryMappingDetailsField As Boolean = false
    
    Private digitalDeliveryField As Boolean
    
    Private digitalDeliveryFieldSpecified As Boolean
    
    Public Property AttributeSystemVersion() As String
        Get
            Return Me.attributeSystemVersionField
        End Get
        Set
            Me.attributeSystemVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("AttributeSetID")>  _
    Public Property AttributeSetID() As Integer()
        Get
            Return Me.attributeSetIDField
        End Get
        Set
            Me.attributeSetIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DefaultValue lets XmlSerializer skip the element whenever the value equals False, so only
    ''' True is ever written. When the element is absent on read, the field keeps its initial False.
    ''' </summary>
    <System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property IncludeCategoryMappingDetails() As Boolean
        Get
            Return Me.includeCategoryMappingDetailsField
        End Get
        Set
            Me.includeCategoryMappingDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DigitalDelivery uses a Specified flag instead of a default. This lets an explicit False be
    ''' sent, which the DefaultValue approach above cannot do.
    ''' </summary>
    Public Property DigitalDelivery() As Boolean
        Get
            Return Me.digitalDeliveryField
        End Get
        Set
            Me.digitalDeliveryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DigitalDeliverySpecified() As Boolean
        Get
            Return Me.digitalDeliveryFieldSpecified
        End Get
        Set
            Me.digitalDeliveryFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Declares no members of its own, so its XML holds only what AbstractRequestType contributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetApiAccessRulesRequestType
    Inherits AbstractRequestType
    
End Class

''' <summary>
''' Names one item and optionally a call mode and a summary switch. The two value-type options each
''' have a Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetAllBiddersRequestType
    Inherits AbstractRequestType
    
    Private itemIDField As String
    
    Private callModeField As GetAllBiddersModeCodeType
    
    Private callModeFieldSpecified As Boolean
    
    Private includeBiddingSummaryField As Boolean
    
    Private includeBiddingSummaryFieldSpecified As Boolean
    
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The mode enum starts at its zero value and is written only when CallModeSpecified is True.
    ''' </summary>
    Public Property CallMode() As GetAllBiddersModeCodeType
        Get
            Return Me.callModeField
        End Get
        Set
            Me.callModeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CallModeSpecified() As Boolean
        Get
            Return Me.callModeFieldSpecified
        End Get
        Set
            Me.callModeFieldSpecified = value
        End Set
    End Property
    
    Public Property IncludeBiddingSummary() As Boolean
        Get
            Return Me.includeBiddingSummaryField
        End Get
        Set
            Me.includeBiddingSummaryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeBiddingSummarySpecified() As Boolean
        Get
            Return Me.includeBiddingSummaryFieldSpecified
        End Get
        Set
            Me.includeBiddingSummaryFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Single-field request: ItemID is written when non-Nothing and left out otherwise.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetAdFormatLeadsRequestType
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
''' Single-field request whose SecretID string is written when set and left out when Nothing. The
''' class does no processing of the value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class FetchTokenRequestType
    Inherits AbstractRequestType
    
    Private secretIDField As String
    
    Public Property SecretID() As String
        Get
            Return Me.secretIDField
        End Get
        Set
            Me.secretIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies an item by ItemID and optionally SellerInventoryID, with an optional reason enum
''' guarded by EndingReasonSpecified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class EndItemRequestType
    Inherits AbstractRequestType
    
    Private itemIDField As String
    
    Private endingReasonField As EndReasonCodeType
    
    Private endingReasonFieldSpecified As Boolean
    
    Private sellerInventoryIDField As String
    
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without EndingReasonSpecified, the reason's zero value stays unsent even though the field
    ''' always holds some value.
    ''' </summary>
    Public Property EndingReason() As EndReasonCodeType
        Get
            Return Me.endingReasonField
        End Get
        Set
            Me.endingReasonField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndingReasonSpecified() As Boolean
        Get
            Return Me.endingReasonFieldSpecified
        End Get
        Set
            Me.endingReasonFieldSpecified = value
        End Set
    End Property
    
    Public Property SellerInventoryID() As String
        Get
            Return Me.sellerInventoryIDField
        End Get
        Set
            Me.sellerInventoryIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Lists identifiers in two independent collections, each serialized under its own wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class DeleteMyMessagesRequestType
    Inherits AbstractRequestType
    
    Private alertIDsField() As String
    
    Private messageIDsField() As String
    
    ''' <summary>
    ''' XmlArrayItem turns the array into an AlertIDs wrapper holding one AlertID child per entry,
    ''' for example three IDs give three AlertID children inside a single AlertIDs element.
    ''' IsNullable False means Nothing entries get no xsi:nil marker.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("AlertID", IsNullable:=false)>  _
    Public Property AlertIDs() As String()
        Get
            Return Me.alertIDsField
        End Get
        Set
            Me.alertIDsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper layout as AlertIDs, with MessageID children. A Nothing array leaves out the
    ''' whole MessageIDs wrapper, while an empty array writes the wrapper with no children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("MessageID", IsNullable:=false)>  _
    Public Property MessageIDs() As String()
        Get
            Return Me.messageIDsField
        End Get
        Set
            Me.messageIDsField = value
        End Set
    End Property
End Class
