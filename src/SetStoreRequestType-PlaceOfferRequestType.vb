' Request classes that each hold the input values for one service call as private fields behind
' pass-through properties, for XmlSerializer to write to XML and read back. No property checks or
' changes its value, so what reaches the XML depends only on what a caller sets and on the
' serialization attributes. Each optional value-type member has a matching XmlIgnore Boolean
' ending in Specified, and its element is written only while that flag is True. Arrays are written
' either as one wrapper element with named children (XmlArrayItem) or as repeated sibling elements
' (XmlElement). Every class inherits AbstractRequestType, so any of them can be passed where that
' base type is expected.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' The same attributes appear on every class here. Serializable allows binary formatters to copy
''' the private fields. DebuggerStepThrough makes the debugger step over these accessors.
''' DesignerCategory("code") opens the class in the code editor. XmlType sets only Namespace, so the
''' XML type name stays the class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SetStoreRequestType
    Inherits AbstractRequestType

    ''' <summary>
    ''' Stays Nothing until assigned, and while it is Nothing the serializer writes no Store
    ''' element, because the default XmlElement handling skips null references.
    ''' </summary>
    Private storeField As StoreType

    Public Property Store() As StoreType
        Get
            Return Me.storeField
        End Get
        Set
            ' Only the reference is stored, so changes made to the same StoreType object after
            ' this assignment still show up when the request is serialized.
            Me.storeField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries two reference members, which are omitted when Nothing, and one enum, Action, whose
''' presence in the XML depends on ActionSpecified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SetReturnURLRequestType
    Inherits AbstractRequestType

    Private authenticationEntryField As AuthenticationEntryType

    ''' <summary>
    ''' Nothing and an empty string give different XML. With Nothing the element is left out; with
    ''' "" an empty ApplicationDisplayName element is written.
    ''' </summary>
    Private applicationDisplayNameField As String

    ''' <summary>
    ''' An enum cannot be Nothing, so before any assignment this holds the enum's zero value. The
    ''' separate Specified flag is the only way to tell "not set" from that value.
    ''' </summary>
    Private actionField As ModifyActionCodeType

    Private actionFieldSpecified As Boolean

    Public Property AuthenticationEntry() As AuthenticationEntryType
        Get
            Return Me.authenticationEntryField
        End Get
        Set
            Me.authenticationEntryField = value
        End Set
    End Property

    Public Property ApplicationDisplayName() As String
        Get
            Return Me.applicationDisplayNameField
        End Get
        Set
            Me.applicationDisplayNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting only this property does not put Action in the XML. For example, after Action is
    ''' assigned and ActionSpecified is left at False, the serializer writes no Action element. When
    ''' reading XML that has no Action element, the flag stays False and the field keeps its zero
    ''' value.
    ''' </summary>
    Public Property Action() As ModifyActionCodeType
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the name pattern
    ''' member-plus-Specified, checks it before writing Action, and sets it to True when an Action
    ''' element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActionSpecified() As Boolean
        Get
            Return Me.actionFieldSpecified
        End Get
        Set
            Me.actionFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Combines an optional enum, guarded by its own Specified flag, with a list of rules written
''' inside a wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SetPromotionRulesRequestType
    Inherits AbstractRequestType

    Private operationTypeField As OperationTypeCodeType

    ''' <summary>
    ''' Starts at False, so OperationType is left out of the output until a caller sets this to
    ''' True.
    ''' </summary>
    Private operationTypeFieldSpecified As Boolean

    Private promotionRuleArrayField() As PromotionRuleType

    Public Property OperationType() As OperationTypeCodeType
        Get
            Return Me.operationTypeField
        End Get
        Set
            Me.operationTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OperationTypeSpecified() As Boolean
        Get
            Return Me.operationTypeFieldSpecified
        End Get
        Set
            Me.operationTypeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written as a PromotionRuleArray wrapper element with one PromotionRule child per entry. For
    ''' example, a two-entry array gives one wrapper holding two PromotionRule elements. Nothing
    ''' writes no wrapper, and an empty array writes an empty wrapper. IsNullable:=false means
    ''' entries are never written with xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("PromotionRule", IsNullable:=false)>  _
    Public Property PromotionRuleArray() As PromotionRuleType()
        Get
            Return Me.promotionRuleArrayField
        End Get
        Set
            Me.promotionRuleArrayField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs one details object with an action enum. This Action uses PictureManagerActionCodeType, a
''' different enum from the one in SetReturnURLRequestType, so the values of the two cannot be
''' swapped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SetPictureManagerDetailsRequestType
    Inherits AbstractRequestType

    Private pictureManagerDetailsField As PictureManagerDetailsType

    Private actionField As PictureManagerActionCodeType

    ''' <summary>
    ''' Defaults to False, so the Action element is written only after a caller sets this flag to
    ''' True.
    ''' </summary>
    Private actionFieldSpecified As Boolean

    Public Property PictureManagerDetails() As PictureManagerDetailsType
        Get
            Return Me.pictureManagerDetailsField
        End Get
        Set
            Me.pictureManagerDetailsField = value
        End Set
    End Property

    Public Property Action() As PictureManagerActionCodeType
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
        End Set
    End Property

    ''' <summary>
    ''' The serializer reads this flag through the Specified naming pattern. XmlIgnore keeps it from
    ''' becoming an element of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActionSpecified() As Boolean
        Get
            Return Me.actionFieldSpecified
        End Get
        Set
            Me.actionFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Uses both array layouts in one class: UserDeliveryPreferenceArray goes inside a wrapper element,
''' while EventProperty entries are written as repeated elements directly under the request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SetNotificationPreferencesRequestType
    Inherits AbstractRequestType

    Private applicationDeliveryPreferencesField As ApplicationDeliveryPreferencesType

    ''' <summary>
    ''' Held by reference. Changing the caller's array after assigning it changes what is
    ''' serialized, because the setter stores the reference without making a copy.
    ''' </summary>
    Private userDeliveryPreferenceArrayField() As NotificationEnableType

    Private userDataField As NotificationUserDataType

    Private eventPropertyField() As NotificationEventPropertyType

    Public Property ApplicationDeliveryPreferences() As ApplicationDeliveryPreferencesType
        Get
            Return Me.applicationDeliveryPreferencesField
        End Get
        Set
            Me.applicationDeliveryPreferencesField = value
        End Set
    End Property

    ''' <summary>
    ''' Each NotificationEnableType entry becomes a NotificationEnable child inside one
    ''' UserDeliveryPreferenceArray element. When reading, the children are collected back into an
    ''' array of the same order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("NotificationEnable", IsNullable:=false)>  _
    Public Property UserDeliveryPreferenceArray() As NotificationEnableType()
        Get
            Return Me.userDeliveryPreferenceArrayField
        End Get
        Set
            Me.userDeliveryPreferenceArrayField = value
        End Set
    End Property

    Public Property UserData() As NotificationUserDataType
        Get
            Return Me.userDataField
        End Get
        Set
            Me.userDataField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlElement on an array removes the wrapper. For example, three entries give three
    ''' EventProperty elements side by side, and reading them back builds a three-entry array. Both
    ''' Nothing and an empty array write nothing, so the two cannot be told apart after a round
    ''' trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EventProperty")>  _
    Public Property EventProperty() As NotificationEventPropertyType()
        Get
            Return Me.eventPropertyField
        End Get
        Set
            Me.eventPropertyField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups identifiers, shipping and payment lists, tax and insurance data, and two optional
''' value-type settings. The reference members are omitted when Nothing; InsuranceOption and
''' EmailCopyToSeller depend on their Specified flags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SendInvoiceRequestType
    Inherits AbstractRequestType

    ''' <summary>
    ''' ItemID, TransactionID and OrderID are plain strings with no check that any one of them is
    ''' set, or that they are set in any particular combination.
    ''' </summary>
    Private itemIDField As String

    Private transactionIDField As String

    Private orderIDField As String

    ''' <summary>
    ''' InternationalShippingServiceOptions and ShippingServiceOptions are flat arrays held in
    ''' separate fields, so their entries are written under their own element names and are never
    ''' merged into one list.
    ''' </summary>
    Private internationalShippingServiceOptionsField() As InternationalShippingServiceOptionsType

    Private shippingServiceOptionsField() As ShippingServiceOptionsType

    Private salesTaxField As SalesTaxType

    Private insuranceOptionField As InsuranceOptionCodeType

    ''' <summary>
    ''' Must be True for InsuranceOption to appear. Leaving it False omits the element even when
    ''' InsuranceOption has been set.
    ''' </summary>
    Private insuranceOptionFieldSpecified As Boolean

    ''' <summary>
    ''' A reference type, so it needs no flag: Nothing omits InsuranceFee, and any assigned
    ''' AmountType is written. Nothing ties it to InsuranceOption.
    ''' </summary>
    Private insuranceFeeField As AmountType

    Private paymentMethodsField() As BuyerPaymentMethodCodeType

    Private payPalEmailAddressField As String

    Private checkoutInstructionsField As String

    Private emailCopyToSellerField As Boolean

    Private emailCopyToSellerFieldSpecified As Boolean

    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property

    Public Property TransactionID() As String
        Get
            Return Me.transactionIDField
        End Get
        Set
            Me.transactionIDField = value
        End Set
    End Property

    Public Property OrderID() As String
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("InternationalShippingServiceOptions")>  _
    Public Property InternationalShippingServiceOptions() As InternationalShippingServiceOptionsType()
        Get
            Return Me.internationalShippingServiceOptionsField
        End Get
        Set
            Me.internationalShippingServiceOptionsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("ShippingServiceOptions")>  _
    Public Property ShippingServiceOptions() As ShippingServiceOptionsType()
        Get
            Return Me.shippingServiceOptionsField
        End Get
        Set
            Me.shippingServiceOptionsField = value
        End Set
    End Property

    Public Property SalesTax() As SalesTaxType
        Get
            Return Me.salesTaxField
        End Get
        Set
            Me.salesTaxField = value
        End Set
    End Property

    Public Property InsuranceOption() As InsuranceOptionCodeType
        Get
            Return Me.insuranceOptionField
        End Get
        Set
            Me.insuranceOptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InsuranceOptionSpecified() As Boolean
        Get
            Return Me.insuranceOptionFieldSpecified
        End Get
        Set
            Me.insuranceOptionFieldSpecified = value
        End Set
    End Property

    Public Property InsuranceFee() As AmountType
        Get
            Return Me.insuranceFeeField
        End Get
        Set
            Me.insuranceFeeField = value
        End Set
    End Property

    ''' <summary>
    ''' Each enum value in the array is written as its own PaymentMethods element, repeated once per
    ''' entry with no wrapper. For example, two entries give two PaymentMethods elements. Repeated
    ''' values are written as many times as they appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PaymentMethods")>  _
    Public Property PaymentMethods() As BuyerPaymentMethodCodeType()
        Get
            Return Me.paymentMethodsField
        End Get
        Set
            Me.paymentMethodsField = value
        End Set
    End Property

    Public Property PayPalEmailAddress() As String
        Get
            Return Me.payPalEmailAddressField
        End Get
        Set
            Me.payPalEmailAddressField = value
        End Set
    End Property

    Public Property CheckoutInstructions() As String
        Get
            Return Me.checkoutInstructionsField
        End Get
        Set
            Me.checkoutInstructionsField = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean cannot signal absence, so this value goes out only when EmailCopyToSellerSpecified
    ''' is True. With the flag True and this value False, the XML carries an explicit false. With
    ''' the flag False, the element is dropped whatever this value is.
    ''' </summary>
    Public Property EmailCopyToSeller() As Boolean
        Get
            Return Me.emailCopyToSellerField
        End Get
        Set
            Me.emailCopyToSellerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EmailCopyToSellerSpecified() As Boolean
        Get
            Return Me.emailCopyToSellerFieldSpecified
        End Get
        Set
            Me.emailCopyToSellerFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a dispute identifier and an optional reason enum. The reason is sent only when its
''' Specified flag is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SellerReverseDisputeRequestType
    Inherits AbstractRequestType

    Private disputeIDField As String

    Private disputeResolutionReasonField As DisputeResolutionReasonCodeType

    ''' <summary>
    ''' False by default. While it stays False, the reason is left out and the enum keeps its zero
    ''' value even though the property returns it.
    ''' </summary>
    Private disputeResolutionReasonFieldSpecified As Boolean

    Public Property DisputeID() As String
        Get
            Return Me.disputeIDField
        End Get
        Set
            Me.disputeIDField = value
        End Set
    End Property

    Public Property DisputeResolutionReason() As DisputeResolutionReasonCodeType
        Get
            Return Me.disputeResolutionReasonField
        End Get
        Set
            Me.disputeResolutionReasonField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisputeResolutionReasonSpecified() As Boolean
        Get
            Return Me.disputeResolutionReasonFieldSpecified
        End Get
        Set
            Me.disputeResolutionReasonFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds an optional operation enum and two flat arrays, one of numeric folder IDs and one of
''' folder names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ReviseMyMessagesFoldersRequestType
    Inherits AbstractRequestType

    Private operationField As MyMessagesFolderOperationCodeType

    Private operationFieldSpecified As Boolean

    ''' <summary>
    ''' Each Long in the array becomes one FolderID element. No per-entry flag is needed, because
    ''' the array being Nothing or empty is what leaves the element out.
    ''' </summary>
    Private folderIDField() As Long

    Private folderNameField() As String

    Public Property Operation() As MyMessagesFolderOperationCodeType
        Get
            Return Me.operationField
        End Get
        Set
            Me.operationField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OperationSpecified() As Boolean
        Get
            Return Me.operationFieldSpecified
        End Get
        Set
            Me.operationFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("FolderID")>  _
    Public Property FolderID() As Long()
        Get
            Return Me.folderIDField
        End Get
        Set
            Me.folderIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class checks that FolderName and FolderID have equal lengths or match by
    ''' position. The two arrays are stored and written independently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("FolderName")>  _
    Public Property FolderName() As String()
        Get
            Return Me.folderNameField
        End Get
        Set
            Me.folderNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Lists message and alert IDs in wrapper elements and carries three optional value-type settings:
''' Read, Flagged and FolderID. Each setting has its own Specified flag, so each can be sent or left
''' out on its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ReviseMyMessagesRequestType
    Inherits AbstractRequestType

    Private messageIDsField() As String

    Private alertIDsField() As String

    Private readField As Boolean

    Private readFieldSpecified As Boolean

    Private flaggedField As Boolean

    Private flaggedFieldSpecified As Boolean

    Private folderIDField As Long

    Private folderIDFieldSpecified As Boolean

    ''' <summary>
    ''' Written as one MessageIDs element containing a MessageID child per string. IsNullable:=false
    ''' means entries are never written with xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("MessageID", IsNullable:=false)>  _
    Public Property MessageIDs() As String()
        Get
            Return Me.messageIDsField
        End Get
        Set
            Me.messageIDsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("AlertID", IsNullable:=false)>  _
    Public Property AlertIDs() As String()
        Get
            Return Me.alertIDsField
        End Get
        Set
            Me.alertIDsField = value
        End Set
    End Property

    ''' <summary>
    ''' To send an explicit false, set Read to False and ReadSpecified to True. If ReadSpecified is
    ''' left False, no Read element is written, so the request carries no value for it.
    ''' </summary>
    Public Property Read() As Boolean
        Get
            Return Me.readField
        End Get
        Set
            Me.readField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReadSpecified() As Boolean
        Get
            Return Me.readFieldSpecified
        End Get
        Set
            Me.readFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Works the same way as Read: the value is written only when FlaggedSpecified is True, and on
    ''' reading, a missing element leaves both at False.
    ''' </summary>
    Public Property Flagged() As Boolean
        Get
            Return Me.flaggedField
        End Get
        Set
            Me.flaggedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FlaggedSpecified() As Boolean
        Get
            Return Me.flaggedFieldSpecified
        End Get
        Set
            Me.flaggedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' A single Long here, unlike the FolderID array on the folders request. Its default is 0, and
    ''' because of the Specified flag a folder ID of 0 is sent only when FolderIDSpecified is True.
    ''' </summary>
    Public Property FolderID() As Long
        Get
            Return Me.folderIDField
        End Get
        Set
            Me.folderIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FolderIDSpecified() As Boolean
        Get
            Return Me.folderIDFieldSpecified
        End Get
        Set
            Me.folderIDFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Carries an ItemType together with two flat lists: ModifiedFields entries and DeletedField
''' strings. It has no Specified flags because every member is a reference type or an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ReviseLiveAuctionItemRequestType
    Inherits AbstractRequestType

    Private itemField As ItemType

    Private modifiedFieldsField() As ModifiedFieldType

    Private deletedFieldField() As String

    Public Property Item() As ItemType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("ModifiedFields")>  _
    Public Property ModifiedFields() As ModifiedFieldType()
        Get
            Return Me.modifiedFieldsField
        End Get
        Set
            Me.modifiedFieldsField = value
        End Set
    End Property

    ''' <summary>
    ''' Each string becomes its own DeletedField element. An empty string is still written as an
    ''' empty DeletedField element, while a Nothing entry is skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DeletedField")>  _
    Public Property DeletedField() As String()
        Get
            Return Me.deletedFieldField
        End Get
        Set
            Me.deletedFieldField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same member layout as ReviseLiveAuctionItemRequestType and RelistItemRequestType, but is
''' a separate type with its own XML type name, so instances of one cannot be used in place of
''' another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ReviseItemRequestType
    Inherits AbstractRequestType

    ''' <summary>
    ''' Nothing is set here by default, so an unassigned Item leaves the request without an Item
    ''' element.
    ''' </summary>
    Private itemField As ItemType

    Private modifiedFieldsField() As ModifiedFieldType

    Private deletedFieldField() As String

    Public Property Item() As ItemType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property

    ''' <summary>
    ''' Repeated ModifiedFields elements with no wrapper, one per array entry, in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ModifiedFields")>  _
    Public Property ModifiedFields() As ModifiedFieldType()
        Get
            Return Me.modifiedFieldsField
        End Get
        Set
            Me.modifiedFieldsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("DeletedField")>  _
    Public Property DeletedField() As String()
        Get
            Return Me.deletedFieldField
        End Get
        Set
            Me.deletedFieldField = value
        End Set
    End Property
End Class

''' <summary>
''' The largest request here. Its six enum and Boolean members each depend on a Specified flag,
''' while its strings, amounts, address and external transaction are omitted only when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ReviseCheckoutStatusRequestType
    Inherits AbstractRequestType

    Private itemIDField As String

    Private transactionIDField As String

    Private orderIDField As String

    ''' <summary>
    ''' AmountPaid, AdjustmentAmount, ShippingInsuranceCost, SalesTax and ShippingCost are held
    ''' separately. None of them is computed from the others, and each is sent exactly as assigned.
    ''' </summary>
    Private amountPaidField As AmountType

    Private paymentMethodUsedField As BuyerPaymentMethodCodeType

    ''' <summary>
    ''' Defaults to False, so PaymentMethodUsed is left out until this is set. This pattern repeats
    ''' for each value-type member of this class.
    ''' </summary>
    Private paymentMethodUsedFieldSpecified As Boolean

    Private checkoutStatusField As CompleteStatusCodeType

    Private checkoutStatusFieldSpecified As Boolean

    Private shippingServiceField As String

    Private shippingIncludedInTaxField As Boolean

    Private shippingIncludedInTaxFieldSpecified As Boolean

    Private checkoutMethodField As CheckoutMethodCodeType

    Private checkoutMethodFieldSpecified As Boolean

    Private insuranceTypeField As InsuranceSelectedCodeType

    Private insuranceTypeFieldSpecified As Boolean

    Private paymentStatusField As RCSPaymentStatusCodeType

    Private paymentStatusFieldSpecified As Boolean

    Private adjustmentAmountField As AmountType

    Private shippingAddressField As AddressType

    Private buyerIDField As String

    Private shippingInsuranceCostField As AmountType

    Private salesTaxField As AmountType

    Private shippingCostField As AmountType

    Private encryptedIDField As String

    Private externalTransactionField As ExternalTransactionType

    Private multipleSellerPaymentIDField As String

    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property

    Public Property TransactionID() As String
        Get
            Return Me.transactionIDField
        End Get
        Set
            Me.transactionIDField = value
        End Set
    End Property

    Public Property OrderID() As String
        Get
            Return Me.orderIDField
        End Get
        Set
            Me.orderIDField = value
        End Set
    End Property

    Public Property AmountPaid() As AmountType
        Get
            Return Me.amountPaidField
        End Get
        Set
            Me.amountPaidField = value
        End Set
    End Property

    Public Property PaymentMethodUsed() As BuyerPaymentMethodCodeType
        Get
            Return Me.paymentMethodUsedField
        End Get
        Set
            Me.paymentMethodUsedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentMethodUsedSpecified() As Boolean
        Get
            Return Me.paymentMethodUsedFieldSpecified
        End Get
        Set
            Me.paymentMethodUsedFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' For example, after assigning CheckoutStatus while CheckoutStatusSpecified is False, the
    ''' serialized request has no CheckoutStatus element. Setting the flag to True makes the element
    ''' appear with the enum value's text.
    ''' </summary>
    Public Property CheckoutStatus() As CompleteStatusCodeType
        Get
            Return Me.checkoutStatusField
        End Get
        Set
            Me.checkoutStatusField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CheckoutStatusSpecified() As Boolean
        Get
            Return Me.checkoutStatusFieldSpecified
        End Get
        Set
            Me.checkoutStatusFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' DataType "token" makes the serializer treat this string as the XSD token type rather than
    ''' plain string. The property still stores and returns the string exactly as assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="token")>  _
    Public Property ShippingService() As String
        Get
            Return Me.shippingServiceField
        End Get
        Set
            Me.shippingServiceField = value
        End Set
    End Property

    ''' <summary>
    ''' The flag matters here because False is also the unset default. Without
    ''' ShippingIncludedInTaxSpecified, an intended false could not be told apart from "not sent".
    ''' </summary>
    Public Property ShippingIncludedInTax() As Boolean
        Get
            Return Me.shippingIncludedInTaxField
        End Get
        Set
            Me.shippingIncludedInTaxField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingIncludedInTaxSpecified() As Boolean
        Get
            Return Me.shippingIncludedInTaxFieldSpecified
        End Get
        Set
            Me.shippingIncludedInTaxFieldSpecified = value
        End Set
    End Property

    Public Property CheckoutMethod() As CheckoutMethodCodeType
        Get
            Return Me.checkoutMethodField
        End Get
        Set
            Me.checkoutMethodField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CheckoutMethodSpecified() As Boolean
        Get
            Return Me.checkoutMethodFieldSpecified
        End Get
        Set
            Me.checkoutMethodFieldSpecified = value
        End Set
    End Property

    Public Property InsuranceType() As InsuranceSelectedCodeType
        Get
            Return Me.insuranceTypeField
        End Get
        Set
            Me.insuranceTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InsuranceTypeSpecified() As Boolean
        Get
            Return Me.insuranceTypeFieldSpecified
        End Get
        Set
            Me.insuranceTypeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Uses RCSPaymentStatusCodeType, which is separate from the enums used by the other status
    ''' members, and has its own Specified flag.
    ''' </summary>
    Public Property PaymentStatus() As RCSPaymentStatusCodeType
        Get
            Return Me.paymentStatusField
        End Get
        Set
            Me.paymentStatusField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentStatusSpecified() As Boolean
        Get
            Return Me.paymentStatusFieldSpecified
        End Get
        Set
            Me.paymentStatusFieldSpecified = value
        End Set
    End Property

    Public Property AdjustmentAmount() As AmountType
        Get
            Return Me.adjustmentAmountField
        End Get
        Set
            Me.adjustmentAmountField = value
        End Set
    End Property

    ''' <summary>
    ''' Stored by reference. Nothing omits the address, and a later edit to the same AddressType
    ''' object is reflected when the request is serialized.
    ''' </summary>
    Public Property ShippingAddress() As AddressType
        Get
            Return Me.shippingAddressField
        End Get
        Set
            Me.shippingAddressField = value
        End Set
    End Property

    Public Property BuyerID() As String
        Get
            Return Me.buyerIDField
        End Get
        Set
            Me.buyerIDField = value
        End Set
    End Property

    Public Property ShippingInsuranceCost() As AmountType
        Get
            Return Me.shippingInsuranceCostField
        End Get
        Set
            Me.shippingInsuranceCostField = value
        End Set
    End Property

    Public Property SalesTax() As AmountType
        Get
            Return Me.salesTaxField
        End Get
        Set
            Me.salesTaxField = value
        End Set
    End Property

    Public Property ShippingCost() As AmountType
        Get
            Return Me.shippingCostField
        End Get
        Set
            Me.shippingCostField = value
        End Set
    End Property

    Public Property EncryptedID() As String
        Get
            Return Me.encryptedIDField
        End Get
        Set
            Me.encryptedIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Like the other reference members, this is written only when not Nothing and is never checked
    ''' against the ID fields.
    ''' </summary>
    Public Property ExternalTransaction() As ExternalTransactionType
        Get
            Return Me.externalTransactionField
        End Get
        Set
            Me.externalTransactionField = value
        End Set
    End Property

    Public Property MultipleSellerPaymentID() As String
        Get
            Return Me.multipleSellerPaymentIDField
        End Get
        Set
            Me.multipleSellerPaymentIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds only two strings, each written when not Nothing. There are no flags or arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class RespondToWantItNowPostRequestType
    Inherits AbstractRequestType

    Private itemIDField As String

    Private postIDField As String

    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property

    Public Property PostID() As String
        Get
            Return Me.postIDField
        End Get
        Set
            Me.postIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries an item ID, a list of offer IDs, an optional action and the counter-offer data. Action
''' and CounterOfferQuantity need Specified flags; CounterOfferPrice is omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class RespondToBestOfferRequestType
    Inherits AbstractRequestType

    Private itemIDField As String

    Private bestOfferIDField() As String

    Private actionField As BestOfferActionCodeType

    Private actionFieldSpecified As Boolean

    Private sellerResponseField As String

    Private counterOfferPriceField As AmountType

    Private counterOfferQuantityField As Integer

    Private counterOfferQuantityFieldSpecified As Boolean

    Public Property ItemID() As String
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Each ID becomes a separate BestOfferID element. For example, two IDs give two sibling
    ''' BestOfferID elements with no wrapper, and duplicates are written as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("BestOfferID")>  _
    Public Property BestOfferID() As String()
        Get
            Return Me.bestOfferIDField
        End Get
        Set
            Me.bestOfferIDField = value
        End Set
    End Property

    Public Property Action() As BestOfferActionCodeType
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActionSpecified() As Boolean
        Get
            Return Me.actionFieldSpecified
        End Get
        Set
            Me.actionFieldSpecified = value
        End Set
    End Property

    Public Property SellerResponse() As String
        Get
            Return Me.sellerResponseField
        End Get
        Set
            Me.sellerResponseField = value
        End Set
    End Property

    ''' <summary>
    ''' A reference type, so it is left out when Nothing whatever the action flag says. Nothing
    ''' links it to CounterOfferQuantity.
    ''' </summary>
    Public Property CounterOfferPrice() As AmountType
        Get
            Return Me.counterOfferPriceField
        End Get
        Set
            Me.counterOfferPriceField = value
        End Set
    End Property

    ''' <summary>
    ''' An Integer defaults to 0. For example, setting 3 with CounterOfferQuantitySpecified True
    ''' writes CounterOfferQuantity as 3, while leaving the flag False omits the element even when
    ''' the value is 3.
    ''' </summary>
    Public Property CounterOfferQuantity() As Integer
        Get
            Return Me.counterOfferQuantityField
        End Get
        Set
            Me.counterOfferQuantityField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CounterOfferQuantitySpecified() As Boolean
        Get
            Return Me.counterOfferQuantityFieldSpecified
        End Get
        Set
            Me.counterOfferQuantityFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Holds either a list of item IDs, a RemoveAllItems setting, or both. The class does not check one
''' against the other, so both are serialized when both are set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class RemoveFromWatchListRequestType
    Inherits AbstractRequestType

    Private itemIDField() As String

    Private removeAllItemsField As Boolean

    Private removeAllItemsFieldSpecified As Boolean

    ''' <summary>
    ''' Flat repeated ItemID elements, one per entry. Nothing or an empty array writes no ItemID
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ItemID")>  _
    Public Property ItemID() As String()
        Get
            Return Me.itemIDField
        End Get
        Set
            Me.itemIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Sent only when RemoveAllItemsSpecified is True. With that flag False, even True here leaves
    ''' the element out.
    ''' </summary>
    Public Property RemoveAllItems() As Boolean
        Get
            Return Me.removeAllItemsField
        End Get
        Set
            Me.removeAllItemsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RemoveAllItemsSpecified() As Boolean
        Get
            Return Me.removeAllItemsFieldSpecified
        End Get
        Set
            Me.removeAllItemsFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same shape as the two revise requests: one ItemType plus flat ModifiedFields and
''' DeletedField lists, with no value-type flags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class RelistItemRequestType
    Inherits AbstractRequestType

    Private itemField As ItemType

    Private modifiedFieldsField() As ModifiedFieldType

    Private deletedFieldField() As String

    Public Property Item() As ItemType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("ModifiedFields")>  _
    Public Property ModifiedFields() As ModifiedFieldType()
        Get
            Return Me.modifiedFieldsField
        End Get
        Set
            Me.modifiedFieldsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("DeletedField")>  _
    Public Property DeletedField() As String()
        Get
            Return Me.deletedFieldField
        End Get
        Set
            Me.deletedFieldField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds an offer object, an item ID and an optional BlockOnWarning Boolean. Only the Boolean needs
''' a Specified flag to appear in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class PlaceOfferRequestType
    Inherits AbstractRequestType

    Private offerField As OfferType

    Private itemIDField As String

    Private blockOnWarningField As Boolean

    Private blockOnWarningFieldSpecified As Boolean

    Public Property Offer() As OfferType
        Get
            Return Me.offerField
        End Get
        Set
            Me.offerField = value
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

    ''' <summary>
    ''' For example, to send true, set BlockOnWarning to True and BlockOnWarningSpecified to True.
    ''' Leaving the flag False drops the element, and on reading, a missing element leaves this
    ''' property at False.
    ''' </summary>
    Public Property BlockOnWarning() As Boolean
        Get
            Return Me.blockOnWarningField
        End Get
        Set
            Me.blockOnWarningField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BlockOnWarningSpecified() As Boolean
        Get
            Return Me.blockOnWarningFieldSpecified
        End Get
        Set
            Me.blockOnWarningFieldSpecified = value
        End Set
    End Property
End Class
