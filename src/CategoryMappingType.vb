'''<summary>
'''Maps a previous category ID to the current category ID.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class CategoryMappingType
    
    ''' <summary>
    ''' Holds child elements that match no other member. oldID and id are attributes, so they never
    ''' end up here.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Written as an oldID attribute on the element's start tag rather than as a child element.
    ''' Nothing omits the attribute.
    ''' </summary>
    Private oldIDField As String
    
    ''' <summary>
    ''' Also written as an attribute. Together with oldID, one instance maps a single earlier ID to
    ''' the current one. Both values are stored exactly as assigned.
    ''' </summary>
    Private idField As String
    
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property oldID() As String
        Get
            Return Me.oldIDField
        End Get
        Set
            Me.oldIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
End Class
