'''<summary>
'''The type that describes the properties of a <b>Dispute</b> object.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class DisputeType
    
    ''' <summary>
    ''' A string with no Specified flag. Nothing omits the DisputeID element.
    ''' </summary>
    Private disputeIDField As String
    
    ''' <summary>
    ''' Each enum member in this class defaults to its enum's zero value, which is why every one of
    ''' them is paired with a Specified flag.
    ''' </summary>
    Private disputeRecordTypeField As DisputeRecordTypeCodeType
    
    ''' <summary>
    ''' Controls whether DisputeRecordType is written. It is set True when a read finds that
    ''' element.
    ''' </summary>
    Private disputeRecordTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Enum-typed. It is meaningful only when DisputeStateSpecified is True.
    ''' </summary>
    Private disputeStateField As DisputeStateCodeType
    
    ''' <summary>
    ''' False leaves the DisputeState element out of the output.
    ''' </summary>
    Private disputeStateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Enum-typed, with its zero value as the default when the element is absent.
    ''' </summary>
    Private disputeStatusField As DisputeStatusCodeType
    
    ''' <summary>
    ''' Must be True for DisputeStatus to be serialized.
    ''' </summary>
    Private disputeStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' Shares TradingRoleCodeType with userRoleField, but each has its own Specified flag, so
    ''' either role can be written without the other.
    ''' </summary>
    Private otherPartyRoleField As TradingRoleCodeType
    
    ''' <summary>
    ''' Gates OtherPartyRole. A read that finds the element sets this flag to True.
    ''' </summary>
    Private otherPartyRoleFieldSpecified As Boolean
    
    ''' <summary>
    ''' A string with no Specified flag. Nothing omits the element.
    ''' </summary>
    Private otherPartyNameField As String
    
    ''' <summary>
    ''' Enum-typed. It is written only when UserRoleSpecified is True.
    ''' </summary>
    Private userRoleField As TradingRoleCodeType
    
    ''' <summary>
    ''' False leaves the UserRole element out, and deserializing a UserRole element sets this flag
    ''' to True.
    ''' </summary>
    Private userRoleFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stored as a plain string. Nothing omits the BuyerUserID element.
    ''' </summary>
    Private buyerUserIDField As String
    
    ''' <summary>
    ''' Stored as a plain string. Nothing omits the SellerUserID element.
    ''' </summary>
    Private sellerUserIDField As String
    
    ''' <summary>
    ''' Kept as a string rather than a number, so it is written exactly as assigned.
    ''' </summary>
    Private transactionIDField As String
    
    ''' <summary>
    ''' An ItemType reference. Nothing omits the Item element instead of writing an empty one.
    ''' </summary>
    Private itemField As ItemType
    
    ''' <summary>
    ''' Enum-typed. Its zero value is what an absent DisputeReason element leaves here.
    ''' </summary>
    Private disputeReasonField As DisputeReasonCodeType
    
    ''' <summary>
    ''' Example: a read that finds a DisputeReason element sets this flag to True; setting
    ''' DisputeReason in code while this flag stays False writes no DisputeReason element.
    ''' </summary>
    Private disputeReasonFieldSpecified As Boolean
    
    ''' <summary>
    ''' Enum-typed, and it needs DisputeExplanationSpecified to be written.
    ''' </summary>
    Private disputeExplanationField As DisputeExplanationCodeType
    
    ''' <summary>
    ''' Gates DisputeExplanation in both directions: it controls output and is set True on read.
    ''' </summary>
    Private disputeExplanationFieldSpecified As Boolean
    
    ''' <summary>
    ''' Enum-typed, with its zero value as the default for a missing element.
    ''' </summary>
    Private disputeCreditEligibilityField As DisputeCreditEligibilityCodeType
    
    ''' <summary>
    ''' Must be True for DisputeCreditEligibility to appear in the output.
    ''' </summary>
    Private disputeCreditEligibilityFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Date that defaults to the minimum date value, not Nothing, when the element is missing.
    ''' </summary>
    Private disputeCreatedTimeField As Date
    
    ''' <summary>
    ''' Only when this flag is True is DisputeCreatedTime written as xs:dateTime.
    ''' </summary>
    Private disputeCreatedTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Uses the same value-type default as DisputeCreatedTime, so check
    ''' DisputeModifiedTimeSpecified before trusting it.
    ''' </summary>
    Private disputeModifiedTimeField As Date
    
    ''' <summary>
    ''' Controls whether DisputeModifiedTime is written. Reading that element sets this flag to
    ''' True.
    ''' </summary>
    Private disputeModifiedTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each DisputeResolutionType becomes its own DisputeResolution element directly under this
    ''' element, with no wrapper. The getter hands back the stored array itself, so changing its
    ''' entries changes this object.
    ''' </summary>
    Private disputeResolutionField() As DisputeResolutionType
    
    ''' <summary>
    ''' Written as repeated DisputeMessage sibling elements, one per entry. A Nothing or empty array
    ''' writes none.
    ''' </summary>
    Private disputeMessageField() As DisputeMessageType
    
    ''' <summary>
    ''' A Boolean defaults to False, so without EscalationSpecified a False here cannot be told
    ''' apart from an absent element.
    ''' </summary>
    Private escalationField As Boolean
    
    ''' <summary>
    ''' Example: Escalation = False with this flag True writes
    ''' &lt;Escalation&gt;false&lt;/Escalation&gt;; with the flag False nothing is written.
    ''' </summary>
    Private escalationFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like Escalation, a False value here is ambiguous unless PurchaseProtectionSpecified is
    ''' checked.
    ''' </summary>
    Private purchaseProtectionField As Boolean
    
    ''' <summary>
    ''' Must be True for PurchaseProtection to be written. A read that finds the element sets it
    ''' True.
    ''' </summary>
    Private purchaseProtectionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Collects child elements that match none of the named properties above, so they survive a
    ''' read followed by a write.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property DisputeID() As String
        Get
            Return Me.disputeIDField
        End Get
        Set
            Me.disputeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisputeRecordType() As DisputeRecordTypeCodeType
        Get
            Return Me.disputeRecordTypeField
        End Get
        Set
            Me.disputeRecordTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisputeRecordTypeSpecified() As Boolean
        Get
            Return Me.disputeRecordTypeFieldSpecified
        End Get
        Set
            Me.disputeRecordTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisputeState() As DisputeStateCodeType
        Get
            Return Me.disputeStateField
        End Get
        Set
            Me.disputeStateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisputeStateSpecified() As Boolean
        Get
            Return Me.disputeStateFieldSpecified
        End Get
        Set
            Me.disputeStateFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisputeStatus() As DisputeStatusCodeType
        Get
            Return Me.disputeStatusField
        End Get
        Set
            Me.disputeStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisputeStatusSpecified() As Boolean
        Get
            Return Me.disputeStatusFieldSpecified
        End Get
        Set
            Me.disputeStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherPartyRole() As TradingRoleCodeType
        Get
            Return Me.otherPartyRoleField
        End Get
        Set
            Me.otherPartyRoleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OtherPartyRoleSpecified() As Boolean
        Get
            Return Me.otherPartyRoleFieldSpecified
        End Get
        Set
            Me.otherPartyRoleFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OtherPartyName() As String
        Get
            Return Me.otherPartyNameField
        End Get
        Set
            Me.otherPartyNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UserRole() As TradingRoleCodeType
        Get
            Return Me.userRoleField
        End Get
        Set
            Me.userRoleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UserRoleSpecified() As Boolean
        Get
            Return Me.userRoleFieldSpecified
        End Get
        Set
            Me.userRoleFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BuyerUserID() As String
        Get
            Return Me.buyerUserIDField
        End Get
        Set
            Me.buyerUserIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SellerUserID() As String
        Get
            Return Me.sellerUserIDField
        End Get
        Set
            Me.sellerUserIDField = value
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
    Public Property Item() As ItemType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisputeReason() As DisputeReasonCodeType
        Get
            Return Me.disputeReasonField
        End Get
        Set
            Me.disputeReasonField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisputeReasonSpecified() As Boolean
        Get
            Return Me.disputeReasonFieldSpecified
        End Get
        Set
            Me.disputeReasonFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisputeExplanation() As DisputeExplanationCodeType
        Get
            Return Me.disputeExplanationField
        End Get
        Set
            Me.disputeExplanationField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisputeExplanationSpecified() As Boolean
        Get
            Return Me.disputeExplanationFieldSpecified
        End Get
        Set
            Me.disputeExplanationFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisputeCreditEligibility() As DisputeCreditEligibilityCodeType
        Get
            Return Me.disputeCreditEligibilityField
        End Get
        Set
            Me.disputeCreditEligibilityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisputeCreditEligibilitySpecified() As Boolean
        Get
            Return Me.disputeCreditEligibilityFieldSpecified
        End Get
        Set
            Me.disputeCreditEligibilityFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisputeCreatedTime() As Date
        Get
            Return Me.disputeCreatedTimeField
        End Get
        Set
            Me.disputeCreatedTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisputeCreatedTimeSpecified() As Boolean
        Get
            Return Me.disputeCreatedTimeFieldSpecified
        End Get
        Set
            Me.disputeCreatedTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisputeModifiedTime() As Date
        Get
            Return Me.disputeModifiedTimeField
        End Get
        Set
            Me.disputeModifiedTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisputeModifiedTimeSpecified() As Boolean
        Get
            Return Me.disputeModifiedTimeFieldSpecified
        End Get
        Set
            Me.disputeModifiedTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DisputeResolution")>  _
    Public Property DisputeResolution() As DisputeResolutionType()
        Get
            Return Me.disputeResolutionField
        End Get
        Set
            Me.disputeResolutionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DisputeMessage")>  _
    Public Property DisputeMessage() As DisputeMessageType()
        Get
            Return Me.disputeMessageField
        End Get
        Set
            Me.disputeMessageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Escalation() As Boolean
        Get
            Return Me.escalationField
        End Get
        Set
            Me.escalationField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EscalationSpecified() As Boolean
        Get
            Return Me.escalationFieldSpecified
        End Get
        Set
            Me.escalationFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PurchaseProtection() As Boolean
        Get
            Return Me.purchaseProtectionField
        End Get
        Set
            Me.purchaseProtectionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PurchaseProtectionSpecified() As Boolean
        Get
            Return Me.purchaseProtectionFieldSpecified
        End Get
        Set
            Me.purchaseProtectionFieldSpecified = value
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
