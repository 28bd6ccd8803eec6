''' <summary>
''' Startup language picker that writes lang.txt, then opens cadastrando2 or MainForm.
''' </summary>
Public Class cadastrando

    ''' <summary>
    ''' Hiding in Button1_Click rather than closing keeps this handler from calling Application.Exit
    ''' while the next window is open.
    ''' </summary>
    Private Sub cadastrando_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing while the program itself exits must not start another exit (Mono's Exit closes
        ' every open form and has no guard against that).
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

    ''' <summary>
    ''' The two item texts are the exact strings compared in the other handlers, so renaming one
    ''' here means renaming it there too.
    ''' </summary>
    Private Sub cadastrando_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("Português")
        ComboBox1.Items.Add("English")
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Button1.Enabled = True
        ' Any text other than the two names leaves Button1 disabled; otherwise the button's
        ' caption follows the chosen language.
        If ComboBox1.Text <> "Português" And ComboBox1.Text <> "English" Then
            Button1.Enabled = False
            Exit Sub
        Else
            If ComboBox1.Text = "Português" Then
                Button1.Text = "Continuar"
            Else
                Button1.Text = "Continue"
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Anything but Portuguese falls to the English branch, which gives Idioma 0 for Portuguese
        ' and 1 for English; answering No returns with nothing saved, so the user can pick again.
        If ComboBox1.Text = "Português" Then
            If MsgBox("Idioma escolhido: Português" & Chr(13) & Chr(10) & "Está correto ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            Else
                My.Settings.Idioma = 0
            End If
        Else
            If MsgBox("Selected language: English" & Chr(13) & Chr(10) & " Is correct ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            Else
                My.Settings.Idioma = 1
            End If
        End If
        My.Settings.Save()
        ' The writer replaces lang.txt: the first line holds Idioma and the next seven the
        ' emulator names that cadastrando2 lists, e.g. English gives "1" followed by Aegis through
        ' Venus.
        Dim arquivo As New IO.StreamWriter(Application.StartupPath & "\lang.txt")
        arquivo.Write((My.Settings.Idioma & Chr(13) & Chr(10) & "Aegis" & Chr(13) & Chr(10) & "Amazon" & Chr(13) & Chr(10) & "Chaos" & Chr(13) & Chr(10) & "Cronus" & Chr(13) & Chr(10) & "eAthena" & Chr(13) & Chr(10) & "Prometheus" & Chr(13) & Chr(10) & "Venus"))
        arquivo.Close()
        ' Cadastrado is 0 until cadastrando2 saves the profile; afterwards this goes straight to
        ' MainForm.
        If My.Settings.Cadastrado = 0 Then
            ' The file is already written, so cadastrando2's Load finds the emulator list when
            ' Show loads the form.
            cadastrando2.Show()
            InvComeço.Lines = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\lang.txt", System.Text.Encoding.Default), Chr(13) & Chr(10))
        Else
            MainForm.Show()
            InvComeço.Lines = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\lang.txt", System.Text.Encoding.Default), Chr(13) & Chr(10))
        End If
        Me.Hide()
    End Sub

End Class
