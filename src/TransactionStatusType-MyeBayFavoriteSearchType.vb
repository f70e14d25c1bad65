' Declares data classes that the .NET XmlSerializer maps to and from XML elements in one shared
' namespace, for a transaction's status, product details, feedback, refunds, paginated lists,
' buying totals, second-chance offers and saved sellers and searches. Each public property only
' reads or writes its private backing field, and no member checks, converts or relates values. A
' value-type property has a companion Boolean property ending in Specified. The serializer reads
' that flag to decide whether to write the element, and sets it when it reads the element. Most
' classes also keep an Any array that collects child elements no other property matches, so those
' elements survive a read-then-write round trip. The two paginated classes each pair a list with a
' PaginationResultType instance.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The XmlType namespace is repeated on every class here and qualifies this type's child elements.
''' XML read through these classes must use that same namespace URI, or its elements will not bind
''' to the properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class TransactionStatusType
    
    ''' <summary>
    ''' Starts at the enum's zero value. Read it as meaningful only while eBayPaymentStatusSpecified
    ''' is True.
    ''' </summary>
    Private eBayPaymentStatusField As PaymentStatusCodeType
    
    ''' <summary>
    ''' Backs eBayPaymentStatusSpecified. A False flag means the element is absent, not that it
    ''' holds the zero value, because the serializer writes eBayPaymentStatus only while this is
    ''' True.
    ''' </summary>
    Private eBayPaymentStatusFieldSpecified As Boolean
    
    Private checkoutStatusField As CheckoutStatusCodeType
    
    Private checkoutStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Date cannot be Nothing and defaults to Date.MinValue. That is why LastTimeModified needs
    ''' its own flag before it can be left out of the XML.
    ''' </summary>
    Private lastTimeModifiedField As Date
    
    Private lastTimeModifiedFieldSpecified As Boolean
    
    Private paymentMethodUsedField As BuyerPaymentMethodCodeType
    
    Private paymentMethodUsedFieldSpecified As Boolean
    
    Private completeStatusField As CompleteStatusCodeType
    
    Private completeStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' Example: with this field False and its flag False, no BuyerSelectedShipping element is
    ''' written. Set the flag to True and the element is written with the value false.
    ''' </summary>
    Private buyerSelectedShippingField As Boolean
    
    Private buyerSelectedShippingFieldSpecified As Boolean
    
    ''' <summary>
    ''' On read, receives every child element the serializer cannot match to a named property of
    ''' this class, and writes them back on serialize. It stays Nothing when the XML had none.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property eBayPaymentStatus() As PaymentStatusCodeType
        Get
            Return Me.eBayPaymentStatusField
        End Get
        Set
            Me.eBayPaymentStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property eBayPaymentStatusSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by
            ' name, so the name must stay the value property's name followed by Specified.
            Return Me.eBayPaymentStatusFieldSpecified
        End Get
        Set
            ' Assigning eBayPaymentStatus does not set this flag. Code that builds an object must
            ' also set it to True, or the value is silently left out on serialize.
            Me.eBayPaymentStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CheckoutStatus() As CheckoutStatusCodeType
        Get
            Return Me.checkoutStatusField
        End Get
        Set
            Me.checkoutStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CheckoutStatusSpecified() As Boolean
        Get
            Return Me.checkoutStatusFieldSpecified
        End Get
        Set
            Me.checkoutStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastTimeModified() As Date
        Get
            Return Me.lastTimeModifiedField
        End Get
        Set
            ' Stored as given. The serializer writes it as an xs:dateTime, and the value's Kind
            ' decides whether a zone suffix appears.
            Me.lastTimeModifiedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastTimeModifiedSpecified() As Boolean
        Get
            Return Me.lastTimeModifiedFieldSpecified
        End Get
        Set
            Me.lastTimeModifiedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaymentMethodUsed() As BuyerPaymentMethodCodeType
        Get
            Return Me.paymentMethodUsedField
        End Get
        Set
            Me.paymentMethodUsedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentMethodUsedSpecified() As Boolean
        Get
            Return Me.paymentMethodUsedFieldSpecified
        End Get
        Set
            ' Same rule as the other flags: PaymentMethodUsed is written only after this is set to
            ' True.
            Me.paymentMethodUsedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CompleteStatus() As CompleteStatusCodeType
        Get
            Return Me.completeStatusField
        End Get
        Set
            Me.completeStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CompleteStatusSpecified() As Boolean
        Get
            Return Me.completeStatusFieldSpecified
        End Get
        Set
            ' A deserialized object whose XML lacked CompleteStatus has this False and
            ' completeStatusField at the enum's zero value.
            Me.completeStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BuyerSelectedShipping() As Boolean
        Get
            Return Me.buyerSelectedShippingField
        End Get
        Set
            Me.buyerSelectedShippingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BuyerSelectedShippingSpecified() As Boolean
        Get
            Return Me.buyerSelectedShippingFieldSpecified
        End Get
        Set
            Me.buyerSelectedShippingFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Returns the stored array reference itself, so changing its elements changes what
            ' this object will later write.
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SellingManagerProductDetailsType
    
    ''' <summary>
    ''' Strings have no Specified flag. The serializer omits them while they are Nothing, and writes
    ''' an empty element for an empty string.
    ''' </summary>
    Private productNameField As String
    
    ''' <summary>
    ''' A part number of 0 is written only when PartNumberSpecified is True. Otherwise the default 0
    ''' never reaches the XML.
    ''' </summary>
    Private partNumberField As Integer
    
    Private partNumberFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of partNumberField. Nothing here copies, converts or compares the two.
    ''' </summary>
    Private productPartNumberField As String
    
    ''' <summary>
    ''' Same catch-all as in TransactionStatusType: unmatched child elements are kept here and
    ''' written back.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property ProductName() As String
        Get
            Return Me.productNameField
        End Get
        Set
            Me.productNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PartNumber() As Integer
        Get
            Return Me.partNumberField
        End Get
        Set
            Me.partNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PartNumberSpecified() As Boolean
        Get
            Return Me.partNumberFieldSpecified
        End Get
        Set
            Me.partNumberFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProductPartNumber() As String
        Get
            Return Me.productPartNumberField
        End Get
        Set
            Me.productPartNumberField = value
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
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FeedbackInfoType
    
    ''' <summary>
    ''' CommentText and TargetUser are omitted while Nothing. CommentType is written only while
    ''' CommentTypeSpecified is True.
    ''' </summary>
    Private commentTextField As String
    
    Private commentTypeField As CommentTypeCodeType
    
    Private commentTypeFieldSpecified As Boolean
    
    Private targetUserField As String
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property CommentText() As String
        Get
            Return Me.commentTextField
        End Get
        Set
            Me.commentTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CommentType() As CommentTypeCodeType
        Get
            Return Me.commentTypeField
        End Get
        Set
            ' Setting CommentType to its zero value still needs the flag set to True if that value
            ' must appear in the XML.
            Me.commentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CommentTypeSpecified() As Boolean
        Get
            Return Me.commentTypeFieldSpecified
        End Get
        Set
            Me.commentTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TargetUser() As String
        Get
            Return Me.targetUserField
        End Get
        Set
            Me.targetUserField = value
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
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RefundType
    
    ''' <summary>
    ''' Neither amount has a Specified flag. Nothing in this class sets, checks or derives them, so
    ''' a new RefundType leaves both at their defaults.
    ''' </summary>
    Private refundFromSellerField As AmountType
    
    Private totalRefundToBuyerField As AmountType
    
    Private refundTimeField As Date
    
    ''' <summary>
    ''' After reading XML that lacks RefundTime, this stays False and refundTimeField holds
    ''' Date.MinValue. Check the flag before using the time.
    ''' </summary>
    Private refundTimeFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property RefundFromSeller() As AmountType
        Get
            Return Me.refundFromSellerField
        End Get
        Set
            Me.refundFromSellerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalRefundToBuyer() As AmountType
        Get
            Return Me.totalRefundToBuyerField
        End Get
        Set
            Me.totalRefundToBuyerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RefundTime() As Date
        Get
            Return Me.refundTimeField
        End Get
        Set
            Me.refundTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RefundTimeSpecified() As Boolean
        Get
            Return Me.refundTimeFieldSpecified
        End Get
        Set
            Me.refundTimeFieldSpecified = value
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
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PaginatedOrderTransactionArrayType
    
    ''' <summary>
    ''' Unlike most classes here, this one has no Any member. Child elements it does not recognise
    ''' are skipped on read and lost on a later write.
    ''' </summary>
    Private orderTransactionArrayField() As OrderTransactionType
    
    ''' <summary>
    ''' Has the same type as PaginatedItemArrayType.PaginationResult. Nothing here checks its counts
    ''' against the array length.
    ''' </summary>
    Private paginationResultField As PaginationResultType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("OrderTransaction", IsNullable:=false)>  _
    Public Property OrderTransactionArray() As OrderTransactionType()
        Get
            ' XmlArrayItem makes OrderTransactionArray a wrapper element whose children are each
            ' named OrderTransaction. IsNullable False means a Nothing entry in the array is left
            ' out rather than written as a nil element.
            Return Me.orderTransactionArrayField
        End Get
        Set
            Me.orderTransactionArrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaginationResult() As PaginationResultType
        Get
            Return Me.paginationResultField
        End Get
        Set
            Me.paginationResultField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PaginationResultType
    
    ''' <summary>
    ''' No code relates the page count to the entry count or to any array length. Example:
    ''' TotalNumberOfEntries = 0 with its flag True writes an element holding 0, while the flag
    ''' False writes nothing.
    ''' </summary>
    Private totalNumberOfPagesField As Integer
    
    Private totalNumberOfPagesFieldSpecified As Boolean
    
    Private totalNumberOfEntriesField As Integer
    
    Private totalNumberOfEntriesFieldSpecified As Boolean
    
    ''' <summary>
    ''' Collects unmatched child elements so they round-trip; Nothing when there were none.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property TotalNumberOfPages() As Integer
        Get
            Return Me.totalNumberOfPagesField
        End Get
        Set
            Me.totalNumberOfPagesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalNumberOfPagesSpecified() As Boolean
        Get
            Return Me.totalNumberOfPagesFieldSpecified
        End Get
        Set
            Me.totalNumberOfPagesFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalNumberOfEntries() As Integer
        Get
            Return Me.totalNumberOfEntriesField
        End Get
        Set
            Me.totalNumberOfEntriesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalNumberOfEntriesSpecified() As Boolean
        Get
            Return Me.totalNumberOfEntriesFieldSpecified
        End Get
        Set
            Me.totalNumberOfEntriesFieldSpecified = value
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
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PaginatedItemArrayType
    
    ''' <summary>
    ''' Same shape as PaginatedOrderTransactionArrayType. Each array entry becomes an Item child of
    ''' the ItemArray wrapper, and there is no Any member.
    ''' </summary>
    Private itemArrayField() As ItemType
    
    Private paginationResultField As PaginationResultType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Item", IsNullable:=false)>  _
    Public Property ItemArray() As ItemType()
        Get
            Return Me.itemArrayField
        End Get
        Set
            Me.itemArrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PaginationResult() As PaginationResultType
        Get
            Return Me.paginationResultField
        End Get
        Set
            Me.paginationResultField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class BuyingSummaryType
    
    ''' <summary>
    ''' Has no Any member, so unknown child elements are dropped on read. Each Integer count has its
    ''' own flag, so a count of 0 is written only when that flag is True.
    ''' </summary>
    Private biddingCountField As Integer
    
    Private biddingCountFieldSpecified As Boolean
    
    Private winningCountField As Integer
    
    Private winningCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' TotalWinningCost and TotalWonCost have no flag, and nothing in the class computes them from
    ''' WinningCount or WonCount.
    ''' </summary>
    Private totalWinningCostField As AmountType
    
    Private wonCountField As Integer
    
    Private wonCountFieldSpecified As Boolean
    
    Private totalWonCostField As AmountType
    
    ''' <summary>
    ''' Stored as given, with no range check. Negative values are accepted and written like any
    ''' other Integer once the flag is True.
    ''' </summary>
    Private wonDurationInDaysField As Integer
    
    Private wonDurationInDaysFieldSpecified As Boolean
    
    Private bestOfferCountField As Integer
    
    Private bestOfferCountFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property BiddingCount() As Integer
        Get
            Return Me.biddingCountField
        End Get
        Set
            Me.biddingCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BiddingCountSpecified() As Boolean
        Get
            Return Me.biddingCountFieldSpecified
        End Get
        Set
            Me.biddingCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WinningCount() As Integer
        Get
            Return Me.winningCountField
        End Get
        Set
            Me.winningCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WinningCountSpecified() As Boolean
        Get
            Return Me.winningCountFieldSpecified
        End Get
        Set
            Me.winningCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalWinningCost() As AmountType
        Get
            Return Me.totalWinningCostField
        End Get
        Set
            Me.totalWinningCostField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WonCount() As Integer
        Get
            Return Me.wonCountField
        End Get
        Set
            Me.wonCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WonCountSpecified() As Boolean
        Get
            Return Me.wonCountFieldSpecified
        End Get
        Set
            Me.wonCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalWonCost() As AmountType
        Get
            Return Me.totalWonCostField
        End Get
        Set
            Me.totalWonCostField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WonDurationInDays() As Integer
        Get
            Return Me.wonDurationInDaysField
        End Get
        Set
            Me.wonDurationInDaysField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WonDurationInDaysSpecified() As Boolean
        Get
            Return Me.wonDurationInDaysFieldSpecified
        End Get
        Set
            Me.wonDurationInDaysFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BestOfferCount() As Integer
        Get
            Return Me.bestOfferCountField
        End Get
        Set
            Me.bestOfferCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BestOfferCountSpecified() As Boolean
        Get
            Return Me.bestOfferCountFieldSpecified
        End Get
        Set
            Me.bestOfferCountFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class MyeBaySecondChanceOfferListType
    
    ''' <summary>
    ''' TotalAvailable is stored apart from the SecondChanceOffer array, and nothing keeps it equal
    ''' to the array's length. It is written only while TotalAvailableSpecified is True.
    ''' </summary>
    Private totalAvailableField As Integer
    
    Private totalAvailableFieldSpecified As Boolean
    
    ''' <summary>
    ''' The XmlElement attribute writes each array entry as its own SecondChanceOffer element
    ''' directly under the parent, with no wrapper, unlike the XmlArrayItem arrays above. On read,
    ''' the serializer gathers every such element back into this array.
    ''' </summary>
    Private secondChanceOfferField() As ItemType
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property TotalAvailable() As Integer
        Get
            Return Me.totalAvailableField
        End Get
        Set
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SecondChanceOffer")>  _
    Public Property SecondChanceOffer() As ItemType()
        Get
            Return Me.secondChanceOfferField
        End Get
        Set
            Me.secondChanceOfferField = value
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
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class MyeBayFavoriteSellerType
    
    ''' <summary>
    ''' Both strings are written only when not Nothing. Nothing here validates, trims or links them.
    ''' </summary>
    Private userIDField As String
    
    Private storeNameField As String
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property UserID() As String
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StoreName() As String
        Get
            Return Me.storeNameField
        End Get
        Set
            Me.storeNameField = value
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
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class MyeBayFavoriteSearchType
    
    ''' <summary>
    ''' Holds two strings plus an Any catch-all. SearchQuery is stored exactly as given, and nothing
    ''' here parses it.
    ''' </summary>
    Private searchNameField As String
    
    Private searchQueryField As String
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property SearchName() As String
        Get
            Return Me.searchNameField
        End Get
        Set
            Me.searchNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SearchQuery() As String
        Get
            Return Me.searchQueryField
        End Get
        Set
            Me.searchQueryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Holds Nothing until the serializer finds an unmatched child element or a caller
            ' assigns an array.
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class
