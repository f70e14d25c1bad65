'''<summary>
'''Defines the local listing distances feature for non-subscription listings.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class LocalListingDistancesNonSubscriptionDefinitionType
    
    ''' <summary>
    ''' The class has no named members, so every child element found when reading lands in this
    ''' array. A Nothing or empty array yields an element with no children.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Returns the stored array reference, so callers that edit its entries edit this
            ' object's content.
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class
