'''<summary>
'''The type that conveys information in response to a dispute.
'''</summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ebay:apis:eBLBaseComponents"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
 System.Serializable()>  _
Public Class DisputeResolutionType
    
    ''' <summary>
    ''' Enum-typed. It holds the enum's zero value whenever the element was absent on read.
    ''' </summary>
    Private disputeResolutionRecordTypeField As DisputeResolutionRecordTypeCodeType
    
    ''' <summary>
    ''' Gates DisputeResolutionRecordType. False keeps that element out of the output, and a read
    ''' that finds the element sets this flag to True.
    ''' </summary>
    Private disputeResolutionRecordTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Also enum-typed with a zero-value default, so it is meaningful only alongside its Specified
    ''' flag.
    ''' </summary>
    Private disputeResolutionReasonField As DisputeResolutionReasonCodeType
    
    ''' <summary>
    ''' Example: assigning DisputeResolutionReason without setting this flag to True writes no
    ''' DisputeResolutionReason element.
    ''' </summary>
    Private disputeResolutionReasonFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Date that defaults to the minimum date value, not Nothing, when no ResolutionTime element
    ''' was read.
    ''' </summary>
    Private resolutionTimeField As Date
    
    ''' <summary>
    ''' Must be True for ResolutionTime to be serialized as xs:dateTime. Reading a ResolutionTime
    ''' element sets it True.
    ''' </summary>
    Private resolutionTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Receives child elements that match no other member, so they are written back unchanged.
    ''' </summary>
    Private anyField() As System.Xml.XmlElement
    
    '''<remarks/>
    Public Property DisputeResolutionRecordType() As DisputeResolutionRecordTypeCodeType
        Get
            Return Me.disputeResolutionRecordTypeField
        End Get
        Set
            Me.disputeResolutionRecordTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisputeResolutionRecordTypeSpecified() As Boolean
        Get
            Return Me.disputeResolutionRecordTypeFieldSpecified
        End Get
        Set
            Me.disputeResolutionRecordTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisputeResolutionReason() As DisputeResolutionReasonCodeType
        Get
            Return Me.disputeResolutionReasonField
        End Get
        Set
            Me.disputeResolutionReasonField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DisputeResolutionReasonSpecified() As Boolean
        Get
            Return Me.disputeResolutionReasonFieldSpecified
        End Get
        Set
            Me.disputeResolutionReasonFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ResolutionTime() As Date
        Get
            Return Me.resolutionTimeField
        End Get
        Set
            Me.resolutionTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ResolutionTimeSpecified() As Boolean
        Get
            Return Me.resolutionTimeFieldSpecified
        End Get
        Set
            Me.resolutionTimeFieldSpecified = value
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
