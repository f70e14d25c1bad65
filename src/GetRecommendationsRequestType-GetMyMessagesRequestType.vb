' Defines request classes that XmlSerializer writes as XML elements in the namespace named on each
' class, one class per call, each deriving from AbstractRequestType. Each class only holds state:
' private fields behind public properties that store and return values with no checks, so every
' value is serialized exactly as the caller left it. Each value-type member (Integer, Long,
' Boolean, Date or enum) is paired with an XmlIgnore'd ...Specified flag, which the serializer
' reads to decide whether to write the element. String, array and object members are left out when
' they are Nothing. Callers fill a request, set the flag for each value-type member they mean to
' send, then pass the object to the serializer.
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
Public Class GetRecommendationsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' XmlSerializer writes the members inherited from AbstractRequestType first, then these public
    ''' properties; private fields are never written themselves. ListingFlow is an enum, so it
    ''' starts at the enum's zero value and is written only when ListingFlowSpecified is True.
    ''' </summary>
    Private listingFlowField As ListingFlowCodeType
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with ListingFlow by name, so it must stay named
    ''' ListingFlowSpecified. On reading, the serializer sets it to True when a ListingFlow element
    ''' is present, which tells an absent element apart from one holding the zero value.
    ''' </summary>
    Private listingFlowFieldSpecified As Boolean
    
    ''' <summary>
    ''' Item is a reference type, so Nothing means no Item element is written and no Specified flag
    ''' is needed.
    ''' </summary>
    Private itemField As ItemType
    
    ''' <summary>
    ''' Like Item, this member is left out of the XML while it is Nothing.
    ''' </summary>
    Private externalProductIDField As ExternalProductIDType
    
    ''' <summary>
    ''' Because of the XmlElement attribute on ModifiedFields, each entry becomes its own
    ''' ModifiedFields element with no wrapper. For example, three entries give three sibling
    ''' elements, while Nothing or an empty array gives none.
    ''' </summary>
    Private modifiedFieldsField() As ModifiedFieldType
    
    ''' <summary>
    ''' This uses the same flat layout as ModifiedFields, one RecommendationEngine element per
    ''' entry, written as the name its enum type maps that value to. On reading, text that matches
    ''' no member of the enum makes XmlSerializer throw.
    ''' </summary>
    Private recommendationEngineField() As RecommendationEngineCodeType
    
    ''' <summary>
    ''' Nothing omits the Query element, but an empty string still writes an empty Query element.
    ''' </summary>
    Private queryField As String
    
    '''<remarks/>
    Public Property ListingFlow() As ListingFlowCodeType
        Get
            Return Me.listingFlowField
        End Get
        Set
            Me.listingFlowField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ListingFlowSpecified() As Boolean
        Get
            Return Me.listingFlowFieldSpecified
        End Get
        Set
            ' Setting ListingFlow alone does not send it. For example, assigning ListingFlow while
            ' this flag stays False writes no ListingFlow element at all.
            Me.listingFlowFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Item() As ItemType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExternalProductID() As ExternalProductIDType
        Get
            Return Me.externalProductIDField
        End Get
        Set
            Me.externalProductIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ModifiedFields")>  _
    Public Property ModifiedFields() As ModifiedFieldType()
        Get
            Return Me.modifiedFieldsField
        End Get
        Set
            ' The setter stores the caller's array reference itself, so changing that array's
            ' entries later changes what this request serializes.
            Me.modifiedFieldsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RecommendationEngine")>  _
    Public Property RecommendationEngine() As RecommendationEngineCodeType()
        Get
            Return Me.recommendationEngineField
        End Get
        Set
            Me.recommendationEngineField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetPromotionRulesRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' ItemID and StoreCategoryID are independent members. This class does not require that only
    ''' one, or at least one, of them is set.
    ''' </summary>
    Private itemIDField As String
    
    ''' <summary>
    ''' This Integer starts at 0. While StoreCategoryIDSpecified is False, no element is written
    ''' whatever value is stored; once the flag is True, even a 0 is sent as a real value.
    ''' </summary>
    Private storeCategoryIDField As Integer
    
    ''' <summary>
    ''' For example, StoreCategoryID = 42 with this flag True writes a StoreCategoryID element
    ''' containing 42, while the flag left False drops the element even though 42 is stored.
    ''' </summary>
    Private storeCategoryIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' This enum follows the same Specified rule as StoreCategoryID, so its zero value and an
    ''' unsent element differ only by PromotionMethodSpecified.
    ''' </summary>
    Private promotionMethodField As PromotionMethodCodeType
    
    Private promotionMethodFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StoreCategoryID() As Integer
        Get
            Return Me.storeCategoryIDField
        End Get
        Set
            Me.storeCategoryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StoreCategoryIDSpecified() As Boolean
        Get
            Return Me.storeCategoryIDFieldSpecified
        End Get
        Set
            Me.storeCategoryIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PromotionMethod() As PromotionMethodCodeType
        Get
            Return Me.promotionMethodField
        End Get
        Set
            Me.promotionMethodField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PromotionMethodSpecified() As Boolean
        Get
            Return Me.promotionMethodFieldSpecified
        End Get
        Set
            Me.promotionMethodFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetProductSellingPagesRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' UseCase is gated by UseCaseSpecified, while Product needs no flag because an array can be
    ''' Nothing.
    ''' </summary>
    Private useCaseField As ProductUseCaseCodeType
    
    Private useCaseFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each ProductType entry is written as a separate Product element. Nothing or an empty array
    ''' writes none.
    ''' </summary>
    Private productField() As ProductType
    
    '''<remarks/>
    Public Property UseCase() As ProductUseCaseCodeType
        Get
            Return Me.useCaseField
        End Get
        Set
            Me.useCaseField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseCaseSpecified() As Boolean
        Get
            Return Me.useCaseFieldSpecified
        End Get
        Set
            Me.useCaseFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Product")>  _
    Public Property Product() As ProductType()
        Get
            Return Me.productField
        End Get
        Set
            Me.productField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetProductSearchResultsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' This is the only member of the class. The entries become repeated ProductSearch elements, so
    ''' while it is Nothing the request carries only its AbstractRequestType members.
    ''' </summary>
    Private productSearchField() As ProductSearchType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ProductSearch")>  _
    Public Property ProductSearch() As ProductSearchType()
        Get
            Return Me.productSearchField
        End Get
        Set
            Me.productSearchField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetProductSearchPageRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' This String is written whenever it is not Nothing, so it needs no Specified flag.
    ''' </summary>
    Private attributeSystemVersionField As String
    
    ''' <summary>
    ''' This Integer array has no Specified flag; how many elements appear depends on the array
    ''' length. For example, {1, 2} writes two AttributeSetID elements holding 1 and 2.
    ''' </summary>
    Private attributeSetIDField() As Integer
    
    '''<remarks/>
    Public Property AttributeSystemVersion() As String
        Get
            Return Me.attributeSystemVersionField
        End Get
        Set
            Me.attributeSystemVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AttributeSetID")>  _
    Public Property AttributeSetID() As Integer()
        Get
            Return Me.attributeSetIDField
        End Get
        Set
            Me.attributeSetIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetProductFinderXSLRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Both members of this class are strings, so it has no Specified flags, and each element is
    ''' written only when its string is not Nothing.
    ''' </summary>
    Private fileNameField As String
    
    Private fileVersionField As String
    
    '''<remarks/>
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FileVersion() As String
        Get
            Return Me.fileVersionField
        End Get
        Set
            Me.fileVersionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetProductFinderRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' This class has the same shape as GetProductSearchPageRequestType: a version string plus a
    ''' flat Integer list, here written as ProductFinderID elements.
    ''' </summary>
    Private attributeSystemVersionField As String
    
    ''' <summary>
    ''' Each entry becomes one ProductFinderID element; an empty array writes no elements, just as
    ''' Nothing does.
    ''' </summary>
    Private productFinderIDField() As Integer
    
    '''<remarks/>
    Public Property AttributeSystemVersion() As String
        Get
            Return Me.attributeSystemVersionField
        End Get
        Set
            Me.attributeSystemVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ProductFinderID")>  _
    Public Property ProductFinderID() As Integer()
        Get
            Return Me.productFinderIDField
        End Get
        Set
            Me.productFinderIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetProductFamilyMembersRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' This uses the same layout as GetProductSearchResultsRequestType, and within these classes
    ''' the two types differ only in their type names.
    ''' </summary>
    Private productSearchField() As ProductSearchType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ProductSearch")>  _
    Public Property ProductSearch() As ProductSearchType()
        Get
            Return Me.productSearchField
        End Get
        Set
            Me.productSearchField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetPopularKeywordsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Each string in this array becomes one CategoryID element with no wrapper element around
    ''' them.
    ''' </summary>
    Private categoryIDField() As String
    
    ''' <summary>
    ''' This Boolean needs its own Specified flag because False is a real value. It is written as
    ''' false only when IncludeChildCategoriesSpecified is True; otherwise the element is left out.
    ''' </summary>
    Private includeChildCategoriesField As Boolean
    
    Private includeChildCategoriesFieldSpecified As Boolean
    
    ''' <summary>
    ''' The count has no range check. Zero or negative values are stored and written as they are
    ''' whenever MaxKeywordsRetrievedSpecified is True.
    ''' </summary>
    Private maxKeywordsRetrievedField As Integer
    
    Private maxKeywordsRetrievedFieldSpecified As Boolean
    
    ''' <summary>
    ''' These paging settings are an object, so they are omitted while Nothing.
    ''' </summary>
    Private paginationField As PaginationType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CategoryID")>  _
    Public Property CategoryID() As String()
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IncludeChildCategories() As Boolean
        Get
            Return Me.includeChildCategoriesField
        End Get
        Set
            Me.includeChildCategoriesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeChildCategoriesSpecified() As Boolean
        Get
            Return Me.includeChildCategoriesFieldSpecified
        End Get
        Set
            Me.includeChildCategoriesFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxKeywordsRetrieved() As Integer
        Get
            Return Me.maxKeywordsRetrievedField
        End Get
        Set
            Me.maxKeywordsRetrievedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxKeywordsRetrievedSpecified() As Boolean
        Get
            Return Me.maxKeywordsRetrievedFieldSpecified
        End Get
        Set
            Me.maxKeywordsRetrievedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetPictureManagerOptionsRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetPictureManagerDetailsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' This is an Integer folder ID. A 0 is written only if FolderIDSpecified is True, so "flag
    ''' unset" and "folder 0" produce different XML.
    ''' </summary>
    Private folderIDField As Integer
    
    Private folderIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' The value is stored as a plain string; nothing here parses it or checks that it is a URL.
    ''' </summary>
    Private pictureURLField As String
    
    ''' <summary>
    ''' This enum is gated by PictureManagerDetailLevelSpecified, like the other value-type members.
    ''' </summary>
    Private pictureManagerDetailLevelField As PictureManagerDetailLevelCodeType
    
    Private pictureManagerDetailLevelFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property FolderID() As Integer
        Get
            Return Me.folderIDField
        End Get
        Set
            Me.folderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FolderIDSpecified() As Boolean
        Get
            Return Me.folderIDFieldSpecified
        End Get
        Set
            Me.folderIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PictureURL() As String
        Get
            Return Me.pictureURLField
        End Get
        Set
            Me.pictureURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PictureManagerDetailLevel() As PictureManagerDetailLevelCodeType
        Get
            Return Me.pictureManagerDetailLevelField
        End Get
        Set
            Me.pictureManagerDetailLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PictureManagerDetailLevelSpecified() As Boolean
        Get
            Return Me.pictureManagerDetailLevelFieldSpecified
        End Get
        Set
            Me.pictureManagerDetailLevelFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetOrdersRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Because of XmlArrayItem, this is written as an OrderIDArray wrapper with one OrderID child
    ''' per entry; for example, {"1","2"} gives two OrderID children. Nothing omits the wrapper,
    ''' while an empty array writes an empty wrapper. IsNullable:=false keeps Nothing entries out of
    ''' the list rather than marking them nil.
    ''' </summary>
    Private orderIDArrayField() As String
    
    ''' <summary>
    ''' A Date starts at Date.MinValue. If CreateTimeFromSpecified is set True without assigning
    ''' this, that minimum date is what gets sent.
    ''' </summary>
    Private createTimeFromField As Date
    
    ''' <summary>
    ''' Each end of the creation-time range has its own flag, so a caller can send only a start,
    ''' only an end, both or neither. Nothing here checks that the start comes before the end.
    ''' </summary>
    Private createTimeFromFieldSpecified As Boolean
    
    ''' <summary>
    ''' The Kind of the stored Date decides whether XmlSerializer adds a UTC marker, a local offset
    ''' or no offset to the dateTime text it writes.
    ''' </summary>
    Private createTimeToField As Date
    
    Private createTimeToFieldSpecified As Boolean
    
    ''' <summary>
    ''' OrderRole, OrderStatus and ListingType are enums. Each is written only when its own
    ''' Specified flag is True, whatever value it holds.
    ''' </summary>
    Private orderRoleField As TradingRoleCodeType
    
    Private orderRoleFieldSpecified As Boolean
    
    Private orderStatusField As OrderStatusCodeType
    
    Private orderStatusFieldSpecified As Boolean
    
    Private listingTypeField As ListingTypeCodeType
    
    Private listingTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' These paging settings are left out while Nothing.
    ''' </summary>
    Private paginationField As PaginationType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("OrderID", IsNullable:=false)>  _
    Public Property OrderIDArray() As String()
        Get
            Return Me.orderIDArrayField
        End Get
        Set
            ' The caller's array reference is kept as it is, so later edits to that array show up
            ' when this request is serialized.
            Me.orderIDArrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreateTimeFrom() As Date
        Get
            Return Me.createTimeFromField
        End Get
        Set
            Me.createTimeFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreateTimeFromSpecified() As Boolean
        Get
            Return Me.createTimeFromFieldSpecified
        End Get
        Set
            Me.createTimeFromFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreateTimeTo() As Date
        Get
            Return Me.createTimeToField
        End Get
        Set
            Me.createTimeToField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreateTimeToSpecified() As Boolean
        Get
            Return Me.createTimeToFieldSpecified
        End Get
        Set
            Me.createTimeToFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderRole() As TradingRoleCodeType
        Get
            Return Me.orderRoleField
        End Get
        Set
            Me.orderRoleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OrderRoleSpecified() As Boolean
        Get
            Return Me.orderRoleFieldSpecified
        End Get
        Set
            Me.orderRoleFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderStatus() As OrderStatusCodeType
        Get
            Return Me.orderStatusField
        End Get
        Set
            Me.orderStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OrderStatusSpecified() As Boolean
        Get
            Return Me.orderStatusFieldSpecified
        End Get
        Set
            Me.orderStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ListingType() As ListingTypeCodeType
        Get
            Return Me.listingTypeField
        End Get
        Set
            Me.listingTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ListingTypeSpecified() As Boolean
        Get
            Return Me.listingTypeFieldSpecified
        End Get
        Set
            Me.listingTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetOrderTransactionsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' This is a wrapper-style array: each ItemTransactionIDType entry is written as an
    ''' ItemTransactionID child of an ItemTransactionIDArray element, and Nothing entries are
    ''' skipped.
    ''' </summary>
    Private itemTransactionIDArrayField() As ItemTransactionIDType
    
    ''' <summary>
    ''' This uses the same wrapper layout and IsNullable:=false rule as OrderIDArray in
    ''' GetOrdersRequestType. Both arrays may be set at once; this class does not make them
    ''' exclusive.
    ''' </summary>
    Private orderIDArrayField() As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("ItemTransactionID", IsNullable:=false)>  _
    Public Property ItemTransactionIDArray() As ItemTransactionIDType()
        Get
            Return Me.itemTransactionIDArrayField
        End Get
        Set
            Me.itemTransactionIDArrayField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("OrderID", IsNullable:=false)>  _
    Public Property OrderIDArray() As String()
        Get
            Return Me.orderIDArrayField
        End Get
        Set
            Me.orderIDArrayField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetNotificationsUsageRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' StartTime and EndTime each have their own Specified flag, so the range can be open on either
    ''' side. The code never checks that StartTime comes before EndTime.
    ''' </summary>
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    Private endTimeField As Date
    
    Private endTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' ItemID is a string, written whenever it is not Nothing, independent of the two time flags.
    ''' </summary>
    Private itemIDField As String
    
    '''<remarks/>
    Public Property StartTime() As Date
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            ' XmlSerializer reads this flag by name, so renaming it or StartTime breaks the
            ' pairing between them.
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndTime() As Date
        Get
            Return Me.endTimeField
        End Get
        Set
            Me.endTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndTimeSpecified() As Boolean
        Get
            Return Me.endTimeFieldSpecified
        End Get
        Set
            Me.endTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetNotificationPreferencesRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' This is the only member. With PreferenceLevelSpecified False, the request serializes with
    ''' only its AbstractRequestType members, whatever PreferenceLevel holds.
    ''' </summary>
    Private preferenceLevelField As NotificationRoleCodeType
    
    Private preferenceLevelFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property PreferenceLevel() As NotificationRoleCodeType
        Get
            Return Me.preferenceLevelField
        End Get
        Set
            Me.preferenceLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PreferenceLevelSpecified() As Boolean
        Get
            Return Me.preferenceLevelFieldSpecified
        End Get
        Set
            Me.preferenceLevelFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetMyeBaySellingRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' The four list settings share the type ItemListCustomizationType. Each list element is
    ''' written only when its property is not Nothing, so only the lists set here appear in the XML.
    ''' </summary>
    Private scheduledListField As ItemListCustomizationType
    
    Private activeListField As ItemListCustomizationType
    
    Private soldListField As ItemListCustomizationType
    
    Private unsoldListField As ItemListCustomizationType
    
    '''<remarks/>
    Public Property ScheduledList() As ItemListCustomizationType
        Get
            Return Me.scheduledListField
        End Get
        Set
            Me.scheduledListField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ActiveList() As ItemListCustomizationType
        Get
            Return Me.activeListField
        End Get
        Set
            Me.activeListField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SoldList() As ItemListCustomizationType
        Get
            Return Me.soldListField
        End Get
        Set
            Me.soldListField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UnsoldList() As ItemListCustomizationType
        Get
            Return Me.unsoldListField
        End Get
        Set
            Me.unsoldListField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetMyeBayRemindersRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Both reminder settings have the same type. Either, both or neither may be set, and Nothing
    ''' omits the element.
    ''' </summary>
    Private buyingRemindersField As ReminderCustomizationType
    
    Private sellingRemindersField As ReminderCustomizationType
    
    '''<remarks/>
    Public Property BuyingReminders() As ReminderCustomizationType
        Get
            Return Me.buyingRemindersField
        End Get
        Set
            Me.buyingRemindersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellingReminders() As ReminderCustomizationType
        Get
            Return Me.sellingRemindersField
        End Get
        Set
            Me.sellingRemindersField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetMyeBayBuyingRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' This class holds five list settings of type ItemListCustomizationType and three selections
    ''' of type MyeBaySelectionType. All are reference types, so there are no Specified flags and
    ''' presence depends only on Nothing.
    ''' </summary>
    Private watchListField As ItemListCustomizationType
    
    Private bidListField As ItemListCustomizationType
    
    Private bestOfferListField As ItemListCustomizationType
    
    Private wonListField As ItemListCustomizationType
    
    Private lostListField As ItemListCustomizationType
    
    Private favoriteSearchesField As MyeBaySelectionType
    
    Private favoriteSellersField As MyeBaySelectionType
    
    Private secondChanceOfferField As MyeBaySelectionType
    
    '''<remarks/>
    Public Property WatchList() As ItemListCustomizationType
        Get
            Return Me.watchListField
        End Get
        Set
            Me.watchListField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BidList() As ItemListCustomizationType
        Get
            Return Me.bidListField
        End Get
        Set
            Me.bidListField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BestOfferList() As ItemListCustomizationType
        Get
            Return Me.bestOfferListField
        End Get
        Set
            Me.bestOfferListField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WonList() As ItemListCustomizationType
        Get
            Return Me.wonListField
        End Get
        Set
            Me.wonListField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LostList() As ItemListCustomizationType
        Get
            Return Me.lostListField
        End Get
        Set
            Me.lostListField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FavoriteSearches() As MyeBaySelectionType
        Get
            Return Me.favoriteSearchesField
        End Get
        Set
            Me.favoriteSearchesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FavoriteSellers() As MyeBaySelectionType
        Get
            Return Me.favoriteSellersField
        End Get
        Set
            Me.favoriteSellersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SecondChanceOffer() As MyeBaySelectionType
        Get
            Return Me.secondChanceOfferField
        End Get
        Set
            Me.secondChanceOfferField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetMyeBayRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Each of the four sort enums has its own Specified flag. For example, WatchSort set with
    ''' WatchSortSpecified False writes no WatchSort element.
    ''' </summary>
    Private biddingSortField As ItemSortTypeCodeType
    
    Private biddingSortFieldSpecified As Boolean
    
    Private lostSortField As ItemSortTypeCodeType
    
    Private lostSortFieldSpecified As Boolean
    
    ''' <summary>
    ''' This Integer limit has no range check. It is sent only when MaxItemsPerListSpecified is
    ''' True, so a 0 left with that flag True is sent as 0.
    ''' </summary>
    Private maxItemsPerListField As Integer
    
    Private maxItemsPerListFieldSpecified As Boolean
    
    ''' <summary>
    ''' This follows the same rule as MaxItemsPerList: the stored day count goes out unchecked
    ''' whenever its flag is True.
    ''' </summary>
    Private maxItemAgeInDaysField As Integer
    
    Private maxItemAgeInDaysFieldSpecified As Boolean
    
    Private watchSortField As ItemSortTypeCodeType
    
    Private watchSortFieldSpecified As Boolean
    
    Private wonSortField As ItemSortTypeCodeType
    
    Private wonSortFieldSpecified As Boolean
    
    Private favoriteSearchesField As MyeBaySelectionType
    
    Private favoriteSellersField As MyeBaySelectionType
    
    ''' <summary>
    ''' This property is named SecondChanceOffers, plural, while GetMyeBayBuyingRequestType uses
    ''' SecondChanceOffer. The property name sets the element name, so the two classes write
    ''' differently named elements.
    ''' </summary>
    Private secondChanceOffersField As MyeBaySelectionType
    
    '''<remarks/>
    Public Property BiddingSort() As ItemSortTypeCodeType
        Get
            Return Me.biddingSortField
        End Get
        Set
            Me.biddingSortField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BiddingSortSpecified() As Boolean
        Get
            Return Me.biddingSortFieldSpecified
        End Get
        Set
            Me.biddingSortFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LostSort() As ItemSortTypeCodeType
        Get
            Return Me.lostSortField
        End Get
        Set
            Me.lostSortField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LostSortSpecified() As Boolean
        Get
            Return Me.lostSortFieldSpecified
        End Get
        Set
            Me.lostSortFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxItemsPerList() As Integer
        Get
            Return Me.maxItemsPerListField
        End Get
        Set
            Me.maxItemsPerListField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxItemsPerListSpecified() As Boolean
        Get
            Return Me.maxItemsPerListFieldSpecified
        End Get
        Set
            Me.maxItemsPerListFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxItemAgeInDays() As Integer
        Get
            Return Me.maxItemAgeInDaysField
        End Get
        Set
            Me.maxItemAgeInDaysField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxItemAgeInDaysSpecified() As Boolean
        Get
            Return Me.maxItemAgeInDaysFieldSpecified
        End Get
        Set
            Me.maxItemAgeInDaysFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WatchSort() As ItemSortTypeCodeType
        Get
            Return Me.watchSortField
        End Get
        Set
            Me.watchSortField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WatchSortSpecified() As Boolean
        Get
            Return Me.watchSortFieldSpecified
        End Get
        Set
            Me.watchSortFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WonSort() As ItemSortTypeCodeType
        Get
            Return Me.wonSortField
        End Get
        Set
            Me.wonSortField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WonSortSpecified() As Boolean
        Get
            Return Me.wonSortFieldSpecified
        End Get
        Set
            Me.wonSortFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FavoriteSearches() As MyeBaySelectionType
        Get
            Return Me.favoriteSearchesField
        End Get
        Set
            Me.favoriteSearchesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FavoriteSellers() As MyeBaySelectionType
        Get
            Return Me.favoriteSellersField
        End Get
        Set
            Me.favoriteSellersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SecondChanceOffers() As MyeBaySelectionType
        Get
            Return Me.secondChanceOffersField
        End Get
        Set
            Me.secondChanceOffersField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetMyMessagesRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' AlertIDs and MessageIDs use the wrapper layout: an AlertIDs element with AlertID children
    ''' and a MessageIDs element with MessageID children, with Nothing entries skipped under
    ''' IsNullable:=false.
    ''' </summary>
    Private alertIDsField() As String
    
    ''' <summary>
    ''' Both ID lists may be set at once or left Nothing; an empty array still writes an empty
    ''' MessageIDs wrapper.
    ''' </summary>
    Private messageIDsField() As String
    
    ''' <summary>
    ''' FolderID is a Long here, unlike the Integer FolderID in GetPictureManagerDetailsRequestType,
    ''' so IDs above 2147483647 fit. It is sent only when FolderIDSpecified is True.
    ''' </summary>
    Private folderIDField As Long
    
    Private folderIDFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("AlertID", IsNullable:=false)>  _
    Public Property AlertIDs() As String()
        Get
            Return Me.alertIDsField
        End Get
        Set
            Me.alertIDsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("MessageID", IsNullable:=false)>  _
    Public Property MessageIDs() As String()
        Get
            Return Me.messageIDsField
        End Get
        Set
            Me.messageIDsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FolderID() As Long
        Get
            Return Me.folderIDField
        End Get
        Set
            Me.folderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FolderIDSpecified() As Boolean
        Get
            Return Me.folderIDFieldSpecified
        End Get
        Set
            ' XmlSerializer sets this True when it reads a FolderID element, so after
            ' deserialization it shows whether a folder was actually present, including folder 0.
            Me.folderIDFieldSpecified = value
        End Set
    End Property
End Class
