' Stand-in for the MetroFramework control library, which no package registry serves. It holds
' only the types and members that Form1.Designer.vb uses, each on the plain Windows Forms
' control it styles; the Metro look itself is not drawn.

Public Enum MetroColorStyle
    Blue
End Enum

Public Enum MetroThemeStyle
    Light
End Enum

Namespace Forms
    Public Class MetroForm
        Inherits System.Windows.Forms.Form
    End Class
End Namespace

Namespace Controls
    Public Class MetroLabel
        Inherits System.Windows.Forms.Label
    End Class

    Public Class MetroButton
        Inherits System.Windows.Forms.Button

        Public Property UseSelectable As Boolean
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
    End Class

    Public Class MetroTextBox
        Inherits System.Windows.Forms.TextBox

        ''' <summary>The button a Metro text box can show at its right edge.</summary>
        Public ReadOnly Property CustomButton As New MetroButton
        Public Property UseSelectable As Boolean
        Public Property WaterMarkColor As System.Drawing.Color
        Public Property WaterMarkFont As System.Drawing.Font

        Private reportedText As String = ""

        ''' <summary>
        ''' Reports only a real change of the text. Mono's TextBox also reports one when the designer
        ''' sets Lines or SelectedText to nothing, and a Metro text box does not.
        ''' </summary>
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Text = reportedText Then Return
            reportedText = Text
            MyBase.OnTextChanged(e)
        End Sub
    End Class
End Namespace
