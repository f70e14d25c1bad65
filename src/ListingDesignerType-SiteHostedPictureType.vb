' Defines four data classes that XmlSerializer maps to and from XML elements in the namespace
' named in each class's XmlType attribute. Each class keeps its values in private fields behind
' plain get/set properties, with no logic or validation of its own. A value-typed property paired
' with an XmlIgnore'd ...Specified flag follows the serializer's convention. The element is
' written only when the flag is True, and reading a document sets the flag to True when the
' element was present. The Any array on each class collects child elements that match no declared
' property, so they survive a read-then-write round trip.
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ListingDesignerType
    
    ''' <summary>
    ''' Integer defaults to 0, so this field alone cannot tell an explicit zero from an absent
    ''' element; layoutIDFieldSpecified carries that difference.
    ''' </summary>
    Private layoutIDField As Integer
    
    ''' <summary>
    ''' Must be set to True alongside LayoutID, otherwise the serializer drops the LayoutID element
    ''' and the assigned value never reaches the XML.
    ''' </summary>
    Private layoutIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Boolean defaults to False, so without its Specified flag an unset value and an explicit
    ''' False would serialize identically.
    ''' </summary>
    Private optimalPictureSizeField As Boolean
    
    Private optimalPictureSizeFieldSpecified As Boolean
    
    Private themeIDField As Integer
    
    Private themeIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stays Nothing when no unrecognised children were read, and then nothing extra is written;
    ''' otherwise each element is written back as-is.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property LayoutID() As Integer
        Get
            Return Me.layoutIDField
        End Get
        Set
            ' Assigning here does not touch LayoutIDSpecified, so callers must set both properties
            ' for the value to be written.
            Me.layoutIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LayoutIDSpecified() As Boolean
        Get
            Return Me.layoutIDFieldSpecified
        End Get
        Set
            ' Setting this back to False after assigning LayoutID suppresses the element on output
            ' while keeping the stored number.
            Me.layoutIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OptimalPictureSize() As Boolean
        Get
            Return Me.optimalPictureSizeField
        End Get
        Set
            Me.optimalPictureSizeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OptimalPictureSizeSpecified() As Boolean
        Get
            Return Me.optimalPictureSizeFieldSpecified
        End Get
        Set
            Me.optimalPictureSizeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ThemeID() As Integer
        Get
            Return Me.themeIDField
        End Get
        Set
            Me.themeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ThemeIDSpecified() As Boolean
        Get
            Return Me.themeIDFieldSpecified
        End Get
        Set
            Me.themeIDFieldSpecified = value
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ProximitySearchDetailsType
    
    ''' <summary>
    ''' As a reference type, PostalCode needs no Specified flag: the element is omitted when the
    ''' field is Nothing and written otherwise.
    ''' </summary>
    Private postalCodeField As String
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property PostalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set
            Me.postalCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' XmlAnyElement with no name filter means every child element not bound to PostalCode
            ' lands in this array on deserialization.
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ReviseStatusType
    
    ''' <summary>
    ''' Unlike the other flags in this class, ItemRevised has no Specified partner, so it is
    ''' serialized every time, written as false when never assigned.
    ''' </summary>
    Private itemRevisedField As Boolean
    
    Private buyItNowAddedField As Boolean
    
    ''' <summary>
    ''' Controls whether BuyItNowAdded appears; after reading a response, False here means the
    ''' element was absent, not that the value was false.
    ''' </summary>
    Private buyItNowAddedFieldSpecified As Boolean
    
    Private buyItNowLoweredField As Boolean
    
    Private buyItNowLoweredFieldSpecified As Boolean
    
    Private reserveLoweredField As Boolean
    
    ''' <summary>
    ''' Same convention: ReserveLowered is only trustworthy after deserialization when this flag is
    ''' True.
    ''' </summary>
    Private reserveLoweredFieldSpecified As Boolean
    
    Private reserveRemovedField As Boolean
    
    Private reserveRemovedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Preserves response elements that this class does not declare, so newer fields are not lost
    ''' when the object is re-serialized.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property ItemRevised() As Boolean
        Get
            Return Me.itemRevisedField
        End Get
        Set
            Me.itemRevisedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BuyItNowAdded() As Boolean
        Get
            Return Me.buyItNowAddedField
        End Get
        Set
            Me.buyItNowAddedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BuyItNowAddedSpecified() As Boolean
        Get
            Return Me.buyItNowAddedFieldSpecified
        End Get
        Set
            Me.buyItNowAddedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BuyItNowLowered() As Boolean
        Get
            Return Me.buyItNowLoweredField
        End Get
        Set
            Me.buyItNowLoweredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BuyItNowLoweredSpecified() As Boolean
        Get
            Return Me.buyItNowLoweredFieldSpecified
        End Get
        Set
            Me.buyItNowLoweredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReserveLowered() As Boolean
        Get
            Return Me.reserveLoweredField
        End Get
        Set
            Me.reserveLoweredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReserveLoweredSpecified() As Boolean
        Get
            Return Me.reserveLoweredFieldSpecified
        End Get
        Set
            Me.reserveLoweredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReserveRemoved() As Boolean
        Get
            Return Me.reserveRemovedField
        End Get
        Set
            Me.reserveRemovedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReserveRemovedSpecified() As Boolean
        Get
            Return Me.reserveRemovedFieldSpecified
        End Get
        Set
            Me.reserveRemovedFieldSpecified = value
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SiteHostedPictureType
    
    ''' <summary>
    ''' With XmlElement on an array, each entry becomes its own PictureURL element directly under
    ''' this type, in array order, with no wrapping element; Nothing or an empty array writes none.
    ''' </summary>
    Private pictureURLField() As String
    
    Private photoDisplayField As PhotoDisplayCodeType
    
    ''' <summary>
    ''' PhotoDisplay is written only when this is True; the stored enum value is ignored otherwise.
    ''' </summary>
    Private photoDisplayFieldSpecified As Boolean
    
    Private galleryTypeField As GalleryTypeCodeType
    
    Private galleryTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed anyURI for the schema; the string is stored as given, and the element is omitted only
    ''' when the field is Nothing.
    ''' </summary>
    Private galleryURLField As String
    
    Private pictureSourceField As PictureSourceCodeType
    
    Private pictureSourceFieldSpecified As Boolean
    
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PictureURL", DataType:="anyURI")>  _
    Public Property PictureURL() As String()
        Get
            ' Returns the stored array itself, so changing its entries through the returned
            ' reference changes this object's serialized output.
            Return Me.pictureURLField
        End Get
        Set
            ' Replaces the whole list; on deserialization the serializer fills it with the
            ' PictureURL elements in document order.
            Me.pictureURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PhotoDisplay() As PhotoDisplayCodeType
        Get
            Return Me.photoDisplayField
        End Get
        Set
            Me.photoDisplayField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PhotoDisplaySpecified() As Boolean
        Get
            Return Me.photoDisplayFieldSpecified
        End Get
        Set
            Me.photoDisplayFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GalleryType() As GalleryTypeCodeType
        Get
            Return Me.galleryTypeField
        End Get
        Set
            ' GalleryType is only written when GalleryTypeSpecified is also True.
            Me.galleryTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property GalleryTypeSpecified() As Boolean
        Get
            Return Me.galleryTypeFieldSpecified
        End Get
        Set
            ' Deserialization sets this to True when a GalleryType element was read; False means
            ' the enum field holds its default.
            Me.galleryTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property GalleryURL() As String
        Get
            Return Me.galleryURLField
        End Get
        Set
            Me.galleryURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PictureSource() As PictureSourceCodeType
        Get
            Return Me.pictureSourceField
        End Get
        Set
            ' As with the other enum properties, assigning PictureSource has no effect on output
            ' until PictureSourceSpecified is set to True.
            Me.pictureSourceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PictureSourceSpecified() As Boolean
        Get
            Return Me.pictureSourceFieldSpecified
        End Get
        Set
            Me.pictureSourceFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Collects unmatched child elements of this type, keeping them for re-serialization
            ' alongside the declared picture fields.
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class
