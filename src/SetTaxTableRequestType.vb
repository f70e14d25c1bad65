''' <summary>
''' Carries a tax table as an array of TaxJurisdictionType, serialized by XmlSerializer in the
''' eBLBaseComponents namespace next to the AbstractRequestType members.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class SetTaxTableRequestType
    Inherits AbstractRequestType

    Private taxTableField() As TaxJurisdictionType

    ''' <summary>
    ''' Serialized as a TaxTable wrapper with one TaxJurisdiction element per entry. Nothing omits
    ''' the wrapper, and an empty array writes an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("TaxJurisdiction", IsNullable:=False)> _
    Public Property TaxTable() As TaxJurisdictionType()
        Get
            Return Me.taxTableField
        End Get
        Set(ByVal value As TaxJurisdictionType())
            Me.taxTableField = value
        End Set
    End Property
End Class
