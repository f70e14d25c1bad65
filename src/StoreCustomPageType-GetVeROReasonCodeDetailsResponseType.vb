
''' <summary>
''' Maps XML elements in the urn:ebay:apis:eBLBaseComponents namespace to plain .NET objects for
''' System.Xml.Serialization.XmlSerializer. It covers a store custom page record and a set of
''' response classes, each of which inherits AbstractResponseType and adds only the fields of one
''' call. Each property just reads or writes one private backing field, so the serializer drives all
''' data flow: on reading it builds the object and calls the setters, and on writing it calls the
''' getters in declaration order, which fixes the element order. Most value-typed members are paired
''' with an XmlIgnore'd ...Specified Boolean that the serializer checks, so code building an object
''' must set that flag to True or the value is left out. No member validates a value or checks it
''' against another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class StoreCustomPageType
    
    Private nameField As String
    
    Private pageIDField As Integer
    
    ''' <summary>
    ''' Integer can never be Nothing, so this flag is what separates "PageID is 0" from "no PageID
    ''' element"; it starts False, so a new object writes no PageID until the flag is set.
    ''' </summary>
    Private pageIDFieldSpecified As Boolean
    
    Private uRLPathField As String
    
    Private uRLField As String
    
    ''' <summary>
    ''' Paired with statusFieldSpecified below so that the default value of this field is not
    ''' written unless the flag says it was meant.
    ''' </summary>
    Private statusField As StoreCustomPageStatusCodeType
    
    Private statusFieldSpecified As Boolean
    
    Private contentField As String
    
    Private leftNavField As Boolean
    
    Private leftNavFieldSpecified As Boolean
    
    Private previewEnabledField As Boolean
    
    Private previewEnabledFieldSpecified As Boolean
    
    Private orderField As Integer
    
    Private orderFieldSpecified As Boolean
    
    ''' <summary>
    ''' Receives every child element the serializer could not match to a declared property, so
    ''' unknown content survives a read and write round trip.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property PageID() As Integer
        Get
            Return Me.pageIDField
        End Get
        Set
            Me.pageIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML; the serializer finds it by the name pattern
    ''' &lt;Property&gt;Specified. On reading it is set True only when a PageID element appears. For
    ''' example, PageID = 7 with PageIDSpecified = False writes nothing, and reading that XML back
    ''' gives PageID 0 and PageIDSpecified False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PageIDSpecified() As Boolean
        Get
            Return Me.pageIDFieldSpecified
        End Get
        Set
            Me.pageIDFieldSpecified = value
        End Set
    End Property
    
    Public Property URLPath() As String
        Get
            Return Me.uRLPathField
        End Get
        Set
            Me.uRLPathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared as xs:anyURI for the schema, but the value stays a plain String; the serializer
    ''' writes the text as given and does not parse or check it as a URI.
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
    
    Public Property Status() As StoreCustomPageStatusCodeType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for Status to be written; after a read, False means the XML had no Status
    ''' element and Status holds its type's default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StatusSpecified() As Boolean
        Get
            Return Me.statusFieldSpecified
        End Get
        Set
            Me.statusFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing value writes no Content element, while an empty string writes an empty one, so the
    ''' two cases differ in the XML.
    ''' </summary>
    Public Property Content() As String
        Get
            Return Me.contentField
        End Get
        Set
            Me.contentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False is both the field default and a real value; only LeftNavSpecified tells whether the
    ''' XML held an element.
    ''' </summary>
    Public Property LeftNav() As Boolean
        Get
            Return Me.leftNavField
        End Get
        Set
            Me.leftNavField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set True by the serializer when a LeftNav element is read; set it True yourself to write
    ''' LeftNav, even when the value is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LeftNavSpecified() As Boolean
        Get
            Return Me.leftNavFieldSpecified
        End Get
        Set
            Me.leftNavFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like LeftNav, the value is written only when PreviewEnabledSpecified is True.
    ''' </summary>
    Public Property PreviewEnabled() As Boolean
        Get
            Return Me.previewEnabledField
        End Get
        Set
            Me.previewEnabledField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False after a read means PreviewEnabled was absent, not that preview was turned off.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PreviewEnabledSpecified() As Boolean
        Get
            Return Me.previewEnabledFieldSpecified
        End Get
        Set
            Me.previewEnabledFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No range or sign check is made here; whatever Integer is set is written as text once
    ''' OrderSpecified is True.
    ''' </summary>
    Public Property Order() As Integer
        Get
            Return Me.orderField
        End Get
        Set
            Me.orderField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether Order is written; left False, an Order of 0 is not written at all.
    ''' </summary>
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
    ''' Declared last, so on writing any captured elements are emitted after all known elements. The
    ''' getter returns the same array instance, not a copy, so changes made through it alter this
    ''' object.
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

''' <summary>
''' Adds a task identifier and a task status to the base response fields, each with its own presence
''' flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SetStoreCategoriesResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Long, so identifiers beyond the Integer range fit without overflow.
    ''' </summary>
    Private taskIDField As Long
    
    Private taskIDFieldSpecified As Boolean
    
    Private statusField As TaskStatusCodeType
    
    Private statusFieldSpecified As Boolean
    
    ''' <summary>
    ''' Read only when TaskIDSpecified is True; otherwise it holds 0, whether or not the XML had a
    ''' value.
    ''' </summary>
    Public Property TaskID() As Long
        Get
            Return Me.taskIDField
        End Get
        Set
            Me.taskIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serializer-managed presence flag for TaskID; it is kept out of the XML by XmlIgnore.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TaskIDSpecified() As Boolean
        Get
            Return Me.taskIDFieldSpecified
        End Get
        Set
            Me.taskIDFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Uses TaskStatusCodeType, not the StoreCustomPageStatusCodeType used by
    ''' StoreCustomPageType.Status, even though both properties share the name.
    ''' </summary>
    Public Property Status() As TaskStatusCodeType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for Status; False after a read means no Status element came back.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StatusSpecified() As Boolean
        Get
            Return Me.statusFieldSpecified
        End Get
        Set
            Me.statusFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Declares no members, so reading or writing it handles only what AbstractResponseType declares;
''' the class gives this response its own .NET type to deserialize into.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SetStoreResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' Carries only the inherited base response fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SetReturnURLResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' No call-specific fields; all content comes from AbstractResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SetPromotionRulesResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' Adds nothing to the base response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SetPictureManagerDetailsResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' Only the inherited response fields are read or written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SetNotificationPreferencesResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' Empty subclass; its XML holds only base response content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SendInvoiceResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' Carries the base response fields only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SellerReverseDisputeResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' No members of its own beyond AbstractResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ReviseMyMessagesFoldersResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' Inherits everything and declares nothing further.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ReviseMyMessagesResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' Adds an item identifier, a fee list and two category identifiers to the base response, with no
''' presence flags, because each member is a String or an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ReviseLiveAuctionItemResponseType
    Inherits AbstractResponseType
    
    Private itemIDField As String
    
    ''' <summary>
    ''' The array reference is stored as given; the class neither copies it nor checks its length.
    ''' </summary>
    Private feesField() As FeeType
    
    Private categoryIDField As String
    
    Private category2IDField As String
    
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a Fees wrapper element holding one Fee child per entry. IsNullable:=false means a
    ''' Nothing entry is skipped rather than written as a nil element. When the array itself is
    ''' Nothing, no Fees element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Fee", IsNullable:=false)>  _
    Public Property Fees() As FeeType()
        Get
            Return Me.feesField
        End Get
        Set
            Me.feesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Held as a String, so no numeric parsing or range check happens on read.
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
    ''' Independent of CategoryID; either may be Nothing while the other is set.
    ''' </summary>
    Public Property Category2ID() As String
        Get
            Return Me.category2IDField
        End Get
        Set
            Me.category2IDField = value
        End Set
    End Property
End Class

''' <summary>
''' Same members as the live auction revise response plus start and end times, each time with its
''' own presence flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ReviseItemResponseType
    Inherits AbstractResponseType
    
    Private itemIDField As String
    
    ''' <summary>
    ''' Date defaults to its minimum value, so without StartTimeSpecified that default is not a real
    ''' start time.
    ''' </summary>
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    Private endTimeField As Date
    
    Private endTimeFieldSpecified As Boolean
    
    Private feesField() As FeeType
    
    Private categoryIDField As String
    
    Private category2IDField As String
    
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xs:dateTime text; the Kind of the Date decides the zone suffix: Utc gives Z,
    ''' Local gives an offset, and Unspecified gives none.
    ''' </summary>
    Public Property StartTime() As Date
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for StartTime to be written; the serializer sets it on reading a StartTime
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Date rules as StartTime; no check that it falls after StartTime.
    ''' </summary>
    Public Property EndTime() As Date
        Get
            Return Me.endTimeField
        End Get
        Set
            Me.endTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of StartTimeSpecified, so either time may arrive without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndTimeSpecified() As Boolean
        Get
            Return Me.endTimeFieldSpecified
        End Get
        Set
            Me.endTimeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper layout as the other Fees properties: a Fees element with Fee children and no
    ''' nil entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Fee", IsNullable:=false)>  _
    Public Property Fees() As FeeType()
        Get
            Return Me.feesField
        End Get
        Set
            Me.feesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' String identifier with no format check.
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
    ''' Optional second category, held and written like CategoryID.
    ''' </summary>
    Public Property Category2ID() As String
        Get
            Return Me.category2IDField
        End Get
        Set
            Me.category2IDField = value
        End Set
    End Property
End Class

''' <summary>
''' No fields beyond the base response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ReviseCheckoutStatusResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' Only inherited content is serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class RespondToWantItNowPostResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' Adds nothing to AbstractResponseType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class RespondToFeedbackResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' Adds one list of best offer records to the base response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class RespondToBestOfferResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Stored by reference; the getter hands back this same array.
    ''' </summary>
    Private respondToBestOfferField() As BestOfferType
    
    ''' <summary>
    ''' Written as a RespondToBestOffer wrapper element with one BestOffer child per entry; Nothing
    ''' entries are skipped, not written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("BestOffer", IsNullable:=false)>  _
    Public Property RespondToBestOffer() As BestOfferType()
        Get
            Return Me.respondToBestOfferField
        End Get
        Set
            Me.respondToBestOfferField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds the watch list count and its maximum, each an Integer with a presence flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class RemoveFromWatchListResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Holds 0 until set; WatchListCountSpecified tells a real 0 from an absent value.
    ''' </summary>
    Private watchListCountField As Integer
    
    Private watchListCountFieldSpecified As Boolean
    
    Private watchListMaximumField As Integer
    
    Private watchListMaximumFieldSpecified As Boolean
    
    ''' <summary>
    ''' No check ties this to WatchListMaximum; a count above the maximum is stored and written as
    ''' given.
    ''' </summary>
    Public Property WatchListCount() As Integer
        Get
            Return Me.watchListCountField
        End Get
        Set
            Me.watchListCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for WatchListCount to be written, even when the count is nonzero.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WatchListCountSpecified() As Boolean
        Get
            Return Me.watchListCountFieldSpecified
        End Get
        Set
            Me.watchListCountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given, with no sign or range check.
    ''' </summary>
    Public Property WatchListMaximum() As Integer
        Get
            Return Me.watchListMaximumField
        End Get
        Set
            Me.watchListMaximumField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False after a read means the maximum was not in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WatchListMaximumSpecified() As Boolean
        Get
            Return Me.watchListMaximumFieldSpecified
        End Get
        Set
            Me.watchListMaximumFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Same members as the revise item response, but Fees is declared second, so when written the Fees
''' element follows ItemID and comes before StartTime.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class RelistItemResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Identifier kept as a String.
    ''' </summary>
    Private itemIDField As String
    
    Private feesField() As FeeType
    
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    Private endTimeField As Date
    
    Private endTimeFieldSpecified As Boolean
    
    Private categoryIDField As String
    
    Private category2IDField As String
    
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Fees wrapper with Fee children, placed right after ItemID because of declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Fee", IsNullable:=false)>  _
    Public Property Fees() As FeeType()
        Get
            Return Me.feesField
        End Get
        Set
            Me.feesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xs:dateTime only when StartTimeSpecified is True.
    ''' </summary>
    Public Property StartTime() As Date
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for StartTime, set by the serializer on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Not compared with StartTime; any Date is accepted.
    ''' </summary>
    Public Property EndTime() As Date
        Get
            Return Me.endTimeField
        End Get
        Set
            Me.endTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for EndTime, independent of StartTimeSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndTimeSpecified() As Boolean
        Get
            Return Me.endTimeFieldSpecified
        End Get
        Set
            Me.endTimeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Primary category identifier as a String.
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
    ''' Secondary category identifier; it may be Nothing.
    ''' </summary>
    Public Property Category2ID() As String
        Get
            Return Me.category2IDField
        End Get
        Set
            Me.category2IDField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds a single selling status record to the base response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class PlaceOfferResponseType
    Inherits AbstractResponseType
    
    Private sellingStatusField As SellingStatusType
    
    ''' <summary>
    ''' Has no ...Specified partner; the value is stored and returned as set.
    ''' </summary>
    Public Property SellingStatus() As SellingStatusType
        Get
            Return Me.sellingStatusField
        End Get
        Set
            Me.sellingStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds only a feedback identifier.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class LeaveFeedbackResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Kept as a String, so no numeric conversion happens on read.
    ''' </summary>
    Private feedbackIDField As String
    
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
''' Adds two amounts, the refund from the seller and the total refund to the buyer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class IssueRefundResponseType
    Inherits AbstractResponseType
    
    Private refundFromSellerField As AmountType
    
    Private totalRefundToBuyerField As AmountType
    
    ''' <summary>
    ''' Set independently of TotalRefundToBuyer; nothing here derives one amount from the other.
    ''' </summary>
    Public Property RefundFromSeller() As AmountType
        Get
            Return Me.refundFromSellerField
        End Get
        Set
            Me.refundFromSellerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given; no sum or comparison with RefundFromSeller is made.
    ''' </summary>
    Public Property TotalRefundToBuyer() As AmountType
        Get
            Return Me.totalRefundToBuyerField
        End Get
        Set
            Me.totalRefundToBuyerField = value
        End Set
    End Property
End Class

''' <summary>
''' Only the base response fields are serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GeteBayOfficialTimeResponseType
    Inherits AbstractResponseType
    
End Class

''' <summary>
''' Adds ten detail lists, each written as a run of repeated elements directly under the response,
''' not inside a wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GeteBayDetailsResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Filled from every CountryDetails element in the response, in document order.
    ''' </summary>
    Private countryDetailsField() As CountryDetailsType
    
    Private currencyDetailsField() As CurrencyDetailsType
    
    Private dispatchTimeMaxDetailsField() As DispatchTimeMaxDetailsType
    
    Private paymentOptionDetailsField() As PaymentOptionDetailsType
    
    Private regionDetailsField() As RegionDetailsType
    
    Private shippingLocationDetailsField() As ShippingLocationDetailsType
    
    Private shippingServiceDetailsField() As ShippingServiceDetailsType
    
    Private siteDetailsField() As SiteDetailsType
    
    Private taxJurisdictionField() As TaxJurisdictionType
    
    Private uRLDetailsField() As URLDetailsType
    
    ''' <summary>
    ''' XmlElementAttribute on an array flattens it: each entry is its own CountryDetails element,
    ''' with no wrapper. For example, three CountryDetails elements in the XML give an array of
    ''' length 3. Nothing writes no elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CountryDetails")>  _
    Public Property CountryDetails() As CountryDetailsType()
        Get
            Return Me.countryDetailsField
        End Get
        Set
            Me.countryDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened like CountryDetails: one CurrencyDetails element per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CurrencyDetails")>  _
    Public Property CurrencyDetails() As CurrencyDetailsType()
        Get
            Return Me.currencyDetailsField
        End Get
        Set
            Me.currencyDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' One DispatchTimeMaxDetails element per entry, with no wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DispatchTimeMaxDetails")>  _
    Public Property DispatchTimeMaxDetails() As DispatchTimeMaxDetailsType()
        Get
            Return Me.dispatchTimeMaxDetailsField
        End Get
        Set
            Me.dispatchTimeMaxDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated PaymentOptionDetails elements map straight to entries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PaymentOptionDetails")>  _
    Public Property PaymentOptionDetails() As PaymentOptionDetailsType()
        Get
            Return Me.paymentOptionDetailsField
        End Get
        Set
            Me.paymentOptionDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry is a separate RegionDetails element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("RegionDetails")>  _
    Public Property RegionDetails() As RegionDetailsType()
        Get
            Return Me.regionDetailsField
        End Get
        Set
            Me.regionDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened list of ShippingLocationDetails elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ShippingLocationDetails")>  _
    Public Property ShippingLocationDetails() As ShippingLocationDetailsType()
        Get
            Return Me.shippingLocationDetailsField
        End Get
        Set
            Me.shippingLocationDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' One ShippingServiceDetails element per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ShippingServiceDetails")>  _
    Public Property ShippingServiceDetails() As ShippingServiceDetailsType()
        Get
            Return Me.shippingServiceDetailsField
        End Get
        Set
            Me.shippingServiceDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated SiteDetails elements, with no wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SiteDetails")>  _
    Public Property SiteDetails() As SiteDetailsType()
        Get
            Return Me.siteDetailsField
        End Get
        Set
            Me.siteDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element name is TaxJurisdiction, singular, repeated once per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TaxJurisdiction")>  _
    Public Property TaxJurisdiction() As TaxJurisdictionType()
        Get
            Return Me.taxJurisdictionField
        End Get
        Set
            Me.taxJurisdictionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last declared, so URLDetails elements are written after all the other detail lists.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("URLDetails")>  _
    Public Property URLDetails() As URLDetailsType()
        Get
            Return Me.uRLDetailsField
        End Get
        Set
            Me.uRLDetailsField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds a page of posts, a more-items flag, page size and page number, and a pagination record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetWantItNowSearchResultsResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Stored by reference; a Nothing value means no WantItNowPostArray element was read or will be
    ''' written.
    ''' </summary>
    Private wantItNowPostArrayField() As WantItNowPostType
    
    Private hasMoreItemsField As Boolean
    
    Private hasMoreItemsFieldSpecified As Boolean
    
    Private itemsPerPageField As Integer
    
    Private itemsPerPageFieldSpecified As Boolean
    
    Private pageNumberField As Integer
    
    Private pageNumberFieldSpecified As Boolean
    
    Private paginationResultField As PaginationResultType
    
    ''' <summary>
    ''' Written as a WantItNowPostArray wrapper with one WantItNowPost child per entry, skipping
    ''' Nothing entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("WantItNowPost", IsNullable:=false)>  _
    Public Property WantItNowPostArray() As WantItNowPostType()
        Get
            Return Me.wantItNowPostArrayField
        End Get
        Set
            Me.wantItNowPostArrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Meaningful only when HasMoreItemsSpecified is True, since False is also the default.
    ''' </summary>
    Public Property HasMoreItems() As Boolean
        Get
            Return Me.hasMoreItemsField
        End Get
        Set
            Me.hasMoreItemsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False means the flag was absent, not that there are no more items.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HasMoreItemsSpecified() As Boolean
        Get
            Return Me.hasMoreItemsFieldSpecified
        End Get
        Set
            Me.hasMoreItemsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No check against the length of WantItNowPostArray.
    ''' </summary>
    Public Property ItemsPerPage() As Integer
        Get
            Return Me.itemsPerPageField
        End Get
        Set
            Me.itemsPerPageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for ItemsPerPage.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemsPerPageSpecified() As Boolean
        Get
            Return Me.itemsPerPageFieldSpecified
        End Get
        Set
            Me.itemsPerPageFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given; no check that it is positive.
    ''' </summary>
    Public Property PageNumber() As Integer
        Get
            Return Me.pageNumberField
        End Get
        Set
            Me.pageNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for PageNumber to be written.
    ''' </summary>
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
    ''' Has no presence flag and is not cross-checked with ItemsPerPage or PageNumber.
    ''' </summary>
    Public Property PaginationResult() As PaginationResultType
        Get
            Return Me.paginationResultField
        End Get
        Set
            Me.paginationResultField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds a single post record to the base response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetWantItNowPostResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Holds one post, unlike the array in the search results response.
    ''' </summary>
    Private wantItNowPostField As WantItNowPostType
    
    Public Property WantItNowPost() As WantItNowPostType
        Get
            Return Me.wantItNowPostField
        End Get
        Set
            Me.wantItNowPostField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds one list of site detail records to the base response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class GetVeROReasonCodeDetailsResponseType
    Inherits AbstractResponseType
    
    Private veROReasonCodeDetailsField() As VeROSiteDetailType
    
    ''' <summary>
    ''' The wrapper element is named VeROReasonCodeDetails, after the property, while each child is
    ''' a VeROSiteDetail element; Nothing entries are skipped, not written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("VeROSiteDetail", IsNullable:=false)>  _
    Public Property VeROReasonCodeDetails() As VeROSiteDetailType()
        Get
            Return Me.veROReasonCodeDetailsField
        End Get
        Set
            Me.veROReasonCodeDetailsField = value
        End Set
    End Property
End Class
