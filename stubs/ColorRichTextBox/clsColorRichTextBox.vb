' Stand-in for the third-party ColorRichTextBox control (not served by any registry).
' It colours a RichTextBox whenever its text changes: whole-word keywords, double-quoted strings
' and line comments, with the schema read at that time.
Imports System.Drawing
Imports System.Reflection
Imports System.Runtime.CompilerServices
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
        ' The newest wrapper of each box does the colouring; older ones let go of the box.
        Private Shared ReadOnly newest As New ConditionalWeakTable(Of RichTextBox, clsColorRichTextBox)
        Private WithEvents box As RichTextBox
        Private busy As Boolean

        Public Sub New(ByVal box As RichTextBox)
            Me.box = box
            SyncLock newest
                newest.Remove(box)
                newest.Add(box, Me)
            End SyncLock
        End Sub

        Private Sub box_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles box.TextChanged
            Dim latest As clsColorRichTextBox = Nothing
            If newest.TryGetValue(box, latest) AndAlso latest IsNot Me Then
                box = Nothing
                Exit Sub
            End If
            If busy Then Exit Sub
            busy = True
            Try
                Colorize()
            Finally
                busy = False
            End Try
        End Sub

        Private Sub Colorize()
            Dim s = ColorSchema
            Dim text = box.Text
            Dim selStart = box.SelectionStart, selLength = box.SelectionLength
            Paint(0, text.Length, s.NormalColor, s.NormalFont)
            Dim words As New HashSet(Of String)
            If s.Keywords IsNot Nothing Then
                For Each k In s.Keywords
                    If Not String.IsNullOrEmpty(k) Then words.Add(k.Trim())
                Next
            End If
            Dim i = 0
            While i < text.Length
                Dim j = i + 1
                If Not String.IsNullOrEmpty(s.LineComment) AndAlso String.CompareOrdinal(text, i, s.LineComment, 0, s.LineComment.Length) = 0 Then
                    j = LineEnd(text, i)
                    Paint(i, j - i, s.LineCommentColor, s.LineCommentFont)
                ElseIf text(i) = """"c Then
                    j = text.IndexOf(""""c, i + 1)
                    j = If(j < 0 OrElse j > LineEnd(text, i), LineEnd(text, i), j + 1)
                    Paint(i, j - i, s.StringColor, s.NormalFont)
                ElseIf IsWordChar(text(i)) Then
                    While j < text.Length AndAlso IsWordChar(text(j))
                        j += 1
                    End While
                    If words.Contains(text.Substring(i, j - i)) Then Paint(i, j - i, s.KeywordColor, s.KeywordFont)
                End If
                i = j
            End While
            Streamline()
            box.Select(selStart, selLength)
        End Sub

        ' Mono leaves an empty style run at each end of every restyled range; one left past a line
        ' end takes a click's caret there, and text typed there breaks the lines for SaveFile and
        ' Undo. Mono's own Line.Streamline drops the empty runs and joins equal ones.
        Private Sub Streamline()
            Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance
            ' .NET keeps no such document and needs no mend.
            Dim field = GetType(TextBoxBase).GetField("document", Hidden)
            If field Is Nothing Then Exit Sub
            Dim doc = field.GetValue(box)
            Dim lines = doc.GetType().GetProperty("Lines", Hidden).GetValue(doc)
            Dim getLine = doc.GetType().GetMethod("GetLine", Hidden)
            Dim lineStreamline = getLine.ReturnType.GetMethod("Streamline", Hidden)
            For n = 1 To lines
                lineStreamline.Invoke(getLine.Invoke(doc, {n}), {lines})
            Next
        End Sub

        Private Sub Paint(ByVal start As Integer, ByVal length As Integer, ByVal c As Color, ByVal f As Font)
            If length <= 0 Then Exit Sub
            box.Select(start, length)
            box.SelectionColor = If(c.IsEmpty, box.ForeColor, c)
            box.SelectionFont = If(f, box.Font)
        End Sub

        Private Shared Function LineEnd(ByVal text As String, ByVal i As Integer) As Integer
            Dim j = text.IndexOfAny(New Char() {ControlChars.Cr, ControlChars.Lf}, i)
            Return If(j < 0, text.Length, j)
        End Function

        Private Shared Function IsWordChar(ByVal c As Char) As Boolean
            Return Char.IsLetterOrDigit(c) OrElse c = "_"c
        End Function
    End Class
End Namespace
