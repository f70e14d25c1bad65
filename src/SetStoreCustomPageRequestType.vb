''' <summary>
''' Wraps a single StoreCustomPageType for XmlSerializer in the eBLBaseComponents namespace, on top
''' of whatever AbstractRequestType contributes. CustomPage is a reference, so leaving it Nothing
''' omits its element, and no Specified flag is needed.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42")> _
Public Class SetStoreCustomPageRequestType
    Inherits AbstractRequestType

    Private customPageField As StoreCustomPageType

    Public Property CustomPage() As StoreCustomPageType
        Get
            Return Me.customPageField
        End Get
        Set(ByVal value As StoreCustomPageType)
            Me.customPageField = value
        End Set
    End Property
End Class
