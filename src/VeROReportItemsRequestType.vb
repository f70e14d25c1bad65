''' <summary>
''' Carries a rights owner ID and a list of items to report, serialized by XmlSerializer in the
''' eBLBaseComponents namespace, next to the AbstractRequestType members. Both members are
''' references, so either one left Nothing is omitted.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ebay:apis:eBLBaseComponents"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class VeROReportItemsRequestType
    Inherits AbstractRequestType

    Private rightsOwnerIDField As String

    Private reportItemsField() As VeROReportItemType

    Public Property RightsOwnerID() As String
        Get
            Return Me.rightsOwnerIDField
        End Get
        Set(ByVal value As String)
            Me.rightsOwnerIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as a ReportItems wrapper with one ReportItem element per entry. IsNullable False
    ''' keeps Nothing entries from being emitted as nil elements. The getter returns the stored
    ''' array, not a copy.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ReportItem", IsNullable:=False)> _
    Public Property ReportItems() As VeROReportItemType()
        Get
            Return Me.reportItemsField
        End Get
        Set(ByVal value As VeROReportItemType())
            Me.reportItemsField = value
        End Set
    End Property
End Class
