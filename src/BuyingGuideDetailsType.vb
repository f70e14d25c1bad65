'''<summary>
'''The buying guides and the buying guide hub.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class BuyingGuideDetailsType
    
    ''' <summary>
    ''' Written as one BuyingGuide element per array entry, with no wrapping element, because
    ''' XmlElementAttribute names the item element directly. A Nothing or empty array writes no
    ''' BuyingGuide elements at all.
    ''' </summary>
    Private buyingGuideField() As BuyingGuideType
    
    ''' <summary>
    ''' Emitted with xs:anyURI as its schema type. A Nothing value means no BuyingGuideHub element
    ''' is written.
    ''' </summary>
    Private buyingGuideHubField As String
    
    ''' <summary>
    ''' Receives every child element the serializer cannot match to another member, so unknown
    ''' elements survive a read followed by a write.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BuyingGuide")>  _
    Public Property BuyingGuide() As BuyingGuideType()
        Get
            ' Hands back the stored array itself, so changing its entries changes this object's
            ' content.
            Return Me.buyingGuideField
        End Get
        Set
            Me.buyingGuideField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property BuyingGuideHub() As String
        Get
            Return Me.buyingGuideHubField
        End Get
        Set
            Me.buyingGuideHubField = value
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
