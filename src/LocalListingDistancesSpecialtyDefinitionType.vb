'''<summary>
'''Defines the local listing distances feature for specialty subscriptions.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class LocalListingDistancesSpecialtyDefinitionType
    
    ''' <summary>
    ''' No typed members exist here, so all child elements are captured in this array. Assigning
    ''' Nothing leaves the serialized element empty.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Returns the same array instance that is stored, so changes to its items change what
            ' gets written.
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class
