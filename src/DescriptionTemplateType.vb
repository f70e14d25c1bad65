'''<summary>
'''Information about a template from the Description Template repository.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class DescriptionTemplateType
    
    ''' <summary>
    ''' An Integer that defaults to 0, so an absent GroupID and a GroupID of 0 look the same without
    ''' GroupIDSpecified.
    ''' </summary>
    Private groupIDField As Integer
    
    ''' <summary>
    ''' Controls whether GroupID is written. The serializer finds this flag through the
    ''' GroupID-plus-Specified naming and sets it True when it reads the element.
    ''' </summary>
    Private groupIDFieldSpecified As Boolean
    
    ''' <summary>
    ''' An Integer ID, so a missing element and an ID of 0 look the same unless IDSpecified is
    ''' checked.
    ''' </summary>
    Private idField As Integer
    
    ''' <summary>
    ''' Example: after deserializing a template with &lt;ID&gt;7&lt;/ID&gt;, ID is 7 and this flag
    ''' is True. Assigning ID in code without setting this flag leaves the ID element out on output.
    ''' </summary>
    Private idFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed as xs:anyURI in the serialized schema. Nothing omits the element.
    ''' </summary>
    Private imageURLField As String
    
    Private nameField As String
    
    ''' <summary>
    ''' Held as a plain string, so any XML markup it contains is escaped as text when written rather
    ''' than inserted as child elements.
    ''' </summary>
    Private templateXMLField As String
    
    ''' <summary>
    ''' Enum-typed. Its zero value is what an absent Type element yields.
    ''' </summary>
    Private typeField As DescriptionTemplateCodeType
    
    ''' <summary>
    ''' Must be True for Type to be written. It is set to True when a read finds a Type element.
    ''' </summary>
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Keeps child elements that match no other member, so they are written back out on the next
    ''' serialization.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property GroupID() As Integer
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property GroupIDSpecified() As Boolean
        Get
            Return Me.groupIDFieldSpecified
        End Get
        Set
            Me.groupIDFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ID() As Integer
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property IDSpecified() As Boolean
        Get
            Return Me.idFieldSpecified
        End Get
        Set
            Me.idFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property ImageURL() As String
        Get
            Return Me.imageURLField
        End Get
        Set
            Me.imageURLField = value
        End Set
    End Property
    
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
    Public Property TemplateXML() As String
        Get
            Return Me.templateXMLField
        End Get
        Set
            Me.templateXMLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Type() As DescriptionTemplateCodeType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TypeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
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
