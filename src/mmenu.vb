' Runs the main menu form that sits inside MainForm: it greets the user, edits saved preferences,
' and collects the fields of a new NPC before opening the event or shop editor. Entering the
' options tab fills its boxes from My.Settings and lang.txt, and Button1 writes them back; a
' language change also rewrites lang.txt and reopens MainForm. On the new NPC tab, the slider, the
' sprite box and the "not in the list" box drive each other through their events and the shared
' flag tem, and they pick the preview picture. Button2 copies the boxes into public fields, then
' shows an editor that reads them.
Imports System.IO

Partial Public Class mmenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' GroupBox7, TextBox76 and TextBox77 hold the automatic backup intervals in seconds. CheckBox2
    ''' and CheckBox3 switch the event and shop backups on or off.
    ''' </summary>
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Set to 1 while the "not in the list" box is ticked. The sprite box handler then shows only
    ''' the no-image picture and stops syncing the slider.
    ''' </summary>
    Dim tem As Integer
    ''' <summary>
    ''' The new NPC's fields, read by the event and shop editors' headers.
    ''' </summary>
    Public nome, mapa, x, y, pos, sprite, autor, desc, versao, coments As String
    ''' <summary>
    ''' edits = 1 makes shopeditor reopen file2 through the shop reader.
    ''' </summary>
    Public file2 As String
    Public edits As Integer
    Public shop As StreamReader

    Private Sub mmenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the menu inside MainForm. Button1 closes and reshows MainForm when the language
        ' changes.
        Me.MdiParent = MainForm
        If idioma = 0 Then
            Me.Text = "Menu principal"
            If Hour(Now) < 13 Then
                GroupBox1.Text = "Bom dia " & My.Settings.Nome
            End If
            ' The ranges overlap at hour 12, so noon first gets the morning text and then the
            ' afternoon text. For example, at 12:30 the group box reads the afternoon greeting.
            If Hour(Now) >= 12 And Hour(Now) < 18 Then
                GroupBox1.Text = "Boa tarde " & My.Settings.Nome
            End If
            If Hour(Now) >= 18 Then
                GroupBox1.Text = "Boa Noite " & My.Settings.Nome
            End If
        Else
            Me.Text = "Main Menu"
            If Hour(Now) < 13 Then
                GroupBox1.Text = "Good moorning " & My.Settings.Nome
            End If
            If Hour(Now) >= 12 And Hour(Now) < 18 Then
                GroupBox1.Text = "Good Evening " & My.Settings.Nome
            End If
            If Hour(Now) >= 18 Then
                GroupBox1.Text = "Good night " & My.Settings.Nome
            End If
        End If
        If idioma = 0 Then
            TabControl1.TabPages.Item(0).Text = "Novo Npc"
            TabControl1.TabPages.Item(2).Text = "Acesso DB MySql"
            TabControl1.TabPages.Item(3).Text = "Configurações"
            TabControl1.TabPages.Item(4).Text = "Arquivos"
            TabControl1.TabPages.Item(1).Text = "Opções de Edição"
        Else
            TabControl1.TabPages.Item(0).Text = "New Npc"
            TabControl1.TabPages.Item(2).Text = "MySql DB Acess"
            TabControl1.TabPages.Item(3).Text = "Options"
            TabControl1.TabPages.Item(4).Text = "Files"
            TabControl1.TabPages.Item(1).Text = "Edit Options"
        End If
        ' The slider spans 0 to 910, which is the same upper bound the sprite box handler clamps
        ' to.
        TrackBar1.Minimum = 0 : TrackBar1.Maximum = 910
    End Sub
    Private Sub TabPage3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Enter
        ' Reread on every entry to the tab, so any edit to lang.txt shows up without restarting.
        InvComeço.Lines = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\lang.txt", System.Text.Encoding.Default), vbNewLine)
        PictureBox1.Image = Image.FromFile(Application.StartupPath & "/imgs/Coelho-1.gif")
        ' Clearing first keeps repeated visits to the tab from adding the same items again.
        ComboBox1.Items.Clear() : ComboBox2.Items.Clear() : ComboBox3.Items.Clear()
        For contar As Integer = 1 To InvComeço.Lines.Length - 1
            ComboBox1.Items.Add(InvComeço.Lines(contar))
        Next
        If idioma = 0 Then
            ComboBox2.Items.Add("Baixo")
            ComboBox2.Items.Add("Médio")
            ComboBox2.Items.Add("Alto")
            ComboBox2.Items.Add("Avançado")
            ComboBox3.Items.Add("Português")
            ComboBox3.Items.Add("Inglês")
            Label58.Text = "de Npcs de Evento:"
            Label59.Text = "de Npcs de Shop:"
            CheckBox2.Text = "Usar Backup de Evento"
            CheckBox3.Text = "Usar Backup de Shop"
        Else
            GroupBox7.Text = "Auto-Back (seconds)"
            ComboBox2.Items.Add("Low")
            ComboBox2.Items.Add("Medium")
            ComboBox2.Items.Add("High")
            ComboBox2.Items.Add("Advanced")
            ComboBox3.Items.Add("Portuguese")
            ComboBox3.Items.Add("English")
            Label1.Text = "Your name"
            Label2.Text = "Your Nickname:"
            Label3.Text = "Favorite Emulator:"
            Label4.Text = "Scripter level:"
            Label5.Text = "Language:"
            Button1.Text = "Save"
            Button7.Text = "Other Confs."
        End If
        TextBox1.Text = My.Settings.Nome
        TextBox2.Text = My.Settings.Nick
        ComboBox1.Text = My.Settings.Emulador
        ' The saved level text is shown as stored first. The blocks below swap it for the same
        ' level in the current language when it was saved in the other one; for example, "Médio"
        ' saved and English chosen shows "Medium".
        ComboBox2.Text = My.Settings.Nivel
        If My.Settings.bksable = 1 Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        If My.Settings.bkaeble = 1 Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If My.Settings.Nivel = "Baixo" And idioma = 1 Then
            ComboBox2.Text = "Low"
        ElseIf My.Settings.Nivel = "Médio" And idioma = 1 Then
            ComboBox2.Text = "Medium"
        ElseIf My.Settings.Nivel = "Alto" And idioma = 1 Then
            ComboBox2.Text = "High"
        ElseIf My.Settings.Nivel = "Avançado" And idioma = 1 Then
            ComboBox2.Text = "Advanced"
        End If
        If My.Settings.Nivel = "Low" And idioma = 0 Then
            ComboBox2.Text = "Baixo"
        ElseIf My.Settings.Nivel = "Medium" And idioma = 0 Then
            ComboBox2.Text = "Médio"
        ElseIf My.Settings.Nivel = "High" And idioma = 0 Then
            ComboBox2.Text = "Alto"
        ElseIf My.Settings.Nivel = "Advanced" And idioma = 0 Then
            ComboBox2.Text = "Avançado"
        End If
        If idioma = 0 Then
            ComboBox3.Text = "Português"
        Else
            ComboBox3.Text = "English"
        End If
        ' The intervals are stored in milliseconds and shown in seconds, so a stored 30000 appears
        ' as 30.
        TextBox76.Text = My.Settings.bkevent / 1000 : TextBox77.Text = My.Settings.bkshop / 1000
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The backup intervals must be numbers, or nothing is saved.
        If Not IsNumeric(TextBox76.Text) Or Not IsNumeric(TextBox77.Text) Then
            If idioma = 0 Then MsgBox("Apenas números") Else MsgBox("Only Numbers")
            Exit Sub
        End If
        If idioma = 0 Then
            If MsgBox("Salvar novas informações ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            Else
                My.Settings.Nome = TextBox1.Text
                My.Settings.Nick = TextBox2.Text
                My.Settings.Emulador = ComboBox1.Text
                My.Settings.Nivel = ComboBox2.Text
                ' Seconds typed by the user are stored as milliseconds, so 30 becomes 30000.
                My.Settings.bkevent = CInt(TextBox76.Text) * 1000
                My.Settings.bkshop = CInt(TextBox77.Text) * 1000
                ' CheckBox3 is the shop backup and maps to bksable. CheckBox2 is the event backup
                ' and maps to bkaeble.
                If CheckBox3.Checked = True Then
                    My.Settings.bksable = 1
                Else
                    My.Settings.bksable = 0
                End If
                If CheckBox2.Checked = True Then
                    My.Settings.bkaeble = 1
                Else
                    My.Settings.bkaeble = 0
                End If
                ' Only picking the other language rewrites lang.txt and closes MainForm, then shows it
                ' again. Picking the current language just saves.
                If ComboBox3.Text = "Inglês" Then
                    My.Settings.Idioma = 1
                    My.Settings.Save()
                    Dim cee As New StreamWriter(Application.StartupPath & "\lang.txt")
                    ' The file layout is the language number on the first line, then one emulator
                    ' name per line. This is the layout TabPage3_Enter reads back.
                    cee.Write(My.Settings.Idioma & vbNewLine & "Aegis" & vbNewLine & "Amazon" & vbNewLine & "Chaos" & vbNewLine & "Cronus" & vbNewLine & "Prometheus")
                    cee.Close()
                    MainForm.Close()
                    MainForm.Show() : Me.Close()
                End If
                ' When the language is unchanged, this is the only save on that path.
                My.Settings.Save()
            End If
        Else
            If MsgBox("Save new informations ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            Else
                My.Settings.Nome = TextBox1.Text
                My.Settings.Nick = TextBox2.Text
                My.Settings.Emulador = ComboBox1.Text
                My.Settings.Nivel = ComboBox2.Text
                My.Settings.bkevent = CInt(TextBox76.Text) * 1000
                My.Settings.bkshop = CInt(TextBox77.Text) * 1000
                If CheckBox3.Checked = True Then
                    My.Settings.bksable = 1
                Else
                    My.Settings.bksable = 0
                End If
                If CheckBox2.Checked = True Then
                    My.Settings.bkaeble = 1
                Else
                    My.Settings.bkaeble = 0
                End If
                ' This mirrors the Portuguese branch: picking Portuguese here sets idioma to 0 and
                ' rewrites lang.txt the same way.
                If ComboBox3.Text = "Portuguese" Then
                    My.Settings.Idioma = 0
                    My.Settings.Save()
                    Dim cf As New StreamWriter(Application.StartupPath & "\lang.txt")
                    cf.Write(My.Settings.Idioma & vbNewLine & "Aegis" & vbNewLine & "Amazon" & vbNewLine & "Chaos" & vbNewLine & "Cronus" & vbNewLine & "Prometheus")
                    cf.Close()
                    MainForm.Close()
                    MainForm.Show() : Me.Close()
                End If
                My.Settings.Save()
            End If
        End If
    End Sub

    Private Sub TabPage1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        ComboBox4.Items.Clear()
        ' Assigning the text fires TextBox7_TextChanged, which already syncs the slider and the
        ' picture to 46. The two lines after it set the same state directly.
        TextBox7.Text = 46
        TrackBar1.Value = 46
        PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/46.gif")
        RadioButton7.Checked = True
        If idioma = 0 Then
            Label6.Text = "Nome:"
            Label9.Text = "Tipo de Npc:"
            GroupBox3.Text = "Localização"
            GroupBox4.Text = "Posição"
            GroupBox5.Text = "Aparência"
            Label7.Text = "Mapa:"
            Label8.Text = "Coordenada X:"
            Label10.Text = "Coordenada Y:"
            ComboBox4.Items.Add("Npc De Evento")
            ComboBox4.Items.Add("Npc De Shop")
            ' Selecting item 0 fires SelectedIndexChanged, so NpcBox_TextChanged recomputes
            ' whether Button2 is enabled.
            ComboBox4.SelectedItem = ComboBox4.Items(0)
            CheckBox1.Text = "Não está na lista"
            Label12.Text = "Autor:"
            Label13.Text = "Versão:"
            Label14.Text = "Descrição:"
            Label15.Text = "Comentários:"
            Button2.Text = "Criar!"
            Button3.Text = "Limpar tudo!"
        Else
            GroupBox2.Text = "Main"
            Label6.Text = "Name:"
            Label9.Text = "Npc Type:"
            GroupBox3.Text = "Location"
            GroupBox4.Text = "Position"
            GroupBox5.Text = "Appearance"
            Label7.Text = "Map:"
            Label8.Text = "Coordinate X:"
            Label10.Text = "Coordinate Y:"
            ComboBox4.Items.Add("Event Npc")
            ComboBox4.Items.Add("Shop Npc")
            ComboBox4.SelectedItem = ComboBox4.Items(0)
            CheckBox1.Text = "It isn't in the list"
            Label12.Text = "Author:"
            Label13.Text = "Version:"
            Label14.Text = "Description:"
            Label15.Text = "Comments:"
            Button2.Text = "Create!"
            Button3.Text = "Erase All!"
        End If
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' This check runs before TextBox7 takes the new slider value. The TextChanged event raised
        ' at the next step evaluates it again with the updated text.
        If ComboBox4.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" And TextBox5.Text <> "" And TextBox6.Text <> "" And TextBox7.Text <> "" And TextBox8.Text <> "" Then
            Button2.Enabled = True
        End If
        If ComboBox4.Text = "" Or TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text = "" Or TextBox6.Text = "" Or TextBox7.Text = "" Or TextBox8.Text = "" Then
            Button2.Enabled = False
        End If
        ' Setting the text also runs TextBox7_TextChanged, so the same remapping and picture
        ' loading happen there too.
        TextBox7.Text = TrackBar1.Value
        ' Sprites 104 and 111 always show the no-image picture, even when a gif for that number
        ' exists.
        If TrackBar1.Value = 104 Or TrackBar1.Value = 111 Then
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/No-IMG.gif")
        Else
            ' The slider skips the band between 125 and 700. Moving up from 125 to 126 lands on
            ' 700, and moving down from 700 to 699 lands on 125.
            If TrackBar1.Value > 125 And TrackBar1.Value < 400 Then
                TrackBar1.Value = 700
                TextBox7.Text = TrackBar1.Value
            End If
            If TrackBar1.Value > 400 And TrackBar1.Value < 700 Then
                TrackBar1.Value = 125
                TextBox7.Text = TrackBar1.Value
            End If
            ' When no gif exists for the number, the no-image picture is shown and the handler
            ' stops.
            If File.Exists(Application.StartupPath & "/npc/" & TrackBar1.Value & ".gif") = True Or File.Exists(Application.StartupPath & "/npc/" & TextBox7.Text & ".gif") = True Then
            Else
                PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/No-IMG.gif")
                Exit Sub
            End If
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/" & TrackBar1.Value & ".gif")
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        If ComboBox4.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" And TextBox5.Text <> "" And TextBox6.Text <> "" And TextBox7.Text <> "" And TextBox8.Text <> "" Then
            Button2.Enabled = True
        End If
        If ComboBox4.Text = "" Or TextBox3.Text = "" Or TextBox4.Text = "" Or TextBox5.Text = "" Or TextBox6.Text = "" Or TextBox7.Text = "" Or TextBox8.Text = "" Then
            Button2.Enabled = False
        End If
        ' A non-numeric entry is reset to 46. That assignment re-enters this handler with "46",
        ' and the outer call then continues using the new text.
        If IsNumeric(TextBox7.Text) = False Then
            If idioma = 0 Then
                MsgBox("Apenas números")
                TrackBar1.Value = 46
                TextBox7.Text = 46
                PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/46.gif")
            Else
                MsgBox("Only Numbers")
                TrackBar1.Value = 46
                TextBox7.Text = 46
                PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/46.gif")
            End If
        End If
        ' The text is converted to a number for these comparisons. For example, typing 200 sets
        ' the slider to 700 and rewrites the text, which re-runs the handler and loads 700.gif.
        If TextBox7.Text > 125 And TextBox7.Text < 400 Then
            TrackBar1.Value = 700
            TextBox7.Text = TrackBar1.Value
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/" & TrackBar1.Value & ".gif")
        End If
        If TextBox7.Text > 400 And TextBox7.Text < 700 Then
            TrackBar1.Value = 125
            TextBox7.Text = TrackBar1.Value
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/" & TrackBar1.Value & ".gif")
        End If

        ' The band remapping above still applies while tem is 1. The clamping and slider sync
        ' below are skipped.
        If tem = 1 Then
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/No-IMG.gif")
            Exit Sub
        End If
        ' Values above 906 are raised to the slider maximum, so typing 907 ends up as 910.
        If TrackBar1.Value > 910 Or TextBox7.Text > 906 Then
            TrackBar1.Value = 910
            TextBox7.Text = 910
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/" & TrackBar1.Value & ".gif")
        ElseIf TextBox7.Text < 0 Then
            ' A negative number is raised to 0, the slider's minimum; the Text assignment runs
            ' this handler again with it.
            TextBox7.Text = 0
        Else
            ' At this point the text is a number between 0 and 906, so it fits the slider range.
            TrackBar1.Value = TextBox7.Text
            If TrackBar1.Value = 104 Or TrackBar1.Value = 111 Then
                PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/No-IMG.gif")
            Else
                ' Both checks name the same file, because the text and the slider value are equal
                ' here.
                If File.Exists(Application.StartupPath & "/npc/" & TrackBar1.Value & ".gif") = True Or File.Exists(Application.StartupPath & "/npc/" & TextBox7.Text & ".gif") = True Then
                    PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/" & TrackBar1.Value & ".gif")
                Else
                    PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/No-IMG.gif")
                    Exit Sub
                End If

            End If
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' tem is flipped on each change rather than read from Checked. It therefore follows the
        ' box as long as both start at 0 and unticked.
        If tem = 0 Then
            tem = 1 : TrackBar1.Enabled = False
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/No-IMG.gif")
        Else
            tem = 0 : TrackBar1.Enabled = True
            ' Resetting the text re-runs TextBox7_TextChanged, now with tem at 0, so the slider
            ' and the picture resync to 46.
            TrackBar1.Value = 46 : TextBox7.Text = 46
            PictureBox2.Image = Image.FromFile(Application.StartupPath & "/npc/46.gif")
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' TextBox8 becomes the NPC's position when Button2 copies it into pos, so this also counts
        ' toward enabling Button2. Label11 shows the matching symbol next to it.
        TextBox8.Text = "4"
        Label11.Text = "\"
    End Sub

    ''' <summary>
    ''' The other NPC boxes keep Button2 to the same rule as the sprite box: it is enabled only
    ''' while all seven fields are non-empty.
    ''' </summary>
    Private Sub NpcBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox5.TextChanged, TextBox6.TextChanged, TextBox8.TextChanged
        Button2.Enabled = ComboBox4.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" And TextBox5.Text <> "" And TextBox6.Text <> "" And TextBox7.Text <> "" And TextBox8.Text <> ""
    End Sub

    ''' <summary>
    ''' Copies the boxes into the fields the editors read, then opens the editor of the chosen
    ''' type: item 0 the event editor with a new header, item 1 a new shop.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Everything is copied as text, and the editors read these public fields once they are
        ' shown. Pressing the button again overwrites them.
        nome = TextBox3.Text : mapa = TextBox4.Text : x = TextBox5.Text : y = TextBox6.Text
        sprite = TextBox7.Text : pos = TextBox8.Text
        autor = TextBox9.Text : versao = TextBox10.Text : desc = TextBox11.Text : coments = TextBox20.Text
        ' Any other index, including -1 when nothing is selected, opens no editor.
        If ComboBox4.SelectedIndex = 0 Then
            eventn.editando = 0
            eventn.Show()
        ElseIf ComboBox4.SelectedIndex = 1 Then
            ' Setting edits to 0 keeps shopeditor from reopening file2 through the shop reader, so
            ' it starts a new shop.
            edits = 0
            shopeditor.Show()
        End If
    End Sub

    ''' <summary>
    ''' Clears the name, location and author boxes. The sprite and facing keep their values, as an
    ''' empty sprite box would be answered with the "only numbers" message.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Emptying TextBox3 to TextBox6 fires NpcBox_TextChanged, which disables Button2 until
        ' they are filled again.
        TextBox3.Text = "" : TextBox4.Text = "" : TextBox5.Text = "" : TextBox6.Text = ""
        TextBox9.Text = "" : TextBox10.Text = "" : TextBox11.Text = "" : TextBox20.Text = ""
    End Sub

    ''' <summary>
    ''' Returns the chosen file, or the box's text when the dialog is cancelled.
    ''' </summary>
    Function ChooseFile(ByVal box As TextBox) As String
        Dim dialog As New OpenFileDialog
        ' Prefilling the dialog with the box's current path opens it at that file.
        dialog.FileName = box.Text
        If dialog.ShowDialog() = DialogResult.OK Then Return dialog.FileName
        Return box.Text
    End Function
End Class
