''' <summary>
''' Describes a test user's profile to validate: a feedback score, a registration date and four
''' subscription flags, serialized by XmlSerializer in the eBLBaseComponents namespace. Every member
''' is a value type, so each is paired with an XmlIgnore Specified flag. That flag decides whether
''' the member is written, and the serializer sets it when the element is read. Without the flags,
''' the defaults 0, Date.MinValue and False would be indistinguishable from real values.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class ValidateTestUserRegistrationRequestType
    Inherits AbstractRequestType

    ''' <summary>
    ''' Defaults to 0. Only FeedbackScoreSpecified = True makes a score of 0 appear in the XML.
    ''' </summary>
    Private feedbackScoreField As Integer

    Private feedbackScoreFieldSpecified As Boolean

    ''' <summary>
    ''' Defaults to Date.MinValue until assigned. XmlSerializer writes it as an xs:dateTime whose
    ''' offset depends on the value's Kind: a Utc value gets Z, a Local value gets the local offset,
    ''' and an Unspecified value gets none.
    ''' </summary>
    Private registrationDateField As Date

    Private registrationDateFieldSpecified As Boolean

    ''' <summary>
    ''' Each subscription flag and its Specified partner give three states. For example, SubscribeSA
    ''' = False with SubscribeSASpecified = True writes SubscribeSA as false, while
    ''' SubscribeSASpecified = False writes no SubscribeSA element at all.
    ''' </summary>
    Private subscribeSAField As Boolean

    Private subscribeSAFieldSpecified As Boolean

    Private subscribeSAProField As Boolean

    Private subscribeSAProFieldSpecified As Boolean

    Private subscribeSMField As Boolean

    Private subscribeSMFieldSpecified As Boolean

    Private subscribeSMProField As Boolean

    Private subscribeSMProFieldSpecified As Boolean

    Public Property FeedbackScore() As Integer
        Get
            Return Me.feedbackScoreField
        End Get
        Set(ByVal value As Integer)
            Me.feedbackScoreField = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the XML by XmlIgnore. XmlSerializer pairs it with FeedbackScore by name, so
    ''' renaming either property breaks the link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property FeedbackScoreSpecified() As Boolean
        Get
            Return Me.feedbackScoreFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.feedbackScoreFieldSpecified = value
        End Set
    End Property

    Public Property RegistrationDate() As Date
        Get
            Return Me.registrationDateField
        End Get
        Set(ByVal value As Date)
            Me.registrationDateField = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set True for RegistrationDate to be sent. After deserialization it reports whether
    ''' the element was present in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property RegistrationDateSpecified() As Boolean
        Get
            Return Me.registrationDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.registrationDateFieldSpecified = value
        End Set
    End Property

    Public Property SubscribeSA() As Boolean
        Get
            Return Me.subscribeSAField
        End Get
        Set(ByVal value As Boolean)
            Me.subscribeSAField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SubscribeSASpecified() As Boolean
        Get
            Return Me.subscribeSAFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.subscribeSAFieldSpecified = value
        End Set
    End Property

    Public Property SubscribeSAPro() As Boolean
        Get
            Return Me.subscribeSAProField
        End Get
        Set(ByVal value As Boolean)
            Me.subscribeSAProField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SubscribeSAProSpecified() As Boolean
        Get
            Return Me.subscribeSAProFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.subscribeSAProFieldSpecified = value
        End Set
    End Property

    Public Property SubscribeSM() As Boolean
        Get
            Return Me.subscribeSMField
        End Get
        Set(ByVal value As Boolean)
            Me.subscribeSMField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SubscribeSMSpecified() As Boolean
        Get
            Return Me.subscribeSMFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.subscribeSMFieldSpecified = value
        End Set
    End Property

    Public Property SubscribeSMPro() As Boolean
        Get
            Return Me.subscribeSMProField
        End Get
        Set(ByVal value As Boolean)
            Me.subscribeSMProField = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the four subscription pairs. Like the others, it defaults to False, so the matching
    ''' flag is omitted unless this is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property SubscribeSMProSpecified() As Boolean
        Get
            Return Me.subscribeSMProFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.subscribeSMProFieldSpecified = value
        End Set
    End Property
End Class
