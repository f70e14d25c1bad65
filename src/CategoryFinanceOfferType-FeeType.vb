' These classes are plain data holders that XmlSerializer maps to and from XML elements in the urn
' namespace given in each XmlTypeAttribute. Each property only reads or writes its private backing
' field, with no checks or conversions. Nesting is by reference: AccountEntriesType holds an array
' of AccountEntryType, and several classes hold AmountType values. Each value-type member has a
' companion Boolean "Specified" property, and the serializer writes that member only when its flag
' is True, so set the flag along with the value. Most classes also keep an Any array, which holds
' child elements that no other member matches so they are written back out.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlTypeAttribute puts the type's elements in the urn namespace, so XML is read and written
''' qualified by it. SerializableAttribute also allows runtime serialization.
''' DebuggerStepThroughAttribute makes the debugger step over these accessors.
''' DesignerCategoryAttribute("code") makes Visual Studio open the class as code. Every class below
''' carries the same attribute set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class CategoryFinanceOfferType
    
    ''' <summary>
    ''' Backing array for FinanceOfferID. It stays Nothing until it is assigned or filled from XML,
    ''' and while it is Nothing no FinanceOfferID elements are written.
    ''' </summary>
    Private financeOfferIDField() As String
    
    Private categoryIDField As String
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' XmlElementAttribute on an array makes each item its own sibling FinanceOfferID element with
    ''' no wrapping parent. For example, {"A","B"} is written as two FinanceOfferID elements, and
    ''' repeated elements on input are collected back into the array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("FinanceOfferID")>  _
    Public Property FinanceOfferID() As String()
        Get
            Return Me.financeOfferIDField
        End Get
        Set
            Me.financeOfferIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has no attribute, so the element name defaults to the property name; a Nothing value is left
    ''' out of the output.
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
    ''' XmlAnyElementAttribute collects every child element that no other property of this class
    ''' matches. Those elements are written back out on serialization, so unknown content survives a
    ''' read-modify-write round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Returns the stored array itself rather than a copy, so a caller's changes to its
            ' items are seen by this object.
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SiteWideCharacteristicsType
    
    ''' <summary>
    ''' A nested object that is written as a child element with its own members inside; when it is
    ''' Nothing the element is omitted.
    ''' </summary>
    Private characteristicsSetField As CharacteristicsSetType
    
    Private excludeCategoryIDField() As String
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property CharacteristicsSet() As CharacteristicsSetType
        Get
            Return Me.characteristicsSetField
        End Get
        Set
            Me.characteristicsSetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same repeated-element mapping as FinanceOfferID: one ExcludeCategoryID element per array
    ''' item, with no wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ExcludeCategoryID")>  _
    Public Property ExcludeCategoryID() As String()
        Get
            Return Me.excludeCategoryIDField
        End Get
        Set
            Me.excludeCategoryIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds child elements of this type that match no other member, so they are kept on a round
    ''' trip.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class XSLFileType
    
    Private fileNameField As String
    
    Private fileVersionField As String
    
    ''' <summary>
    ''' The content is stored as one string with no size limit or encoding step applied here.
    ''' </summary>
    Private fileContentField As String
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    Public Property FileVersion() As String
        Get
            Return Me.fileVersionField
        End Get
        Set
            Me.fileVersionField = value
        End Set
    End Property
    
    Public Property FileContent() As String
        Get
            Return Me.fileContentField
        End Get
        Set
            Me.fileContentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Preserves child elements that no other member matches, as in the classes above.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ApiAccessRuleType
    
    Private callNameField As String
    
    ''' <summary>
    ''' Because False is both the default and a real value, only countsTowardAggregateFieldSpecified
    ''' shows whether the element was present.
    ''' </summary>
    Private countsTowardAggregateField As Boolean
    
    Private countsTowardAggregateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Limits and usage counts are Long, matching xs:long. The default 0 is also a legal value,
    ''' hence the companion flag.
    ''' </summary>
    Private dailyHardLimitField As Long
    
    Private dailyHardLimitFieldSpecified As Boolean
    
    Private dailySoftLimitField As Long
    
    Private dailySoftLimitFieldSpecified As Boolean
    
    Private dailyUsageField As Long
    
    Private dailyUsageFieldSpecified As Boolean
    
    Private hourlyHardLimitField As Long
    
    Private hourlyHardLimitFieldSpecified As Boolean
    
    Private hourlySoftLimitField As Long
    
    Private hourlySoftLimitFieldSpecified As Boolean
    
    Private hourlyUsageField As Long
    
    Private hourlyUsageFieldSpecified As Boolean
    
    ''' <summary>
    ''' Period is the only Integer count here, so values beyond Int32 range fail when the XML is
    ''' read.
    ''' </summary>
    Private periodField As Integer
    
    Private periodFieldSpecified As Boolean
    
    Private periodicHardLimitField As Long
    
    Private periodicHardLimitFieldSpecified As Boolean
    
    Private periodicSoftLimitField As Long
    
    Private periodicSoftLimitFieldSpecified As Boolean
    
    Private periodicUsageField As Long
    
    Private periodicUsageFieldSpecified As Boolean
    
    ''' <summary>
    ''' Date members hold Date.MinValue when their element is absent, so check
    ''' PeriodicStartDateSpecified before using the value.
    ''' </summary>
    Private periodicStartDateField As Date
    
    Private periodicStartDateFieldSpecified As Boolean
    
    Private modTimeField As Date
    
    Private modTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Status values have Specified flags like the numeric members, so a status is only written
    ''' when its flag is set.
    ''' </summary>
    Private ruleCurrentStatusField As AccessRuleCurrentStatusCodeType
    
    Private ruleCurrentStatusFieldSpecified As Boolean
    
    Private ruleStatusField As AccessRuleStatusCodeType
    
    Private ruleStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' Keeps child elements that no named member matches, so they are written back unchanged.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    Public Property CallName() As String
        Get
            Return Me.callNameField
        End Get
        Set
            Me.callNameField = value
        End Set
    End Property
    
    Public Property CountsTowardAggregate() As Boolean
        Get
            Return Me.countsTowardAggregateField
        End Get
        Set
            Me.countsTowardAggregateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnoreAttribute keeps the flag itself from becoming an element. The serializer links it
    ''' to CountsTowardAggregate by the "Specified" name suffix, sets it True when the element is
    ''' read, and writes the element only while it is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CountsTowardAggregateSpecified() As Boolean
        Get
            Return Me.countsTowardAggregateFieldSpecified
        End Get
        Set
            Me.countsTowardAggregateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, setting DailyHardLimit to 5000 while DailyHardLimitSpecified stays False writes
    ''' no DailyHardLimit element; with both set, the output is
    ''' &lt;DailyHardLimit&gt;5000&lt;/DailyHardLimit&gt;.
    ''' </summary>
    Public Property DailyHardLimit() As Long
        Get
            Return Me.dailyHardLimitField
        End Get
        Set
            Me.dailyHardLimitField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True alongside DailyHardLimit for the value to be sent; after a read it is
    ''' True only if the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DailyHardLimitSpecified() As Boolean
        Get
            Return Me.dailyHardLimitFieldSpecified
        End Get
        Set
            Me.dailyHardLimitFieldSpecified = value
        End Set
    End Property
    
    Public Property DailySoftLimit() As Long
        Get
            Return Me.dailySoftLimitField
        End Get
        Set
            Me.dailySoftLimitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DailySoftLimitSpecified() As Boolean
        Get
            Return Me.dailySoftLimitFieldSpecified
        End Get
        Set
            Me.dailySoftLimitFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Usage counts follow the same pair rule as the limits: the value alone is not written.
    ''' </summary>
    Public Property DailyUsage() As Long
        Get
            Return Me.dailyUsageField
        End Get
        Set
            Me.dailyUsageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DailyUsageSpecified() As Boolean
        Get
            Return Me.dailyUsageFieldSpecified
        End Get
        Set
            Me.dailyUsageFieldSpecified = value
        End Set
    End Property
    
    Public Property HourlyHardLimit() As Long
        Get
            Return Me.hourlyHardLimitField
        End Get
        Set
            Me.hourlyHardLimitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HourlyHardLimitSpecified() As Boolean
        Get
            Return Me.hourlyHardLimitFieldSpecified
        End Get
        Set
            Me.hourlyHardLimitFieldSpecified = value
        End Set
    End Property
    
    Public Property HourlySoftLimit() As Long
        Get
            Return Me.hourlySoftLimitField
        End Get
        Set
            Me.hourlySoftLimitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HourlySoftLimitSpecified() As Boolean
        Get
            Return Me.hourlySoftLimitFieldSpecified
        End Get
        Set
            Me.hourlySoftLimitFieldSpecified = value
        End Set
    End Property
    
    Public Property HourlyUsage() As Long
        Get
            Return Me.hourlyUsageField
        End Get
        Set
            Me.hourlyUsageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HourlyUsageSpecified() As Boolean
        Get
            Return Me.hourlyUsageFieldSpecified
        End Get
        Set
            Me.hourlyUsageFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Read as xs:int. Check PeriodSpecified before using the value, because 0 is what an absent
    ''' element leaves.
    ''' </summary>
    Public Property Period() As Integer
        Get
            Return Me.periodField
        End Get
        Set
            Me.periodField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PeriodSpecified() As Boolean
        Get
            Return Me.periodFieldSpecified
        End Get
        Set
            Me.periodFieldSpecified = value
        End Set
    End Property
    
    Public Property PeriodicHardLimit() As Long
        Get
            Return Me.periodicHardLimitField
        End Get
        Set
            Me.periodicHardLimitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PeriodicHardLimitSpecified() As Boolean
        Get
            Return Me.periodicHardLimitFieldSpecified
        End Get
        Set
            Me.periodicHardLimitFieldSpecified = value
        End Set
    End Property
    
    Public Property PeriodicSoftLimit() As Long
        Get
            Return Me.periodicSoftLimitField
        End Get
        Set
            Me.periodicSoftLimitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PeriodicSoftLimitSpecified() As Boolean
        Get
            Return Me.periodicSoftLimitFieldSpecified
        End Get
        Set
            Me.periodicSoftLimitFieldSpecified = value
        End Set
    End Property
    
    Public Property PeriodicUsage() As Long
        Get
            Return Me.periodicUsageField
        End Get
        Set
            Me.periodicUsageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PeriodicUsageSpecified() As Boolean
        Get
            Return Me.periodicUsageFieldSpecified
        End Get
        Set
            Me.periodicUsageFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written in xs:dateTime form, and only while PeriodicStartDateSpecified is True.
    ''' </summary>
    Public Property PeriodicStartDate() As Date
        Get
            Return Me.periodicStartDateField
        End Get
        Set
            Me.periodicStartDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PeriodicStartDateSpecified() As Boolean
        Get
            Return Me.periodicStartDateFieldSpecified
        End Get
        Set
            Me.periodicStartDateFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same date rule as PeriodicStartDate: Date.MinValue with the flag False means the element was
    ''' absent.
    ''' </summary>
    Public Property ModTime() As Date
        Get
            Return Me.modTimeField
        End Get
        Set
            Me.modTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ModTimeSpecified() As Boolean
        Get
            Return Me.modTimeFieldSpecified
        End Get
        Set
            Me.modTimeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Status members are written only when RuleCurrentStatusSpecified or RuleStatusSpecified is
    ''' True, so the default value is never sent by accident.
    ''' </summary>
    Public Property RuleCurrentStatus() As AccessRuleCurrentStatusCodeType
        Get
            Return Me.ruleCurrentStatusField
        End Get
        Set
            Me.ruleCurrentStatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RuleCurrentStatusSpecified() As Boolean
        Get
            Return Me.ruleCurrentStatusFieldSpecified
        End Get
        Set
            Me.ruleCurrentStatusFieldSpecified = value
        End Set
    End Property
    
    Public Property RuleStatus() As AccessRuleStatusCodeType
        Get
            Return Me.ruleStatusField
        End Get
        Set
            Me.ruleStatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RuleStatusSpecified() As Boolean
        Get
            Return Me.ruleStatusFieldSpecified
        End Get
        Set
            Me.ruleStatusFieldSpecified = value
        End Set
    End Property
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AdFormatLeadType
    
    Private additionalInformationField As String
    
    ''' <summary>
    ''' A nested object written as a child Address element, or left out when it is Nothing.
    ''' </summary>
    Private addressField As AddressType
    
    Private bestTimeToCallField As String
    
    Private emailField As String
    
    Private firstNameField As String
    
    Private lastNameField As String
    
    Private phoneField As String
    
    ''' <summary>
    ''' Holds Date.MinValue until it is set or read; check submittedTimeFieldSpecified to know
    ''' whether it came from the XML.
    ''' </summary>
    Private submittedTimeField As Date
    
    Private submittedTimeFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property AdditionalInformation() As String
        Get
            Return Me.additionalInformationField
        End Get
        Set
            Me.additionalInformationField = value
        End Set
    End Property
    
    Public Property Address() As AddressType
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property
    
    Public Property BestTimeToCall() As String
        Get
            Return Me.bestTimeToCallField
        End Get
        Set
            Me.bestTimeToCallField = value
        End Set
    End Property
    
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
        End Set
    End Property
    
    Public Property SubmittedTime() As Date
        Get
            Return Me.submittedTimeField
        End Get
        Set
            Me.submittedTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for SubmittedTime to be written; reading sets it True when the element is
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SubmittedTimeSpecified() As Boolean
        Get
            Return Me.submittedTimeFieldSpecified
        End Get
        Set
            Me.submittedTimeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Keeps child elements that no other member of this class matches, across a round trip.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AccountEntryType
    
    ''' <summary>
    ''' The entry kind is only written while accountDetailsEntryTypeFieldSpecified is True;
    ''' otherwise it stays at its default and is left out.
    ''' </summary>
    Private accountDetailsEntryTypeField As AccountDetailEntryCodeType
    
    Private accountDetailsEntryTypeFieldSpecified As Boolean
    
    Private descriptionField As String
    
    Private balanceField As AmountType
    
    Private creditField As AmountType
    
    Private dateField As Date
    
    Private dateFieldSpecified As Boolean
    
    Private debitField As AmountType
    
    Private grossDetailAmountField As AmountType
    
    Private itemIDField As String
    
    Private memoField As String
    
    Private netDetailAmountField As AmountType
    
    Private refNumberField As String
    
    ''' <summary>
    ''' Decimal keeps the percentage exact. The serializer writes it in culture-invariant form, so
    ''' 17.5 is sent as 17.5 whatever the thread culture is.
    ''' </summary>
    Private vATPercentField As Decimal
    
    Private vATPercentFieldSpecified As Boolean
    
    Private titleField As String
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property AccountDetailsEntryType() As AccountDetailEntryCodeType
        Get
            Return Me.accountDetailsEntryTypeField
        End Get
        Set
            Me.accountDetailsEntryTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AccountDetailsEntryTypeSpecified() As Boolean
        Get
            Return Me.accountDetailsEntryTypeFieldSpecified
        End Get
        Set
            Me.accountDetailsEntryTypeFieldSpecified = value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property Balance() As AmountType
        Get
            Return Me.balanceField
        End Get
        Set
            Me.balanceField = value
        End Set
    End Property
    
    Public Property Credit() As AmountType
        Get
            Return Me.creditField
        End Get
        Set
            Me.creditField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Brackets escape the Visual Basic Date keyword so it can be used as a property name; the
    ''' element is still named Date.
    ''' </summary>
    Public Property [Date]() As Date
        Get
            Return Me.dateField
        End Get
        Set
            Me.dateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for the Date element to be written; Date.MinValue with the flag False means no
    ''' date was given.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DateSpecified() As Boolean
        Get
            Return Me.dateFieldSpecified
        End Get
        Set
            Me.dateFieldSpecified = value
        End Set
    End Property
    
    Public Property Debit() As AmountType
        Get
            Return Me.debitField
        End Get
        Set
            Me.debitField = value
        End Set
    End Property
    
    Public Property GrossDetailAmount() As AmountType
        Get
            Return Me.grossDetailAmountField
        End Get
        Set
            Me.grossDetailAmountField = value
        End Set
    End Property
    
    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property
    
    Public Property Memo() As String
        Get
            Return Me.memoField
        End Get
        Set
            Me.memoField = value
        End Set
    End Property
    
    Public Property NetDetailAmount() As AmountType
        Get
            Return Me.netDetailAmountField
        End Get
        Set
            Me.netDetailAmountField = value
        End Set
    End Property
    
    Public Property RefNumber() As String
        Get
            Return Me.refNumberField
        End Get
        Set
            Me.refNumberField = value
        End Set
    End Property
    
    Public Property VATPercent() As Decimal
        Get
            Return Me.vATPercentField
        End Get
        Set
            Me.vATPercentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Governs whether VATPercent is written; a read sets it True only when the element appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VATPercentSpecified() As Boolean
        Get
            Return Me.vATPercentFieldSpecified
        End Get
        Set
            Me.vATPercentFieldSpecified = value
        End Set
    End Property
    
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AccountEntriesType
    
    Private accountEntryField() As AccountEntryType
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Each array item becomes its own AccountEntry element with no wrapper. A Nothing array writes
    ''' no entries, and an empty array likewise writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AccountEntry")>  _
    Public Property AccountEntry() As AccountEntryType()
        Get
            Return Me.accountEntryField
        End Get
        Set
            Me.accountEntryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Child elements that match neither AccountEntry nor any other member are collected here and
    ''' written back out.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AdditionalAccountType
    
    Private balanceField As AmountType
    
    ''' <summary>
    ''' Currency has a Specified flag, so a currency value that is set is still dropped unless
    ''' CurrencySpecified is True.
    ''' </summary>
    Private currencyField As CurrencyCodeType
    
    Private currencyFieldSpecified As Boolean
    
    Private accountCodeField As String
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property Balance() As AmountType
        Get
            Return Me.balanceField
        End Get
        Set
            Me.balanceField = value
        End Set
    End Property
    
    Public Property Currency() As CurrencyCodeType
        Get
            Return Me.currencyField
        End Get
        Set
            Me.currencyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set this together with Currency. After a read it tells whether the Currency element was
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CurrencySpecified() As Boolean
        Get
            Return Me.currencyFieldSpecified
        End Get
        Set
            Me.currencyFieldSpecified = value
        End Set
    End Property
    
    Public Property AccountCode() As String
        Get
            Return Me.accountCodeField
        End Get
        Set
            Me.accountCodeField = value
        End Set
    End Property
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class LiveAuctionApprovalStatusType
    
    Private userIDField As String
    
    Private statusField As String
    
    Public Property UserID() As String
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
        End Set
    End Property
    
    Public Property Status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AddMemberMessagesAAQToBidderResponseContainerType
    
    Private correlationIDField As String
    
    ''' <summary>
    ''' Ack has a Specified flag like the other value members, so its default is never sent unless
    ''' the flag is set.
    ''' </summary>
    Private ackField As AckCodeType
    
    Private ackFieldSpecified As Boolean
    
    Public Property CorrelationID() As String
        Get
            Return Me.correlationIDField
        End Get
        Set
            Me.correlationIDField = value
        End Set
    End Property
    
    Public Property Ack() As AckCodeType
        Get
            Return Me.ackField
        End Get
        Set
            Me.ackField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for Ack to be written; reading sets it True only when an Ack element is
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AckSpecified() As Boolean
        Get
            Return Me.ackFieldSpecified
        End Get
        Set
            Me.ackFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class FeeType
    
    Private nameField As String
    
    Private feeField As AmountType
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property Fee() As AmountType
        Get
            Return Me.feeField
        End Get
        Set
            Me.feeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Keeps child elements that match neither Name nor Fee, so they are written back out
    ''' unchanged.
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
