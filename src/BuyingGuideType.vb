'''<summary>
'''A <b>Buying Guide</b> entry that provides helpful advice about products.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class BuyingGuideType
    
    Private nameField As String
    
    ''' <summary>
    ''' Serialized with the xs:anyURI schema type. Nothing leaves the URL element out.
    ''' </summary>
    Private uRLField As String
    
    Private categoryIDField As String
    
    ''' <summary>
    ''' This is a value type, so it reads 0 when the element was absent. Only
    ''' ProductFinderIDSpecified tells a real 0 apart from a missing value.
    ''' </summary>
    Private productFinderIDField As Integer
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with ProductFinderID through the Specified suffix. When the
    ''' flag is False the ProductFinderID element is not written, and reading a document that
    ''' contains that element sets the flag to True. Example: setting ProductFinderID to 42 alone
    ''' writes nothing; also setting this flag to True writes the element containing 42.
    ''' </summary>
    Private productFinderIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' Collects child elements that are bound to no other property and writes them back out on
    ''' serialization.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CategoryID() As String
        Get
            Return Me.categoryIDField
        End Get
        Set
            Me.categoryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProductFinderID() As Integer
        Get
            Return Me.productFinderIDField
        End Get
        Set
            Me.productFinderIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProductFinderIDSpecified() As Boolean
        Get
            Return Me.productFinderIDFieldSpecified
        End Get
        Set
            Me.productFinderIDFieldSpecified = value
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
