''' <summary>
''' Carries one StorePreferencesType for XmlSerializer in the eBLBaseComponents namespace, together
''' with the AbstractRequestType members. StorePreferences is a reference, so if it is left Nothing
''' its element is omitted rather than written empty.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class SetStorePreferencesRequestType
    Inherits AbstractRequestType

    Private storePreferencesField As StorePreferencesType

    Public Property StorePreferences() As StorePreferencesType
        Get
            Return Me.storePreferencesField
        End Get
        Set(ByVal value As StorePreferencesType)
            Me.storePreferencesField = value
        End Set
    End Property
End Class
