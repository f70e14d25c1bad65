''' <summary>
''' Wraps an item to verify, an optional flag asking for express requirements and an external
''' product ID, all serialized by XmlSerializer in the eBLBaseComponents namespace together with the
''' AbstractRequestType members. Item and ExternalProductID are references that are omitted when
''' Nothing. The Boolean flag is written only when IncludeExpressRequirementsSpecified is True.
''' </summary>
<System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents")> _
Public Class VerifyAddItemRequestType
    Inherits AbstractRequestType

    ''' <summary>
    ''' Stored by reference. Changes made to the ItemType after assignment still appear when this
    ''' request is serialized.
    ''' </summary>
    Private itemField As ItemType

    Private includeExpressRequirementsField As Boolean

    Private includeExpressRequirementsFieldSpecified As Boolean

    Private externalProductIDField As ExternalProductIDType

    Public Property Item() As ItemType
        Get
            Return Me.itemField
        End Get
        Set(ByVal value As ItemType)
            Me.itemField = value
        End Set
    End Property

    Public Property IncludeExpressRequirements() As Boolean
        Get
            Return Me.includeExpressRequirementsField
        End Get
        Set(ByVal value As Boolean)
            Me.includeExpressRequirementsField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this out of the XML. Setting IncludeExpressRequirements = True while leaving
    ''' this False sends no element, so the request is written as if the flag were never set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IncludeExpressRequirementsSpecified() As Boolean
        Get
            Return Me.includeExpressRequirementsFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.includeExpressRequirementsFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing leaves the ExternalProductID element out. There is no Specified flag because a
    ''' reference value can already signal absence.
    ''' </summary>
    Public Property ExternalProductID() As ExternalProductIDType
        Get
            Return Me.externalProductIDField
        End Get
        Set(ByVal value As ExternalProductIDType)
            Me.externalProductIDField = value
        End Set
    End Property
End Class
