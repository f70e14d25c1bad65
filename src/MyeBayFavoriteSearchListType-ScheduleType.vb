' Holds favorite-search lists, message and alert records, per-folder and overall message counts,
' member question-and-response exchanges and schedule entries as plain classes that
' System.Xml.Serialization maps to elements in the XML namespace named on each class. Data comes
' in when XmlSerializer reads a document and calls the property setters, and goes out when it
' reads the getters to write XML. The classes nest: alerts and messages carry response-details and
' folder objects, the summary carries folder summaries, and an exchange carries a
' MemberMessageType question. Every Integer, Long, Boolean and Date member is paired with a
' Specified flag marked XmlIgnore; the serializer checks that flag before writing the value and
' sets it when it reads the element, and assigning the value never changes the flag. All classes
' except MyMessagesSummaryType also keep an Any array for child elements that match no named
' member.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MyeBayFavoriteSearchListType
    
    ''' <summary>
    ''' Backing store for TotalAvailable. As an Integer it starts at 0 before anything is assigned
    ''' or read, so 0 on its own cannot tell an absent element from a real count of zero; the flag
    ''' below decides that.
    ''' </summary>
    Private totalAvailableField As Integer
    
    ''' <summary>
    ''' Controls whether TotalAvailable is written at all. It stays False until the caller sets it
    ''' or until a read finds the element, so a freshly built object serializes with no count even
    ''' if TotalAvailable holds 12.
    ''' </summary>
    Private totalAvailableFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each entry is written as one FavoriteSearch element directly under this type's element, in
    ''' array order and with no wrapping list element, because the property below uses
    ''' XmlElementAttribute rather than XmlArrayAttribute.
    ''' </summary>
    Private favoriteSearchField() As MyeBayFavoriteSearchType
    
    ''' <summary>
    ''' Receives any child element that the serializer reads but cannot match to a named member, so
    ''' unknown elements are kept and written back out on the next serialization instead of being
    ''' dropped.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property TotalAvailable() As Integer
        Get
            ' Returns the stored number even when TotalAvailableSpecified is False, so check the
            ' flag first; a 0 here may only be the default.
            Return Me.totalAvailableField
        End Get
        Set
            ' Only stores the number. To have it appear in the XML, also set
            ' TotalAvailableSpecified to True; with the flag left False, TotalAvailable = 12
            ' produces no TotalAvailable element.
            Me.totalAvailableField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalAvailableSpecified() As Boolean
        Get
            ' After a read this is True only when the input contained a TotalAvailable element.
            ' XmlIgnoreAttribute keeps the flag itself out of the XML.
            Return Me.totalAvailableFieldSpecified
        End Get
        Set
            Me.totalAvailableFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("FavoriteSearch")>  _
    Public Property FavoriteSearch() As MyeBayFavoriteSearchType()
        Get
            ' Returns the array reference held by this object, not a copy, so writing into its
            ' slots changes what this object will serialize.
            Return Me.favoriteSearchField
        End Get
        Set
            ' Replaces the whole list at once; assigning Nothing leaves no FavoriteSearch elements
            ' in the next serialization.
            Me.favoriteSearchField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            ' Whatever elements are stored here are emitted as extra children alongside the named
            ' members when the object is written.
            Me.anyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MyMessagesMessageType
    
    ''' <summary>
    ''' Start of the string members. A Nothing string is left out of the XML, while an empty string
    ''' is written as an empty element, so the two are not interchangeable when building output.
    ''' </summary>
    Private senderField As String
    
    Private recipientUserIDField As String
    
    Private sendToNameField As String
    
    Private subjectField As String
    
    Private messageIDField As String
    
    Private externalMessageIDField As String
    
    Private contentTypeField As String
    
    Private textField As String
    
    ''' <summary>
    ''' Boolean defaults to False, which is also a meaningful answer; flaggedFieldSpecified is what
    ''' separates "not flagged" from "flag not reported".
    ''' </summary>
    Private flaggedField As Boolean
    
    Private flaggedFieldSpecified As Boolean
    
    Private readField As Boolean
    
    Private readFieldSpecified As Boolean
    
    ''' <summary>
    ''' Date members default to Date.MinValue when no element was read, and each of the three dates
    ''' has its own Specified flag, so one date can be present while another is missing.
    ''' </summary>
    Private creationDateField As Date
    
    Private creationDateFieldSpecified As Boolean
    
    Private receiveDateField As Date
    
    Private receiveDateFieldSpecified As Boolean
    
    Private expirationDateField As Date
    
    Private expirationDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept as a string, so leading zeros or non-numeric text pass through unchanged; no parsing or
    ''' validation happens here.
    ''' </summary>
    Private itemIDField As String
    
    ''' <summary>
    ''' Nested object members need no Specified flag: a Nothing reference is left out of the XML,
    ''' and after a read the reference stays Nothing when the element was missing.
    ''' </summary>
    Private responseDetailsField As MyMessagesResponseDetailsType
    
    Private forwardDetailsField As MyMessagesForwardDetailsType
    
    ''' <summary>
    ''' The folder arrives as a nested MyMessagesFolderType element carrying its own ID, name and
    ''' unknown-element list.
    ''' </summary>
    Private folderField As MyMessagesFolderType
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property Sender() As String
        Get
            Return Me.senderField
        End Get
        Set
            Me.senderField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RecipientUserID() As String
        Get
            Return Me.recipientUserIDField
        End Get
        Set
            Me.recipientUserIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SendToName() As String
        Get
            Return Me.sendToNameField
        End Get
        Set
            Me.sendToNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageID() As String
        Get
            Return Me.messageIDField
        End Get
        Set
            Me.messageIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExternalMessageID() As String
        Get
            Return Me.externalMessageIDField
        End Get
        Set
            Me.externalMessageIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Text() As String
        Get
            Return Me.textField
        End Get
        Set
            Me.textField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Flagged() As Boolean
        Get
            Return Me.flaggedField
        End Get
        Set
            ' Writes False as an explicit element only when FlaggedSpecified is also True; with
            ' the flag False nothing is written, which is not the same as reporting an unflagged
            ' message.
            Me.flaggedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FlaggedSpecified() As Boolean
        Get
            Return Me.flaggedFieldSpecified
        End Get
        Set
            ' Set this to True whenever Flagged is assigned for output; the setter of Flagged does
            ' not do it.
            Me.flaggedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Read() As Boolean
        Get
            Return Me.readField
        End Get
        Set
            ' Same pairing rule as Flagged: Read = True only reaches the XML when ReadSpecified is
            ' True as well.
            Me.readField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReadSpecified() As Boolean
        Get
            Return Me.readFieldSpecified
        End Get
        Set
            Me.readFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreationDate() As Date
        Get
            ' Returns Date.MinValue when the element was never read or assigned;
            ' CreationDateSpecified is the reliable test for presence.
            Return Me.creationDateField
        End Get
        Set
            ' Assigning a date does not mark it present; pair it with CreationDateSpecified = True
            ' before serializing, in either order.
            Me.creationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreationDateSpecified() As Boolean
        Get
            Return Me.creationDateFieldSpecified
        End Get
        Set
            Me.creationDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReceiveDate() As Date
        Get
            Return Me.receiveDateField
        End Get
        Set
            ' Independent of CreationDate; no ordering between creation, receive and expiration
            ' dates is checked, so a receive date earlier than the creation date is stored as
            ' given.
            Me.receiveDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReceiveDateSpecified() As Boolean
        Get
            Return Me.receiveDateFieldSpecified
        End Get
        Set
            Me.receiveDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpirationDate() As Date
        Get
            Return Me.expirationDateField
        End Get
        Set
            ' Stored as given; nothing here compares it to the current time or to the other dates.
            Me.expirationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationDateSpecified() As Boolean
        Get
            Return Me.expirationDateFieldSpecified
        End Get
        Set
            Me.expirationDateFieldSpecified = value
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
    Public Property ResponseDetails() As MyMessagesResponseDetailsType
        Get
            ' Returns the shared instance. If the same MyMessagesResponseDetailsType object is
            ' assigned to several messages, a change made through one is seen by all of them.
            Return Me.responseDetailsField
        End Get
        Set
            Me.responseDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ForwardDetails() As MyMessagesForwardDetailsType
        Get
            Return Me.forwardDetailsField
        End Get
        Set
            Me.forwardDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Folder() As MyMessagesFolderType
        Get
            ' Returns Nothing when no Folder element was read or assigned, so callers must check
            ' before reading FolderID or FolderName through it.
            Return Me.folderField
        End Get
        Set
            Me.folderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Each element kept here is written back as a child of this message element, after the
            ' named members.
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MyMessagesResponseDetailsType
    
    ''' <summary>
    ''' Nested under both MyMessagesMessageType and MyMessagesAlertType. Each optional value again
    ''' has its own Specified flag, while ResponseURL, being a string, is left out simply when it is
    ''' Nothing.
    ''' </summary>
    Private responseEnabledField As Boolean
    
    Private responseEnabledFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with the anyURI data type on its property below, unlike the alert's ActionURL, which
    ''' is a plain string.
    ''' </summary>
    Private responseURLField As String
    
    Private userResponseDateField As Date
    
    Private userResponseDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Keeps unmatched child elements of the response-details element so a read-then-write pass
    ''' does not lose them.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property ResponseEnabled() As Boolean
        Get
            Return Me.responseEnabledField
        End Get
        Set
            ' ResponseEnabled = False is only written when ResponseEnabledSpecified is True;
            ' otherwise the element is omitted altogether.
            Me.responseEnabledField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ResponseEnabledSpecified() As Boolean
        Get
            Return Me.responseEnabledFieldSpecified
        End Get
        Set
            Me.responseEnabledFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property ResponseURL() As String
        Get
            ' DataType anyURI makes the serializer treat the string as xs:anyURI; this class does
            ' no checking of its own on the value.
            Return Me.responseURLField
        End Get
        Set
            Me.responseURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UserResponseDate() As Date
        Get
            Return Me.userResponseDateField
        End Get
        Set
            ' Also needs UserResponseDateSpecified = True to be written; without it the date is
            ' silently skipped.
            Me.userResponseDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserResponseDateSpecified() As Boolean
        Get
            Return Me.userResponseDateFieldSpecified
        End Get
        Set
            Me.userResponseDateFieldSpecified = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MyMessagesFolderType
    
    ''' <summary>
    ''' A Long, so IDs beyond the Integer range are held, but it still defaults to 0;
    ''' folderIDFieldSpecified separates a real folder 0 from a missing ID.
    ''' </summary>
    Private folderIDField As Long
    
    Private folderIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing means the name element is left out; the name is not derived from FolderID or checked
    ''' against it.
    ''' </summary>
    Private folderNameField As String
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property FolderID() As Long
        Get
            ' Returns 0 when no ID was read, the same as a real ID of 0; test FolderIDSpecified to
            ' tell them apart.
            Return Me.folderIDField
        End Get
        Set
            ' Remember to set FolderIDSpecified too, or the ID will not be written even though it
            ' is stored.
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
    Public Property FolderName() As String
        Get
            Return Me.folderNameField
        End Get
        Set
            Me.folderNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            ' Replacing this array discards any unknown elements captured from an earlier read.
            Me.anyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MyMessagesAlertType
    
    ''' <summary>
    ''' Shares most of its members with MyMessagesMessageType but is a separate class, so code that
    ''' handles both must handle each type explicitly. It adds Priority, resolution fields,
    ''' LastReadDate, IsTimedResolution and ActionURL.
    ''' </summary>
    Private senderField As String
    
    Private recipientUserIDField As String
    
    Private subjectField As String
    
    ''' <summary>
    ''' Priority is kept as text, so no numeric ordering or range is enforced here; comparing alerts
    ''' by priority means comparing strings.
    ''' </summary>
    Private priorityField As String
    
    Private alertIDField As String
    
    Private externalAlertIDField As String
    
    Private contentTypeField As String
    
    Private textField As String
    
    ''' <summary>
    ''' Has its own Specified flag below, so the serializer writes ResolutionStatus only when that
    ''' flag is True, whatever value is stored here.
    ''' </summary>
    Private resolutionStatusField As MyMessagesAlertResolutionStatusCode
    
    Private resolutionStatusFieldSpecified As Boolean
    
    Private readField As Boolean
    
    Private readFieldSpecified As Boolean
    
    Private creationDateField As Date
    
    Private creationDateFieldSpecified As Boolean
    
    Private receiveDateField As Date
    
    Private receiveDateFieldSpecified As Boolean
    
    Private expirationDateField As Date
    
    Private expirationDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Default Date.MinValue when unresolved or unreported; check ResolutionDateSpecified rather
    ''' than the date value.
    ''' </summary>
    Private resolutionDateField As Date
    
    Private resolutionDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like the other dates, it is not updated automatically when Read changes; the two are stored
    ''' independently.
    ''' </summary>
    Private lastReadDateField As Date
    
    Private lastReadDateFieldSpecified As Boolean
    
    Private itemIDField As String
    
    ''' <summary>
    ''' Boolean with its own Specified flag, so "not timed" and "not reported" stay distinguishable.
    ''' </summary>
    Private isTimedResolutionField As Boolean
    
    Private isTimedResolutionFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain string with no anyURI data type, unlike ResponseURL, so it is written as ordinary
    ''' text.
    ''' </summary>
    Private actionURLField As String
    
    Private responseDetailsField As MyMessagesResponseDetailsType
    
    Private forwardDetailsField As MyMessagesForwardDetailsType
    
    Private folderField As MyMessagesFolderType
    
    ''' <summary>
    ''' Unmatched child elements of an alert are kept here and written back out.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property Sender() As String
        Get
            Return Me.senderField
        End Get
        Set
            Me.senderField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RecipientUserID() As String
        Get
            Return Me.recipientUserIDField
        End Get
        Set
            Me.recipientUserIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Priority() As String
        Get
            Return Me.priorityField
        End Get
        Set
            ' Stored exactly as given; no list of allowed priority values is checked here.
            Me.priorityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AlertID() As String
        Get
            Return Me.alertIDField
        End Get
        Set
            Me.alertIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExternalAlertID() As String
        Get
            Return Me.externalAlertIDField
        End Get
        Set
            Me.externalAlertIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Text() As String
        Get
            Return Me.textField
        End Get
        Set
            Me.textField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ResolutionStatus() As MyMessagesAlertResolutionStatusCode
        Get
            Return Me.resolutionStatusField
        End Get
        Set
            ' Assigning a status does not set ResolutionStatusSpecified; both are needed for the
            ' status to be written.
            Me.resolutionStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ResolutionStatusSpecified() As Boolean
        Get
            Return Me.resolutionStatusFieldSpecified
        End Get
        Set
            ' True after a read only if the input carried a ResolutionStatus element.
            Me.resolutionStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Read() As Boolean
        Get
            Return Me.readField
        End Get
        Set
            Me.readField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReadSpecified() As Boolean
        Get
            Return Me.readFieldSpecified
        End Get
        Set
            Me.readFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreationDate() As Date
        Get
            Return Me.creationDateField
        End Get
        Set
            Me.creationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreationDateSpecified() As Boolean
        Get
            Return Me.creationDateFieldSpecified
        End Get
        Set
            Me.creationDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReceiveDate() As Date
        Get
            Return Me.receiveDateField
        End Get
        Set
            Me.receiveDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReceiveDateSpecified() As Boolean
        Get
            Return Me.receiveDateFieldSpecified
        End Get
        Set
            Me.receiveDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpirationDate() As Date
        Get
            Return Me.expirationDateField
        End Get
        Set
            Me.expirationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationDateSpecified() As Boolean
        Get
            Return Me.expirationDateFieldSpecified
        End Get
        Set
            Me.expirationDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ResolutionDate() As Date
        Get
            Return Me.resolutionDateField
        End Get
        Set
            ' Pair with ResolutionDateSpecified = True when building output; otherwise the
            ' resolution date is dropped.
            Me.resolutionDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ResolutionDateSpecified() As Boolean
        Get
            Return Me.resolutionDateFieldSpecified
        End Get
        Set
            Me.resolutionDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastReadDate() As Date
        Get
            Return Me.lastReadDateField
        End Get
        Set
            ' Stored as given, with no relation to ReceiveDate or Read enforced here.
            Me.lastReadDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastReadDateSpecified() As Boolean
        Get
            Return Me.lastReadDateFieldSpecified
        End Get
        Set
            Me.lastReadDateFieldSpecified = value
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
    Public Property IsTimedResolution() As Boolean
        Get
            Return Me.isTimedResolutionField
        End Get
        Set
            ' IsTimedResolution = True is written only when IsTimedResolutionSpecified is True as
            ' well.
            Me.isTimedResolutionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IsTimedResolutionSpecified() As Boolean
        Get
            Return Me.isTimedResolutionFieldSpecified
        End Get
        Set
            Me.isTimedResolutionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ActionURL() As String
        Get
            Return Me.actionURLField
        End Get
        Set
            ' Nothing omits the element; an empty string writes an empty ActionURL element.
            Me.actionURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ResponseDetails() As MyMessagesResponseDetailsType
        Get
            Return Me.responseDetailsField
        End Get
        Set
            ' Can hold the same object as a message's ResponseDetails; both share one instance and
            ' see each other's changes.
            Me.responseDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ForwardDetails() As MyMessagesForwardDetailsType
        Get
            Return Me.forwardDetailsField
        End Get
        Set
            Me.forwardDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Folder() As MyMessagesFolderType
        Get
            Return Me.folderField
        End Get
        Set
            Me.folderField = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MyMessagesFolderSummaryType
    
    ''' <summary>
    ''' Per-folder counts. Each count has its own Specified flag, so one count can be present while
    ''' another is absent.
    ''' </summary>
    Private folderIDField As Long
    
    Private folderIDFieldSpecified As Boolean
    
    Private folderNameField As String
    
    ''' <summary>
    ''' No relation between counts is enforced: NewAlertCount = 7 with TotalAlertCount = 3 is stored
    ''' and written as given.
    ''' </summary>
    Private newAlertCountField As Integer
    
    Private newAlertCountFieldSpecified As Boolean
    
    Private newMessageCountField As Integer
    
    Private newMessageCountFieldSpecified As Boolean
    
    Private totalAlertCountField As Integer
    
    Private totalAlertCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like the other counts it defaults to 0, so only TotalMessageCountSpecified tells a reported
    ''' empty folder from a missing count.
    ''' </summary>
    Private totalMessageCountField As Integer
    
    Private totalMessageCountFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property FolderID() As Long
        Get
            ' Returns 0 when no ID was read; check FolderIDSpecified before using it to look up a
            ' folder.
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
    Public Property FolderName() As String
        Get
            Return Me.folderNameField
        End Get
        Set
            Me.folderNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NewAlertCount() As Integer
        Get
            Return Me.newAlertCountField
        End Get
        Set
            ' Stores the count only; set NewAlertCountSpecified = True to have it written.
            Me.newAlertCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NewAlertCountSpecified() As Boolean
        Get
            Return Me.newAlertCountFieldSpecified
        End Get
        Set
            Me.newAlertCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NewMessageCount() As Integer
        Get
            Return Me.newMessageCountField
        End Get
        Set
            Me.newMessageCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NewMessageCountSpecified() As Boolean
        Get
            Return Me.newMessageCountFieldSpecified
        End Get
        Set
            Me.newMessageCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalAlertCount() As Integer
        Get
            Return Me.totalAlertCountField
        End Get
        Set
            Me.totalAlertCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalAlertCountSpecified() As Boolean
        Get
            Return Me.totalAlertCountFieldSpecified
        End Get
        Set
            Me.totalAlertCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalMessageCount() As Integer
        Get
            Return Me.totalMessageCountField
        End Get
        Set
            ' Negative numbers are accepted; nothing here limits the range of the count.
            Me.totalMessageCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalMessageCountSpecified() As Boolean
        Get
            Return Me.totalMessageCountFieldSpecified
        End Get
        Set
            Me.totalMessageCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            ' Keeps unmatched children of a folder summary for writing back out.
            Me.anyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MyMessagesSummaryType
    
    ''' <summary>
    ''' Each entry is written as one FolderSummary element directly under this element, in array
    ''' order, with no wrapper. The totals below are not computed from these entries.
    ''' </summary>
    Private folderSummaryField() As MyMessagesFolderSummaryType
    
    ''' <summary>
    ''' Assigned independently of FolderSummary: two folder summaries with NewAlertCount 2 and 3 do
    ''' not make this 5 unless the caller assigns 5.
    ''' </summary>
    Private newAlertCountField As Integer
    
    Private newAlertCountFieldSpecified As Boolean
    
    Private newMessageCountField As Integer
    
    Private newMessageCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held only at this level; MyMessagesFolderSummaryType has no unresolved-alert or
    ''' flagged-message count to sum from.
    ''' </summary>
    Private unresolvedAlertCountField As Integer
    
    Private unresolvedAlertCountFieldSpecified As Boolean
    
    Private flaggedMessageCountField As Integer
    
    Private flaggedMessageCountFieldSpecified As Boolean
    
    Private totalAlertCountField As Integer
    
    Private totalAlertCountFieldSpecified As Boolean
    
    Private totalMessageCountField As Integer
    
    ''' <summary>
    ''' This class has no Any member, so child elements the serializer cannot match are skipped, and
    ''' a read-then-write pass loses them.
    ''' </summary>
    Private totalMessageCountFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("FolderSummary")>  _
    Public Property FolderSummary() As MyMessagesFolderSummaryType()
        Get
            ' Returns the stored array reference; changes made through it change this summary's
            ' output.
            Return Me.folderSummaryField
        End Get
        Set
            ' Assigning Nothing removes every FolderSummary element from the next serialization.
            Me.folderSummaryField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NewAlertCount() As Integer
        Get
            Return Me.newAlertCountField
        End Get
        Set
            ' Set NewAlertCountSpecified = True as well, or the count is skipped on output.
            Me.newAlertCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NewAlertCountSpecified() As Boolean
        Get
            Return Me.newAlertCountFieldSpecified
        End Get
        Set
            Me.newAlertCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NewMessageCount() As Integer
        Get
            Return Me.newMessageCountField
        End Get
        Set
            Me.newMessageCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NewMessageCountSpecified() As Boolean
        Get
            Return Me.newMessageCountFieldSpecified
        End Get
        Set
            Me.newMessageCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UnresolvedAlertCount() As Integer
        Get
            Return Me.unresolvedAlertCountField
        End Get
        Set
            ' Stored as given; not compared with TotalAlertCount.
            Me.unresolvedAlertCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UnresolvedAlertCountSpecified() As Boolean
        Get
            Return Me.unresolvedAlertCountFieldSpecified
        End Get
        Set
            Me.unresolvedAlertCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FlaggedMessageCount() As Integer
        Get
            Return Me.flaggedMessageCountField
        End Get
        Set
            ' Stored as given; not compared with TotalMessageCount.
            Me.flaggedMessageCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FlaggedMessageCountSpecified() As Boolean
        Get
            Return Me.flaggedMessageCountFieldSpecified
        End Get
        Set
            Me.flaggedMessageCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalAlertCount() As Integer
        Get
            Return Me.totalAlertCountField
        End Get
        Set
            Me.totalAlertCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalAlertCountSpecified() As Boolean
        Get
            Return Me.totalAlertCountFieldSpecified
        End Get
        Set
            Me.totalAlertCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalMessageCount() As Integer
        Get
            Return Me.totalMessageCountField
        End Get
        Set
            Me.totalMessageCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalMessageCountSpecified() As Boolean
        Get
            Return Me.totalMessageCountFieldSpecified
        End Get
        Set
            ' True after a read only if the input carried a TotalMessageCount element.
            Me.totalMessageCountFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MemberMessageExchangeType
    
    ''' <summary>
    ''' A Nothing reference leaves the Item element out; this class does not create one on demand.
    ''' </summary>
    Private itemField As ItemType
    
    ''' <summary>
    ''' Holds the question as a MemberMessageType, so the question's own Specified flags apply to
    ''' its contents.
    ''' </summary>
    Private questionField As MemberMessageType
    
    ''' <summary>
    ''' Each string is written as a separate Response element, in array order, with no wrapping
    ''' element, following the XmlElementAttribute on its property.
    ''' </summary>
    Private responseField() As String
    
    ''' <summary>
    ''' Written only when MessageStatusSpecified is True, whatever value is stored here.
    ''' </summary>
    Private messageStatusField As MessageStatusTypeCodeType
    
    Private messageStatusFieldSpecified As Boolean
    
    Private creationDateField As Date
    
    Private creationDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of CreationDate; no ordering between the two dates is checked.
    ''' </summary>
    Private lastModifiedDateField As Date
    
    Private lastModifiedDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Keeps unmatched children of an exchange element for writing back out.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property Item() As ItemType
        Get
            ' Returns Nothing when no Item element was read or assigned, so check before
            ' dereferencing.
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Question() As MemberMessageType
        Get
            Return Me.questionField
        End Get
        Set
            Me.questionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Response")>  _
    Public Property Response() As String()
        Get
            ' Returns the array itself; appending requires building a new array and assigning it,
            ' since VB arrays have a fixed length.
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageStatus() As MessageStatusTypeCodeType
        Get
            Return Me.messageStatusField
        End Get
        Set
            ' Pair with MessageStatusSpecified = True to have the status written.
            Me.messageStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MessageStatusSpecified() As Boolean
        Get
            Return Me.messageStatusFieldSpecified
        End Get
        Set
            Me.messageStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreationDate() As Date
        Get
            Return Me.creationDateField
        End Get
        Set
            ' Also set CreationDateSpecified; otherwise the date is not written.
            Me.creationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreationDateSpecified() As Boolean
        Get
            Return Me.creationDateFieldSpecified
        End Get
        Set
            Me.creationDateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastModifiedDate() As Date
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            ' Also set LastModifiedDateSpecified; otherwise the date is not written.
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastModifiedDateSpecified() As Boolean
        Get
            Return Me.lastModifiedDateFieldSpecified
        End Get
        Set
            Me.lastModifiedDateFieldSpecified = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MemberMessageType
    
    ''' <summary>
    ''' Written only when messageTypeFieldSpecified is True, whatever value is stored here.
    ''' </summary>
    Private messageTypeField As MessageTypeCodeType
    
    Private messageTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written only when questionTypeFieldSpecified is True.
    ''' </summary>
    Private questionTypeField As QuestionTypeCodeType
    
    Private questionTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The three Boolean options each have their own Specified flag, so an explicit False can be
    ''' sent apart from leaving the option out.
    ''' </summary>
    Private emailCopyToSenderField As Boolean
    
    Private emailCopyToSenderFieldSpecified As Boolean
    
    Private hideSendersEmailAddressField As Boolean
    
    Private hideSendersEmailAddressFieldSpecified As Boolean
    
    Private displayToPublicField As Boolean
    
    Private displayToPublicFieldSpecified As Boolean
    
    ''' <summary>
    ''' Sender fields are plain strings: Nothing omits the element and an empty string writes an
    ''' empty one.
    ''' </summary>
    Private senderIDField As String
    
    Private senderEmailField As String
    
    ''' <summary>
    ''' Each recipient is written as its own RecipientID element, in array order, with no wrapper;
    ''' Nothing writes no RecipientID elements.
    ''' </summary>
    Private recipientIDField() As String
    
    Private subjectField As String
    
    Private bodyField As String
    
    Private messageIDField As String
    
    ''' <summary>
    ''' Stored as given; nothing here checks that it names an existing message.
    ''' </summary>
    Private parentMessageIDField As String
    
    ''' <summary>
    ''' Keeps unmatched children of a member message for writing back out.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property MessageType() As MessageTypeCodeType
        Get
            Return Me.messageTypeField
        End Get
        Set
            ' Assigning the type does not set MessageTypeSpecified; both are needed for it to be
            ' written.
            Me.messageTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MessageTypeSpecified() As Boolean
        Get
            Return Me.messageTypeFieldSpecified
        End Get
        Set
            Me.messageTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property QuestionType() As QuestionTypeCodeType
        Get
            Return Me.questionTypeField
        End Get
        Set
            Me.questionTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property QuestionTypeSpecified() As Boolean
        Get
            Return Me.questionTypeFieldSpecified
        End Get
        Set
            Me.questionTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EmailCopyToSender() As Boolean
        Get
            Return Me.emailCopyToSenderField
        End Get
        Set
            ' EmailCopyToSender = True reaches the XML only when EmailCopyToSenderSpecified is
            ' also True.
            Me.emailCopyToSenderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EmailCopyToSenderSpecified() As Boolean
        Get
            Return Me.emailCopyToSenderFieldSpecified
        End Get
        Set
            Me.emailCopyToSenderFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HideSendersEmailAddress() As Boolean
        Get
            Return Me.hideSendersEmailAddressField
        End Get
        Set
            ' Same pairing as the other options: set HideSendersEmailAddressSpecified alongside
            ' this value.
            Me.hideSendersEmailAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HideSendersEmailAddressSpecified() As Boolean
        Get
            Return Me.hideSendersEmailAddressFieldSpecified
        End Get
        Set
            Me.hideSendersEmailAddressFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisplayToPublic() As Boolean
        Get
            Return Me.displayToPublicField
        End Get
        Set
            ' Same pairing: DisplayToPublic needs DisplayToPublicSpecified = True to be written.
            Me.displayToPublicField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisplayToPublicSpecified() As Boolean
        Get
            Return Me.displayToPublicFieldSpecified
        End Get
        Set
            Me.displayToPublicFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SenderID() As String
        Get
            Return Me.senderIDField
        End Get
        Set
            Me.senderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SenderEmail() As String
        Get
            Return Me.senderEmailField
        End Get
        Set
            Me.senderEmailField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("RecipientID")>  _
    Public Property RecipientID() As String()
        Get
            ' Returns the stored array reference, not a copy.
            Return Me.recipientIDField
        End Get
        Set
            ' Replaces all recipients at once; an empty array and Nothing both write no
            ' RecipientID elements.
            Me.recipientIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Body() As String
        Get
            Return Me.bodyField
        End Get
        Set
            ' Stored as given; no length limit or content check happens here.
            Me.bodyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageID() As String
        Get
            Return Me.messageIDField
        End Get
        Set
            Me.messageIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ParentMessageID() As String
        Get
            Return Me.parentMessageIDField
        End Get
        Set
            Me.parentMessageIDField = value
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ScheduleType
    
    ''' <summary>
    ''' Integer ID defaulting to 0; scheduleIDFieldSpecified separates a real ID of 0 from a missing
    ''' one.
    ''' </summary>
    Private scheduleIDField As Integer
    
    Private scheduleIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Defaults to Date.MinValue when absent; the time is stored as given, with no check that it is
    ''' in the future.
    ''' </summary>
    Private scheduleTimeField As Date
    
    Private scheduleTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Keeps unmatched children of a schedule element for writing back out.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property ScheduleID() As Integer
        Get
            ' Returns 0 when nothing was read; test ScheduleIDSpecified first.
            Return Me.scheduleIDField
        End Get
        Set
            ' Set ScheduleIDSpecified = True too, or the ID will not be written.
            Me.scheduleIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ScheduleIDSpecified() As Boolean
        Get
            Return Me.scheduleIDFieldSpecified
        End Get
        Set
            Me.scheduleIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ScheduleTime() As Date
        Get
            Return Me.scheduleTimeField
        End Get
        Set
            ' Set ScheduleTimeSpecified = True too, or the time will not be written.
            Me.scheduleTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ScheduleTimeSpecified() As Boolean
        Get
            Return Me.scheduleTimeFieldSpecified
        End Get
        Set
            ' True after a read only if the input contained a ScheduleTime element.
            Me.scheduleTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            Return Me.anyField
        End Get
        Set
            ' Replacing this array discards any unknown elements captured from an earlier read.
            Me.anyField = value
        End Set
    End Property
End Class
