'''<summary>
'''Defines the local listing distances feature for regular subscriptions.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class LocalListingDistancesRegularDefinitionType
    
    ''' <summary>
    ''' With only this catch-all member, the whole content of the element is held as raw XmlElement
    ''' objects and written back from them.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyElementAttribute()>  _
    Public Property Any() As System.Xml.XmlElement()
        Get
            ' Hands out the array itself rather than a copy, so edits to its entries show up on
            ' the next serialization.
            Return Me.anyField
        End Get
        Set
            Me.anyField = value
        End Set
    End Property
End Class
