'''<summary>
'''A type that contains information used to form a contextual search.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class ContextSearchAssetType
    
    ''' <summary>
    ''' This class has no Any member, so child elements the serializer does not recognize are
    ''' dropped rather than kept.
    ''' </summary>
    Private keywordField As String
    
    ''' <summary>
    ''' Holds a reference to another serializable type. Nothing omits the Category element instead
    ''' of writing an empty one.
    ''' </summary>
    Private categoryField As CategoryType
    
    ''' <summary>
    ''' Defaults to 0 and is written only when RankingSpecified is True.
    ''' </summary>
    Private rankingField As Integer
    
    ''' <summary>
    ''' Example: reading &lt;Ranking&gt;3&lt;/Ranking&gt; sets Ranking to 3 and this flag to True. A
    ''' document without that element leaves Ranking at 0 and the flag False.
    ''' </summary>
    Private rankingFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property Keyword() As String
        Get
            Return Me.keywordField
        End Get
        Set
            Me.keywordField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Category() As CategoryType
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Ranking() As Integer
        Get
            Return Me.rankingField
        End Get
        Set
            Me.rankingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RankingSpecified() As Boolean
        Get
            Return Me.rankingFieldSpecified
        End Get
        Set
            Me.rankingFieldSpecified = value
        End Set
    End Property
End Class
