''' <summary>
''' Describes a note to apply to one item: the item ID, an action code and the note text, serialized
''' by XmlSerializer into the eBLBaseComponents namespace. The two strings are references, so
''' Nothing leaves their elements out. The action is a value type and is guarded by ActionSpecified.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SetUserNotesRequestType
    Inherits AbstractRequestType

    Private itemIDField As String

    Private actionField As SetUserNotesActionCodeType

    Private actionFieldSpecified As Boolean

    Private noteTextField As String

    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set(ByVal value As String)
            Me.itemIDField = value
        End Set
    End Property

    Public Property Action() As SetUserNotesActionCodeType
        Get
            Return Me.actionField
        End Get
        Set(ByVal value As SetUserNotesActionCodeType)
            Me.actionField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore hides this flag from the XML. XmlSerializer reads it to decide whether Action is
    ''' written, so setting Action alone has no effect on the output until this is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ActionSpecified() As Boolean
        Get
            Return Me.actionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.actionFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing omits the NoteText element, while an empty string writes an empty one; the two are
    ''' distinct on the wire.
    ''' </summary>
    Public Property NoteText() As String
        Get
            Return Me.noteTextField
        End Get
        Set(ByVal value As String)
            Me.noteTextField = value
        End Set
    End Property
End Class
