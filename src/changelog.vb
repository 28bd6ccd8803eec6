' Shows the contents of changelog.txt from the startup folder inside MainForm, sets captions for
' Idioma values 0 or 1 when it loads, and closes from the button.
Option Strict On
Option Explicit On


Public Class Changelog

    Dim idioma As Integer = CInt(My.Settings.Idioma)

    Private Sub Cancel_Button_Click(sender As Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub Changelog_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MainForm

        ' Any other Idioma value leaves the designer captions unchanged.
        Select Case idioma
            Case 0
                Me.Text = "QuaveNix - ChangeLog"
                Cancel_Button.Text = "Fechar"
            Case 1
                Me.Text = "QuaveNix - ChangeLog"
                Cancel_Button.Text = "Close"
        End Select

        ' A missing or unreadable file only shows the error message, and the form stays open.
        Try
            Dim texto As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/changelog.txt", System.Text.Encoding.Default)
            ch.Text = texto
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
