' Defines the XML-serializable data classes for a set of response messages and the store records
' nested inside them. Each class keeps private backing fields behind plain get/set properties.
' Attributes tell XmlSerializer the namespace, the element names and the array shapes. The
' response classes extend AbstractResponseType and hold nested objects such as StoreType,
' StorePreferencesType and StoreCustomCategoryType, so reading one response fills a whole tree of
' these objects. Most value-type members are paired with an XmlIgnore'd ...Specified flag, which
' decides whether the value is written and records whether it was read. No setter validates or
' copies its value.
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetUserDisputesResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Holds the dispute page returned by the call. StartingDisputeID and EndingDisputeID are plain
    ''' strings and are written only when not Nothing. Nothing in this class ties them to the
    ''' entries in DisputeArray, so keeping them consistent is up to the caller.
    ''' </summary>
    Private startingDisputeIDField As String
    
    Private endingDisputeIDField As String
    
    ''' <summary>
    ''' Serialized as one DisputeArray wrapper element with a Dispute child per entry.
    ''' IsNullable:=false means a Nothing entry gets no element rather than an xsi:nil placeholder.
    ''' </summary>
    Private disputeArrayField() As DisputeType
    
    ''' <summary>
    ''' Integer members cannot be Nothing, so whether this value is present is carried by
    ''' itemsPerPageFieldSpecified. For example, ItemsPerPage = 25 with the flag False writes no
    ''' ItemsPerPage element at all.
    ''' </summary>
    Private itemsPerPageField As Integer
    
    ''' <summary>
    ''' Reading a response that has no ItemsPerPage element leaves this False and ItemsPerPage at 0.
    ''' Check the flag before treating 0 as a real page size.
    ''' </summary>
    Private itemsPerPageFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same pairing as ItemsPerPage: the page number is written only when pageNumberFieldSpecified
    ''' is True.
    ''' </summary>
    Private pageNumberField As Integer
    
    Private pageNumberFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike DisputeArray, this array has no wrapper element. Each entry becomes its own
    ''' DisputeFilterCount element directly inside the response, and repeated elements are gathered
    ''' back into this array on read.
    ''' </summary>
    Private disputeFilterCountField() As DisputeFilterCountType
    
    ''' <summary>
    ''' Nested object, omitted from output when Nothing and left Nothing when the element is absent
    ''' on read.
    ''' </summary>
    Private paginationResultField As PaginationResultType
    
    '''<remarks/>
    Public Property StartingDisputeID() As String
        Get
            Return Me.startingDisputeIDField
        End Get
        Set
            Me.startingDisputeIDField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndingDisputeID() As String
        Get
            Return Me.endingDisputeIDField
        End Get
        Set
            Me.endingDisputeIDField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Dispute", IsNullable:=false)>  _
    Public Property DisputeArray() As DisputeType()
        Get
            ' Returns the stored array itself, so changes a caller makes to its elements show up
            ' in any later serialization of this instance.
            Return Me.disputeArrayField
        End Get
        Set
            ' Keeps the reference it is given. Assigning Nothing drops the whole DisputeArray
            ' wrapper from the output.
            Me.disputeArrayField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemsPerPage() As Integer
        Get
            Return Me.itemsPerPageField
        End Get
        Set
            Me.itemsPerPageField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemsPerPageSpecified() As Boolean
        Get
            Return Me.itemsPerPageFieldSpecified
        End Get
        Set
            ' Set this to True after assigning ItemsPerPage, or the value is silently left out.
            ' XmlSerializer sets it to True itself when it reads an ItemsPerPage element.
            Me.itemsPerPageFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PageNumber() As Integer
        Get
            Return Me.pageNumberField
        End Get
        Set
            Me.pageNumberField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PageNumberSpecified() As Boolean
        Get
            Return Me.pageNumberFieldSpecified
        End Get
        Set
            ' Setting this False hides PageNumber from the output without clearing the stored
            ' number, so a later True writes the old value again.
            Me.pageNumberFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DisputeFilterCount")>  _
    Public Property DisputeFilterCount() As DisputeFilterCountType()
        Get
            Return Me.disputeFilterCountField
        End Get
        Set
            ' Arrays are reference types, so the caller and this object share the same
            ' DisputeFilterCountType array after assignment.
            Me.disputeFilterCountField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaginationResult() As PaginationResultType
        Get
            Return Me.paginationResultField
        End Get
        Set
            Me.paginationResultField = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetUserContactDetailsResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Holds the contact details response. UserID and ContactAddress are references and are written
    ''' only when not Nothing. RegistrationDate needs its flag to be written.
    ''' </summary>
    Private userIDField As String
    
    Private contactAddressField As AddressType
    
    ''' <summary>
    ''' A Date cannot be Nothing. When no RegistrationDate element was read, this holds Date's
    ''' default value (Date.MinValue) and registrationDateFieldSpecified stays False.
    ''' </summary>
    Private registrationDateField As Date
    
    Private registrationDateFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property UserID() As String
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ContactAddress() As AddressType
        Get
            Return Me.contactAddressField
        End Get
        Set
            Me.contactAddressField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RegistrationDate() As Date
        Get
            Return Me.registrationDateField
        End Get
        Set
            ' Assigning a date alone does not make it appear in the XML; RegistrationDateSpecified
            ' must also be True.
            Me.registrationDateField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RegistrationDateSpecified() As Boolean
        Get
            Return Me.registrationDateFieldSpecified
        End Get
        Set
            Me.registrationDateFieldSpecified = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetUserResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Single nested user record. It is Nothing when the response carried no User element.
    ''' </summary>
    Private userField As UserType
    
    '''<remarks/>
    Public Property User() As UserType
        Get
            Return Me.userField
        End Get
        Set
            Me.userField = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetTaxTableResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Paired with lastUpdateTimeFieldSpecified. Without the flag, the default Date value would be
    ''' indistinguishable from a real timestamp.
    ''' </summary>
    Private lastUpdateTimeField As Date
    
    Private lastUpdateTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written as a TaxTable wrapper with one TaxJurisdiction child per entry. A Nothing array
    ''' writes no TaxTable element.
    ''' </summary>
    Private taxTableField() As TaxJurisdictionType
    
    '''<remarks/>
    Public Property LastUpdateTime() As Date
        Get
            Return Me.lastUpdateTimeField
        End Get
        Set
            Me.lastUpdateTimeField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastUpdateTimeSpecified() As Boolean
        Get
            Return Me.lastUpdateTimeFieldSpecified
        End Get
        Set
            ' Keep this True only while LastUpdateTime holds a value you want sent.
            Me.lastUpdateTimeFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("TaxJurisdiction", IsNullable:=false)>  _
    Public Property TaxTable() As TaxJurisdictionType()
        Get
            Return Me.taxTableField
        End Get
        Set
            ' Stores the caller's array reference unchanged, so no element of the array is cloned.
            Me.taxTableField = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetSuggestedCategoriesResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' This is a single object, not an array, so the inner element layout is decided by
    ''' SuggestedCategoryArrayType rather than by an array attribute here.
    ''' </summary>
    Private suggestedCategoryArrayField As SuggestedCategoryArrayType
    
    ''' <summary>
    ''' CategoryCount is stored separately from the suggested categories, and no code here checks it
    ''' against the number of entries. It is written only when categoryCountFieldSpecified is True.
    ''' </summary>
    Private categoryCountField As Integer
    
    Private categoryCountFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property SuggestedCategoryArray() As SuggestedCategoryArrayType
        Get
            Return Me.suggestedCategoryArrayField
        End Get
        Set
            Me.suggestedCategoryArrayField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CategoryCount() As Integer
        Get
            Return Me.categoryCountField
        End Get
        Set
            ' For example, CategoryCount = 3 with CategoryCountSpecified False serializes with no
            ' CategoryCount element. Deserializing that XML then yields 0 and False.
            Me.categoryCountField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CategoryCountSpecified() As Boolean
        Get
            Return Me.categoryCountFieldSpecified
        End Get
        Set
            Me.categoryCountFieldSpecified = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetStorePreferencesResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Wraps one StorePreferencesType. It is Nothing when the response has no StorePreferences
    ''' element.
    ''' </summary>
    Private storePreferencesField As StorePreferencesType
    
    '''<remarks/>
    Public Property StorePreferences() As StorePreferencesType
        Get
            Return Me.storePreferencesField
        End Get
        Set
            Me.storePreferencesField = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class StorePreferencesType
    
    ''' <summary>
    ''' Plain nested record with no base class; its only content is the vacation settings object.
    ''' </summary>
    Private vacationPreferencesField As StoreVacationPreferencesType
    
    '''<remarks/>
    Public Property VacationPreferences() As StoreVacationPreferencesType
        Get
            Return Me.vacationPreferencesField
        End Get
        Set
            ' Assigning Nothing removes the VacationPreferences element from the output entirely.
            Me.vacationPreferencesField = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class StoreVacationPreferencesType
    
    ''' <summary>
    ''' Holds store vacation settings. Each Boolean is paired with a ...Specified flag, because a
    ''' plain Boolean cannot tell "False" apart from "not given". For example, OnVacation = True
    ''' with OnVacationSpecified False writes no OnVacation element, so the XML says nothing about
    ''' vacation.
    ''' </summary>
    Private onVacationField As Boolean
    
    Private onVacationFieldSpecified As Boolean
    
    ''' <summary>
    ''' ReturnDate follows the same rule. Without returnDateFieldSpecified it reads as the Date
    ''' default even when no date was sent.
    ''' </summary>
    Private returnDateField As Date
    
    Private returnDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written only when hideFixedPriceStoreItemsFieldSpecified is True. On read, the flag shows
    ''' whether the element was present.
    ''' </summary>
    Private hideFixedPriceStoreItemsField As Boolean
    
    Private hideFixedPriceStoreItemsFieldSpecified As Boolean
    
    ''' <summary>
    ''' MessageItem and MessageStore are independent flags, each with its own Specified partner. No
    ''' code here makes one depend on the other.
    ''' </summary>
    Private messageItemField As Boolean
    
    Private messageItemFieldSpecified As Boolean
    
    Private messageStoreField As Boolean
    
    Private messageStoreFieldSpecified As Boolean
    
    ''' <summary>
    ''' No code here links this flag to MessageStoreCustomText; each is stored and serialized
    ''' independently.
    ''' </summary>
    Private displayMessageStoreCustomTextField As Boolean
    
    Private displayMessageStoreCustomTextFieldSpecified As Boolean
    
    ''' <summary>
    ''' A string with no Specified partner: it is written when not Nothing and skipped when Nothing.
    ''' </summary>
    Private messageStoreCustomTextField As String
    
    '''<remarks/>
    Public Property OnVacation() As Boolean
        Get
            Return Me.onVacationField
        End Get
        Set
            ' Setting OnVacation does not touch OnVacationSpecified; both must be set for the
            ' value to be sent.
            Me.onVacationField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OnVacationSpecified() As Boolean
        Get
            Return Me.onVacationFieldSpecified
        End Get
        Set
            Me.onVacationFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReturnDate() As Date
        Get
            Return Me.returnDateField
        End Get
        Set
            Me.returnDateField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReturnDateSpecified() As Boolean
        Get
            Return Me.returnDateFieldSpecified
        End Get
        Set
            ' Clearing this keeps ReturnDate in memory but leaves it out of the next
            ' serialization.
            Me.returnDateFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HideFixedPriceStoreItems() As Boolean
        Get
            Return Me.hideFixedPriceStoreItemsField
        End Get
        Set
            Me.hideFixedPriceStoreItemsField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HideFixedPriceStoreItemsSpecified() As Boolean
        Get
            Return Me.hideFixedPriceStoreItemsFieldSpecified
        End Get
        Set
            ' A flag value of False together with a Specified value of True writes an explicit
            ' false element. That differs from writing nothing.
            Me.hideFixedPriceStoreItemsFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageItem() As Boolean
        Get
            Return Me.messageItemField
        End Get
        Set
            Me.messageItemField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MessageItemSpecified() As Boolean
        Get
            Return Me.messageItemFieldSpecified
        End Get
        Set
            ' Set alongside MessageItem whenever that value should reach the XML.
            Me.messageItemFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageStore() As Boolean
        Get
            Return Me.messageStoreField
        End Get
        Set
            Me.messageStoreField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MessageStoreSpecified() As Boolean
        Get
            Return Me.messageStoreFieldSpecified
        End Get
        Set
            ' Read responses set this to True only when a MessageStore element was present.
            Me.messageStoreFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisplayMessageStoreCustomText() As Boolean
        Get
            Return Me.displayMessageStoreCustomTextField
        End Get
        Set
            Me.displayMessageStoreCustomTextField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisplayMessageStoreCustomTextSpecified() As Boolean
        Get
            Return Me.displayMessageStoreCustomTextFieldSpecified
        End Get
        Set
            ' Set alongside DisplayMessageStoreCustomText whenever that value should be written.
            Me.displayMessageStoreCustomTextFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageStoreCustomText() As String
        Get
            Return Me.messageStoreCustomTextField
        End Get
        Set
            ' Assigning an empty string still writes an element, while Nothing writes none.
            Me.messageStoreCustomTextField = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class StoreLogoType
    
    ''' <summary>
    ''' Holds a store logo record. LogoID is an Integer with a Specified partner, so a logo with no
    ''' id reads as 0 with logoIDFieldSpecified False.
    ''' </summary>
    Private logoIDField As Integer
    
    Private logoIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Name has no Specified partner; it is omitted when Nothing.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' The URL is serialized with the anyURI schema type through the attribute on the URL property,
    ''' but the value is kept as an ordinary string.
    ''' </summary>
    Private uRLField As String
    
    ''' <summary>
    ''' Receives any child elements that match no other member on read and writes them back out on
    ''' write, so unknown content survives a round trip.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property LogoID() As Integer
        Get
            Return Me.logoIDField
        End Get
        Set
            Me.logoIDField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LogoIDSpecified() As Boolean
        Get
            Return Me.logoIDFieldSpecified
        End Get
        Set
            ' Must be True for LogoID to be written, including when LogoID is meant to be 0.
            Me.logoIDFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            ' Keeping the array read from input and serializing again reproduces those extra
            ' elements.
            Me.anyField = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetStoreCustomPageResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Written as a CustomPageArray wrapper with a CustomPage child per entry. Nothing entries are
    ''' skipped rather than written as nil.
    ''' </summary>
    Private customPageArrayField() As StoreCustomPageType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("CustomPage", IsNullable:=false)>  _
    Public Property CustomPageArray() As StoreCustomPageType()
        Get
            Return Me.customPageArrayField
        End Get
        Set
            ' Shares the caller's array. Replacing an element later changes what this response
            ' serializes.
            Me.customPageArrayField = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetStoreCategoryUpdateStatusResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Enum value paired with statusFieldSpecified. Until an element is read or the flag is set,
    ''' Status holds the enum's zero value and is not written.
    ''' </summary>
    Private statusField As TaskStatusCodeType
    
    Private statusFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property Status() As TaskStatusCodeType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StatusSpecified() As Boolean
        Get
            Return Me.statusFieldSpecified
        End Get
        Set
            ' XmlSerializer sets this when a Status element was read, so False means the response
            ' carried no status.
            Me.statusFieldSpecified = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetStoreResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Single store record. It is Nothing when the response had no Store element.
    ''' </summary>
    Private storeField As StoreType
    
    '''<remarks/>
    Public Property Store() As StoreType
        Get
            Return Me.storeField
        End Get
        Set
            ' Assigning Nothing leaves the Store element out of the output.
            Me.storeField = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class StoreType
    
    ''' <summary>
    ''' Holds the full store description. String and object members are written when not Nothing.
    ''' Each enum, Integer, Boolean and Date member has a ...Specified partner that gates its
    ''' output. Elements are written in the order the properties are declared, so reordering
    ''' properties changes the XML layout.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' URLPath is a plain string, while URL is marked anyURI on its property. Both are stored
    ''' without any format check.
    ''' </summary>
    Private uRLPathField As String
    
    Private uRLField As String
    
    ''' <summary>
    ''' Written only when subscriptionLevelFieldSpecified is True; otherwise the enum's zero value
    ''' stays local.
    ''' </summary>
    Private subscriptionLevelField As StoreSubscriptionLevelCodeType
    
    Private subscriptionLevelFieldSpecified As Boolean
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Logo and Theme are nested objects, each serialized as a child element with its own layout.
    ''' </summary>
    Private logoField As StoreLogoType
    
    Private themeField As StoreThemeType
    
    ''' <summary>
    ''' HeaderStyle, ItemListLayout, ItemListSortOrder and CustomHeaderLayout each follow the
    ''' enum-plus-flag pattern independently of one another.
    ''' </summary>
    Private headerStyleField As StoreHeaderStyleCodeType
    
    Private headerStyleFieldSpecified As Boolean
    
    ''' <summary>
    ''' HomePage is an Integer. For example, HomePage = 0 with HomePageSpecified True writes a
    ''' HomePage element with value 0, while the flag False writes nothing.
    ''' </summary>
    Private homePageField As Integer
    
    Private homePageFieldSpecified As Boolean
    
    Private itemListLayoutField As StoreItemListLayoutCodeType
    
    Private itemListLayoutFieldSpecified As Boolean
    
    Private itemListSortOrderField As StoreItemListSortOrderCodeType
    
    Private itemListSortOrderFieldSpecified As Boolean
    
    Private customHeaderLayoutField As StoreCustomHeaderLayoutCodeType
    
    Private customHeaderLayoutFieldSpecified As Boolean
    
    ''' <summary>
    ''' CustomHeader is a free string with no link in this class to CustomHeaderLayout.
    ''' </summary>
    Private customHeaderField As String
    
    ''' <summary>
    ''' Boolean with a flag, so an explicit false can be sent only when exportListingsFieldSpecified
    ''' is True.
    ''' </summary>
    Private exportListingsField As Boolean
    
    Private exportListingsFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written as a CustomCategories wrapper with one CustomCategory child per entry. Each entry
    ''' may itself nest further categories.
    ''' </summary>
    Private customCategoriesField() As StoreCustomCategoryType
    
    Private customListingHeaderField As StoreCustomListingHeaderType
    
    ''' <summary>
    ''' Written only when merchDisplayFieldSpecified is True.
    ''' </summary>
    Private merchDisplayField As MerchDisplayCodeType
    
    Private merchDisplayFieldSpecified As Boolean
    
    ''' <summary>
    ''' Without lastOpenedTimeFieldSpecified, this holds the Date default and is not written.
    ''' </summary>
    Private lastOpenedTimeField As Date
    
    Private lastOpenedTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Collects elements inside Store that no declared member matches, keeping them across a
    ''' read-then-write cycle.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property URLPath() As String
        Get
            Return Me.uRLPathField
        End Get
        Set
            Me.uRLPathField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubscriptionLevel() As StoreSubscriptionLevelCodeType
        Get
            Return Me.subscriptionLevelField
        End Get
        Set
            ' Assign SubscriptionLevelSpecified as well, or this value never reaches the XML.
            Me.subscriptionLevelField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SubscriptionLevelSpecified() As Boolean
        Get
            Return Me.subscriptionLevelFieldSpecified
        End Get
        Set
            Me.subscriptionLevelFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Logo() As StoreLogoType
        Get
            Return Me.logoField
        End Get
        Set
            Me.logoField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Theme() As StoreThemeType
        Get
            Return Me.themeField
        End Get
        Set
            Me.themeField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HeaderStyle() As StoreHeaderStyleCodeType
        Get
            Return Me.headerStyleField
        End Get
        Set
            Me.headerStyleField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HeaderStyleSpecified() As Boolean
        Get
            Return Me.headerStyleFieldSpecified
        End Get
        Set
            Me.headerStyleFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HomePage() As Integer
        Get
            Return Me.homePageField
        End Get
        Set
            ' Setting HomePage leaves HomePageSpecified unchanged; the two are set separately.
            Me.homePageField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HomePageSpecified() As Boolean
        Get
            Return Me.homePageFieldSpecified
        End Get
        Set
            Me.homePageFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemListLayout() As StoreItemListLayoutCodeType
        Get
            Return Me.itemListLayoutField
        End Get
        Set
            Me.itemListLayoutField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemListLayoutSpecified() As Boolean
        Get
            Return Me.itemListLayoutFieldSpecified
        End Get
        Set
            Me.itemListLayoutFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemListSortOrder() As StoreItemListSortOrderCodeType
        Get
            Return Me.itemListSortOrderField
        End Get
        Set
            Me.itemListSortOrderField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemListSortOrderSpecified() As Boolean
        Get
            Return Me.itemListSortOrderFieldSpecified
        End Get
        Set
            Me.itemListSortOrderFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomHeaderLayout() As StoreCustomHeaderLayoutCodeType
        Get
            Return Me.customHeaderLayoutField
        End Get
        Set
            Me.customHeaderLayoutField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CustomHeaderLayoutSpecified() As Boolean
        Get
            Return Me.customHeaderLayoutFieldSpecified
        End Get
        Set
            Me.customHeaderLayoutFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomHeader() As String
        Get
            Return Me.customHeaderField
        End Get
        Set
            Me.customHeaderField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExportListings() As Boolean
        Get
            Return Me.exportListingsField
        End Get
        Set
            ' ExportListings = False is written only if ExportListingsSpecified is True, so "not
            ' given" and "false" stay distinct.
            Me.exportListingsField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExportListingsSpecified() As Boolean
        Get
            Return Me.exportListingsFieldSpecified
        End Get
        Set
            Me.exportListingsFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("CustomCategory", IsNullable:=false)>  _
    Public Property CustomCategories() As StoreCustomCategoryType()
        Get
            Return Me.customCategoriesField
        End Get
        Set
            ' Stores the array reference as is, so category objects are shared between the caller
            ' and this store.
            Me.customCategoriesField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomListingHeader() As StoreCustomListingHeaderType
        Get
            Return Me.customListingHeaderField
        End Get
        Set
            ' Nested header object, omitted when Nothing.
            Me.customListingHeaderField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MerchDisplay() As MerchDisplayCodeType
        Get
            Return Me.merchDisplayField
        End Get
        Set
            Me.merchDisplayField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MerchDisplaySpecified() As Boolean
        Get
            Return Me.merchDisplayFieldSpecified
        End Get
        Set
            Me.merchDisplayFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastOpenedTime() As Date
        Get
            Return Me.lastOpenedTimeField
        End Get
        Set
            ' Pair with LastOpenedTimeSpecified = True when sending a time.
            Me.lastOpenedTimeField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastOpenedTimeSpecified() As Boolean
        Get
            Return Me.lastOpenedTimeFieldSpecified
        End Get
        Set
            Me.lastOpenedTimeFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            ' Leaving this Nothing writes no extra elements.
            Me.anyField = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class StoreCustomCategoryType
    
    ''' <summary>
    ''' One node of a store category tree. The type refers to itself, so categories nest to any
    ''' depth as nested elements. CategoryID and Order have no Specified partners, so they are
    ''' always written. For example, a fresh instance writes CategoryID 0 and Order 0.
    ''' </summary>
    Private categoryIDField As Integer
    
    Private nameField As String
    
    ''' <summary>
    ''' Order is just a stored integer. No code here sorts children by it or checks it for
    ''' duplicates.
    ''' </summary>
    Private orderField As Integer
    
    ''' <summary>
    ''' A single nested category written as a ChildrenCategories element. It is separate from the
    ''' ChildCategory array below and is filled only from that element name.
    ''' </summary>
    Private childrenCategoriesField As StoreCustomCategoryType
    
    ''' <summary>
    ''' Flattened array: each entry is its own ChildCategory element with no wrapper, and repeated
    ''' elements are collected on read.
    ''' </summary>
    Private childCategoryField() As StoreCustomCategoryType
    
    ''' <summary>
    ''' Unmatched child elements of a category land here and are written back on serialization.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property CategoryID() As Integer
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Order() As Integer
        Get
            Return Me.orderField
        End Get
        Set
            Me.orderField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ChildrenCategories() As StoreCustomCategoryType
        Get
            Return Me.childrenCategoriesField
        End Get
        Set
            ' Assigning this does not affect ChildCategory; both can hold children at the same
            ' time.
            Me.childrenCategoriesField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ChildCategory")>  _
    Public Property ChildCategory() As StoreCustomCategoryType()
        Get
            Return Me.childCategoryField
        End Get
        Set
            ' Assigning Nothing writes no ChildCategory elements for this node.
            Me.childCategoryField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            Me.anyField = Value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class StoreCustomListingHeaderLinkType
    
    ''' <summary>
    ''' Holds one link entry in a custom listing header. LinkID and Order are always written, since
    ''' they have no flags, while LinkType is written only when linkTypeFieldSpecified is True.
    ''' </summary>
    Private linkIDField As Integer
    
    ''' <summary>
    ''' A plain integer with no range or uniqueness check in this class.
    ''' </summary>
    Private orderField As Integer
    
    ''' <summary>
    ''' Enum default is its zero value. This field and its flag stay unset until read or assigned.
    ''' </summary>
    Private linkTypeField As StoreCustomListingHeaderLinkCodeType
    
    Private linkTypeFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property LinkID() As Integer
        Get
            Return Me.linkIDField
        End Get
        Set
            Me.linkIDField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Order() As Integer
        Get
            Return Me.orderField
        End Get
        Set
            Me.orderField = Value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LinkType() As StoreCustomListingHeaderLinkCodeType
        Get
            Return Me.linkTypeField
        End Get
        Set
            ' Set LinkTypeSpecified to True too, or the link type is left out of the XML.
            Me.linkTypeField = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LinkTypeSpecified() As Boolean
        Get
            Return Me.linkTypeFieldSpecified
        End Get
        Set
            ' XmlSerializer sets this to True when a LinkType element was read, so False means
            ' none was present.
            Me.linkTypeFieldSpecified = Value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            ' Holds unknown child elements of the link so that a round trip keeps them.
            Me.anyField = Value
        End Set
    End Property
End Class
