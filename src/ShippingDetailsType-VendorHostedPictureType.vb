' Defines record classes that XmlSerializer maps to and from XML elements in one fixed namespace:
' shipping details with nested rate, tax, service-option and insurance records, plus measurement,
' storefront, VAT and picture records. Every property is a plain get and set over a private
' backing field, with no validation, conversion or cross-member logic. Optional value-typed
' members come in pairs with a Boolean XxxSpecified flag, which the serializer checks before
' writing and sets after reading; reference-typed members are simply left out while Nothing. Every
' class except MeasureType ends with an Any array that keeps unrecognised child elements, so they
' survive a read followed by a write. ShippingDetailsType is the root of the nesting, holding
' CalculatedShippingRateType, SalesTaxType, the two service-option arrays and two
' InsuranceDetailsType instances, and MeasureType carries each package dimension and weight.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlType places this type's child elements in the namespace given here, so elements in any other
''' namespace do not bind to these properties and fall through to Any; Serializable lets runtime
''' formatters copy the private fields, and DebuggerStepThrough makes the debugger step over these
''' accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ShippingDetailsType
    
    ''' <summary>
    ''' Each optional Boolean, enum or number is kept as two independent fields, the value and a
    ''' matching ...FieldSpecified flag; setting one never changes the other, so a True value whose
    ''' flag is still False is dropped when the object is written.
    ''' </summary>
    Private allowPaymentEditField As Boolean
    
    Private allowPaymentEditFieldSpecified As Boolean
    
    Private applyShippingDiscountField As Boolean
    
    Private applyShippingDiscountFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference-typed fields like this one start as Nothing and are left out of the XML while
    ''' Nothing, which is why they have no Specified flag.
    ''' </summary>
    Private calculatedShippingRateField As CalculatedShippingRateType
    
    Private changePaymentInstructionsField As Boolean
    
    Private changePaymentInstructionsFieldSpecified As Boolean
    
    Private insuranceFeeField As AmountType
    
    Private insuranceOptionField As InsuranceOptionCodeType
    
    Private insuranceOptionFieldSpecified As Boolean
    
    Private insuranceWantedField As Boolean
    
    Private insuranceWantedFieldSpecified As Boolean
    
    Private paymentEditedField As Boolean
    
    Private paymentEditedFieldSpecified As Boolean
    
    Private paymentInstructionsField As String
    
    Private salesTaxField As SalesTaxType
    
    Private sellerPostalCodeField As String
    
    Private shippingRateErrorMessageField As String
    
    Private shippingRateTypeField As ShippingRateTypeCodeType
    
    Private shippingRateTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Both option arrays start as Nothing; the getters return the stored array instance itself, so
    ''' changing an entry through the returned array changes this object's state directly.
    ''' </summary>
    Private shippingServiceOptionsField() As ShippingServiceOptionsType
    
    Private internationalShippingServiceOptionField() As InternationalShippingServiceOptionsType
    
    Private shippingTypeField As ShippingTypeCodeType
    
    Private shippingTypeFieldSpecified As Boolean
    
    Private sellingManagerSalesRecordNumberField As Integer
    
    Private sellingManagerSalesRecordNumberFieldSpecified As Boolean
    
    Private thirdPartyCheckoutField As Boolean
    
    Private thirdPartyCheckoutFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike the two option arrays above, this array is written inside a wrapper element, as set
    ''' up on the TaxTable property.
    ''' </summary>
    Private taxTableField() As TaxJurisdictionType
    
    Private getItFastField As Boolean
    
    Private getItFastFieldSpecified As Boolean
    
    Private shipmentTrackingNumberField As String
    
    Private shippingServiceUsedField As String
    
    Private defaultShippingCostField As AmountType
    
    Private insuranceDetailsField As InsuranceDetailsType
    
    Private internationalInsuranceDetailsField As InsuranceDetailsType
    
    ''' <summary>
    ''' Receives child elements that no other member matches, so unknown content read from a
    ''' document is kept and written back out.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Setting AllowPaymentEdit = True on its own produces no element; AllowPaymentEditSpecified
    ''' must also be True before the serializer writes it.
    ''' </summary>
    Public Property AllowPaymentEdit() As Boolean
        Get
            Return Me.allowPaymentEditField
        End Get
        Set
            Me.allowPaymentEditField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer finds this flag by name, the member name followed by Specified; XmlIgnore
    ''' keeps the flag itself out of the XML, and after a read it is True only when the
    ''' AllowPaymentEdit element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AllowPaymentEditSpecified() As Boolean
        Get
            Return Me.allowPaymentEditFieldSpecified
        End Get
        Set
            Me.allowPaymentEditFieldSpecified = value
        End Set
    End Property
    
    Public Property ApplyShippingDiscount() As Boolean
        Get
            Return Me.applyShippingDiscountField
        End Get
        Set
            Me.applyShippingDiscountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ApplyShippingDiscountSpecified() As Boolean
        Get
            Return Me.applyShippingDiscountFieldSpecified
        End Get
        Set
            Me.applyShippingDiscountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nested record of package size, weight and handling costs; while Nothing, the whole
    ''' CalculatedShippingRate element is omitted.
    ''' </summary>
    Public Property CalculatedShippingRate() As CalculatedShippingRateType
        Get
            Return Me.calculatedShippingRateField
        End Get
        Set
            Me.calculatedShippingRateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same two-field rule as AllowPaymentEdit: a document without this element reads back as False
    ''' with its flag False, while an explicit False element reads back as False with its flag True.
    ''' </summary>
    Public Property ChangePaymentInstructions() As Boolean
        Get
            Return Me.changePaymentInstructionsField
        End Get
        Set
            Me.changePaymentInstructionsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ChangePaymentInstructionsSpecified() As Boolean
        Get
            Return Me.changePaymentInstructionsFieldSpecified
        End Get
        Set
            Me.changePaymentInstructionsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' This fee and the InsuranceOption pair below repeat the members of InsuranceDetailsType at
    ''' this level; they are separate fields, and nothing here keeps them in step with
    ''' InsuranceDetails or InternationalInsuranceDetails.
    ''' </summary>
    Public Property InsuranceFee() As AmountType
        Get
            Return Me.insuranceFeeField
        End Get
        Set
            Me.insuranceFeeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Enum values are written as their serialized member names; on read, element text that maps to
    ''' no member of the enum makes deserialization throw rather than leaving the flag False.
    ''' </summary>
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
    
    ''' <summary>
    ''' A freshly built object has InsuranceWanted False and InsuranceWantedSpecified False, so
    ''' nothing is written for it until the flag is set.
    ''' </summary>
    Public Property InsuranceWanted() As Boolean
        Get
            Return Me.insuranceWantedField
        End Get
        Set
            Me.insuranceWantedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property InsuranceWantedSpecified() As Boolean
        Get
            Return Me.insuranceWantedFieldSpecified
        End Get
        Set
            Me.insuranceWantedFieldSpecified = value
        End Set
    End Property
    
    Public Property PaymentEdited() As Boolean
        Get
            Return Me.paymentEditedField
        End Get
        Set
            Me.paymentEditedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PaymentEditedSpecified() As Boolean
        Get
            Return Me.paymentEditedFieldSpecified
        End Get
        Set
            Me.paymentEditedFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' String members have no Specified flag because Nothing already means absent and keeps the
    ''' element out of the output.
    ''' </summary>
    Public Property PaymentInstructions() As String
        Get
            Return Me.paymentInstructionsField
        End Get
        Set
            Me.paymentInstructionsField = value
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
    
    Public Property SellerPostalCode() As String
        Get
            Return Me.sellerPostalCodeField
        End Get
        Set
            Me.sellerPostalCodeField = value
        End Set
    End Property
    
    Public Property ShippingRateErrorMessage() As String
        Get
            Return Me.shippingRateErrorMessageField
        End Get
        Set
            Me.shippingRateErrorMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ShippingRateType and ShippingType further down are separate enum pairs, each written only
    ''' while its own flag is True.
    ''' </summary>
    Public Property ShippingRateType() As ShippingRateTypeCodeType
        Get
            Return Me.shippingRateTypeField
        End Get
        Set
            Me.shippingRateTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingRateTypeSpecified() As Boolean
        Get
            Return Me.shippingRateTypeFieldSpecified
        End Get
        Set
            Me.shippingRateTypeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement with a name on an array flattens it: an array of two entries becomes two sibling
    ''' ShippingServiceOptions elements directly under this element with no wrapper, and a read
    ''' gathers all such siblings back into one array in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ShippingServiceOptions")>  _
    Public Property ShippingServiceOptions() As ShippingServiceOptionsType()
        Get
            Return Me.shippingServiceOptionsField
        End Get
        Set
            Me.shippingServiceOptionsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened the same way as ShippingServiceOptions, but each sibling element here is named
    ''' InternationalShippingServiceOption, without a trailing s, so the element name must match
    ''' exactly for entries to be read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("InternationalShippingServiceOption")>  _
    Public Property InternationalShippingServiceOption() As InternationalShippingServiceOptionsType()
        Get
            Return Me.internationalShippingServiceOptionField
        End Get
        Set
            Me.internationalShippingServiceOptionField = value
        End Set
    End Property
    
    Public Property ShippingType() As ShippingTypeCodeType
        Get
            Return Me.shippingTypeField
        End Get
        Set
            Me.shippingTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingTypeSpecified() As Boolean
        Get
            Return Me.shippingTypeFieldSpecified
        End Get
        Set
            Me.shippingTypeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer pair: the default 0 is written only while SellingManagerSalesRecordNumberSpecified
    ''' is True, so an unset number and a real 0 stay distinguishable.
    ''' </summary>
    Public Property SellingManagerSalesRecordNumber() As Integer
        Get
            Return Me.sellingManagerSalesRecordNumberField
        End Get
        Set
            Me.sellingManagerSalesRecordNumberField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SellingManagerSalesRecordNumberSpecified() As Boolean
        Get
            Return Me.sellingManagerSalesRecordNumberFieldSpecified
        End Get
        Set
            Me.sellingManagerSalesRecordNumberFieldSpecified = value
        End Set
    End Property
    
    Public Property ThirdPartyCheckout() As Boolean
        Get
            Return Me.thirdPartyCheckoutField
        End Get
        Set
            Me.thirdPartyCheckoutField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ThirdPartyCheckoutSpecified() As Boolean
        Get
            Return Me.thirdPartyCheckoutFieldSpecified
        End Get
        Set
            Me.thirdPartyCheckoutFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArrayItem keeps this array wrapped: three entries become one TaxTable element holding
    ''' three TaxJurisdiction children; with IsNullable false a Nothing entry gets no child element
    ''' and no nil marker, so it is absent from the array read back.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("TaxJurisdiction", IsNullable:=false)>  _
    Public Property TaxTable() As TaxJurisdictionType()
        Get
            Return Me.taxTableField
        End Get
        Set
            Me.taxTableField = value
        End Set
    End Property
    
    Public Property GetItFast() As Boolean
        Get
            Return Me.getItFastField
        End Get
        Set
            Me.getItFastField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property GetItFastSpecified() As Boolean
        Get
            Return Me.getItFastFieldSpecified
        End Get
        Set
            Me.getItFastFieldSpecified = value
        End Set
    End Property
    
    Public Property ShipmentTrackingNumber() As String
        Get
            Return Me.shipmentTrackingNumberField
        End Get
        Set
            Me.shipmentTrackingNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType token tags this element with the schema type xs:token; the property itself is an
    ''' unrestricted String.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="token")>  _
    Public Property ShippingServiceUsed() As String
        Get
            Return Me.shippingServiceUsedField
        End Get
        Set
            Me.shippingServiceUsedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An AmountType reference rather than a flagged value, so Nothing leaves the element out.
    ''' </summary>
    Public Property DefaultShippingCost() As AmountType
        Get
            Return Me.defaultShippingCostField
        End Get
        Set
            Me.defaultShippingCostField = value
        End Set
    End Property
    
    ''' <summary>
    ''' InsuranceDetails and InternationalInsuranceDetails share one type but are separate
    ''' references; XmlSerializer tracks no object identity, so one instance assigned to both is
    ''' written twice and read back as two distinct objects.
    ''' </summary>
    Public Property InsuranceDetails() As InsuranceDetailsType
        Get
            Return Me.insuranceDetailsField
        End Get
        Set
            Me.insuranceDetailsField = value
        End Set
    End Property
    
    Public Property InternationalInsuranceDetails() As InsuranceDetailsType
        Get
            Return Me.internationalInsuranceDetailsField
        End Get
        Set
            Me.internationalInsuranceDetailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAnyElement with no name accepts any child element that matches no other property here,
    ''' whatever its name or namespace, and emits the same elements again when the object is
    ''' written.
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
''' Holds an origin postal code, three MeasureType dimensions, two MeasureType weights, two
''' AmountType handling costs and two flagged value pairs; only the two value pairs need Specified
''' flags because every other member is a reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class CalculatedShippingRateType
    
    Private originatingPostalCodeField As String
    
    ''' <summary>
    ''' Each dimension is a whole MeasureType, so its unit travels with its number as an XML
    ''' attribute instead of being fixed by this class.
    ''' </summary>
    Private packageDepthField As MeasureType
    
    Private packageLengthField As MeasureType
    
    Private packageWidthField As MeasureType
    
    Private packagingHandlingCostsField As AmountType
    
    Private shippingIrregularField As Boolean
    
    Private shippingIrregularFieldSpecified As Boolean
    
    Private shippingPackageField As ShippingPackageCodeType
    
    Private shippingPackageFieldSpecified As Boolean
    
    ''' <summary>
    ''' WeightMajor and WeightMinor are independent measures; nothing here converts between them or
    ''' requires both to be present.
    ''' </summary>
    Private weightMajorField As MeasureType
    
    Private weightMinorField As MeasureType
    
    Private internationalPackagingHandlingCostsField As AmountType
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property OriginatingPostalCode() As String
        Get
            Return Me.originatingPostalCodeField
        End Get
        Set
            Me.originatingPostalCodeField = value
        End Set
    End Property
    
    Public Property PackageDepth() As MeasureType
        Get
            Return Me.packageDepthField
        End Get
        Set
            Me.packageDepthField = value
        End Set
    End Property
    
    Public Property PackageLength() As MeasureType
        Get
            Return Me.packageLengthField
        End Get
        Set
            Me.packageLengthField = value
        End Set
    End Property
    
    Public Property PackageWidth() As MeasureType
        Get
            Return Me.packageWidthField
        End Get
        Set
            Me.packageWidthField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Domestic and international handling costs are separate references; setting this one leaves
    ''' InternationalPackagingHandlingCosts Nothing and therefore absent from the output.
    ''' </summary>
    Public Property PackagingHandlingCosts() As AmountType
        Get
            Return Me.packagingHandlingCostsField
        End Get
        Set
            Me.packagingHandlingCostsField = value
        End Set
    End Property
    
    Public Property ShippingIrregular() As Boolean
        Get
            Return Me.shippingIrregularField
        End Get
        Set
            Me.shippingIrregularField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingIrregularSpecified() As Boolean
        Get
            Return Me.shippingIrregularFieldSpecified
        End Get
        Set
            Me.shippingIrregularFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Enum pair written only while ShippingPackageSpecified is True; an unrecognised value in the
    ''' XML makes the read fail.
    ''' </summary>
    Public Property ShippingPackage() As ShippingPackageCodeType
        Get
            Return Me.shippingPackageField
        End Get
        Set
            Me.shippingPackageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingPackageSpecified() As Boolean
        Get
            Return Me.shippingPackageFieldSpecified
        End Get
        Set
            Me.shippingPackageFieldSpecified = value
        End Set
    End Property
    
    Public Property WeightMajor() As MeasureType
        Get
            Return Me.weightMajorField
        End Get
        Set
            Me.weightMajorField = value
        End Set
    End Property
    
    Public Property WeightMinor() As MeasureType
        Get
            Return Me.weightMinorField
        End Get
        Set
            Me.weightMinorField = value
        End Set
    End Property
    
    Public Property InternationalPackagingHandlingCosts() As AmountType
        Get
            Return Me.internationalPackagingHandlingCostsField
        End Get
        Set
            Me.internationalPackagingHandlingCostsField = value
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

''' <summary>
''' Maps to an element whose text is the Decimal Value and whose unit and measurementSystem are
''' attributes; for example unit in and Value 12.5 on PackageDepth give a PackageDepth element with
''' attribute unit=in and text 12.5, with measurementSystem added only while
''' measurementSystemSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MeasureType
    
    Private unitField As String
    
    Private measurementSystemField As MeasurementSystemCodeType
    
    Private measurementSystemFieldSpecified As Boolean
    
    Private valueField As Decimal
    
    ''' <summary>
    ''' Attribute names come straight from the lower-case property names, since neither XmlAttribute
    ''' sets a name; DataType token only tags the schema type of the unit string.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
    Public Property unit() As String
        Get
            Return Me.unitField
        End Get
        Set
            Me.unitField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Enum attribute gated by measurementSystemSpecified; an attribute value that maps to no enum
    ''' member makes the read fail.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property measurementSystem() As MeasurementSystemCodeType
        Get
            Return Me.measurementSystemField
        End Get
        Set
            Me.measurementSystemField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property measurementSystemSpecified() As Boolean
        Get
            Return Me.measurementSystemFieldSpecified
        End Get
        Set
            Me.measurementSystemFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText makes Value the element's character content; the Decimal is formatted and parsed in
    ''' the culture-invariant XML number form, so 12.5 stays 12.5 whatever the thread culture, and
    ''' with no flag a 0 is always written.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Decimal
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Sales tax record of a flagged Single percentage, a state string, a flagged Boolean and an
''' AmountType total; nothing here computes SalesTaxAmount from SalesTaxPercent, so the two are
''' stored independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SalesTaxType
    
    ''' <summary>
    ''' Single keeps about seven significant digits, so a percent such as 8.25 is held exactly while
    ''' most other decimal fractions become the nearest binary value.
    ''' </summary>
    Private salesTaxPercentField As Single
    
    Private salesTaxPercentFieldSpecified As Boolean
    
    Private salesTaxStateField As String
    
    Private shippingIncludedInTaxField As Boolean
    
    Private shippingIncludedInTaxFieldSpecified As Boolean
    
    Private salesTaxAmountField As AmountType
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property SalesTaxPercent() As Single
        Get
            Return Me.salesTaxPercentField
        End Get
        Set
            Me.salesTaxPercentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SalesTaxPercentSpecified() As Boolean
        Get
            Return Me.salesTaxPercentFieldSpecified
        End Get
        Set
            Me.salesTaxPercentFieldSpecified = value
        End Set
    End Property
    
    Public Property SalesTaxState() As String
        Get
            Return Me.salesTaxStateField
        End Get
        Set
            Me.salesTaxStateField = value
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Stored as given; it is not derived from the percent or from ShippingIncludedInTax.
    ''' </summary>
    Public Property SalesTaxAmount() As AmountType
        Get
            Return Me.salesTaxAmountField
        End Get
        Set
            Me.salesTaxAmountField = value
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

''' <summary>
''' One domestic shipping choice, written as one of the flattened ShippingServiceOptions elements of
''' ShippingDetailsType; costs are AmountType references and the priority, expedited and time values
''' are flagged pairs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ShippingServiceOptionsType
    
    Private shippingInsuranceCostField As AmountType
    
    Private shippingServiceField As String
    
    Private shippingServiceCostField As AmountType
    
    Private shippingServiceAdditionalCostField As AmountType
    
    ''' <summary>
    ''' The containing array is written in its own index order; this priority number is only carried
    ''' along and is not used to reorder anything in these classes.
    ''' </summary>
    Private shippingServicePriorityField As Integer
    
    Private shippingServicePriorityFieldSpecified As Boolean
    
    Private expeditedServiceField As Boolean
    
    Private expeditedServiceFieldSpecified As Boolean
    
    ''' <summary>
    ''' ShippingTimeMin and ShippingTimeMax are separate pairs, so either bound can be sent alone,
    ''' and each is written only while its own flag is True.
    ''' </summary>
    Private shippingTimeMinField As Integer
    
    Private shippingTimeMinFieldSpecified As Boolean
    
    Private shippingTimeMaxField As Integer
    
    Private shippingTimeMaxFieldSpecified As Boolean
    
    Private shippingSurchargeField As AmountType
    
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Per-option insurance cost, held apart from ShippingDetailsType.InsuranceFee and from both
    ''' InsuranceDetails records.
    ''' </summary>
    Public Property ShippingInsuranceCost() As AmountType
        Get
            Return Me.shippingInsuranceCostField
        End Get
        Set
            Me.shippingInsuranceCostField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="token")>  _
    Public Property ShippingService() As String
        Get
            Return Me.shippingServiceField
        End Get
        Set
            Me.shippingServiceField = value
        End Set
    End Property
    
    Public Property ShippingServiceCost() As AmountType
        Get
            Return Me.shippingServiceCostField
        End Get
        Set
            Me.shippingServiceCostField = value
        End Set
    End Property
    
    Public Property ShippingServiceAdditionalCost() As AmountType
        Get
            Return Me.shippingServiceAdditionalCostField
        End Get
        Set
            Me.shippingServiceAdditionalCostField = value
        End Set
    End Property
    
    Public Property ShippingServicePriority() As Integer
        Get
            Return Me.shippingServicePriorityField
        End Get
        Set
            Me.shippingServicePriorityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingServicePrioritySpecified() As Boolean
        Get
            Return Me.shippingServicePriorityFieldSpecified
        End Get
        Set
            Me.shippingServicePriorityFieldSpecified = value
        End Set
    End Property
    
    Public Property ExpeditedService() As Boolean
        Get
            Return Me.expeditedServiceField
        End Get
        Set
            Me.expeditedServiceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpeditedServiceSpecified() As Boolean
        Get
            Return Me.expeditedServiceFieldSpecified
        End Get
        Set
            Me.expeditedServiceFieldSpecified = value
        End Set
    End Property
    
    Public Property ShippingTimeMin() As Integer
        Get
            Return Me.shippingTimeMinField
        End Get
        Set
            Me.shippingTimeMinField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingTimeMinSpecified() As Boolean
        Get
            Return Me.shippingTimeMinFieldSpecified
        End Get
        Set
            Me.shippingTimeMinFieldSpecified = value
        End Set
    End Property
    
    Public Property ShippingTimeMax() As Integer
        Get
            Return Me.shippingTimeMaxField
        End Get
        Set
            Me.shippingTimeMaxField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingTimeMaxSpecified() As Boolean
        Get
            Return Me.shippingTimeMaxFieldSpecified
        End Get
        Set
            Me.shippingTimeMaxFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Surcharge amount for this option; Nothing omits it, as with the other AmountType members.
    ''' </summary>
    Public Property ShippingSurcharge() As AmountType
        Get
            Return Me.shippingSurchargeField
        End Get
        Set
            Me.shippingSurchargeField = value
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

''' <summary>
''' International counterpart of ShippingServiceOptionsType with the same service, cost, priority
''' and insurance-cost members plus a ShipToLocation list, and without the expedited, time and
''' surcharge members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class InternationalShippingServiceOptionsType
    
    Private shippingServiceField As String
    
    Private shippingServiceCostField As AmountType
    
    Private shippingServiceAdditionalCostField As AmountType
    
    Private shippingServicePriorityField As Integer
    
    Private shippingServicePriorityFieldSpecified As Boolean
    
    Private shipToLocationField() As String
    
    Private shippingInsuranceCostField As AmountType
    
    Private anyField() As System.Xml.XmlElement
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="token")>  _
    Public Property ShippingService() As String
        Get
            Return Me.shippingServiceField
        End Get
        Set
            Me.shippingServiceField = value
        End Set
    End Property
    
    Public Property ShippingServiceCost() As AmountType
        Get
            Return Me.shippingServiceCostField
        End Get
        Set
            Me.shippingServiceCostField = value
        End Set
    End Property
    
    Public Property ShippingServiceAdditionalCost() As AmountType
        Get
            Return Me.shippingServiceAdditionalCostField
        End Get
        Set
            Me.shippingServiceAdditionalCostField = value
        End Set
    End Property
    
    Public Property ShippingServicePriority() As Integer
        Get
            Return Me.shippingServicePriorityField
        End Get
        Set
            Me.shippingServicePriorityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ShippingServicePrioritySpecified() As Boolean
        Get
            Return Me.shippingServicePriorityFieldSpecified
        End Get
        Set
            Me.shippingServicePriorityFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened like the option arrays: two locations give two ShipToLocation sibling elements,
    ''' each holding one string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ShipToLocation")>  _
    Public Property ShipToLocation() As String()
        Get
            Return Me.shipToLocationField
        End Get
        Set
            Me.shipToLocationField = value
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
''' Fee and flagged option pair used for both InsuranceDetails and InternationalInsuranceDetails of
''' ShippingDetailsType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class InsuranceDetailsType
    
    Private insuranceFeeField As AmountType
    
    Private insuranceOptionField As InsuranceOptionCodeType
    
    Private insuranceOptionFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property InsuranceFee() As AmountType
        Get
            Return Me.insuranceFeeField
        End Get
        Set
            Me.insuranceFeeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only while InsuranceOptionSpecified is True; InsuranceFee beside it needs no flag
    ''' because Nothing already omits it.
    ''' </summary>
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
''' Unlike the other classes, its Integer members have no Specified flags, so both category IDs are
''' always written, as 0 when never set, and a document lacking them also reads back as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class StorefrontType
    
    Private storeCategoryIDField As Integer
    
    Private storeCategory2IDField As Integer
    
    Private storeURLField As String
    
    Private storeNameField As String
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property StoreCategoryID() As Integer
        Get
            Return Me.storeCategoryIDField
        End Get
        Set
            Me.storeCategoryIDField = value
        End Set
    End Property
    
    Public Property StoreCategory2ID() As Integer
        Get
            Return Me.storeCategory2IDField
        End Get
        Set
            Me.storeCategory2IDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType anyURI tags the element's schema type; the value is still kept as a plain String.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property StoreURL() As String
        Get
            Return Me.storeURLField
        End Get
        Set
            Me.storeURLField = value
        End Set
    End Property
    
    Public Property StoreName() As String
        Get
            Return Me.storeNameField
        End Get
        Set
            Me.storeNameField = value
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

''' <summary>
''' Three flagged pairs, two Booleans and a Single percentage, plus Any; each value reaches the XML
''' only when its own Specified flag is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class VATDetailsType
    
    Private businessSellerField As Boolean
    
    Private businessSellerFieldSpecified As Boolean
    
    Private restrictedToBusinessField As Boolean
    
    Private restrictedToBusinessFieldSpecified As Boolean
    
    Private vATPercentField As Single
    
    Private vATPercentFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    Public Property BusinessSeller() As Boolean
        Get
            Return Me.businessSellerField
        End Get
        Set
            Me.businessSellerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BusinessSellerSpecified() As Boolean
        Get
            Return Me.businessSellerFieldSpecified
        End Get
        Set
            Me.businessSellerFieldSpecified = value
        End Set
    End Property
    
    Public Property RestrictedToBusiness() As Boolean
        Get
            Return Me.restrictedToBusinessField
        End Get
        Set
            Me.restrictedToBusinessField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RestrictedToBusinessSpecified() As Boolean
        Get
            Return Me.restrictedToBusinessFieldSpecified
        End Get
        Set
            Me.restrictedToBusinessFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name comes from the property name VATPercent, so the lower-case start of the
    ''' backing field has no effect on the XML.
    ''' </summary>
    Public Property VATPercent() As Single
        Get
            Return Me.vATPercentField
        End Get
        Set
            Me.vATPercentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VATPercentSpecified() As Boolean
        Get
            Return Me.vATPercentFieldSpecified
        End Get
        Set
            Me.vATPercentFieldSpecified = value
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

''' <summary>
''' Picture references: one PictureURL, a flattened list of SelfHostedURL elements, one GalleryURL,
''' and two flagged enum pairs for display and gallery type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class VendorHostedPictureType
    
    Private pictureURLField As String
    
    Private selfHostedURLField() As String
    
    Private photoDisplayField As PhotoDisplayCodeType
    
    Private photoDisplayFieldSpecified As Boolean
    
    Private galleryURLField As String
    
    Private galleryTypeField As GalleryTypeCodeType
    
    Private galleryTypeFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property PictureURL() As String
        Get
            Return Me.pictureURLField
        End Get
        Set
            Me.pictureURLField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Naming the element and setting DataType anyURI on an array applies both to every entry, so
    ''' three URLs give three SelfHostedURL sibling elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SelfHostedURL", DataType:="anyURI")>  _
    Public Property SelfHostedURL() As String()
        Get
            Return Me.selfHostedURLField
        End Get
        Set
            Me.selfHostedURLField = value
        End Set
    End Property
    
    ''' <summary>
    ''' PhotoDisplay and GalleryType below are written only while their own flags are True, and enum
    ''' text that maps to no member makes the read fail.
    ''' </summary>
    Public Property PhotoDisplay() As PhotoDisplayCodeType
        Get
            Return Me.photoDisplayField
        End Get
        Set
            Me.photoDisplayField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PhotoDisplaySpecified() As Boolean
        Get
            Return Me.photoDisplayFieldSpecified
        End Get
        Set
            Me.photoDisplayFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property GalleryURL() As String
        Get
            Return Me.galleryURLField
        End Get
        Set
            Me.galleryURLField = value
        End Set
    End Property
    
    Public Property GalleryType() As GalleryTypeCodeType
        Get
            Return Me.galleryTypeField
        End Get
        Set
            Me.galleryTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property GalleryTypeSpecified() As Boolean
        Get
            Return Me.galleryTypeFieldSpecified
        End Get
        Set
            Me.galleryTypeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Catches any child element of a picture record that matches none of the named properties
    ''' above, keeping it for the next write.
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
