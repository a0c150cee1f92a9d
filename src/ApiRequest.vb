'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ApiRequest
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ApiResponse
    
    ''' <summary>
    ''' Backing store for Result, shared by the derived response types, which declare no members of
    ''' their own here. XmlSerializer fills it through the public property setter when a reply is
    ''' read.
    ''' </summary>
    Private resultField As ApiResult
    
    ''' <summary>
    ''' The outcome the service reports with every reply. A reply without the Result element
    ''' leaves this Nothing.
    ''' </summary>
    Public Property Result() As ApiResult
        Get
            ' Returns the stored reference itself, so any change a caller makes to the returned
            ' ApiResult shows through this response.
            Return Me.resultField
        End Get
        Set
            ' Nothing is checked here: assigning Nothing is accepted and clears any outcome read
            ' earlier.
            Me.resultField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.exigo.com/")>  _
Partial Public Class ApiResult
End Class
