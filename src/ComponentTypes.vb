' Defines the data classes that XmlSerializer maps to and from elements of the
' urn:ebay:apis:eBLBaseComponents namespace, so SOAP request and response bodies can be built and
' read as ordinary objects. Request classes derive from the MustInherit AbstractRequestType and
' inherit its five shared members. Response classes derive from AbstractResponseType. Composite
' classes such as TransactionType and GetCategoriesResponseType nest AmountType, CategoryType and
' other classes as child elements, while CustomSecurityHeaderType travels as the
' RequesterCredentials SOAP header. Classes that hold data keep it in private fields behind
' properties that do no validation. Several optional value-type members are paired with
' XmlIgnore'd Specified flags, which decide whether the serializer writes them, so callers must
' set both the value and the flag.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public MustInherit Class AbstractRequestType
    
    ''' <summary>
    ''' Holds the detail levels that the XmlElementAttribute on DetailLevel writes as repeated
    ''' sibling DetailLevel elements directly under the request, with no wrapper element. An array
    ''' of two values yields two DetailLevel elements in array order. Nothing yields none, and so
    ''' does an empty array. Because XmlSerializer writes base-class members before derived ones,
    ''' these come ahead of any members a subclass adds.
    ''' </summary>
    Private detailLevelField() As DetailLevelCodeType
    
    ''' <summary>
    ''' With no XML attribute on its property, this is written as an ErrorLanguage element named
    ''' after the property. A Nothing value leaves the element out of the request entirely.
    ''' </summary>
    Private errorLanguageField As String
    
    ''' <summary>
    ''' Kept as an opaque string with no format or length check. An empty string still produces an
    ''' empty MessageID element, whereas Nothing produces no element at all, so the two are not
    ''' interchangeable when building requests.
    ''' </summary>
    Private messageIDField As String
    
    ''' <summary>
    ''' Stored as text rather than a number, so whatever is assigned goes out verbatim, including
    ''' leading zeros or non-numeric text. Nothing omits the Version element.
    ''' </summary>
    Private versionField As String
    
    ''' <summary>
    ''' Accepted as free text. The class never parses or checks it as an IP address, so malformed
    ''' values pass straight through to the EndUserIP element.
    ''' </summary>
    Private endUserIPField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DetailLevel")>  _
    Public Property DetailLevel() As DetailLevelCodeType()
        Get
            ' Returns the stored array reference itself, not a copy. Changing an element of the
            ' returned array therefore changes what a later serialization of this request writes.
            Return Me.detailLevelField
        End Get
        Set
            ' Replaces the whole array reference. Assigning Nothing removes every DetailLevel
            ' element from the next serialization, and the caller's array stays shared with this
            ' object afterwards.
            Me.detailLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ErrorLanguage() As String
        Get
            ' Returns Nothing until a value is assigned, because String fields start out as
            ' Nothing.
            Return Me.errorLanguageField
        End Get
        Set
            Me.errorLanguageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageID() As String
        Get
            Return Me.messageIDField
        End Get
        Set
            ' No trimming or validation happens on assignment, so surrounding whitespace is kept
            ' and serialized as part of the element text.
            Me.messageIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndUserIP() As String
        Get
            Return Me.endUserIPField
        End Get
        Set
            Me.endUserIPField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddDisputeRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddDisputeResponseRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddItemRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddLiveAuctionItemRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddMemberMessageAAQToPartnerRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddMemberMessageRTQRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddMemberMessagesAAQToBidderRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddOrderRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddSecondChanceItemRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddToItemDescriptionRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddToWatchListRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Written as one ItemID element per array entry, following the five inherited
    ''' AbstractRequestType members because the base class is serialized first. The array {"1","2"}
    ''' gives two ItemID elements in that order. When reading, every ItemID element found is
    ''' collected into this array.
    ''' </summary>
    Private itemIDField() As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ItemID")>  _
    Public Property ItemID() As String()
        Get
            ' Hands back the live array, so adding items means building and assigning a new array;
            ' VB arrays cannot grow in place through this property.
            Return Me.itemIDField
        End Get
        Set
            ' Nothing and a zero-length array both produce no ItemID elements, so a request built
            ' either way looks identical on the wire.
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
Partial Public Class AddTransactionConfirmationItemRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AddressType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AmountType
    
    ''' <summary>
    ''' The XmlTextAttribute on Value makes this number the text content of whatever element refers
    ''' to the AmountType, for example AmountPaid, rather than a child element. XmlSerializer
    ''' formats it culture-independently, so 12.5 is written as 12.5 even where the local decimal
    ''' separator is a comma.
    ''' </summary>
    Private valueField As Double
    
    ''' <summary>
    ''' Written as a currencyID attribute on the same element as the amount text. There is no
    ''' Specified flag, so the attribute is always emitted, and an unset value goes out as the name
    ''' of the enum's default member.
    ''' </summary>
    Private currencyIDField As CurrencyCodeType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Double
        Get
            ' A fresh AmountType returns 0 here, and because Value has no Specified companion that
            ' 0 is serialized as text rather than omitted.
            Return Me.valueField
        End Get
        Set
            ' Stores the Double exactly as given. No rounding to currency precision happens here,
            ' so a value such as 0.1 + 0.2 is written with its full floating-point digits.
            Me.valueField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property currencyID() As CurrencyCodeType
        Get
            ' The property name is used verbatim as the attribute name, including its lowercase
            ' first letter. Renaming the property would change the attribute name on the wire
            ' unless an explicit name is added to XmlAttributeAttribute.
            Return Me.currencyIDField
        End Get
        Set
            ' Setting the currency does not touch Value, so the two can be changed independently,
            ' and nothing converts the amount when the currency changes.
            Me.currencyIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ApplicationDeliveryPreferencesType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ApproveLiveAuctionBiddersRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class AttributeSetType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class BestOfferDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class BestOfferType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class BiddingSummaryType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class CategoryType
    
    ''' <summary>
    ''' Kept as a string, so identifiers are compared and serialized as text. Nothing omits the
    ''' CategoryID element.
    ''' </summary>
    Private categoryIDField As String
    
    ''' <summary>
    ''' An Integer cannot be Nothing, so whether CategoryLevel appears at all is decided by
    ''' categoryLevelFieldSpecified and not by this value.
    ''' </summary>
    Private categoryLevelField As Integer
    
    ''' <summary>
    ''' XmlSerializer recognizes the name CategoryLevelSpecified as the presence flag for
    ''' CategoryLevel. It starts as False, so CategoryLevel = 3 alone writes nothing. On reading,
    ''' the serializer sets it True only when a CategoryLevel element was present, which separates
    ''' "absent" from a real level 0.
    ''' </summary>
    Private categoryLevelFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain text name, written as CategoryName when not Nothing; no uniqueness is enforced across
    ''' categories.
    ''' </summary>
    Private categoryNameField As String
    
    ''' <summary>
    ''' The XmlElementAttribute on CategoryParentID emits one CategoryParentID element per entry
    ''' with no wrapper, so a category can carry several parent identifiers. Nothing writes none.
    ''' </summary>
    Private categoryParentIDField() As String
    
    ''' <summary>
    ''' Boolean values are written as true or false. Left unset, this reads False, which cannot be
    ''' told apart from an explicit False without leafCategoryFieldSpecified.
    ''' </summary>
    Private leafCategoryField As Boolean
    
    ''' <summary>
    ''' Presence flag for LeafCategory under the same Specified convention. Only when it is True
    ''' does a LeafCategory element, even one saying false, get written.
    ''' </summary>
    Private leafCategoryFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property CategoryID() As String
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CategoryLevel() As Integer
        Get
            Return Me.categoryLevelField
        End Get
        Set
            Me.categoryLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CategoryLevelSpecified() As Boolean
        Get
            ' The XmlIgnoreAttribute on this property keeps the flag itself out of the XML. It
            ' only controls whether CategoryLevel is emitted, and it reports whether that element
            ' was read.
            Return Me.categoryLevelFieldSpecified
        End Get
        Set
            ' Must be set to True after assigning CategoryLevel for the level to be sent. Setting
            ' it to False later suppresses the element without clearing the stored number.
            Me.categoryLevelFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CategoryName() As String
        Get
            Return Me.categoryNameField
        End Get
        Set
            Me.categoryNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CategoryParentID")>  _
    Public Property CategoryParentID() As String()
        Get
            ' Returns the array built during deserialization, or Nothing when the source held no
            ' CategoryParentID elements, so callers should check for Nothing before iterating.
            Return Me.categoryParentIDField
        End Get
        Set
            Me.categoryParentIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LeafCategory() As Boolean
        Get
            ' After reading, a False here is meaningful only if LeafCategorySpecified is True.
            ' Otherwise the element was missing and False is just the default.
            Return Me.leafCategoryField
        End Get
        Set
            Me.leafCategoryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LeafCategorySpecified() As Boolean
        Get
            ' Exposed so callers can tell whether the leaf status came from the XML or is merely
            ' the Boolean default.
            Return Me.leafCategoryFieldSpecified
        End Get
        Set
            Me.leafCategoryFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class CharacteristicType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class CharacteristicsSetType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class CompleteSaleRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class CountryDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class CurrencyDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.Xml.Serialization.XmlRootAttribute("RequesterCredentials", [Namespace]:="urn:ebay:apis:eBLBaseComponents", IsNullable:=false)>  _
Partial Public Class CustomSecurityHeaderType
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' The property name eBayAuthToken is used verbatim as the child element name inside
    ''' RequesterCredentials. Nothing leaves it out, which lets Credentials be used instead or
    ''' alongside.
    ''' </summary>
    Private eBayAuthTokenField As String
    
    ''' <summary>
    ''' Stored and round-tripped as free text. Nothing here parses or acts on its content.
    ''' </summary>
    Private hardExpirationWarningField As String
    
    ''' <summary>
    ''' Serialized as a nested Credentials element carrying the UserIdPasswordType children. Nothing
    ''' omits it. Since this class derives from SoapHeader, a web service client proxy writes the
    ''' whole object into the SOAP Header rather than the body, under the RequesterCredentials root
    ''' name.
    ''' </summary>
    Private credentialsField As UserIdPasswordType
    
    '''<remarks/>
    Public Property eBayAuthToken() As String
        Get
            Return Me.eBayAuthTokenField
        End Get
        Set
            ' Neither setter checks the other member, so a header may carry the token, the
            ' credentials, both or neither.
            Me.eBayAuthTokenField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HardExpirationWarning() As String
        Get
            Return Me.hardExpirationWarningField
        End Get
        Set
            Me.hardExpirationWarningField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Credentials() As UserIdPasswordType
        Get
            Return Me.credentialsField
        End Get
        Set
            ' Stores the reference, so later changes to the same UserIdPasswordType object show up
            ' in this header when it is next serialized.
            Me.credentialsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class DispatchTimeMaxDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class DisputeFilterCountType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class EndOfAuctionEmailPreferencesType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ExpressItemRequirementsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ExternalTransactionType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class FeedbackDetailType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetAccountRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetAccountResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetBestOffersRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetCategoriesRequestType
    Inherits AbstractRequestType
    
    ''' <summary>
    ''' Sent as text exactly as assigned; the class does not convert it to a number, so a
    ''' non-numeric site value is not rejected here.
    ''' </summary>
    Private categorySiteIDField As String
    
    ''' <summary>
    ''' Each entry becomes its own CategoryParent element under the XmlElementAttribute, with no
    ''' wrapper. Two entries give two sibling CategoryParent elements, and Nothing gives none.
    ''' </summary>
    Private categoryParentField() As String
    
    ''' <summary>
    ''' Value type that cannot express "not set", so it is only sent when levelLimitFieldSpecified
    ''' is True. No range check is applied, so 0 or negative numbers are sent as given.
    ''' </summary>
    Private levelLimitField As Integer
    
    ''' <summary>
    ''' Controls LevelLimit through the Specified convention. LevelLimit = 2 with this False writes
    ''' nothing; with this True it writes a LevelLimit element containing 2.
    ''' </summary>
    Private levelLimitFieldSpecified As Boolean
    
    ''' <summary>
    ''' Defaults to False. An unset flag means the request omits ViewAllNodes instead of sending
    ''' false.
    ''' </summary>
    Private viewAllNodesField As Boolean
    
    ''' <summary>
    ''' Setting ViewAllNodes = False together with this flag True writes an explicit ViewAllNodes
    ''' element with false, which is distinct on the wire from leaving the element out.
    ''' </summary>
    Private viewAllNodesFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property CategorySiteID() As String
        Get
            Return Me.categorySiteIDField
        End Get
        Set
            Me.categorySiteIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CategoryParent")>  _
    Public Property CategoryParent() As String()
        Get
            ' Returns the shared array, so mutating entries after assignment changes the request
            ' that is sent.
            Return Me.categoryParentField
        End Get
        Set
            Me.categoryParentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LevelLimit() As Integer
        Get
            Return Me.levelLimitField
        End Get
        Set
            ' Stores the number only. Callers also have to set LevelLimitSpecified, or the value
            ' never reaches the XML.
            Me.levelLimitField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LevelLimitSpecified() As Boolean
        Get
            Return Me.levelLimitFieldSpecified
        End Get
        Set
            ' Flipping this to False suppresses LevelLimit again while keeping the stored number
            ' for later reuse.
            Me.levelLimitFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ViewAllNodes() As Boolean
        Get
            Return Me.viewAllNodesField
        End Get
        Set
            ' Assigning here does not set ViewAllNodesSpecified, so the two setters must be called
            ' together.
            Me.viewAllNodesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ViewAllNodesSpecified() As Boolean
        Get
            Return Me.viewAllNodesFieldSpecified
        End Get
        Set
            Me.viewAllNodesFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetCategoriesResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' The XmlArrayItemAttribute gives a CategoryArray wrapper element holding one Category child
    ''' per entry. IsNullable False means Nothing entries are not written as nil elements. When the
    ''' wrapper is missing on reading, this stays Nothing, so callers should test for Nothing before
    ''' looping.
    ''' </summary>
    Private categoryArrayField() As CategoryType
    
    ''' <summary>
    ''' Held independently of CategoryArray. Reading it does not count the array, and nothing keeps
    ''' the two in agreement, so a response can report a count that differs from the array length.
    ''' </summary>
    Private categoryCountField As Integer
    
    ''' <summary>
    ''' After deserialization, False means the response had no CategoryCount element and the 0 in
    ''' CategoryCount is only the Integer default.
    ''' </summary>
    Private categoryCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Date is serialized as an xs:dateTime value. If the element is absent, this holds Date's
    ''' default value, which is why updateTimeFieldSpecified is needed to tell a real time from a
    ''' missing one.
    ''' </summary>
    Private updateTimeField As Date
    
    ''' <summary>
    ''' Presence flag for UpdateTime under the Specified convention. Check it before trusting
    ''' UpdateTime from a response.
    ''' </summary>
    Private updateTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept as text, so version values are compared as strings rather than numbers if callers use
    ''' them for caching decisions.
    ''' </summary>
    Private categoryVersionField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Category", IsNullable:=false)>  _
    Public Property CategoryArray() As CategoryType()
        Get
            ' Returns the array the deserializer created; entries are CategoryType objects with
            ' their own Specified flags for level and leaf status.
            Return Me.categoryArrayField
        End Get
        Set
            Me.categoryArrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CategoryCount() As Integer
        Get
            Return Me.categoryCountField
        End Get
        Set
            ' Assigning a count does not resize or check CategoryArray.
            Me.categoryCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CategoryCountSpecified() As Boolean
        Get
            Return Me.categoryCountFieldSpecified
        End Get
        Set
            Me.categoryCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UpdateTime() As Date
        Get
            ' When UpdateTimeSpecified is False this returns the Date default, not a time from the
            ' response.
            Return Me.updateTimeField
        End Get
        Set
            Me.updateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UpdateTimeSpecified() As Boolean
        Get
            Return Me.updateTimeFieldSpecified
        End Get
        Set
            Me.updateTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CategoryVersion() As String
        Get
            Return Me.categoryVersionField
        End Get
        Set
            Me.categoryVersionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetDescriptionTemplatesResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetItemShippingRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetMemberMessagesRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetMemberMessagesResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetNotificationPreferencesResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetNotificationsUsageResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetOrderTransactionsResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetOrdersResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetPictureManagerDetailsResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetPictureManagerOptionsResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetPopularKeywordsResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetProductFamilyMembersResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetSellerTransactionsResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetStoreOptionsResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetUserDisputesRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetUserRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetVeROReportStatusRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class GetVeROReportStatusResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class InvocationStatusType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class MyMessagesForwardDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class MyeBayFavoriteSellerListType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class NotificationEnableType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class NotificationEventPropertyType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class NotificationUserDataType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class PaginationType
    
    ''' <summary>
    ''' No range check is applied. A value of 0 or a negative number is sent as given once
    ''' entriesPerPageFieldSpecified is True.
    ''' </summary>
    Private entriesPerPageField As Integer
    
    ''' <summary>
    ''' EntriesPerPage is written only while this is True. For example, EntriesPerPage = 50 with
    ''' this flag set and PageNumber left unspecified produces only an EntriesPerPage element.
    ''' </summary>
    Private entriesPerPageFieldSpecified As Boolean
    
    ''' <summary>
    ''' Page number kept as a plain Integer. Nothing here enforces that pages start at 1 or that the
    ''' value stays within a result range.
    ''' </summary>
    Private pageNumberField As Integer
    
    ''' <summary>
    ''' Presence flag for PageNumber. Advancing to a later page means updating PageNumber and
    ''' keeping this True, because setting the number alone leaves the element out.
    ''' </summary>
    Private pageNumberFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property EntriesPerPage() As Integer
        Get
            Return Me.entriesPerPageField
        End Get
        Set
            ' Storing the size does not touch entriesPerPageFieldSpecified, so a caller that only
            ' sets this sends no page size.
            Me.entriesPerPageField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EntriesPerPageSpecified() As Boolean
        Get
            Return Me.entriesPerPageFieldSpecified
        End Get
        Set
            Me.entriesPerPageFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PageNumber() As Integer
        Get
            Return Me.pageNumberField
        End Get
        Set
            ' Each call just overwrites the stored number. Paging loops typically increment it
            ' between requests while the Specified flag stays True.
            Me.pageNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PageNumberSpecified() As Boolean
        Get
            Return Me.pageNumberFieldSpecified
        End Get
        Set
            Me.pageNumberFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class PaymentOptionDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class PictureDetailsType
    
    ''' <summary>
    ''' Enum value written by member name as a GalleryType element, but only when
    ''' galleryTypeFieldSpecified is True. An unset field holds the enum's default member.
    ''' </summary>
    Private galleryTypeField As GalleryTypeCodeType
    
    ''' <summary>
    ''' Presence flag for GalleryType. Without it, even a deliberately chosen default member would
    ''' not be sent.
    ''' </summary>
    Private galleryTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free text with no URL validation. Nothing omits the GalleryURL element.
    ''' </summary>
    Private galleryURLField As String
    
    ''' <summary>
    ''' Written as its member name in a PhotoDisplay element, subject to photoDisplayFieldSpecified.
    ''' </summary>
    Private photoDisplayField As PhotoDisplayCodeType
    
    ''' <summary>
    ''' Presence flag for PhotoDisplay under the Specified convention. It starts False, so nothing
    ''' is sent until it is set.
    ''' </summary>
    Private photoDisplayFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each entry becomes a separate PictureURL element in array order, with no wrapper. An array
    ''' of three addresses therefore yields three PictureURL siblings, and Nothing yields none.
    ''' </summary>
    Private pictureURLField() As String
    
    '''<remarks/>
    Public Property GalleryType() As GalleryTypeCodeType
        Get
            Return Me.galleryTypeField
        End Get
        Set
            Me.galleryTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property GalleryTypeSpecified() As Boolean
        Get
            Return Me.galleryTypeFieldSpecified
        End Get
        Set
            Me.galleryTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GalleryURL() As String
        Get
            Return Me.galleryURLField
        End Get
        Set
            Me.galleryURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PhotoDisplay() As PhotoDisplayCodeType
        Get
            Return Me.photoDisplayField
        End Get
        Set
            Me.photoDisplayField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PhotoDisplaySpecified() As Boolean
        Get
            Return Me.photoDisplayFieldSpecified
        End Get
        Set
            Me.photoDisplayFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PictureURL")>  _
    Public Property PictureURL() As String()
        Get
            ' Returns the live array, so replacing one entry in the returned array changes which
            ' picture address is serialized at that position.
            Return Me.pictureURLField
        End Get
        Set
            Me.pictureURLField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class PictureManagerDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ProStoresCheckoutPreferenceType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ProductListingDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class RegionDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class RespondToFeedbackRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SellerFavoriteItemPreferencesType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SellerPaymentPreferencesType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ShippingLocationDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ShippingServiceDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SiteDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class StoreCustomListingHeaderType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class StoreThemeType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class SuggestedCategoryArrayType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class TaxJurisdictionType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class TransactionType
    
    ''' <summary>
    ''' Nested AmountType written as an AmountPaid element whose text is the amount and whose
    ''' currencyID attribute is the currency. Nothing omits the element.
    ''' </summary>
    Private amountPaidField As AmountType
    
    ''' <summary>
    ''' Serialized as a Buyer element according to UserType's own mapping. Nothing leaves the buyer
    ''' out of the transaction.
    ''' </summary>
    Private buyerField As UserType
    
    ''' <summary>
    ''' Date written as xs:dateTime. Its presence depends on createdDateFieldSpecified, because a
    ''' Date always has some value.
    ''' </summary>
    Private createdDateField As Date
    
    ''' <summary>
    ''' False after reading means the transaction had no CreatedDate element and CreatedDate holds
    ''' only Date's default value.
    ''' </summary>
    Private createdDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds a nested ItemType written as an Item element. Nothing omits it, so readers should
    ''' check for Nothing before use.
    ''' </summary>
    Private itemField As ItemType
    
    ''' <summary>
    ''' No check that the quantity is positive. The value is sent only when
    ''' quantityPurchasedFieldSpecified is True.
    ''' </summary>
    Private quantityPurchasedField As Integer
    
    ''' <summary>
    ''' Presence flag for QuantityPurchased. It separates an omitted quantity from a real 0 after
    ''' reading.
    ''' </summary>
    Private quantityPurchasedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Identifier kept as text. An empty string writes an empty TransactionID element, whereas
    ''' Nothing writes none.
    ''' </summary>
    Private transactionIDField As String
    
    ''' <summary>
    ''' Independent of AmountPaid and QuantityPurchased. For example, a quantity of 3 and a price of
    ''' 10 do not make this class compute or check an AmountPaid of 30.
    ''' </summary>
    Private transactionPriceField As AmountType
    
    '''<remarks/>
    Public Property AmountPaid() As AmountType
        Get
            Return Me.amountPaidField
        End Get
        Set
            ' Stores the AmountType reference, so later changes to the same object's Value or
            ' currencyID show up in this transaction.
            Me.amountPaidField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Buyer() As UserType
        Get
            Return Me.buyerField
        End Get
        Set
            Me.buyerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreatedDate() As Date
        Get
            Return Me.createdDateField
        End Get
        Set
            ' Setting the date leaves CreatedDateSpecified unchanged, so it must be set to True
            ' separately to send the date.
            Me.createdDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedDateSpecified() As Boolean
        Get
            Return Me.createdDateFieldSpecified
        End Get
        Set
            Me.createdDateFieldSpecified = value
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
    Public Property QuantityPurchased() As Integer
        Get
            Return Me.quantityPurchasedField
        End Get
        Set
            ' Stores the quantity only. Pair it with QuantityPurchasedSpecified = True, or no
            ' quantity is written.
            Me.quantityPurchasedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property QuantityPurchasedSpecified() As Boolean
        Get
            Return Me.quantityPurchasedFieldSpecified
        End Get
        Set
            Me.quantityPurchasedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionID() As String
        Get
            Return Me.transactionIDField
        End Get
        Set
            Me.transactionIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionPrice() As AmountType
        Get
            Return Me.transactionPriceField
        End Get
        Set
            Me.transactionPriceField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class URLDetailsType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class UserIdPasswordType
    
    ''' <summary>
    ''' Written as an AppId child element of Credentials when not Nothing. The property name is used
    ''' verbatim as the element name.
    ''' </summary>
    Private appIdField As String
    
    ''' <summary>
    ''' Written as a DevId element under the same convention. An empty string produces an empty
    ''' element rather than an omitted one.
    ''' </summary>
    Private devIdField As String
    
    ''' <summary>
    ''' Free text sent in an AuthCert element. The class neither validates nor transforms it.
    ''' </summary>
    Private authCertField As String
    
    ''' <summary>
    ''' Sent verbatim in a Username element, and omitted when Nothing.
    ''' </summary>
    Private usernameField As String
    
    ''' <summary>
    ''' Held as a plain String and serialized as the text of a Password element exactly as assigned.
    ''' Nothing omits it.
    ''' </summary>
    Private passwordField As String
    
    '''<remarks/>
    Public Property AppId() As String
        Get
            Return Me.appIdField
        End Get
        Set
            ' Setters here do not require the other four members to be filled. Any combination of
            ' set and Nothing values serializes, each missing one simply dropping its element.
            Me.appIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DevId() As String
        Get
            Return Me.devIdField
        End Get
        Set
            Me.devIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AuthCert() As String
        Get
            Return Me.authCertField
        End Get
        Set
            Me.authCertField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Username() As String
        Get
            Return Me.usernameField
        End Get
        Set
            Me.usernameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            ' Stores the string reference as given. Nothing in this class clears or alters it
            ' after assignment.
            Me.passwordField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ValType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class ValidateChallengeInputRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class VeROSiteDetailType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class VerifyAddSecondChanceItemRequestType
    Inherits AbstractRequestType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Partial Public Class WantItNowPostType
End Class
