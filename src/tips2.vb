''' <summary>
''' Shows one tip at a time from bfiles/tips-pt.txt or tips-en.txt (one tip a line, CRLF). The
''' box writes the start setting, which MainForm reads to show this window at start.
''' </summary>
Public Class tips2
    Dim idioma As Integer = My.Settings.Idioma
    Dim dicas() As String
    Dim atual As Integer

    Private Sub tips2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 0 selects Portuguese and any other value selects English.
        If idioma = 0 Then
            Me.Text = "Dicas"
            Button1.Text = "Próxima"
            CheckBox1.Text = "Mostrar ao iniciar"
            dicas = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/bfiles/tips-pt.txt", System.Text.Encoding.Default), vbCrLf)
        Else
            Me.Text = "Tips"
            Button1.Text = "Next"
            CheckBox1.Text = "Show at start"
            dicas = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/bfiles/tips-en.txt", System.Text.Encoding.Default), vbCrLf)
        End If
        ' The box starts unchecked, so this raises CheckedChanged only when start is not 0, which
        ' writes the same value back.
        CheckBox1.Checked = My.Settings.start <> 0
        atual = 0
        Label1.Text = dicas(atual)
    End Sub

    ''' <summary>
    ''' After the last tip the first one comes again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        atual = (atual + 1) Mod dicas.Length
        Label1.Text = dicas(atual)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            My.Settings.start = 1
        Else
            My.Settings.start = 0
        End If
        My.Settings.Save()
    End Sub
End Class
