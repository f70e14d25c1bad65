' Defines XML-serializable data holders. Several response classes extend AbstractResponseType; the
' rest are standalone request and filter types that nest one another: SearchLocationFilterType
' holds a SearchLocationType, which holds a SiteLocationType, and SearchRequestType holds
' SearchAttributesType entries. Every property passes straight through to a private backing field,
' with no validation, copying or normalizing, so all XML behavior comes from the
' System.Xml.Serialization attributes. XmlType fixes the namespace, and XmlIgnore hides the
' Specified flags from the XML. XmlElement flattens arrays into repeated elements, XmlArrayItem
' wraps them in a container, and XmlAnyElement keeps unrecognized elements.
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class CompleteSaleResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ApproveLiveAuctionBiddersResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Because the property carries XmlArrayItem, XmlSerializer writes a BidderUpdateStatus wrapper
    ''' element with one LiveAuctionStatus child per entry, and it omits the wrapper when this field
    ''' is Nothing.
    ''' </summary>
    Private bidderUpdateStatusField() As LiveAuctionApprovalStatusType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("LiveAuctionStatus", IsNullable:=false)>  _
    Public Property BidderUpdateStatus() As LiveAuctionApprovalStatusType()
        Get
            ' Returns the stored array itself rather than a copy, so a caller that edits its
            ' elements changes this object's state and the next serialized output.
            Return Me.bidderUpdateStatusField
        End Get
        Set
            ' Stores the caller's array reference as given. Assigning Nothing removes the whole
            ' BidderUpdateStatus element from the next serialization.
            Me.bidderUpdateStatusField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddTransactionConfirmationItemResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' A String is a reference type, so it needs no Specified companion. A value of Nothing alone
    ''' makes XmlSerializer leave the ItemID element out.
    ''' </summary>
    Private itemIDField As String
    
    ''' <summary>
    ''' A Date can never be Nothing, so the presence of StartTime in the XML is governed by
    ''' startTimeFieldSpecified, not by this value. When never assigned, it stays at Date.MinValue.
    ''' </summary>
    Private startTimeField As Date
    
    ''' <summary>
    ''' XmlSerializer finds this flag through the matching StartTimeSpecified property. On reading,
    ''' the serializer sets it True when a StartTime element was present, and leaves it False
    ''' otherwise.
    ''' </summary>
    Private startTimeFieldSpecified As Boolean
    
    Private endTimeField As Date
    
    Private endTimeFieldSpecified As Boolean
    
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
    Public Property StartTime() As Date
        Get
            Return Me.startTimeField
        End Get
        Set
            ' Assigning StartTime does not touch StartTimeSpecified. Code that builds this object
            ' for output must set both, or the time is silently left out of the XML.
            Me.startTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            ' XmlSerializer pairs this property with StartTime by the Specified name suffix.
            ' XmlIgnore keeps the flag itself from appearing as an element.
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndTime() As Date
        Get
            Return Me.endTimeField
        End Get
        Set
            ' Follows the same pairing as StartTime. For example, setting only EndTime and leaving
            ' EndTimeSpecified False produces XML with no EndTime element at all.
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddToWatchListResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' The Integer default of 0 cannot be told apart from a real count of zero, so
    ''' watchListCountFieldSpecified records whether a value was actually present.
    ''' </summary>
    Private watchListCountField As Integer
    
    ''' <summary>
    ''' Example: reading XML that contains a WatchListCount of 0 gives a count of 0 with this flag
    ''' True. Reading XML without that element also gives a count of 0, but with this flag False.
    ''' </summary>
    Private watchListCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Has its own independent Specified flag, so the maximum can be present while the count is
    ''' absent, or the reverse.
    ''' </summary>
    Private watchListMaximumField As Integer
    
    Private watchListMaximumFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property WatchListCount() As Integer
        Get
            Return Me.watchListCountField
        End Get
        Set
            ' No range check is made, so negative numbers are stored and later serialized exactly
            ' as given.
            Me.watchListCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WatchListCountSpecified() As Boolean
        Get
            Return Me.watchListCountFieldSpecified
        End Get
        Set
            Me.watchListCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WatchListMaximum() As Integer
        Get
            Return Me.watchListMaximumField
        End Get
        Set
            ' Like WatchListCount, this value is written only when WatchListMaximumSpecified is
            ' True.
            Me.watchListMaximumField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddToItemDescriptionResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddSecondChanceItemResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' The property's XmlArrayItem produces a Fees wrapper holding one Fee element per FeeType.
    ''' This contrasts with the XmlElement arrays in this file, which are written with no wrapper.
    ''' </summary>
    Private feesField() As FeeType
    
    ''' <summary>
    ''' A value of Nothing omits ItemID; an empty string is still written, as an empty element.
    ''' </summary>
    Private itemIDField As String
    
    ''' <summary>
    ''' Uses the same StartTime and StartTimeSpecified pairing as
    ''' AddTransactionConfirmationItemResponseType: the time is emitted only when its flag is True.
    ''' </summary>
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    Private endTimeField As Date
    
    Private endTimeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Fee", IsNullable:=false)>  _
    Public Property Fees() As FeeType()
        Get
            ' Returns the live array. An empty array still yields an empty Fees wrapper, whereas
            ' Nothing yields no Fees element.
            Return Me.feesField
        End Get
        Set
            ' Keeps the reference without copying, so later edits to the caller's array alter what
            ' this response holds.
            Me.feesField = value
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddOrderResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' Reference-typed, so it is omitted from the output when Nothing and needs no presence flag.
    ''' </summary>
    Private orderIDField As String
    
    ''' <summary>
    ''' Written only when createdTimeFieldSpecified is True. Otherwise Date.MinValue sits here
    ''' unused.
    ''' </summary>
    Private createdTimeField As Date
    
    Private createdTimeFieldSpecified As Boolean
    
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
    Public Property CreatedTime() As Date
        Get
            Return Me.createdTimeField
        End Get
        Set
            ' Does not raise CreatedTimeSpecified; set that flag as well, or the creation time is
            ' dropped during serialization.
            Me.createdTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedTimeSpecified() As Boolean
        Get
            ' Set True by XmlSerializer when a CreatedTime element was read, which lets callers
            ' distinguish a missing time from Date.MinValue.
            Return Me.createdTimeFieldSpecified
        End Get
        Set
            Me.createdTimeFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddMemberMessagesAAQToBidderResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' The property uses XmlElement, so each entry becomes its own
    ''' AddMemberMessagesAAQToBidderResponseContainer element directly under the response, with no
    ''' enclosing wrapper. Nothing or an empty array writes none.
    ''' </summary>
    Private addMemberMessagesAAQToBidderResponseContainerField() As AddMemberMessagesAAQToBidderResponseContainerType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AddMemberMessagesAAQToBidderResponseContainer")>  _
    Public Property AddMemberMessagesAAQToBidderResponseContainer() As AddMemberMessagesAAQToBidderResponseContainerType()
        Get
            ' Returns the stored array reference; callers should test it for Nothing before
            ' indexing.
            Return Me.addMemberMessagesAAQToBidderResponseContainerField
        End Get
        Set
            Me.addMemberMessagesAAQToBidderResponseContainerField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddMemberMessageRTQResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddMemberMessageAAQToPartnerResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddLiveAuctionItemResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' A String, so an unset value simply omits ItemID; no Specified flag is involved.
    ''' </summary>
    Private itemIDField As String
    
    ''' <summary>
    ''' Wrapped in a Fees element with Fee children, the same shape as the Fees of
    ''' AddItemResponseType.
    ''' </summary>
    Private feesField() As FeeType
    
    ''' <summary>
    ''' Held as a String rather than a number, so the text is passed through without parsing and no
    ''' numeric range applies.
    ''' </summary>
    Private categoryIDField As String
    
    ''' <summary>
    ''' Independent of CategoryID: either can be Nothing and omitted while the other is written.
    ''' </summary>
    Private category2IDField As String
    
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
    <System.Xml.Serialization.XmlArrayItemAttribute("Fee", IsNullable:=false)>  _
    Public Property Fees() As FeeType()
        Get
            ' Returns the array without copying it.
            Return Me.feesField
        End Get
        Set
            Me.feesField = value
        End Set
    End Property
    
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
    Public Property Category2ID() As String
        Get
            Return Me.category2IDField
        End Get
        Set
            Me.category2IDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddItemResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' An item identifier held as text; Nothing drops the element.
    ''' </summary>
    Private itemIDField As String
    
    ''' <summary>
    ''' Paired with startTimeFieldSpecified, because a Date always has a value and needs a separate
    ''' flag to express absence.
    ''' </summary>
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The same pattern as the start time: written only when endTimeFieldSpecified is True.
    ''' </summary>
    Private endTimeField As Date
    
    Private endTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Serialized as a Fees wrapper with one Fee child per entry. IsNullable False on the item
    ''' means no nil-marked Fee element is emitted for an entry.
    ''' </summary>
    Private feesField() As FeeType
    
    ''' <summary>
    ''' Category values are Strings, so each is omitted when Nothing and kept verbatim otherwise.
    ''' </summary>
    Private categoryIDField As String
    
    Private category2IDField As String
    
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
    Public Property StartTime() As Date
        Get
            Return Me.startTimeField
        End Get
        Set
            ' Remember to set StartTimeSpecified too; otherwise this assignment has no effect on
            ' the XML.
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
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndTime() As Date
        Get
            Return Me.endTimeField
        End Get
        Set
            ' Pair this assignment with EndTimeSpecified = True, or the end time is not sent.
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
    <System.Xml.Serialization.XmlArrayItemAttribute("Fee", IsNullable:=false)>  _
    Public Property Fees() As FeeType()
        Get
            Return Me.feesField
        End Get
        Set
            ' Stores the reference as is; no defensive copy is made.
            Me.feesField = value
        End Set
    End Property
    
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
    Public Property Category2ID() As String
        Get
            Return Me.category2IDField
        End Get
        Set
            Me.category2IDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddDisputeResponseResponseType
    Inherits AbstractResponseType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddDisputeResponseType
    Inherits AbstractResponseType
    
    ''' <summary>
    ''' The only member this class adds; Nothing leaves DisputeID out of the XML.
    ''' </summary>
    Private disputeIDField As String
    
    '''<remarks/>
    Public Property DisputeID() As String
        Get
            Return Me.disputeIDField
        End Get
        Set
            Me.disputeIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class VeROReportItemType
    
    ''' <summary>
    ''' Text identifier, omitted when Nothing.
    ''' </summary>
    Private itemIDField As String
    
    ''' <summary>
    ''' A 64-bit Long with no Nothing state, so an unset code would be sent as 0 unless
    ''' VeROReasonCodeIDSpecified stays False, which is what keeps the element out.
    ''' </summary>
    Private veROReasonCodeIDField As Long
    
    Private veROReasonCodeIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free text. Nothing omits the element, while an empty string produces an empty element.
    ''' </summary>
    Private messageToSellerField As String
    
    ''' <summary>
    ''' The Boolean default False cannot signal "not given", so the Specified flag decides whether
    ''' False is written or the element is skipped.
    ''' </summary>
    Private copyEmailToRightsOwnerField As Boolean
    
    Private copyEmailToRightsOwnerFieldSpecified As Boolean
    
    ''' <summary>
    ''' With XmlAnyElement, reading collects every child element that matches no other property, so
    ''' unrecognized elements are kept and can be written back out on the next serialization.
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
    Public Property VeROReasonCodeID() As Long
        Get
            Return Me.veROReasonCodeIDField
        End Get
        Set
            ' Any Long is accepted; there is no check against a list of valid reason codes.
            Me.veROReasonCodeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VeROReasonCodeIDSpecified() As Boolean
        Get
            Return Me.veROReasonCodeIDFieldSpecified
        End Get
        Set
            Me.veROReasonCodeIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageToSeller() As String
        Get
            Return Me.messageToSellerField
        End Get
        Set
            Me.messageToSellerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CopyEmailToRightsOwner() As Boolean
        Get
            Return Me.copyEmailToRightsOwnerField
        End Get
        Set
            ' Setting this to True without setting CopyEmailToRightsOwnerSpecified still leaves
            ' the element out.
            Me.copyEmailToRightsOwnerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CopyEmailToRightsOwnerSpecified() As Boolean
        Get
            Return Me.copyEmailToRightsOwnerFieldSpecified
        End Get
        Set
            Me.copyEmailToRightsOwnerFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Returns the captured unrecognized elements as XmlElement objects, untouched by this
            ' class.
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class UserIDArrayType
    
    ''' <summary>
    ''' Because the property uses XmlElement rather than XmlArrayItem, the array is flattened: one
    ''' UserID element per string, placed directly under the parent with no wrapper.
    ''' </summary>
    Private userIDField() As String
    
    ''' <summary>
    ''' Catch-all for child elements that are not UserID, so they are preserved across a read and a
    ''' later write.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("UserID")>  _
    Public Property UserID() As String()
        Get
            Return Me.userIDField
        End Get
        Set
            ' Duplicate or Nothing entries in the array are stored without any filtering.
            Me.userIDField = value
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AffiliateTrackingDetailsType
    
    ''' <summary>
    ''' Plain text, omitted when Nothing.
    ''' </summary>
    Private trackingIDField As String
    
    ''' <summary>
    ''' Held as text, with no check against any list of codes.
    ''' </summary>
    Private trackingPartnerCodeField As String
    
    ''' <summary>
    ''' An enum value type whose default is the underlying value zero, so
    ''' ApplicationDeviceTypeSpecified decides whether it is sent. Serializing a numeric value with
    ''' no matching enum member makes XmlSerializer throw.
    ''' </summary>
    Private applicationDeviceTypeField As ApplicationDeviceTypeCodeType
    
    Private applicationDeviceTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Optional text; Nothing leaves the element out.
    ''' </summary>
    Private affiliateUserIDField As String
    
    ''' <summary>
    ''' Preserves child elements that none of the four named properties match.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property TrackingID() As String
        Get
            Return Me.trackingIDField
        End Get
        Set
            Me.trackingIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TrackingPartnerCode() As String
        Get
            Return Me.trackingPartnerCodeField
        End Get
        Set
            Me.trackingPartnerCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ApplicationDeviceType() As ApplicationDeviceTypeCodeType
        Get
            Return Me.applicationDeviceTypeField
        End Get
        Set
            Me.applicationDeviceTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ApplicationDeviceTypeSpecified() As Boolean
        Get
            Return Me.applicationDeviceTypeFieldSpecified
        End Get
        Set
            Me.applicationDeviceTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AffiliateUserID() As String
        Get
            Return Me.affiliateUserIDField
        End Get
        Set
            Me.affiliateUserIDField = value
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class RequestCategoriesType
    
    ''' <summary>
    ''' Each of the four settings in this class is a value plus a Specified flag, so only the
    ''' settings a caller switches on are sent. For example, MaxCategories = 5 with
    ''' MaxCategoriesSpecified = True, and nothing else set, yields a single MaxCategories element.
    ''' </summary>
    Private categoriesOnlyField As Boolean
    
    ''' <summary>
    ''' Without this flag, the Boolean default would always emit CategoriesOnly as False.
    ''' </summary>
    Private categoriesOnlyFieldSpecified As Boolean
    
    ''' <summary>
    ''' No bounds are enforced, so 0 or negative values are passed through unchanged once their flag
    ''' is set.
    ''' </summary>
    Private maxCategoriesField As Integer
    
    Private maxCategoriesFieldSpecified As Boolean
    
    ''' <summary>
    ''' Separate from MaxCategories, with its own flag, so either limit can be sent alone.
    ''' </summary>
    Private maxSubcategoriesField As Integer
    
    Private maxSubcategoriesFieldSpecified As Boolean
    
    ''' <summary>
    ''' Depth value, also an Integer with no range check. Its presence is controlled by
    ''' levelsFieldSpecified.
    ''' </summary>
    Private levelsField As Integer
    
    Private levelsFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property CategoriesOnly() As Boolean
        Get
            Return Me.categoriesOnlyField
        End Get
        Set
            Me.categoriesOnlyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CategoriesOnlySpecified() As Boolean
        Get
            Return Me.categoriesOnlyFieldSpecified
        End Get
        Set
            Me.categoriesOnlyFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxCategories() As Integer
        Get
            Return Me.maxCategoriesField
        End Get
        Set
            ' Assigning a value does not mark it as specified; MaxCategoriesSpecified must also be
            ' set True.
            Me.maxCategoriesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxCategoriesSpecified() As Boolean
        Get
            Return Me.maxCategoriesFieldSpecified
        End Get
        Set
            Me.maxCategoriesFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxSubcategories() As Integer
        Get
            Return Me.maxSubcategoriesField
        End Get
        Set
            Me.maxSubcategoriesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxSubcategoriesSpecified() As Boolean
        Get
            Return Me.maxSubcategoriesFieldSpecified
        End Get
        Set
            Me.maxSubcategoriesFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Levels() As Integer
        Get
            Return Me.levelsField
        End Get
        Set
            Me.levelsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LevelsSpecified() As Boolean
        Get
            Return Me.levelsFieldSpecified
        End Get
        Set
            Me.levelsFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SearchRequestType
    
    ''' <summary>
    ''' Has no Specified companion, so it is always written, including the default 0 when never
    ''' assigned.
    ''' </summary>
    Private attributeSetIDField As Integer
    
    ''' <summary>
    ''' Unlike AttributeSetID, this value is optional and governed by productFinderIDFieldSpecified.
    ''' </summary>
    Private productFinderIDField As Integer
    
    Private productFinderIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Flattened into repeated SearchAttributes elements, each holding a SearchAttributesType
    ''' defined below; Nothing writes none.
    ''' </summary>
    Private searchAttributesField() As SearchAttributesType
    
    ''' <summary>
    ''' Keeps any child elements that are not otherwise mapped.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property AttributeSetID() As Integer
        Get
            Return Me.attributeSetIDField
        End Get
        Set
            Me.attributeSetIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProductFinderID() As Integer
        Get
            Return Me.productFinderIDField
        End Get
        Set
            ' Set ProductFinderIDSpecified as well, or this number is left out.
            Me.productFinderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProductFinderIDSpecified() As Boolean
        Get
            Return Me.productFinderIDFieldSpecified
        End Get
        Set
            Me.productFinderIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("SearchAttributes")>  _
    Public Property SearchAttributes() As SearchAttributesType()
        Get
            Return Me.searchAttributesField
        End Get
        Set
            Me.searchAttributesField = value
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SearchAttributesType
    
    ''' <summary>
    ''' Always serialized because it has no presence flag, so an unset instance sends 0.
    ''' </summary>
    Private attributeIDField As Integer
    
    ''' <summary>
    ''' An enum value with a Specified flag; it is sent only when DateSpecifierSpecified is True.
    ''' </summary>
    Private dateSpecifierField As DateSpecifierCodeType
    
    Private dateSpecifierFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of DateSpecifier: each enum has its own flag, so either, both or neither may
    ''' appear.
    ''' </summary>
    Private rangeSpecifierField As RangeCodeType
    
    Private rangeSpecifierFieldSpecified As Boolean
    
    ''' <summary>
    ''' Flattened into repeated ValueList elements, one per ValType, with no wrapper element.
    ''' </summary>
    Private valueListField() As ValType
    
    ''' <summary>
    ''' Retains unrecognized child elements of a search attribute.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property AttributeID() As Integer
        Get
            Return Me.attributeIDField
        End Get
        Set
            Me.attributeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DateSpecifier() As DateSpecifierCodeType
        Get
            Return Me.dateSpecifierField
        End Get
        Set
            Me.dateSpecifierField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DateSpecifierSpecified() As Boolean
        Get
            Return Me.dateSpecifierFieldSpecified
        End Get
        Set
            Me.dateSpecifierFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RangeSpecifier() As RangeCodeType
        Get
            Return Me.rangeSpecifierField
        End Get
        Set
            Me.rangeSpecifierField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RangeSpecifierSpecified() As Boolean
        Get
            Return Me.rangeSpecifierFieldSpecified
        End Get
        Set
            Me.rangeSpecifierFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ValueList")>  _
    Public Property ValueList() As ValType()
        Get
            Return Me.valueListField
        End Get
        Set
            Me.valueListField = value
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SearchStoreFilterType
    
    ''' <summary>
    ''' Text that is omitted when Nothing, independently of StoreSearch.
    ''' </summary>
    Private storeNameField As String
    
    ''' <summary>
    ''' The enum's default underlying value is zero, so storeSearchFieldSpecified controls whether
    ''' StoreSearch is emitted.
    ''' </summary>
    Private storeSearchField As StoreSearchCodeType
    
    Private storeSearchFieldSpecified As Boolean
    
    ''' <summary>
    ''' Catch-all for unmapped child elements.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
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
    Public Property StoreSearch() As StoreSearchCodeType
        Get
            Return Me.storeSearchField
        End Get
        Set
            Me.storeSearchField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StoreSearchSpecified() As Boolean
        Get
            Return Me.storeSearchFieldSpecified
        End Get
        Set
            Me.storeSearchFieldSpecified = value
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SearchLocationFilterType
    
    ''' <summary>
    ''' Optional enum, sent only when countryCodeFieldSpecified is True.
    ''' </summary>
    Private countryCodeField As CountryCodeType
    
    Private countryCodeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Has its own flag, separate from CountryCode, so the two filters can be combined or used
    ''' alone.
    ''' </summary>
    Private itemLocationField As ItemLocationCodeType
    
    Private itemLocationFieldSpecified As Boolean
    
    ''' <summary>
    ''' A class reference with no Specified flag: Nothing omits SearchLocation, and otherwise its
    ''' RegionID and SiteLocation are written nested inside it.
    ''' </summary>
    Private searchLocationField As SearchLocationType
    
    ''' <summary>
    ''' Optional enum that is governed by currencyFieldSpecified.
    ''' </summary>
    Private currencyField As CurrencyCodeType
    
    Private currencyFieldSpecified As Boolean
    
    ''' <summary>
    ''' Preserves unknown child elements of the location filter.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property CountryCode() As CountryCodeType
        Get
            Return Me.countryCodeField
        End Get
        Set
            Me.countryCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CountryCodeSpecified() As Boolean
        Get
            Return Me.countryCodeFieldSpecified
        End Get
        Set
            Me.countryCodeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemLocation() As ItemLocationCodeType
        Get
            Return Me.itemLocationField
        End Get
        Set
            Me.itemLocationField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemLocationSpecified() As Boolean
        Get
            Return Me.itemLocationFieldSpecified
        End Get
        Set
            Me.itemLocationFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SearchLocation() As SearchLocationType
        Get
            Return Me.searchLocationField
        End Get
        Set
            ' Stores the object reference, so changes made later to the same SearchLocationType
            ' instance show up in this filter.
            Me.searchLocationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Currency() As CurrencyCodeType
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CurrencySpecified() As Boolean
        Get
            Return Me.currencyFieldSpecified
        End Get
        Set
            Me.currencyFieldSpecified = value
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SearchLocationType
    
    ''' <summary>
    ''' Text that is omitted when Nothing.
    ''' </summary>
    Private regionIDField As String
    
    ''' <summary>
    ''' Nested class reference; Nothing drops the SiteLocation element and everything inside it.
    ''' </summary>
    Private siteLocationField As SiteLocationType
    
    ''' <summary>
    ''' Holds child elements that match neither RegionID nor SiteLocation.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property RegionID() As String
        Get
            Return Me.regionIDField
        End Get
        Set
            Me.regionIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SiteLocation() As SiteLocationType
        Get
            Return Me.siteLocationField
        End Get
        Set
            Me.siteLocationField = value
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SiteLocationType
    
    ''' <summary>
    ''' An enum whose default is its zero value; siteIDFieldSpecified decides whether SiteID is
    ''' written.
    ''' </summary>
    Private siteIDField As SiteIDFilterCodeType
    
    ''' <summary>
    ''' Set True by XmlSerializer when reading XML that contains SiteID, and False when it is
    ''' absent.
    ''' </summary>
    Private siteIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Keeps unmapped child elements.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property SiteID() As SiteIDFilterCodeType
        Get
            Return Me.siteIDField
        End Get
        Set
            Me.siteIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SiteIDSpecified() As Boolean
        Get
            Return Me.siteIDFieldSpecified
        End Get
        Set
            Me.siteIDFieldSpecified = value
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class UserIdFilterType
    
    ''' <summary>
    ''' Flattened into one ExcludeSellers element per string, with no wrapper element.
    ''' </summary>
    Private excludeSellersField() As String
    
    ''' <summary>
    ''' Independent of ExcludeSellers. The class enforces no relation between the two lists, so both
    ''' can be filled at once or can share the same ID.
    ''' </summary>
    Private includeSellersField() As String
    
    ''' <summary>
    ''' Collects any child elements that are neither ExcludeSellers nor IncludeSellers.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ExcludeSellers")>  _
    Public Property ExcludeSellers() As String()
        Get
            Return Me.excludeSellersField
        End Get
        Set
            ' Stores the array reference as given; Nothing leaves no ExcludeSellers elements in
            ' the output.
            Me.excludeSellersField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("IncludeSellers")>  _
    Public Property IncludeSellers() As String()
        Get
            Return Me.includeSellersField
        End Get
        Set
            ' Stores the array reference unchanged; Nothing or an empty array writes no
            ' IncludeSellers elements.
            Me.includeSellersField = value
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
