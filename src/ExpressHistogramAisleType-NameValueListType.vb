' Plain data classes that XmlSerializer maps to and from XML elements in the namespace named in
' each XmlType attribute. They cover a category histogram, spelling suggestions, search results,
' seller payments, store fonts and product identifiers. Each property's accessors only read or
' write one private field, so no validation, defaulting or cross-field logic happens here. The
' histogram classes nest as DomainHistogramType, then departments, then aisles, then product
' types, and the three lower levels each carry an ExpressHistogramDomainDetailsType. Value-typed
' members are paired with an XmlIgnore'd Specified flag, and most classes end with an
' XmlAnyElement array that holds child elements no other member matches.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' An aisle sits between a department and its product types. The XmlType namespace must match the
''' one on the other classes, or the aisle's elements would stop matching incoming documents.
''' Serializable lets binary formatters copy every private field, including the Specified flags used
''' by other classes. DebuggerStepThrough makes the debugger pass over these accessors when
''' stepping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExpressHistogramAisleType
    
    ''' <summary>
    ''' Holds the details for this aisle itself. While it is Nothing, no DomainDetails element is
    ''' written for the aisle.
    ''' </summary>
    Private domainDetailsField As ExpressHistogramDomainDetailsType
    
    ''' <summary>
    ''' Because the ProductType property uses XmlElement, each entry is written as its own
    ''' ProductType element directly under the aisle, with no wrapping element. The field starts as
    ''' Nothing, and nothing here replaces it with an empty array, so callers must check for Nothing
    ''' before looping.
    ''' </summary>
    Private productTypeField() As ExpressHistogramProductType
    
    ''' <summary>
    ''' Catch-all for child elements that match no other member. The serializer stores them here on
    ''' read and writes them back on write, so extra elements survive a round trip.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property DomainDetails() As ExpressHistogramDomainDetailsType
        Get
            ' Returns the stored reference, not a copy, so edits made through it change this
            ' aisle's details.
            Return Me.domainDetailsField
        End Get
        Set
            Me.domainDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ProductType")>  _
    Public Property ProductType() As ExpressHistogramProductType()
        Get
            ' Returns the array itself, so assigning to one of its elements changes this object
            ' without going through the setter.
            Return Me.productTypeField
        End Get
        Set
            ' Keeps whatever array it receives, Nothing included, and later changes the caller
            ' makes to that array show up here as well.
            Me.productTypeField = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExpressHistogramProductType
    
    ''' <summary>
    ''' This is the lowest level of the histogram. A product type has only its own details and the
    ''' catch-all, with no nested array, so the Department, Aisle, ProductType chain ends here.
    ''' </summary>
    Private domainDetailsField As ExpressHistogramDomainDetailsType
    
    ''' <summary>
    ''' Receives unmatched child elements of a ProductType element, in the same way the aisle's
    ''' catch-all does.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property DomainDetails() As ExpressHistogramDomainDetailsType
        Get
            Return Me.domainDetailsField
        End Get
        Set
            ' Storing the same details instance on several nodes shares it, because nothing here
            ' copies it.
            Me.domainDetailsField = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExpressHistogramDomainDetailsType
    
    ''' <summary>
    ''' These details are shared by departments, aisles and product types, and they describe one
    ''' node of the tree. Name is a String, so it needs no Specified flag: Nothing already means no
    ''' Name element.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' The breadcrumb is kept as one string, and nothing here splits it into parts.
    ''' </summary>
    Private breadCrumbField As String
    
    ''' <summary>
    ''' An Integer cannot be Nothing and defaults to 0, so the value alone cannot show that no count
    ''' was given. The flag below carries that information.
    ''' </summary>
    Private itemCountField As Integer
    
    ''' <summary>
    ''' XmlSerializer writes ItemCount only when this flag is True, and it sets the flag to True
    ''' when an ItemCount element is read. For example, ItemCount = 12 with the flag False writes no
    ''' element at all, while the flag True with ItemCount still 0 writes an element holding 0.
    ''' </summary>
    Private itemCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' ProductCount follows the same pairing as ItemCount, with its own flag below.
    ''' </summary>
    Private productCountField As Integer
    
    Private productCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written with the anyURI schema type. The value stays a plain String, and this class neither
    ''' parses nor checks it.
    ''' </summary>
    Private imageURLField As String
    
    ''' <summary>
    ''' Receives unmatched child elements of the details element.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BreadCrumb() As String
        Get
            Return Me.breadCrumbField
        End Get
        Set
            Me.breadCrumbField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemCount() As Integer
        Get
            Return Me.itemCountField
        End Get
        Set
            ' Assigning a count does not set ItemCountSpecified. A caller that wants the element
            ' written must set both properties.
            Me.itemCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemCountSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with
            ' ItemCount by the Specified suffix on that name, so renaming either property breaks
            ' the pairing.
            Return Me.itemCountFieldSpecified
        End Get
        Set
            Me.itemCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProductCount() As Integer
        Get
            Return Me.productCountField
        End Get
        Set
            ' Like ItemCount, a ProductCount value is not written until ProductCountSpecified is
            ' also set to True.
            Me.productCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProductCountSpecified() As Boolean
        Get
            Return Me.productCountFieldSpecified
        End Get
        Set
            Me.productCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property ImageURL() As String
        Get
            Return Me.imageURLField
        End Get
        Set
            Me.imageURLField = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExpressHistogramDepartmentType
    
    ''' <summary>
    ''' A department groups aisles. Together with DomainHistogramType above it, the tree reads
    ''' histogram, Department, Aisle, ProductType, and each of the lower three levels has its own
    ''' DomainDetails.
    ''' </summary>
    Private domainDetailsField As ExpressHistogramDomainDetailsType
    
    ''' <summary>
    ''' Flattened like ProductType, so each aisle is a separate Aisle element directly under the
    ''' department. It starts as Nothing until something assigns an array.
    ''' </summary>
    Private aisleField() As ExpressHistogramAisleType
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property DomainDetails() As ExpressHistogramDomainDetailsType
        Get
            Return Me.domainDetailsField
        End Get
        Set
            Me.domainDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Aisle")>  _
    Public Property Aisle() As ExpressHistogramAisleType()
        Get
            Return Me.aisleField
        End Get
        Set
            ' Replacing the array swaps the whole set of aisles at once; the previous array is not
            ' merged with the new one.
            Me.aisleField = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DomainHistogramType
    
    ''' <summary>
    ''' This is the root of the histogram tree. Unlike the levels below it, it has no DomainDetails
    ''' of its own, only departments and the catch-all.
    ''' </summary>
    Private departmentField() As ExpressHistogramDepartmentType
    
    ''' <summary>
    ''' Receives unmatched child elements of the histogram element.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Department")>  _
    Public Property Department() As ExpressHistogramDepartmentType()
        Get
            Return Me.departmentField
        End Get
        Set
            ' A Nothing value here means no Department elements are written.
            Me.departmentField = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SpellingSuggestionType
    
    ''' <summary>
    ''' MatchingItemCount uses the same Specified pairing as the histogram counts, so the number is
    ''' written only while the flag below is True.
    ''' </summary>
    Private matchingItemCountField As Integer
    
    ''' <summary>
    ''' Set to True by the serializer when a MatchingItemCount element is read. Leave it False to
    ''' omit the count.
    ''' </summary>
    Private matchingItemCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each string is written as one Text element, repeated in array order, and the same order is
    ''' kept on read.
    ''' </summary>
    Private textField() As String
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property MatchingItemCount() As Integer
        Get
            Return Me.matchingItemCountField
        End Get
        Set
            ' Setting the count does not set MatchingItemCountSpecified.
            Me.matchingItemCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MatchingItemCountSpecified() As Boolean
        Get
            Return Me.matchingItemCountFieldSpecified
        End Get
        Set
            Me.matchingItemCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Text")>  _
    Public Property Text() As String()
        Get
            Return Me.textField
        End Get
        Set
            Me.textField = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SearchResultItemType
    
    ''' <summary>
    ''' One search result, made up of its item, its item specifics and its result value codes. While
    ''' Item is Nothing, no Item element is written.
    ''' </summary>
    Private itemField As ItemType
    
    ''' <summary>
    ''' Unlike the flattened arrays above, this array is wrapped. XmlArrayItem makes the serializer
    ''' write one ItemSpecific element that contains one NameValueList element per entry. With
    ''' IsNullable set to false, Nothing entries are not written as nil elements.
    ''' </summary>
    Private itemSpecificField() As NameValueListType
    
    ''' <summary>
    ''' Flattened with XmlElement, so each code is a separate SearchResultValues element. Switching
    ''' this to the wrapped form, or switching ItemSpecific to the flattened form, changes the XML
    ''' shape, and existing documents would no longer read the same way.
    ''' </summary>
    Private searchResultValuesField() As SearchResultValuesCodeType
    
    Private anyField() As System.Xml.XmlElement
    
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
    <System.Xml.Serialization.XmlArrayItemAttribute("NameValueList", IsNullable:=false)>  _
    Public Property ItemSpecific() As NameValueListType()
        Get
            Return Me.itemSpecificField
        End Get
        Set
            ' The setter stores the array as given and does not check it for Nothing entries.
            Me.itemSpecificField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SearchResultValues")>  _
    Public Property SearchResultValues() As SearchResultValuesCodeType()
        Get
            Return Me.searchResultValuesField
        End Get
        Set
            Me.searchResultValuesField = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExpansionArrayType
    
    ''' <summary>
    ''' Unlike most classes here, this one has no XmlAnyElement member. Child elements with no
    ''' matching property are reported through the serializer's UnknownElement event and are not
    ''' kept, so they do not come back on write.
    ''' </summary>
    Private expansionItemField() As SearchResultItemType
    
    ''' <summary>
    ''' TotalAvailable is independent of the array, and nothing here keeps it equal to the number of
    ''' ExpansionItem entries. For example, three entries with TotalAvailable = 40 is accepted as
    ''' is.
    ''' </summary>
    Private totalAvailableField As Integer
    
    ''' <summary>
    ''' TotalAvailable is written only while this flag is True. A value of 0 with the flag False
    ''' produces no element.
    ''' </summary>
    Private totalAvailableFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ExpansionItem")>  _
    Public Property ExpansionItem() As SearchResultItemType()
        Get
            Return Me.expansionItemField
        End Get
        Set
            Me.expansionItemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalAvailable() As Integer
        Get
            Return Me.totalAvailableField
        End Get
        Set
            ' Assigning TotalAvailable leaves TotalAvailableSpecified unchanged.
            Me.totalAvailableField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalAvailableSpecified() As Boolean
        Get
            Return Me.totalAvailableFieldSpecified
        End Get
        Set
            Me.totalAvailableFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SellerPaymentType
    
    ''' <summary>
    ''' The identifiers are all Strings, so each one is written exactly as stored, and each is left
    ''' out when it is Nothing.
    ''' </summary>
    Private itemIDField As String
    
    Private transactionIDField As String
    
    Private orderIDField As String
    
    Private sellerInventoryIDField As String
    
    Private privateNotesField As String
    
    ''' <summary>
    ''' Uses the ExternalProductIDType defined below. While it is Nothing, no ExternalProductID
    ''' element is written.
    ''' </summary>
    Private externalProductIDField As ExternalProductIDType
    
    Private titleField As String
    
    ''' <summary>
    ''' PaymentType carries a Specified flag, like the counts elsewhere, so its value is written
    ''' only while that flag is True.
    ''' </summary>
    Private paymentTypeField As PaymentTypeCodeType
    
    ''' <summary>
    ''' Set to True when a PaymentType element is read. Code that builds a payment must set it as
    ''' well as PaymentType.
    ''' </summary>
    Private paymentTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The four amount members are stored separately. Nothing here derives AmountPaid from the
    ''' price, the shipping reimbursement or the commission.
    ''' </summary>
    Private transactionPriceField As AmountType
    
    Private shippingReimbursementField As AmountType
    
    Private commissionField As AmountType
    
    Private amountPaidField As AmountType
    
    ''' <summary>
    ''' A Date cannot be Nothing, so an unset PaidTime still holds the default Date. The flag below
    ''' is what decides whether PaidTime appears in the XML.
    ''' </summary>
    Private paidTimeField As Date
    
    ''' <summary>
    ''' False leaves PaidTime out entirely, whatever Date value is stored.
    ''' </summary>
    Private paidTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Receives unmatched child elements of a payment element.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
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
    Public Property TransactionID() As String
        Get
            Return Me.transactionIDField
        End Get
        Set
            Me.transactionIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OrderID() As String
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerInventoryID() As String
        Get
            Return Me.sellerInventoryIDField
        End Get
        Set
            Me.sellerInventoryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PrivateNotes() As String
        Get
            Return Me.privateNotesField
        End Get
        Set
            Me.privateNotesField = value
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
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaymentType() As PaymentTypeCodeType
        Get
            Return Me.paymentTypeField
        End Get
        Set
            Me.paymentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentTypeSpecified() As Boolean
        Get
            Return Me.paymentTypeFieldSpecified
        End Get
        Set
            Me.paymentTypeFieldSpecified = value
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
    
    '''<remarks/>
    Public Property ShippingReimbursement() As AmountType
        Get
            Return Me.shippingReimbursementField
        End Get
        Set
            Me.shippingReimbursementField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Commission() As AmountType
        Get
            Return Me.commissionField
        End Get
        Set
            Me.commissionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AmountPaid() As AmountType
        Get
            Return Me.amountPaidField
        End Get
        Set
            Me.amountPaidField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaidTime() As Date
        Get
            Return Me.paidTimeField
        End Get
        Set
            ' Assigning PaidTime does not set PaidTimeSpecified.
            Me.paidTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaidTimeSpecified() As Boolean
        Get
            Return Me.paidTimeFieldSpecified
        End Get
        Set
            Me.paidTimeFieldSpecified = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class StoreFontType
    
    ''' <summary>
    ''' Font settings come in three groups, Name, Title and Desc, each with a face, a size and a
    ''' color. Faces and sizes are paired with Specified flags, while colors are Strings that are
    ''' written only when they are not Nothing.
    ''' </summary>
    Private nameFaceField As StoreFontFaceCodeType
    
    ''' <summary>
    ''' Only while this flag is True is NameFace written, and reading a NameFace element sets it.
    ''' </summary>
    Private nameFaceFieldSpecified As Boolean
    
    ''' <summary>
    ''' NameSize uses its own flag below, independent of the NameFace flag.
    ''' </summary>
    Private nameSizeField As StoreFontSizeCodeType
    
    Private nameSizeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Colors are kept as free text, and nothing here checks their format.
    ''' </summary>
    Private nameColorField As String
    
    ''' <summary>
    ''' The Title group repeats the Name group's pattern, with its own separate flags.
    ''' </summary>
    Private titleFaceField As StoreFontFaceCodeType
    
    Private titleFaceFieldSpecified As Boolean
    
    Private titleSizeField As StoreFontSizeCodeType
    
    Private titleSizeFieldSpecified As Boolean
    
    Private titleColorField As String
    
    ''' <summary>
    ''' The Desc group follows the same pattern again, so each of the six face and size values can
    ''' be present or absent on its own.
    ''' </summary>
    Private descFaceField As StoreFontFaceCodeType
    
    Private descFaceFieldSpecified As Boolean
    
    Private descSizeField As StoreFontSizeCodeType
    
    Private descSizeFieldSpecified As Boolean
    
    Private descColorField As String
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property NameFace() As StoreFontFaceCodeType
        Get
            Return Me.nameFaceField
        End Get
        Set
            ' Setting NameFace alone does not mark it as specified, so it stays out of the XML
            ' until NameFaceSpecified is True.
            Me.nameFaceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NameFaceSpecified() As Boolean
        Get
            Return Me.nameFaceFieldSpecified
        End Get
        Set
            Me.nameFaceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NameSize() As StoreFontSizeCodeType
        Get
            Return Me.nameSizeField
        End Get
        Set
            Me.nameSizeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NameSizeSpecified() As Boolean
        Get
            Return Me.nameSizeFieldSpecified
        End Get
        Set
            Me.nameSizeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NameColor() As String
        Get
            Return Me.nameColorField
        End Get
        Set
            Me.nameColorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TitleFace() As StoreFontFaceCodeType
        Get
            Return Me.titleFaceField
        End Get
        Set
            Me.titleFaceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TitleFaceSpecified() As Boolean
        Get
            Return Me.titleFaceFieldSpecified
        End Get
        Set
            Me.titleFaceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TitleSize() As StoreFontSizeCodeType
        Get
            Return Me.titleSizeField
        End Get
        Set
            ' A size without TitleSizeSpecified set to True is silently left out of the output.
            Me.titleSizeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TitleSizeSpecified() As Boolean
        Get
            Return Me.titleSizeFieldSpecified
        End Get
        Set
            Me.titleSizeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TitleColor() As String
        Get
            Return Me.titleColorField
        End Get
        Set
            Me.titleColorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescFace() As StoreFontFaceCodeType
        Get
            Return Me.descFaceField
        End Get
        Set
            Me.descFaceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DescFaceSpecified() As Boolean
        Get
            Return Me.descFaceFieldSpecified
        End Get
        Set
            Me.descFaceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescSize() As StoreFontSizeCodeType
        Get
            Return Me.descSizeField
        End Get
        Set
            Me.descSizeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DescSizeSpecified() As Boolean
        Get
            Return Me.descSizeFieldSpecified
        End Get
        Set
            Me.descSizeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescColor() As String
        Get
            Return Me.descColorField
        End Get
        Set
            ' Setting a color to Nothing removes its element from the output, without any flag.
            Me.descColorField = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExternalProductIDType
    
    ''' <summary>
    ''' Value has no XmlText attribute, so it is written as a child element named Value, not as the
    ''' parent's text content.
    ''' </summary>
    Private valueField As String
    
    ''' <summary>
    ''' A Boolean has only True and False, so the flag below is the only way to tell an explicit
    ''' False from an omitted element. For example, False with the flag True writes the element as
    ''' false, while False with the flag False writes nothing.
    ''' </summary>
    Private returnSearchResultOnDuplicatesField As Boolean
    
    Private returnSearchResultOnDuplicatesFieldSpecified As Boolean
    
    ''' <summary>
    ''' Type is paired with TypeSpecified in the same way, so an identifier can be sent with no Type
    ''' element.
    ''' </summary>
    Private typeField As ExternalProductCodeType
    
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Receives unmatched child elements of an identifier element.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReturnSearchResultOnDuplicates() As Boolean
        Get
            Return Me.returnSearchResultOnDuplicatesField
        End Get
        Set
            Me.returnSearchResultOnDuplicatesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReturnSearchResultOnDuplicatesSpecified() As Boolean
        Get
            Return Me.returnSearchResultOnDuplicatesFieldSpecified
        End Get
        Set
            Me.returnSearchResultOnDuplicatesFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Type() As ExternalProductCodeType
        Get
            Return Me.typeField
        End Get
        Set
            ' Assigning Type leaves TypeSpecified unchanged.
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TypeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ExpressProductType
    
    ''' <summary>
    ''' Title is a String, so it is left out when Nothing and needs no flag.
    ''' </summary>
    Private titleField As String
    
    ''' <summary>
    ''' MinPrice and MaxPrice are independent fields, and nothing here relates one to the other.
    ''' </summary>
    Private minPriceField As AmountType
    
    Private maxPriceField As AmountType
    
    ''' <summary>
    ''' Written with the anyURI schema type. The value stays a plain String that this class does not
    ''' parse.
    ''' </summary>
    Private stockPhotoURLField As String
    
    Private itemCountField As Integer
    
    ''' <summary>
    ''' ItemCount is written only while this flag is True, following the same pairing as
    ''' ExpressHistogramDomainDetailsType.
    ''' </summary>
    Private itemCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' The same identifier type that SellerPaymentType uses.
    ''' </summary>
    Private externalProductIDField As ExternalProductIDType
    
    ''' <summary>
    ''' A Long cannot be Nothing, so the flag below decides whether ProductReferenceID is written. A
    ''' stored 0 with the flag False produces no element.
    ''' </summary>
    Private productReferenceIDField As Long
    
    Private productReferenceIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Wrapped like SearchResultItemType.ItemSpecific, but the wrapping element takes this
    ''' property's name, ItemSpecifics, while each entry is still a NameValueList element.
    ''' </summary>
    Private itemSpecificsField() As NameValueListType
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MinPrice() As AmountType
        Get
            Return Me.minPriceField
        End Get
        Set
            Me.minPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxPrice() As AmountType
        Get
            Return Me.maxPriceField
        End Get
        Set
            Me.maxPriceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property StockPhotoURL() As String
        Get
            Return Me.stockPhotoURLField
        End Get
        Set
            Me.stockPhotoURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemCount() As Integer
        Get
            Return Me.itemCountField
        End Get
        Set
            Me.itemCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemCountSpecified() As Boolean
        Get
            Return Me.itemCountFieldSpecified
        End Get
        Set
            Me.itemCountFieldSpecified = value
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
    Public Property ProductReferenceID() As Long
        Get
            Return Me.productReferenceIDField
        End Get
        Set
            ' Assigning ProductReferenceID does not set ProductReferenceIDSpecified.
            Me.productReferenceIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProductReferenceIDSpecified() As Boolean
        Get
            Return Me.productReferenceIDFieldSpecified
        End Get
        Set
            Me.productReferenceIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("NameValueList", IsNullable:=false)>  _
    Public Property ItemSpecifics() As NameValueListType()
        Get
            Return Me.itemSpecificsField
        End Get
        Set
            Me.itemSpecificsField = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class NameValueListType
    
    ''' <summary>
    ''' One name paired with any number of values. SearchResultItemType and ExpressProductType use
    ''' it for their item specifics.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' Each value is written as a repeated Value element under the list, in array order. While this
    ''' array is Nothing, no Value element is written.
    ''' </summary>
    Private valueField() As String
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Value")>  _
    Public Property Value() As String()
        Get
            Return Me.valueField
        End Get
        Set
            ' Stores the caller's array as given, so later edits to that array change this list.
            Me.valueField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            ' Unmatched child elements of a NameValueList element are kept here for the next
            ' write.
            Me.anyField = value
        End Set
    End Property
End Class
