' Defines the data classes that XmlSerializer reads and writes for a feature definitions document,
' all placed in one XML namespace by their XmlTypeAttribute. FeatureDefinitionsType is the root:
' each of its properties holds one definition object, and each property stays Nothing unless its
' element was read or the property was assigned. Most definition classes hold only an Any array,
' so their child elements are kept as raw XmlElement nodes and written back unchanged.
' ListingDurationDefinitionsType and ListingDurationDefinitionType are the only classes with typed
' content: repeated ListingDuration and Duration elements, plus optional integer attributes that
' are written only when their Specified flags are set. No class validates or computes anything,
' and every accessor reads or writes its backing field directly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The attributes here affect only serialization and tooling. XmlTypeAttribute puts the XML type in
''' the shared namespace, and SerializableAttribute lets runtime formatters copy the private field.
''' DebuggerStepThroughAttribute makes the debugger step over the accessors, and
''' DesignerCategoryAttribute("code") keeps design tools in code view. Every class in this file
''' carries the same attribute block.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SkypeMeNonTransactionalEnabledDefinitionType
    Inherits Object
    
    ''' <summary>
    ''' Backing array for Any. It starts as Nothing, so a new instance serializes as an element with
    ''' no children.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Because no element name is given, XmlAnyElementAttribute binds every child element that no
    ''' other member claims. This class has no other members, so all children of the element land in
    ''' this array in the order they are read.
    ''' </summary>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Returns the stored array itself, not a copy, so replacing an item through the result
            ' changes this object's content.
            Return Me.anyField
        End Get
        Set
            ' Stores the caller's array reference as given. Assigning Nothing means no child
            ' elements are written on the next serialization.
            Me.anyField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same shape as SkypeMeNonTransactionalEnabledDefinitionType, but as a separate class it
''' maps to its own XML type name and backs its own FeatureDefinitionsType property.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SkypeMeTransactionalEnabledDefinitionType
    Inherits Object
    
    ''' <summary>
    ''' Holds whatever child elements the SkypeMeTransactionalEnabled element carried, and is
    ''' Nothing when none have been read or set.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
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
''' Marker definition read through FeatureDefinitionsType.StoreInventoryEnabled. An empty element in
''' the input still produces an instance, while a missing element leaves that property Nothing.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class StoreInventoryEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Carries no typed data, so reading anything from a SellerContactDetailsEnabled element means
''' walking the XmlElement nodes in Any by hand.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class SellerContactDetailsEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Bound to FeatureDefinitionsType.TransactionConfirmationRequestEnabled, so in the XML it appears
''' under that property's name rather than this class name.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class TCREnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' No price value is typed here. Child elements arrive only as XmlElement objects in Any, and text
''' placed directly inside the element has no member to hold it.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class MinimumReservePriceDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' One of three Express definitions, alongside ExpressPicturesRequiredDefinitionType and
''' ExpressEnabledDefinitionType. Each is exposed as its own FeatureDefinitionsType property, and
''' they share no base type beyond Object, so code handling all three must treat each one
''' separately.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ExpressConditionRequiredDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Written as the ExpressPicturesRequired child of a feature definitions element, and its children
''' are opaque XmlElement nodes.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ExpressPicturesRequiredDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Definition behind ExpressEnabled. With Any left as Nothing, it serializes as an element with no
''' content.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ExpressEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' One of four LocalMarket definitions that differ only by subscription tier.
''' FeatureDefinitionsType gives each its own field and property, so they are read and written
''' independently.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class LocalMarketNonSubscriptionDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' The FeatureDefinitionsType setters store references, so one instance of this class can be shared
''' by two parents, and changing its Any through one shows through the other.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class LocalMarketPremiumSubscriptionDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Any defaults to Nothing, so a freshly created instance is written as an empty
''' LocalMarketRegularSubscription element.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class LocalMarketRegularSubscriptionDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' The element name on output comes from FeatureDefinitionsType.LocalMarketSpecialitySubscription;
''' this class name supplies only the XML type name.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class LocalMarketSpecialitySubscriptionDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Paired with BestOfferCounterEnabled and BestOfferEnabled on FeatureDefinitionsType. Each is a
''' separate reference that may be Nothing, so any combination of the three may be present.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class BestOfferAutoDeclineEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' No counter value or flag is typed here; the class holds only unbound child elements.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class BestOfferCounterEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Deserializing an element with two unknown children, A then B, gives Any a two-item array with A
''' at index 0 and B at index 1.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class DigitalDeliveryEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' The XmlElement items in Any stay owned by the XmlDocument that created them. Inserting them into
''' another document's tree through the DOM requires importing them into that document first.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class AdFormatEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' The ProPackPlus, ProPack, ValuePack and BasicUpgradePack definitions are four unrelated classes
''' with the same shape, and nothing in them links one pack to another.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ProPackPlusEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Read through FeatureDefinitionsType.ValuePackEnabled. Its only content is the Any array.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ValuePackEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Assigning an empty array to Any and assigning Nothing both produce an element with no children
''' when the object is written.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class BasicUpgradePackEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' As a reference type, a ProPackEnabledDefinitionType left unset on FeatureDefinitionsType is
''' Nothing, and its element is left out of the output.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ProPackEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' If a typed member were added beside Any, Any would then receive only the children that the new
''' member does not claim.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class HomePageFeaturedEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Holds no consent value of its own. Whether FeatureDefinitionsType.UserConsentRequired is Nothing
''' is what tells an element that appeared from one that did not.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class UserConsentRequiredDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Used as the type of FeatureDefinitionsType.DutchBINEnabled, whose property name matches this
''' class name apart from the DefinitionType suffix.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class DutchBINEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Deserializing an empty BestOfferEnabled element creates one of these even though it carries
''' nothing. Testing the property against Nothing therefore tells whether the element was present,
''' while inspecting Any does not.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class BestOfferEnabledDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' The class name is singular, but it is exposed through the plural ShippingTermsRequired property,
''' so the XML element is ShippingTermsRequired.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ShippingTermRequiredDefinitionType
    Inherits Object
    
    Private anyField() As System.Xml.XmlElement
    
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
''' Describes one set of listing durations: Duration values as repeated elements, unknown child
''' elements in Any, and an optional integer durationSetID attribute whose presence is tracked
''' separately.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ListingDurationDefinitionType
    Inherits Object
    
    ''' <summary>
    ''' Each string becomes its own Duration element directly under this element, with no wrapper,
    ''' because XmlElementAttribute is applied to an array. Nothing or an empty array writes no
    ''' Duration elements.
    ''' </summary>
    Private durationField() As String
    
    ''' <summary>
    ''' Receives child elements other than Duration, since the typed Duration member claims those
    ''' first.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Zero by default. On its own it cannot tell an absent attribute from an explicit
    ''' durationSetID of 0, which is why the separate Specified flag exists.
    ''' </summary>
    Private durationSetIDField As Integer
    
    ''' <summary>
    ''' XmlSerializer sets this to True when the attribute is read. On output, the attribute is
    ''' written only while this flag is True.
    ''' </summary>
    Private durationSetIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' The XML Schema token type still maps to a .NET String. The accessors store and return the
    ''' strings as given, with no trimming in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Duration", DataType:="token")>  _
    Public Property Duration() As String()
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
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
    
    ''' <summary>
    ''' Because of the lowercase property name, the attribute is named durationSetID exactly. A
    ''' value such as 7 is written as durationSetID="7" only when durationSetIDSpecified is True;
    ''' otherwise it is dropped even though the field holds 7.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property durationSetID() As Integer
        Get
            Return Me.durationSetIDField
        End Get
        Set
            Me.durationSetIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the name pattern
    ''' durationSetID plus Specified, so renaming either property breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property durationSetIDSpecified() As Boolean
        Get
            Return Me.durationSetIDFieldSpecified
        End Get
        Set
            Me.durationSetIDFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Groups listing duration sets under one element, with an optional Version attribute. This is the
''' type of FeatureDefinitionsType.ListingDurations.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class ListingDurationDefinitionsType
    Inherits Object
    
    ''' <summary>
    ''' Written as repeated ListingDuration children with no wrapper, each serialized through
    ''' ListingDurationDefinitionType, so two sets give two ListingDuration elements.
    ''' </summary>
    Private listingDurationField() As ListingDurationDefinitionType
    
    ''' <summary>
    ''' Version is written as an attribute, not an element. When it is 0 and VersionSpecified is
    ''' False, nothing is written for it.
    ''' </summary>
    Private versionField As Integer
    
    Private versionFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("ListingDuration")>  _
    Public Property ListingDuration() As ListingDurationDefinitionType()
        Get
            Return Me.listingDurationField
        End Get
        Set
            Me.listingDurationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading the XML sets both this and VersionSpecified, but setting Version from code leaves
    ''' VersionSpecified unchanged. The flag must also be set to True for the value to be written.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Version() As Integer
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The name pattern, property name plus Specified, is how XmlSerializer links this flag to
    ''' Version.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property VersionSpecified() As Boolean
        Get
            Return Me.versionFieldSpecified
        End Get
        Set
            Me.versionFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Root feature definition object: one property per feature, plus Any for unmatched children. The
''' properties have no XmlElementAttribute, so each element takes its property's name, and output
''' follows declaration order.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")>  _
Public Class FeatureDefinitionsType
    Inherits Object
    
    ''' <summary>
    ''' The only field here whose class has typed members below it. Every field from
    ''' shippingTermsRequiredField through skypeMeNonTransactionalEnabledField holds a class that
    ''' has only Any.
    ''' </summary>
    Private listingDurationsField As ListingDurationDefinitionsType
    
    Private shippingTermsRequiredField As ShippingTermRequiredDefinitionType
    
    Private bestOfferEnabledField As BestOfferEnabledDefinitionType
    
    Private dutchBINEnabledField As DutchBINEnabledDefinitionType
    
    Private userConsentRequiredField As UserConsentRequiredDefinitionType
    
    Private homePageFeaturedEnabledField As HomePageFeaturedEnabledDefinitionType
    
    Private proPackEnabledField As ProPackEnabledDefinitionType
    
    Private basicUpgradePackEnabledField As BasicUpgradePackEnabledDefinitionType
    
    Private valuePackEnabledField As ValuePackEnabledDefinitionType
    
    Private proPackPlusEnabledField As ProPackPlusEnabledDefinitionType
    
    Private adFormatEnabledField As AdFormatEnabledDefinitionType
    
    Private digitalDeliveryEnabledField As DigitalDeliveryEnabledDefinitionType
    
    Private bestOfferCounterEnabledField As BestOfferCounterEnabledDefinitionType
    
    Private bestOfferAutoDeclineEnabledField As BestOfferAutoDeclineEnabledDefinitionType
    
    Private localMarketSpecialitySubscriptionField As LocalMarketSpecialitySubscriptionDefinitionType
    
    Private localMarketRegularSubscriptionField As LocalMarketRegularSubscriptionDefinitionType
    
    Private localMarketPremiumSubscriptionField As LocalMarketPremiumSubscriptionDefinitionType
    
    Private localMarketNonSubscriptionField As LocalMarketNonSubscriptionDefinitionType
    
    Private expressEnabledField As ExpressEnabledDefinitionType
    
    Private expressPicturesRequiredField As ExpressPicturesRequiredDefinitionType
    
    Private expressConditionRequiredField As ExpressConditionRequiredDefinitionType
    
    Private minimumReservePriceField As MinimumReservePriceDefinitionType
    
    Private transactionConfirmationRequestEnabledField As TCREnabledDefinitionType
    
    Private sellerContactDetailsEnabledField As SellerContactDetailsEnabledDefinitionType
    
    Private storeInventoryEnabledField As StoreInventoryEnabledDefinitionType
    
    Private skypeMeTransactionalEnabledField As SkypeMeTransactionalEnabledDefinitionType
    
    Private skypeMeNonTransactionalEnabledField As SkypeMeNonTransactionalEnabledDefinitionType
    
    Private localListingDistancesRegularField As LocalListingDistancesRegularDefinitionType
    
    Private localListingDistancesSpecialtyField As LocalListingDistancesSpecialtyDefinitionType
    
    Private localListingDistancesNonSubscriptionField As LocalListingDistancesNonSubscriptionDefinitionType
    
    ''' <summary>
    ''' Backing array for Any. Unlike the feature fields it is an array, so several unmatched
    ''' children are kept together in the order they are read.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' XmlSerializer writes this as a ListingDurations element holding ListingDuration children and
    ''' an optional Version attribute.
    ''' </summary>
    Public Property ListingDurations() As ListingDurationDefinitionsType
        Get
            Return Me.listingDurationsField
        End Get
        Set
            Me.listingDurationsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declaration order sets output order: with both ListingDurations and ShippingTermsRequired
    ''' set, ListingDurations is written first, and moving these properties would reorder the XML.
    ''' </summary>
    Public Property ShippingTermsRequired() As ShippingTermRequiredDefinitionType
        Get
            Return Me.shippingTermsRequiredField
        End Get
        Set
            Me.shippingTermsRequiredField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hands back the stored reference, so Nothing here means the element was absent on read or was
    ''' never assigned.
    ''' </summary>
    Public Property BestOfferEnabled() As BestOfferEnabledDefinitionType
        Get
            Return Me.bestOfferEnabledField
        End Get
        Set
            Me.bestOfferEnabledField = value
        End Set
    End Property
    
    Public Property DutchBINEnabled() As DutchBINEnabledDefinitionType
        Get
            Return Me.dutchBINEnabledField
        End Get
        Set
            Me.dutchBINEnabledField = value
        End Set
    End Property
    
    Public Property UserConsentRequired() As UserConsentRequiredDefinitionType
        Get
            Return Me.userConsentRequiredField
        End Get
        Set
            Me.userConsentRequiredField = value
        End Set
    End Property
    
    Public Property HomePageFeaturedEnabled() As HomePageFeaturedEnabledDefinitionType
        Get
            Return Me.homePageFeaturedEnabledField
        End Get
        Set
            Me.homePageFeaturedEnabledField = value
        End Set
    End Property
    
    Public Property ProPackEnabled() As ProPackEnabledDefinitionType
        Get
            Return Me.proPackEnabledField
        End Get
        Set
            Me.proPackEnabledField = value
        End Set
    End Property
    
    Public Property BasicUpgradePackEnabled() As BasicUpgradePackEnabledDefinitionType
        Get
            Return Me.basicUpgradePackEnabledField
        End Get
        Set
            Me.basicUpgradePackEnabledField = value
        End Set
    End Property
    
    Public Property ValuePackEnabled() As ValuePackEnabledDefinitionType
        Get
            Return Me.valuePackEnabledField
        End Get
        Set
            Me.valuePackEnabledField = value
        End Set
    End Property
    
    Public Property ProPackPlusEnabled() As ProPackPlusEnabledDefinitionType
        Get
            Return Me.proPackPlusEnabledField
        End Get
        Set
            Me.proPackPlusEnabledField = value
        End Set
    End Property
    
    Public Property AdFormatEnabled() As AdFormatEnabledDefinitionType
        Get
            Return Me.adFormatEnabledField
        End Get
        Set
            Me.adFormatEnabledField = value
        End Set
    End Property
    
    Public Property DigitalDeliveryEnabled() As DigitalDeliveryEnabledDefinitionType
        Get
            Return Me.digitalDeliveryEnabledField
        End Get
        Set
            Me.digitalDeliveryEnabledField = value
        End Set
    End Property
    
    Public Property BestOfferCounterEnabled() As BestOfferCounterEnabledDefinitionType
        Get
            Return Me.bestOfferCounterEnabledField
        End Get
        Set
            Me.bestOfferCounterEnabledField = value
        End Set
    End Property
    
    Public Property BestOfferAutoDeclineEnabled() As BestOfferAutoDeclineEnabledDefinitionType
        Get
            Return Me.bestOfferAutoDeclineEnabledField
        End Get
        Set
            Me.bestOfferAutoDeclineEnabledField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Exposed with the Speciality spelling. An input element spelled Specialty would not bind here
    ''' and would fall into Any instead.
    ''' </summary>
    Public Property LocalMarketSpecialitySubscription() As LocalMarketSpecialitySubscriptionDefinitionType
        Get
            Return Me.localMarketSpecialitySubscriptionField
        End Get
        Set
            Me.localMarketSpecialitySubscriptionField = value
        End Set
    End Property
    
    Public Property LocalMarketRegularSubscription() As LocalMarketRegularSubscriptionDefinitionType
        Get
            Return Me.localMarketRegularSubscriptionField
        End Get
        Set
            Me.localMarketRegularSubscriptionField = value
        End Set
    End Property
    
    Public Property LocalMarketPremiumSubscription() As LocalMarketPremiumSubscriptionDefinitionType
        Get
            Return Me.localMarketPremiumSubscriptionField
        End Get
        Set
            Me.localMarketPremiumSubscriptionField = value
        End Set
    End Property
    
    Public Property LocalMarketNonSubscription() As LocalMarketNonSubscriptionDefinitionType
        Get
            Return Me.localMarketNonSubscriptionField
        End Get
        Set
            Me.localMarketNonSubscriptionField = value
        End Set
    End Property
    
    Public Property ExpressEnabled() As ExpressEnabledDefinitionType
        Get
            Return Me.expressEnabledField
        End Get
        Set
            Me.expressEnabledField = value
        End Set
    End Property
    
    Public Property ExpressPicturesRequired() As ExpressPicturesRequiredDefinitionType
        Get
            Return Me.expressPicturesRequiredField
        End Get
        Set
            Me.expressPicturesRequiredField = value
        End Set
    End Property
    
    Public Property ExpressConditionRequired() As ExpressConditionRequiredDefinitionType
        Get
            Return Me.expressConditionRequiredField
        End Get
        Set
            Me.expressConditionRequiredField = value
        End Set
    End Property
    
    Public Property MinimumReservePrice() As MinimumReservePriceDefinitionType
        Get
            Return Me.minimumReservePriceField
        End Get
        Set
            Me.minimumReservePriceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name comes from this property, TransactionConfirmationRequestEnabled, even
    ''' though its class is TCREnabledDefinitionType.
    ''' </summary>
    Public Property TransactionConfirmationRequestEnabled() As TCREnabledDefinitionType
        Get
            Return Me.transactionConfirmationRequestEnabledField
        End Get
        Set
            Me.transactionConfirmationRequestEnabledField = value
        End Set
    End Property
    
    Public Property SellerContactDetailsEnabled() As SellerContactDetailsEnabledDefinitionType
        Get
            Return Me.sellerContactDetailsEnabledField
        End Get
        Set
            Me.sellerContactDetailsEnabledField = value
        End Set
    End Property
    
    Public Property StoreInventoryEnabled() As StoreInventoryEnabledDefinitionType
        Get
            Return Me.storeInventoryEnabledField
        End Get
        Set
            Me.storeInventoryEnabledField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The transactional and non-transactional SkypeMe definitions sit in adjacent properties, each
    ''' typed to its own class.
    ''' </summary>
    Public Property SkypeMeTransactionalEnabled() As SkypeMeTransactionalEnabledDefinitionType
        Get
            Return Me.skypeMeTransactionalEnabledField
        End Get
        Set
            Me.skypeMeTransactionalEnabledField = value
        End Set
    End Property
    
    Public Property SkypeMeNonTransactionalEnabled() As SkypeMeNonTransactionalEnabledDefinitionType
        Get
            Return Me.skypeMeNonTransactionalEnabledField
        End Get
        Set
            Me.skypeMeNonTransactionalEnabledField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Passes the reference through unchanged, like the other properties. The three
    ''' LocalListingDistances properties are the last named members, so their elements are written
    ''' just before any Any content.
    ''' </summary>
    Public Property LocalListingDistancesRegular() As LocalListingDistancesRegularDefinitionType
        Get
            Return Me.localListingDistancesRegularField
        End Get
        Set
            Me.localListingDistancesRegularField = value
        End Set
    End Property
    
    Public Property LocalListingDistancesSpecialty() As LocalListingDistancesSpecialtyDefinitionType
        Get
            Return Me.localListingDistancesSpecialtyField
        End Get
        Set
            Me.localListingDistancesSpecialtyField = value
        End Set
    End Property
    
    Public Property LocalListingDistancesNonSubscription() As LocalListingDistancesNonSubscriptionDefinitionType
        Get
            Return Me.localListingDistancesNonSubscriptionField
        End Get
        Set
            Me.localListingDistancesNonSubscriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Declared last, so its elements are written after all named properties. On read it takes only
    ''' the children that no property above claimed, which keeps them through a read-and-write cycle
    ''' instead of dropping them.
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
