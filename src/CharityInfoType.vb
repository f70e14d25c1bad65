'''<summary>
'''A charity registered in the Giving Works program. Each version of a charity is identified by a unique system-generated ID.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class CharityInfoType
    
    Private nameField As String
    
    Private missionField As String
    
    ''' <summary>
    ''' Written with the xs:anyURI schema type. Nothing omits the LogoURL element.
    ''' </summary>
    Private logoURLField As String
    
    ''' <summary>
    ''' An enum field defaults to the enum's zero value. Without StatusSpecified, that default
    ''' cannot be told apart from a status that was actually set.
    ''' </summary>
    Private statusField As CharityStatusCodeType
    
    ''' <summary>
    ''' Gates serialization of Status. False leaves the Status element out, and deserializing a
    ''' document that has a Status element sets this flag to True.
    ''' </summary>
    Private statusFieldSpecified As Boolean
    
    Private searchableStringField As String
    
    ''' <summary>
    ''' Defaults to 0 when the element is missing. Check CharityRegionSpecified to tell that case
    ''' from a real region of 0.
    ''' </summary>
    Private charityRegionField As Integer
    
    ''' <summary>
    ''' Example: CharityRegion = 5 with this flag False writes no CharityRegion element; with the
    ''' flag True it writes one containing 5.
    ''' </summary>
    Private charityRegionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each integer becomes its own CharityDomain element, so {1, 3} writes two sibling
    ''' CharityDomain elements. Unlike the scalar Integer members it has no Specified flag, and
    ''' Nothing simply writes none.
    ''' </summary>
    Private charityDomainField() As Integer
    
    ''' <summary>
    ''' A plain string child element, kept separately from the id attribute stored in idField.
    ''' </summary>
    Private charityIDField As String
    
    ''' <summary>
    ''' Catch-all for unrecognized child elements, preserved across a read and a later write.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    ''' <summary>
    ''' Serialized as an id attribute on the element itself rather than as a child element.
    ''' </summary>
    Private idField As String
    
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
    Public Property Mission() As String
        Get
            Return Me.missionField
        End Get
        Set
            Me.missionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property LogoURL() As String
        Get
            Return Me.logoURLField
        End Get
        Set
            Me.logoURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Status() As CharityStatusCodeType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StatusSpecified() As Boolean
        Get
            Return Me.statusFieldSpecified
        End Get
        Set
            Me.statusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SearchableString() As String
        Get
            Return Me.searchableStringField
        End Get
        Set
            Me.searchableStringField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CharityRegion() As Integer
        Get
            Return Me.charityRegionField
        End Get
        Set
            Me.charityRegionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CharityRegionSpecified() As Boolean
        Get
            Return Me.charityRegionFieldSpecified
        End Get
        Set
            Me.charityRegionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CharityDomain")>  _
    Public Property CharityDomain() As Integer()
        Get
            Return Me.charityDomainField
        End Get
        Set
            Me.charityDomainField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CharityID() As String
        Get
            Return Me.charityIDField
        End Get
        Set
            Me.charityIDField = value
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
