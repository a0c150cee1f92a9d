'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class SetQualificationOverrideRequest
    Inherits ApiRequest
    
    ''' <summary>
    ''' The fields are typed as the same fields of GetQualificationOverrideResponse. Only the
    ''' period fields are nullable, and they are sent as xsi:nil when Nothing.
    ''' </summary>
    Private customerIDField As Integer
    
    Private overrideIDField As Integer
    
    Private qualifiesField As Boolean
    
    Private periodTypeField As System.Nullable(Of Integer)
    
    Private startPeriodIDField As System.Nullable(Of Integer)
    
    Private endPeriodIDField As System.Nullable(Of Integer)
    
    Private amountField As Decimal
    
    '''<remarks/>
    Public Property CustomerID() As Integer
        Get
            Return Me.customerIDField
        End Get
        Set
            ' Setters only store the value and check no range, so a zero or negative ID is sent
            ' exactly as given.
            Me.customerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OverrideID() As Integer
        Get
            Return Me.overrideIDField
        End Get
        Set
            Me.overrideIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Qualifies() As Boolean
        Get
            Return Me.qualifiesField
        End Get
        Set
            Me.qualifiesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PeriodType() As System.Nullable(Of Integer)
        Get
            Return Me.periodTypeField
        End Get
        Set
            Me.periodTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StartPeriodID() As System.Nullable(Of Integer)
        Get
            Return Me.startPeriodIDField
        End Get
        Set
            ' Each period field is set and sent on its own; nothing in the class relates
            ' StartPeriodID to EndPeriodID.
            Me.startPeriodIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property EndPeriodID() As System.Nullable(Of Integer)
        Get
            Return Me.endPeriodIDField
        End Get
        Set
            Me.endPeriodIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class SetQualificationOverrideResponse
    Inherits ApiResponse
End Class
