Imports System.Net
Imports System.IO

Public Class InvComeço
    ''' <summary>
    ''' Read once when the form is created, so a later change to the setting does not affect this
    ''' load.
    ''' </summary>
    Dim cadastrado As Integer = My.Settings.Cadastrado
    Dim wn As String = System.Environment.GetEnvironmentVariable("windir")
    Dim c As New WebClient
    Dim fluxoTexto As StreamWriter

    Public Lines() As String

    Private Sub InvComeço_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Or evaluates both tests, and either one failing skips reading the file.
        If Dir(Application.StartupPath + "\lang.txt", FileAttribute.Normal) = "" Or My.Settings.Idioma = "" Then
            cadastrando.Show()
            NotifyIcon1.Visible = True
            Hide()
            Exit Sub
        End If

        Dim lang As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath + "\lang.txt", System.Text.Encoding.Default)
        Lines = Split(lang, vbNewLine)
        ' Any first line other than "1" or "0" falls back to "0"; an empty file splits to a single
        ' "" and lands here.
        If Lines(0) <> "1" And Lines(0) <> "0" Then
            My.Settings.Idioma = "0"
        Else
            My.Settings.Idioma = CStr(CInt(Lines(0)))
        End If
        My.Settings.Save()
        Select Case CInt(My.Settings.Idioma)
            Case 1 'Ingles
                AbrirOWelvavoToolStripMenuItem.Text = "Open QuaveNix"
                FecharToolStripMenuItem.Text = "Close QuaveNix"
                SobreToolStripMenuItem.Text = "About ..."
            Case Else 'PT-BR
        End Select

        If cadastrado = 0 Then
            cadastrando2.Show()
            NotifyIcon1.Visible = True
            Hide()
            Exit Sub
        End If
  
        Hide()
        NotifyIcon1.Visible = True
        MainForm.Show()

    End Sub

    Private Sub FecharToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FecharToolStripMenuItem.Click

        NotifyIcon1.Visible = False
        Application.Exit()
    End Sub

    Private Sub AbrirOWelvavoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirOWelvavoToolStripMenuItem.Click
        MainForm.Show()
    End Sub

    Private Sub SobreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreToolStripMenuItem.Click
        AboutBox.Show()
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        MainForm.Show()
    End Sub
End Class
