' Stand-in for the third-party ColorRichTextBox control (not served by any registry).
Imports System.Drawing
Imports System.Windows.Forms

Namespace ColorRichTextBox
    Public Class clsColorRichTextBoxSchema
        Public Keywords As String()
        Public KeywordFont As Font
        Public NormalFont As Font
        Public LineCommentFont As Font
        Public NormalColor As Color
        Public KeywordColor As Color
        Public LineCommentColor As Color
        Public StringColor As Color
        Public LineComment As String
    End Class

    Public Class clsColorRichTextBox
        Public ColorSchema As New clsColorRichTextBoxSchema
        Public Sub New(ByVal box As RichTextBox)
        End Sub
    End Class
End Namespace
