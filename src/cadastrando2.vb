''' <summary>
''' Collects the first-run profile and prepares settings for the rest of the program. Load stores
''' the paths of the data files under StartupPath\bfiles into My.Settings and saves them, translates
''' the captions by the idioma value, and fills ComboBox1 from the lines of lang.txt after the
''' first. The four change handlers apply one shared rule, so Button1 is enabled only while both
''' text boxes and both combo boxes are non-empty. Button1 saves the profile, opens MainForm and
''' sets Cadastrado to 1 before closing, so the FormClosing handler lets the program keep running.
''' </summary>
Public Class cadastrando2

    ''' <summary>
    ''' Read once when the form instance is created; cadastrando sets and saves Idioma before it
    ''' shows this form, so the chosen value is seen here. Untyped, it is compared against 0 below,
    ''' and any other value selects English.
    ''' </summary>
    Dim idioma = My.Settings.Idioma

    Private Sub cadastrando2_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Closing while the program itself exits must not start another exit (Mono's Exit closes
        ' every open form and has no guard against that); a finished profile goes on to the main window.
        If My.Settings.Cadastrado = 0 And e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

    Private Sub cadastrando2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every path is built from StartupPath, so the data files are expected in bfiles beside
        ' the program.
        My.Settings.db1 = Application.StartupPath + "\bfiles\dbs\item_db1-1.txt"
        My.Settings.db2 = Application.StartupPath + "\bfiles\dbs\item_db1-2.txt"
        My.Settings.db22 = Application.StartupPath + "\bfiles\dbs\item_db2-2.txt"
        My.Settings.db21 = Application.StartupPath + "\bfiles\dbs\item_db2-1.txt"
        My.Settings.deletei = 0
        My.Settings.desc1 = Application.StartupPath + "\bfiles\desc1.txt"
        My.Settings.desc2 = Application.StartupPath + "\bfiles\desc2.txt"
        My.Settings.name1 = Application.StartupPath + "\bfiles\name1.txt"
        My.Settings.name2 = Application.StartupPath + "\bfiles\name2.txt"
        My.Settings.skill1 = Application.StartupPath + "\bfiles\dbs\skill_db-1.txt"
        My.Settings.skill2 = Application.StartupPath + "\bfiles\dbs\skill_db-2.txt"
        My.Settings.stree1 = Application.StartupPath + "\bfiles\dbs\skill_tree-1.txt"
        My.Settings.stree2 = Application.StartupPath + "\bfiles\dbs\skill_tree-2.txt"
        My.Settings.mob1 = Application.StartupPath + "\bfiles\dbs\mob_db-1.txt"
        My.Settings.mob2 = Application.StartupPath + "\bfiles\dbs\mob_db-2.txt"
        My.Settings.mob21 = Application.StartupPath + "\bfiles\dbs\mob_db2-1.txt"
        My.Settings.mob22 = Application.StartupPath + "\bfiles\dbs\mob_db2-2.txt"
        My.Settings.petdb1 = Application.StartupPath + "\bfiles\dbs\pet_db1.txt"
        My.Settings.petdb2 = Application.StartupPath + "\bfiles\dbs\pet_db2.txt"
        My.Settings.sdesc1 = Application.StartupPath + "\bfiles\skilldesc1.txt"
        My.Settings.sdesc2 = Application.StartupPath + "\bfiles\skilldesc2.txt"
        ' Saving here keeps the paths even if the user quits before finishing the profile.
        My.Settings.Save()
        If idioma = 0 Then
            Me.Text = "Configurações iniciais"
            Label1.Text = "Seu nome:"
            Label2.Text = "Emulador favorito:"
            Label3.Text = "Level de script:"
            Label4.Text = "Seu nick:"
            ComboBox2.Items.Add("Baixo")
            ComboBox2.Items.Add("Médio")
            ComboBox2.Items.Add("Alto")
            ComboBox2.Items.Add("Avançado")
            Button1.Text = "Continuar"
        Else
            Me.Text = "Initial settings"
            Label1.Text = "Your name:"
            Label2.Text = "Favorite emulator:"
            Label3.Text = "Scripter level:"
            Label4.Text = "Your nickname:"
            ComboBox2.Items.Add("Low")
            ComboBox2.Items.Add("Medium")
            ComboBox2.Items.Add("High")
            ComboBox2.Items.Add("Advanced")
            Button1.Text = "Continue"
        End If
        ' The first line of lang.txt is the language code; the emulator names follow, one per
        ' line, split on CR LF.
        InvComeço.Lines = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\lang.txt", System.Text.Encoding.Default), Chr(13) & Chr(10))
        ' Fewer than two lines means no emulator names after the language line; the file is then
        ' rewritten with the default list and read again.
        If InvComeço.Lines.Length < 2 Then
            Dim arquivo As New IO.StreamWriter(Application.StartupPath & "\lang.txt")
            arquivo.Write((My.Settings.Idioma & Chr(13) & Chr(10) & "Aegis" & Chr(13) & Chr(10) & "Amazon" & Chr(13) & Chr(10) & "Chaos" & Chr(13) & Chr(10) & "Cronus" & Chr(13) & Chr(10) & "eAthena" & Chr(13) & Chr(10) & "Prometheus" & Chr(13) & Chr(10) & "Venus"))
            arquivo.Close()
            InvComeço.Lines = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\lang.txt", System.Text.Encoding.Default), Chr(13) & Chr(10))
        End If
        ' Starting at 1 skips the language code; the default file gives eight lines, so indices 1
        ' to 7 add Aegis through Venus. A trailing CR LF in the file would add an empty item.
        For i = 1 To InvComeço.Lines.Length - 1
            ComboBox1.Items.Add(InvComeço.Lines(i))
        Next
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The combo boxes are read by their Text, so the stored level is the translated caption,
        ' such as "Médio" or "Medium".
        My.Settings.Nome = TextBox1.Text
        My.Settings.Emulador = ComboBox1.Text
        My.Settings.Nivel = ComboBox2.Text
        My.Settings.Nick = TextBox2.Text
        MainForm.Show()
        ' Setting Cadastrado to 1 and saving makes cadastrando open MainForm directly on the next run.
        My.Settings.Cadastrado = 1
        My.Settings.Save()
        ' Cadastrado is already 1 here, so FormClosing skips Application.Exit and MainForm stays
        ' open.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each of the four change handlers runs this same check, so the button reflects all four
    ''' fields whichever one changed last.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The two tests are exact opposites, so exactly one applies: all fields filled enables the
        ' button, any empty one disables it.
        If TextBox1.Text <> "" And TextBox2.Text <> "" And ComboBox1.Text <> "" And ComboBox2.Text <> "" Then
            Button1.Enabled = True
        End If
        If TextBox1.Text = "" Or TextBox2.Text = "" Or ComboBox1.Text = "" Or ComboBox2.Text = "" Then
            Button1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Picking a level can be the last field filled, so this reruns the same rule.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If TextBox1.Text <> "" And TextBox2.Text <> "" And ComboBox1.Text <> "" And ComboBox2.Text <> "" Then
            Button1.Enabled = True
        End If
        If TextBox1.Text = "" Or TextBox2.Text = "" Or ComboBox1.Text = "" Or ComboBox2.Text = "" Then
            Button1.Enabled = False
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If TextBox1.Text <> "" And TextBox2.Text <> "" And ComboBox1.Text <> "" And ComboBox2.Text <> "" Then
            Button1.Enabled = True
        End If
        If TextBox1.Text = "" Or TextBox2.Text = "" Or ComboBox1.Text = "" Or ComboBox2.Text = "" Then
            Button1.Enabled = False
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If TextBox1.Text <> "" And TextBox2.Text <> "" And ComboBox1.Text <> "" And ComboBox2.Text <> "" Then
            Button1.Enabled = True
        End If
        If TextBox1.Text = "" Or TextBox2.Text = "" Or ComboBox1.Text = "" Or ComboBox2.Text = "" Then
            Button1.Enabled = False
        End If
    End Sub
End Class
