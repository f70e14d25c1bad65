' Request payloads for several remote calls, each a class deriving from AbstractRequestType that
' only stores values behind pass-through properties and leaves all behaviour to
' System.Xml.Serialization. A caller fills one object and hands it to a serializer, which writes
' each public property as a child element after the inherited ones. Each value-typed member has an
' XmlIgnore companion ending in Specified: the value is written only while that flag is True, and
' reading sets the flag when the element appeared. String, array and object members are omitted
' when Nothing. No setter validates or links members, so set each value and its flag together.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Serializable lets runtime formatters copy every private field, the Specified flags included.
''' DebuggerStepThrough makes the debugger step over these accessors. XmlType assigns the urn
''' namespace in which the serializer qualifies this type and its member elements, so the string has
''' to match what the other side expects exactly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSellerListRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Written as a UserID element whenever it is not Nothing; an empty string still produces an
    ''' empty element, so only Nothing leaves the element out.
    ''' </summary>
    Private userIDField As String
    
    ''' <summary>
    ''' Object-valued, so there is no Specified flag; assigning Nothing is the only way to keep
    ''' MotorsDealerUsers out of the request.
    ''' </summary>
    Private motorsDealerUsersField As UserIDArrayType
    
    ''' <summary>
    ''' A Date can't be Nothing, so this holds Date.MinValue until assigned and is written only
    ''' while endTimeFromFieldSpecified is True.
    ''' </summary>
    Private endTimeFromField As Date
    
    ''' <summary>
    ''' Starts False, so a fresh object sends no EndTimeFrom even after its date is set, until this
    ''' flag is set as well.
    ''' </summary>
    Private endTimeFromFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with its own flag in the same way; nothing here compares it with endTimeFromField, so
    ''' a To earlier than From is sent exactly as given.
    ''' </summary>
    Private endTimeToField As Date
    
    Private endTimeToFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer defaults to 0, which is why a separate flag is needed: with the flag False no Sort
    ''' element appears, so an explicit 0 can be told apart from no sort value at all.
    ''' </summary>
    Private sortField As Integer
    
    Private sortFieldSpecified As Boolean
    
    ''' <summary>
    ''' Start-time window, stored and flagged like the end-time pair above and with the same lack of
    ''' any ordering check.
    ''' </summary>
    Private startTimeFromField As Date
    
    Private startTimeFromFieldSpecified As Boolean
    
    Private startTimeToField As Date
    
    Private startTimeToFieldSpecified As Boolean
    
    ''' <summary>
    ''' PaginationType is a class, so Nothing omits the element and an assigned object is written as
    ''' a nested element built from its own members.
    ''' </summary>
    Private paginationField As PaginationType
    
    ''' <summary>
    ''' An enum field starts at the enum's default member; without its flag that default is never
    ''' sent.
    ''' </summary>
    Private granularityLevelField As GranularityLevelCodeType
    
    Private granularityLevelFieldSpecified As Boolean
    
    ''' <summary>
    ''' String array exposed through SKUArray; the attribute on that property decides how the
    ''' entries are laid out in XML.
    ''' </summary>
    Private sKUArrayField() As String
    
    ''' <summary>
    ''' For a Boolean, False is both the default and a real value, so only the companion flag
    ''' separates sending false from sending nothing.
    ''' </summary>
    Private includeWatchCountField As Boolean
    
    Private includeWatchCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain getter and setter with no copying, trimming or checking; the string is written exactly
    ''' as stored.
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
    ''' The field keeps the caller's instance itself, so changing that instance after assignment
    ''' changes what will be serialized.
    ''' </summary>
    Public Property MotorsDealerUsers() As UserIDArrayType
        Get
            Return Me.motorsDealerUsersField
        End Get
        Set
            Me.motorsDealerUsersField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting the date does not touch EndTimeFromSpecified; a caller that assigns the value but
    ''' not the flag sends a request without this element.
    ''' </summary>
    Public Property EndTimeFrom() As Date
        Get
            Return Me.endTimeFromField
        End Get
        Set
            Me.endTimeFromField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, while the serializer still finds it by the
    ''' name EndTimeFrom plus Specified, so renaming either property alone breaks the pairing
    ''' without any error.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndTimeFromSpecified() As Boolean
        Get
            Return Me.endTimeFromFieldSpecified
        End Get
        Set
            Me.endTimeFromFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer writes a Date as xs:dateTime text whose zone suffix follows the value's Kind:
    ''' a Utc value ends in Z, a Local value carries the machine's offset and an Unspecified value
    ''' has no suffix.
    ''' </summary>
    Public Property EndTimeTo() As Date
        Get
            Return Me.endTimeToField
        End Get
        Set
            Me.endTimeToField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With EndTimeTo assigned and this flag True the element is written; set the flag back to
    ''' False and the element is dropped while the date stays in the field.
    ''' </summary>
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
    ''' Sort = 3 with SortSpecified False yields no Sort element; setting SortSpecified True yields
    ''' a Sort element containing 3. No range check is made, so negative numbers pass through
    ''' unchanged.
    ''' </summary>
    Public Property Sort() As Integer
        Get
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property
    
    ''' <summary>
    ''' On deserializing, a Sort element present in the XML sets this True; when absent it stays
    ''' False and Sort stays 0.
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
    
    ''' <summary>
    ''' Same Date rules as EndTimeFrom: the value is only sent when StartTimeFromSpecified is True.
    ''' </summary>
    Public Property StartTimeFrom() As Date
        Get
            Return Me.startTimeFromField
        End Get
        Set
            Me.startTimeFromField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for StartTimeFrom; False by default, and setting it True with an unassigned date would
    ''' send Date.MinValue.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeFromSpecified() As Boolean
        Get
            Return Me.startTimeFromFieldSpecified
        End Get
        Set
            Me.startTimeFromFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Upper bound of the start window; no comparison with StartTimeFrom is made anywhere in this
    ''' class.
    ''' </summary>
    Public Property StartTimeTo() As Date
        Get
            Return Me.startTimeToField
        End Get
        Set
            Me.startTimeToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeToSpecified() As Boolean
        Get
            Return Me.startTimeToFieldSpecified
        End Get
        Set
            Me.startTimeToFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored PaginationType reference, so edits made through the returned object alter
    ''' this request directly.
    ''' </summary>
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer writes the enum as its text name, not its number, and only while
    ''' GranularityLevelSpecified is True.
    ''' </summary>
    Public Property GranularityLevel() As GranularityLevelCodeType
        Get
            Return Me.granularityLevelField
        End Get
        Set
            Me.granularityLevelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Companion flag for GranularityLevel; reading an XML document that lacks the element leaves
    ''' it False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property GranularityLevelSpecified() As Boolean
        Get
            Return Me.granularityLevelFieldSpecified
        End Get
        Set
            Me.granularityLevelFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArrayItem nests the entries: an array holding two strings becomes one SKUArray element
    ''' containing two SKU elements. Nothing omits the wrapper, while an empty array writes an empty
    ''' wrapper. IsNullable False keeps entries from being marked nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SKU", IsNullable:=false)>  _
    Public Property SKUArray() As String()
        Get
            ' Returns the stored array itself, so editing its elements after assignment alters
            ' this request.
            Return Me.sKUArrayField
        End Get
        Set
            Me.sKUArrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IncludeWatchCount = True is still left out of the XML until IncludeWatchCountSpecified is
    ''' also True.
    ''' </summary>
    Public Property IncludeWatchCount() As Boolean
        Get
            Return Me.includeWatchCountField
        End Get
        Set
            Me.includeWatchCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Companion flag for IncludeWatchCount, looked up by name by the serializer and never written
    ''' itself.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeWatchCountSpecified() As Boolean
        Get
            Return Me.includeWatchCountFieldSpecified
        End Get
        Set
            Me.includeWatchCountFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Same storage pattern with start, end and modification time windows and two Boolean options.
''' Every member except UserID is value-typed, so each of them is sent only after its Specified flag
''' is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSellerEventsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' String member with no flag; Nothing omits the element and any other value is written as is.
    ''' </summary>
    Private userIDField As String
    
    Private startTimeFromField As Date
    
    Private startTimeFromFieldSpecified As Boolean
    
    Private startTimeToField As Date
    
    Private startTimeToFieldSpecified As Boolean
    
    Private endTimeFromField As Date
    
    Private endTimeFromFieldSpecified As Boolean
    
    Private endTimeToField As Date
    
    Private endTimeToFieldSpecified As Boolean
    
    ''' <summary>
    ''' Modification-time window, the only part of this class not shared with the seller-list
    ''' request above; each bound has its own flag.
    ''' </summary>
    Private modTimeFromField As Date
    
    Private modTimeFromFieldSpecified As Boolean
    
    ''' <summary>
    ''' Upper modification bound; like the other pairs it is independent of its lower bound and
    ''' unchecked against it.
    ''' </summary>
    Private modTimeToField As Date
    
    Private modTimeToFieldSpecified As Boolean
    
    ''' <summary>
    ''' Boolean option; False with the flag True is written as false, while the flag False omits it
    ''' whatever the value.
    ''' </summary>
    Private newItemFilterField As Boolean
    
    Private newItemFilterFieldSpecified As Boolean
    
    Private includeWatchCountField As Boolean
    
    Private includeWatchCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' UserID is serialized as its own element and is the only member here that needs no flag to be
    ''' sent.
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
    ''' Date stays Date.MinValue until assigned; nothing here rejects that default if the flag is
    ''' set without a value.
    ''' </summary>
    Public Property StartTimeFrom() As Date
        Get
            Return Me.startTimeFromField
        End Get
        Set
            Me.startTimeFromField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for StartTimeFrom, set True by the serializer when reading XML that carries the
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeFromSpecified() As Boolean
        Get
            Return Me.startTimeFromFieldSpecified
        End Get
        Set
            Me.startTimeFromFieldSpecified = value
        End Set
    End Property
    
    Public Property StartTimeTo() As Date
        Get
            Return Me.startTimeToField
        End Get
        Set
            Me.startTimeToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeToSpecified() As Boolean
        Get
            Return Me.startTimeToFieldSpecified
        End Get
        Set
            Me.startTimeToFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' End-window lower bound, written only when EndTimeFromSpecified is True.
    ''' </summary>
    Public Property EndTimeFrom() As Date
        Get
            Return Me.endTimeFromField
        End Get
        Set
            Me.endTimeFromField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flag for EndTimeFrom; kept out of the XML by XmlIgnore and matched to it by name.
    ''' </summary>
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
    ''' Setting ModTimeFrom with its flag True while ModTimeToSpecified stays False writes only the
    ''' lower bound, so a one-sided window is possible.
    ''' </summary>
    Public Property ModTimeFrom() As Date
        Get
            Return Me.modTimeFromField
        End Get
        Set
            Me.modTimeFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ModTimeFromSpecified() As Boolean
        Get
            Return Me.modTimeFromFieldSpecified
        End Get
        Set
            Me.modTimeFromFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Upper modification bound; its value is ignored by the serializer while ModTimeToSpecified is
    ''' False.
    ''' </summary>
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
    
    ''' <summary>
    ''' NewItemFilter is sent only with NewItemFilterSpecified True; its default False would
    ''' otherwise never appear.
    ''' </summary>
    Public Property NewItemFilter() As Boolean
        Get
            Return Me.newItemFilterField
        End Get
        Set
            Me.newItemFilterField = value
        End Set
    End Property
    
    ''' <summary>
    ''' After deserializing, this flag shows whether NewItemFilter came from the XML or is just the
    ''' default False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NewItemFilterSpecified() As Boolean
        Get
            Return Me.newItemFilterFieldSpecified
        End Get
        Set
            Me.newItemFilterFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Boolean-with-flag pattern as in GetSellerListRequestType, kept as a separate copy in
    ''' this class.
    ''' </summary>
    Public Property IncludeWatchCount() As Boolean
        Get
            Return Me.includeWatchCountField
        End Get
        Set
            Me.includeWatchCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Companion flag for IncludeWatchCount; the two properties have to be renamed together.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IncludeWatchCountSpecified() As Boolean
        Get
            Return Me.includeWatchCountFieldSpecified
        End Get
        Set
            Me.includeWatchCountFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Combines free text, product identifiers, sort and detail-level enums, price bounds and paging.
''' Ten members are strings or objects that are omitted when Nothing; the other eleven are value
''' types, each with its own Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSearchResultsExpressRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Free-text query held as given; nothing here trims or limits its length.
    ''' </summary>
    Private queryField As String
    
    ''' <summary>
    ''' The identifier's kind is an enum with a flag, while its value is a separate string, so the
    ''' two are serialized independently of each other.
    ''' </summary>
    Private externalProductIDTypeField As ExternalProductCodeType
    
    Private externalProductIDTypeFieldSpecified As Boolean
    
    Private externalProductIDValueField As String
    
    ''' <summary>
    ''' Long defaults to 0, so the flag is the only way to know whether a reference ID was meant.
    ''' </summary>
    Private productReferenceIDField As Long
    
    Private productReferenceIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Three plain string filters, each omitted when Nothing and otherwise written unchanged.
    ''' </summary>
    Private departmentNameField As String
    
    Private aisleNameField As String
    
    Private productTypeNameField As String
    
    ''' <summary>
    ''' Three separate sort enums, each with its own flag; any mix of them can be sent in one
    ''' request.
    ''' </summary>
    Private histogramSortField As ExpressHistogramSortCodeType
    
    Private histogramSortFieldSpecified As Boolean
    
    Private itemSortField As ExpressItemSortCodeType
    
    Private itemSortFieldSpecified As Boolean
    
    Private productSortField As ExpressProductSortCodeType
    
    Private productSortFieldSpecified As Boolean
    
    ''' <summary>
    ''' Price bounds are AmountType objects, omitted when Nothing; nothing here checks that the
    ''' lowest is below the highest.
    ''' </summary>
    Private highestPriceField As AmountType
    
    Private lowestPriceField As AmountType
    
    ''' <summary>
    ''' Condition enum; without ConditionSpecified the default member is never sent.
    ''' </summary>
    Private conditionField As ConditionSelectionCodeType
    
    Private conditionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Two more unflagged strings, omitted only when Nothing.
    ''' </summary>
    Private sellerIDField As String
    
    Private postalCodeField As String
    
    ''' <summary>
    ''' The three detail levels share one enum type but have their own fields and flags, so one can
    ''' be sent without the others.
    ''' </summary>
    Private histogramDetailsField As ExpressDetailLevelCodeType
    
    Private histogramDetailsFieldSpecified As Boolean
    
    Private productDetailsField As ExpressDetailLevelCodeType
    
    Private productDetailsFieldSpecified As Boolean
    
    Private itemDetailsField As ExpressDetailLevelCodeType
    
    Private itemDetailsFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paging integers default to 0; each has its own flag, so either can be sent alone.
    ''' </summary>
    Private entriesPerPageField As Integer
    
    Private entriesPerPageFieldSpecified As Boolean
    
    Private pageNumberField As Integer
    
    Private pageNumberFieldSpecified As Boolean
    
    ''' <summary>
    ''' Object member with no flag; Nothing keeps it out of the request.
    ''' </summary>
    Private affiliateTrackingDetailsField As AffiliateTrackingDetailsType
    
    Public Property Query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting the type does not set its flag or require the value string; each of the three
    ''' members is sent on its own rules.
    ''' </summary>
    Public Property ExternalProductIDType() As ExternalProductCodeType
        Get
            Return Me.externalProductIDTypeField
        End Get
        Set
            Me.externalProductIDTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExternalProductIDTypeSpecified() As Boolean
        Get
            Return Me.externalProductIDTypeFieldSpecified
        End Get
        Set
            Me.externalProductIDTypeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a value string while ExternalProductIDTypeSpecified stays False writes only
    ''' ExternalProductIDValue, with no type element beside it.
    ''' </summary>
    Public Property ExternalProductIDValue() As String
        Get
            Return Me.externalProductIDValueField
        End Get
        Set
            Me.externalProductIDValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Long value written as digits only while ProductReferenceIDSpecified is True.
    ''' </summary>
    Public Property ProductReferenceID() As Long
        Get
            Return Me.productReferenceIDField
        End Get
        Set
            Me.productReferenceIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Companion flag for ProductReferenceID, set by the serializer when the element appears in
    ''' read XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProductReferenceIDSpecified() As Boolean
        Get
            Return Me.productReferenceIDFieldSpecified
        End Get
        Set
            Me.productReferenceIDFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' String filter; an empty string is still written as an empty element.
    ''' </summary>
    Public Property DepartmentName() As String
        Get
            Return Me.departmentNameField
        End Get
        Set
            Me.departmentNameField = value
        End Set
    End Property
    
    Public Property AisleName() As String
        Get
            Return Me.aisleNameField
        End Get
        Set
            Me.aisleNameField = value
        End Set
    End Property
    
    Public Property ProductTypeName() As String
        Get
            Return Me.productTypeNameField
        End Get
        Set
            Me.productTypeNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Histogram sort enum, sent by name only with HistogramSortSpecified True.
    ''' </summary>
    Public Property HistogramSort() As ExpressHistogramSortCodeType
        Get
            Return Me.histogramSortField
        End Get
        Set
            Me.histogramSortField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HistogramSortSpecified() As Boolean
        Get
            Return Me.histogramSortFieldSpecified
        End Get
        Set
            Me.histogramSortFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Item sort enum; it shares nothing with ProductSort apart from the storage pattern.
    ''' </summary>
    Public Property ItemSort() As ExpressItemSortCodeType
        Get
            Return Me.itemSortField
        End Get
        Set
            Me.itemSortField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemSortSpecified() As Boolean
        Get
            Return Me.itemSortFieldSpecified
        End Get
        Set
            Me.itemSortFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Product sort enum with its own flag, independent of the other two sorts.
    ''' </summary>
    Public Property ProductSort() As ExpressProductSortCodeType
        Get
            Return Me.productSortField
        End Get
        Set
            Me.productSortField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProductSortSpecified() As Boolean
        Get
            Return Me.productSortFieldSpecified
        End Get
        Set
            Me.productSortFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored AmountType reference; changes made through it alter this request.
    ''' </summary>
    Public Property HighestPrice() As AmountType
        Get
            Return Me.highestPriceField
        End Get
        Set
            Me.highestPriceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Lower price bound, written whenever it is not Nothing, regardless of HighestPrice.
    ''' </summary>
    Public Property LowestPrice() As AmountType
        Get
            Return Me.lowestPriceField
        End Get
        Set
            Me.lowestPriceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Condition value; ConditionSpecified has to be True for it to reach the XML.
    ''' </summary>
    Public Property Condition() As ConditionSelectionCodeType
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ConditionSpecified() As Boolean
        Get
            Return Me.conditionFieldSpecified
        End Get
        Set
            Me.conditionFieldSpecified = value
        End Set
    End Property
    
    Public Property SellerID() As String
        Get
            Return Me.sellerIDField
        End Get
        Set
            Me.sellerIDField = value
        End Set
    End Property
    
    Public Property PostalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set
            Me.postalCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Detail level for histograms; its flag is separate from the product and item detail flags.
    ''' </summary>
    Public Property HistogramDetails() As ExpressDetailLevelCodeType
        Get
            Return Me.histogramDetailsField
        End Get
        Set
            Me.histogramDetailsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HistogramDetailsSpecified() As Boolean
        Get
            Return Me.histogramDetailsFieldSpecified
        End Get
        Set
            Me.histogramDetailsFieldSpecified = value
        End Set
    End Property
    
    Public Property ProductDetails() As ExpressDetailLevelCodeType
        Get
            Return Me.productDetailsField
        End Get
        Set
            Me.productDetailsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProductDetailsSpecified() As Boolean
        Get
            Return Me.productDetailsFieldSpecified
        End Get
        Set
            Me.productDetailsFieldSpecified = value
        End Set
    End Property
    
    Public Property ItemDetails() As ExpressDetailLevelCodeType
        Get
            Return Me.itemDetailsField
        End Get
        Set
            Me.itemDetailsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemDetailsSpecified() As Boolean
        Get
            Return Me.itemDetailsFieldSpecified
        End Get
        Set
            Me.itemDetailsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' EntriesPerPage = 20 with its flag True and PageNumber = 3 with its flag False writes only
    ''' EntriesPerPage; the page number stays out.
    ''' </summary>
    Public Property EntriesPerPage() As Integer
        Get
            Return Me.entriesPerPageField
        End Get
        Set
            Me.entriesPerPageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EntriesPerPageSpecified() As Boolean
        Get
            Return Me.entriesPerPageFieldSpecified
        End Get
        Set
            Me.entriesPerPageFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No check that the page number is positive; whatever integer is stored goes out once the flag
    ''' is True.
    ''' </summary>
    Public Property PageNumber() As Integer
        Get
            Return Me.pageNumberField
        End Get
        Set
            Me.pageNumberField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PageNumberSpecified() As Boolean
        Get
            Return Me.pageNumberFieldSpecified
        End Get
        Set
            Me.pageNumberFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Object member passed through unchanged; only Nothing omits it.
    ''' </summary>
    Public Property AffiliateTrackingDetails() As AffiliateTrackingDetailsType
        Get
            Return Me.affiliateTrackingDetailsField
        End Get
        Set
            Me.affiliateTrackingDetailsField = value
        End Set
    End Property
End Class

''' <summary>
''' The broadest request here: search text, many object-valued filters omitted when Nothing, and a
''' long run of Boolean and enum options, each with its own Specified flag. Its time filters include
''' an end window but only a lower modification bound.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSearchResultsRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' First member declared, so its element comes right after the inherited ones when set.
    ''' </summary>
    Private motorsGermanySearchableField As Boolean
    
    Private motorsGermanySearchableFieldSpecified As Boolean
    
    ''' <summary>
    ''' Query string, written as is whenever it is not Nothing.
    ''' </summary>
    Private queryField As String
    
    ''' <summary>
    ''' Held as a String, so any text is accepted and written unchanged; no numeric parsing happens
    ''' here.
    ''' </summary>
    Private categoryIDField As String
    
    ''' <summary>
    ''' Array of enum values; the property's XmlElement attribute decides how the entries appear in
    ''' XML.
    ''' </summary>
    Private searchFlagsField() As SearchFlagsCodeType
    
    ''' <summary>
    ''' Object-valued filters: each is omitted when Nothing and otherwise written as a nested
    ''' element built from its own members.
    ''' </summary>
    Private priceRangeFilterField As PriceRangeFilterType
    
    Private proximitySearchField As ProximitySearchType
    
    ''' <summary>
    ''' Enum filter; its default member is never sent unless itemTypeFilterFieldSpecified is True.
    ''' </summary>
    Private itemTypeFilterField As ItemTypeFilterCodeType
    
    Private itemTypeFilterFieldSpecified As Boolean
    
    Private searchTypeField As SearchTypeCodeType
    
    Private searchTypeFieldSpecified As Boolean
    
    Private userIdFilterField As UserIdFilterType
    
    Private searchLocationFilterField As SearchLocationFilterType
    
    Private storeSearchFilterField As SearchStoreFilterType
    
    ''' <summary>
    ''' Sort order enum with its own flag, independent of Pagination.
    ''' </summary>
    Private orderField As SearchSortOrderCodeType
    
    Private orderFieldSpecified As Boolean
    
    Private paginationField As PaginationType
    
    Private searchRequestField As SearchRequestType
    
    ''' <summary>
    ''' ProductID string and ExternalProductID object are separate members; if both are set, both
    ''' are written.
    ''' </summary>
    Private productIDField As String
    
    Private externalProductIDField As ExternalProductIDType
    
    Private categoriesField As RequestCategoriesType
    
    ''' <summary>
    ''' TotalOnly Boolean, sent only when its flag is set.
    ''' </summary>
    Private totalOnlyField As Boolean
    
    Private totalOnlyFieldSpecified As Boolean
    
    ''' <summary>
    ''' End window, stored like the other Date pairs in this document with no ordering check.
    ''' </summary>
    Private endTimeFromField As Date
    
    Private endTimeFromFieldSpecified As Boolean
    
    Private endTimeToField As Date
    
    Private endTimeToFieldSpecified As Boolean
    
    ''' <summary>
    ''' Only a lower modification bound exists in this class; there is no matching upper-bound
    ''' member.
    ''' </summary>
    Private modTimeFromField As Date
    
    Private modTimeFromFieldSpecified As Boolean
    
    ''' <summary>
    ''' Boolean options, each pairing a value with a flag; False with the flag True is written as
    ''' false.
    ''' </summary>
    Private includeGetItFastItemsField As Boolean
    
    Private includeGetItFastItemsFieldSpecified As Boolean
    
    Private storesFixedPriceField As Boolean
    
    Private storesFixedPriceFieldSpecified As Boolean
    
    Private paymentMethodField As PaymentMethodSearchCodeType
    
    Private paymentMethodFieldSpecified As Boolean
    
    Private granularityLevelField As GranularityLevelCodeType
    
    Private granularityLevelFieldSpecified As Boolean
    
    Private expandSearchField As Boolean
    
    Private expandSearchFieldSpecified As Boolean
    
    Private lotField As Boolean
    
    Private lotFieldSpecified As Boolean
    
    Private adFormatField As Boolean
    
    Private adFormatFieldSpecified As Boolean
    
    Private freeShippingField As Boolean
    
    Private freeShippingFieldSpecified As Boolean
    
    ''' <summary>
    ''' Quantity and its operator are separate value-plus-flag pairs, so either can be sent without
    ''' the other.
    ''' </summary>
    Private quantityField As Integer
    
    Private quantityFieldSpecified As Boolean
    
    Private quantityOperatorField As QuantityOperatorCodeType
    
    Private quantityOperatorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Enum option with its own flag; the default member is not sent unless that flag is True.
    ''' </summary>
    Private sellerBusinessTypeField As SellerBusinessCodeType
    
    Private sellerBusinessTypeFieldSpecified As Boolean
    
    Private digitalDeliveryField As Boolean
    
    Private digitalDeliveryFieldSpecified As Boolean
    
    Private includeConditionField As Boolean
    
    Private includeConditionFieldSpecified As Boolean
    
    Private includeFeedbackField As Boolean
    
    Private includeFeedbackFieldSpecified As Boolean
    
    ''' <summary>
    ''' CharityID defaults to 0; with CharityIDSpecified False nothing is written for it.
    ''' </summary>
    Private charityIDField As Integer
    
    Private charityIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unflagged string; Nothing omits it.
    ''' </summary>
    Private localSearchPostalCodeField As String
    
    ''' <summary>
    ''' Integer limit with flag; no range check is made here.
    ''' </summary>
    Private maxRelatedSearchKeywordsField As Integer
    
    Private maxRelatedSearchKeywordsFieldSpecified As Boolean
    
    Private affiliateTrackingDetailsField As AffiliateTrackingDetailsType
    
    ''' <summary>
    ''' MotorsGermanySearchable is written as true or false only while its flag is True.
    ''' </summary>
    Public Property MotorsGermanySearchable() As Boolean
        Get
            Return Me.motorsGermanySearchableField
        End Get
        Set
            Me.motorsGermanySearchableField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MotorsGermanySearchableSpecified() As Boolean
        Get
            Return Me.motorsGermanySearchableFieldSpecified
        End Get
        Set
            Me.motorsGermanySearchableFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain pass-through string; no trimming.
    ''' </summary>
    Public Property Query() As String
        Get
            Return Me.queryField
        End Get
        Set
            Me.queryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' CategoryID is written as the exact text stored.
    ''' </summary>
    Public Property CategoryID() As String
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement without an array wrapper writes each entry as its own SearchFlags element
    ''' directly under the request: two entries give two sibling SearchFlags elements, while Nothing
    ''' or an empty array gives none. On reading, each occurrence adds one entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SearchFlags")>  _
    Public Property SearchFlags() As SearchFlagsCodeType()
        Get
            Return Me.searchFlagsField
        End Get
        Set
            Me.searchFlagsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored object reference; changes made through it after assignment alter this request.
    ''' </summary>
    Public Property PriceRangeFilter() As PriceRangeFilterType
        Get
            Return Me.priceRangeFilterField
        End Get
        Set
            Me.priceRangeFilterField = value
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
    
    Public Property SearchType() As SearchTypeCodeType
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
    
    Public Property UserIdFilter() As UserIdFilterType
        Get
            Return Me.userIdFilterField
        End Get
        Set
            Me.userIdFilterField = value
        End Set
    End Property
    
    Public Property SearchLocationFilter() As SearchLocationFilterType
        Get
            Return Me.searchLocationFilterField
        End Get
        Set
            Me.searchLocationFilterField = value
        End Set
    End Property
    
    Public Property StoreSearchFilter() As SearchStoreFilterType
        Get
            Return Me.storeSearchFilterField
        End Get
        Set
            Me.storeSearchFilterField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Order enum, written by name only with OrderSpecified True.
    ''' </summary>
    Public Property Order() As SearchSortOrderCodeType
        Get
            Return Me.orderField
        End Get
        Set
            Me.orderField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OrderSpecified() As Boolean
        Get
            Return Me.orderFieldSpecified
        End Get
        Set
            Me.orderFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Pagination object written as a nested element, or omitted when Nothing.
    ''' </summary>
    Public Property Pagination() As PaginationType
        Get
            Return Me.paginationField
        End Get
        Set
            Me.paginationField = value
        End Set
    End Property
    
    Public Property SearchRequest() As SearchRequestType
        Get
            Return Me.searchRequestField
        End Get
        Set
            Me.searchRequestField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting ProductID does not clear ExternalProductID or Categories; the members are
    ''' independent.
    ''' </summary>
    Public Property ProductID() As String
        Get
            Return Me.productIDField
        End Get
        Set
            Me.productIDField = value
        End Set
    End Property
    
    Public Property ExternalProductID() As ExternalProductIDType
        Get
            Return Me.externalProductIDField
        End Get
        Set
            Me.externalProductIDField = value
        End Set
    End Property
    
    Public Property Categories() As RequestCategoriesType
        Get
            Return Me.categoriesField
        End Get
        Set
            Me.categoriesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TotalOnly True with TotalOnlySpecified False leaves the element out entirely.
    ''' </summary>
    Public Property TotalOnly() As Boolean
        Get
            Return Me.totalOnlyField
        End Get
        Set
            Me.totalOnlyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalOnlySpecified() As Boolean
        Get
            Return Me.totalOnlyFieldSpecified
        End Get
        Set
            Me.totalOnlyFieldSpecified = value
        End Set
    End Property
    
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
    ''' ModTimeFrom stays Date.MinValue until assigned, and is only sent with ModTimeFromSpecified
    ''' True.
    ''' </summary>
    Public Property ModTimeFrom() As Date
        Get
            Return Me.modTimeFromField
        End Get
        Set
            Me.modTimeFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ModTimeFromSpecified() As Boolean
        Get
            Return Me.modTimeFromFieldSpecified
        End Get
        Set
            Me.modTimeFromFieldSpecified = value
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
    
    ''' <summary>
    ''' Payment-method enum with its own flag; its default member is not sent while that flag is
    ''' False.
    ''' </summary>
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
    
    Public Property ExpandSearch() As Boolean
        Get
            Return Me.expandSearchField
        End Get
        Set
            Me.expandSearchField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpandSearchSpecified() As Boolean
        Get
            Return Me.expandSearchFieldSpecified
        End Get
        Set
            Me.expandSearchFieldSpecified = value
        End Set
    End Property
    
    Public Property Lot() As Boolean
        Get
            Return Me.lotField
        End Get
        Set
            Me.lotField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LotSpecified() As Boolean
        Get
            Return Me.lotFieldSpecified
        End Get
        Set
            Me.lotFieldSpecified = value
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
    
    ''' <summary>
    ''' Quantity = 5 with its flag True while QuantityOperatorSpecified stays False writes the
    ''' quantity with no operator element.
    ''' </summary>
    Public Property Quantity() As Integer
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property QuantitySpecified() As Boolean
        Get
            Return Me.quantityFieldSpecified
        End Get
        Set
            Me.quantityFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Operator enum sent only when QuantityOperatorSpecified is True, whether or not Quantity is
    ''' sent.
    ''' </summary>
    Public Property QuantityOperator() As QuantityOperatorCodeType
        Get
            Return Me.quantityOperatorField
        End Get
        Set
            Me.quantityOperatorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property QuantityOperatorSpecified() As Boolean
        Get
            Return Me.quantityOperatorFieldSpecified
        End Get
        Set
            Me.quantityOperatorFieldSpecified = value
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
    
    ''' <summary>
    ''' CharityID is written as an integer only while CharityIDSpecified is True.
    ''' </summary>
    Public Property CharityID() As Integer
        Get
            Return Me.charityIDField
        End Get
        Set
            Me.charityIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CharityIDSpecified() As Boolean
        Get
            Return Me.charityIDFieldSpecified
        End Get
        Set
            Me.charityIDFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the other postal code member in this document, this one belongs to
    ''' GetSearchResultsRequestType; it is a plain string with no flag.
    ''' </summary>
    Public Property LocalSearchPostalCode() As String
        Get
            Return Me.localSearchPostalCodeField
        End Get
        Set
            Me.localSearchPostalCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No limit is applied here; the stored integer goes out once MaxRelatedSearchKeywordsSpecified
    ''' is True.
    ''' </summary>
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
    
    ''' <summary>
    ''' Final member declared; written when not Nothing.
    ''' </summary>
    Public Property AffiliateTrackingDetails() As AffiliateTrackingDetailsType
        Get
            Return Me.affiliateTrackingDetailsField
        End Get
        Set
            Me.affiliateTrackingDetailsField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds a single optional string to the inherited members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetRuNameRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Omitted from the XML when Nothing; an empty string is written as an empty element.
    ''' </summary>
    Private clientUseCaseField As String
    
    ''' <summary>
    ''' Pass-through property with no checking.
    ''' </summary>
    Public Property ClientUseCase() As String
        Get
            Return Me.clientUseCaseField
        End Get
        Set
            Me.clientUseCaseField = value
        End Set
    End Property
End Class

''' <summary>
''' Declares no members of its own, so an instance serializes only the inherited members, under this
''' class's XML type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetReturnURLRequestType
    Inherits AbstractRequestType
End Class
