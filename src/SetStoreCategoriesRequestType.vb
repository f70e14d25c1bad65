''' <summary>
''' Holds the body of a request that changes store categories: an action code, two optional integer
''' category IDs and an array of custom categories. XmlSerializer writes these into the
''' eBLBaseComponents namespace, alongside the members AbstractRequestType contributes. Each
''' value-type member has a Specified flag. The serializer writes the value only when its flag is
''' True, and sets the flag when it reads the element back, so callers must set both. Setters store
''' values as given, with no checks.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SetStoreCategoriesRequestType
    Inherits AbstractRequestType

    Private actionField As StoreCategoryUpdateActionCodeType

    Private actionFieldSpecified As Boolean

    Private itemDestinationCategoryIDField As Integer

    Private itemDestinationCategoryIDFieldSpecified As Boolean

    Private destinationParentCategoryIDField As Integer

    Private destinationParentCategoryIDFieldSpecified As Boolean

    Private storeCategoriesField() As StoreCustomCategoryType

    Public Property Action() As StoreCategoryUpdateActionCodeType
        Get
            Return Me.actionField
        End Get
        Set(ByVal value As StoreCategoryUpdateActionCodeType)
            Me.actionField = value
        End Set
    End Property

    ''' <summary>
    ''' Marked XmlIgnore so it never becomes an element itself; XmlSerializer finds it by name and
    ''' uses it to decide whether Action is written. Because an unset enum field and its first value
    ''' are both 0, this flag is the only way to tell "send the default action" from "send nothing".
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

    Public Property ItemDestinationCategoryID() As Integer
        Get
            Return Me.itemDestinationCategoryIDField
        End Get
        Set(ByVal value As Integer)
            Me.itemDestinationCategoryIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing as ActionSpecified: with this False, ItemDestinationCategoryID is left out even
    ''' if it holds a non-zero ID, and with it True an ID of 0 is written as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ItemDestinationCategoryIDSpecified() As Boolean
        Get
            Return Me.itemDestinationCategoryIDFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.itemDestinationCategoryIDFieldSpecified = value
        End Set
    End Property

    Public Property DestinationParentCategoryID() As Integer
        Get
            Return Me.destinationParentCategoryIDField
        End Get
        Set(ByVal value As Integer)
            Me.destinationParentCategoryIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property DestinationParentCategoryIDSpecified() As Boolean
        Get
            Return Me.destinationParentCategoryIDFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.destinationParentCategoryIDFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Written as a StoreCategories wrapper holding one CustomCategory element per entry. A Nothing
    ''' array omits the wrapper, and IsNullable False keeps Nothing entries from being written as
    ''' nil elements. The getter returns the stored array itself, so changing its entries changes
    ''' this request.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CustomCategory", IsNullable:=False)> _
    Public Property StoreCategories() As StoreCustomCategoryType()
        Get
            Return Me.storeCategoriesField
        End Get
        Set(ByVal value As StoreCustomCategoryType())
            Me.storeCategoriesField = value
        End Set
    End Property
End Class
