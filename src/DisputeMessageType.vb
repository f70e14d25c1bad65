'''<summary>
'''The type for a message attached to a <b>Dispute</b>.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class DisputeMessageType
    
    ''' <summary>
    ''' Defaults to 0. Only MessageIDSpecified shows whether the element was actually present.
    ''' </summary>
    Private messageIDField As Integer
    
    ''' <summary>
    ''' When False, MessageID is left out of the output. Deserializing a MessageID element sets this
    ''' flag to True.
    ''' </summary>
    Private messageIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Enum-typed. An absent element leaves the enum's zero value here.
    ''' </summary>
    Private messageSourceField As DisputeMessageSourceCodeType
    
    ''' <summary>
    ''' Must be True for MessageSource to be serialized. The serializer links the two by the
    ''' Specified suffix.
    ''' </summary>
    Private messageSourceFieldSpecified As Boolean
    
    ''' <summary>
    ''' Date is a value type that defaults to the minimum date value, so a missing element reads as
    ''' that value rather than Nothing.
    ''' </summary>
    Private messageCreationTimeField As Date
    
    ''' <summary>
    ''' Only when this flag is True is MessageCreationTime written, in the xs:dateTime form
    ''' XmlSerializer uses for Date.
    ''' </summary>
    Private messageCreationTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain string with no Specified flag. Nothing omits the MessageText element, and any markup
    ''' it contains is escaped as text.
    ''' </summary>
    Private messageTextField As String
    
    ''' <summary>
    ''' Gathers child elements the serializer cannot bind to a named property, so they are kept for
    ''' the next write.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property MessageID() As Integer
        Get
            Return Me.messageIDField
        End Get
        Set
            Me.messageIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MessageIDSpecified() As Boolean
        Get
            Return Me.messageIDFieldSpecified
        End Get
        Set
            Me.messageIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageSource() As DisputeMessageSourceCodeType
        Get
            Return Me.messageSourceField
        End Get
        Set
            Me.messageSourceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MessageSourceSpecified() As Boolean
        Get
            Return Me.messageSourceFieldSpecified
        End Get
        Set
            Me.messageSourceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageCreationTime() As Date
        Get
            Return Me.messageCreationTimeField
        End Get
        Set
            Me.messageCreationTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MessageCreationTimeSpecified() As Boolean
        Get
            Return Me.messageCreationTimeFieldSpecified
        End Get
        Set
            Me.messageCreationTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageText() As String
        Get
            Return Me.messageTextField
        End Get
        Set
            Me.messageTextField = value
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
