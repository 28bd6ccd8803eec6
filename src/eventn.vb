' Edits event NPC script text in a rich text box with keyword colouring, side lists of commands,
' maps and @/# commands, colour tags, and file open and save with timed backup copies. On load it
' sets the interface text for idioma 0 or 1 and builds a script header from Credits and values
' read from mmenu. It then either opens a file or fills the box with that header and a closing
' brace. The flags com, com2 and com3 record which side list is open, and the resize handler reads
' them to lay out the box beside that list. Every text change sets save to 1, save1 clears it and
' records caminho, and FormClosing and later saves reuse both.
Imports System.IO
Public Class eventn
    ''' <summary>
    ''' Read once when the form is built; the Select Case blocks treat 0 and 1 and ignore other
    ''' values.
    ''' </summary>
    Dim idioma = My.Settings.Idioma
    ''' <summary>
    ''' Reader used only inside OpenNpcFile, which disposes it straight after ReadToEnd.
    ''' </summary>
    Dim file2 As StreamReader
    ''' <summary>
    ''' The header for a new script, built in Load for idioma 0 or 1 and left empty for any other
    ''' value.
    ''' </summary>
    Dim cab As String
    ''' <summary>
    ''' Checked only in Load: 1 makes the form open a file dialog instead of seeding a new script.
    ''' </summary>
    Public editando = 0
    ''' <summary>
    ''' com, com2 and com3 mark the commands, maps and @/# lists as open. Each toolbar handler sets
    ''' the other two to False, so at most one is True.
    ''' </summary>
    Dim com2 As Boolean = False
    Dim com As Boolean = False
    Dim com3 As Boolean = False
    Public m_ColorRTB As ColorRichTextBox.clsColorRichTextBox
    Private m_Schema As ColorRichTextBox.clsColorRichTextBoxSchema
    ''' <summary>
    ''' 1 after any text change, 0 after save1 writes a file or its dialog is left without a name;
    ''' FormClosing asks only at 1.
    ''' </summary>
    Private save As Integer
    Private msg As String
    ''' <summary>
    ''' Path of the file last opened or saved. Once it is set, save1 and FormClosing write to it
    ''' without a dialog.
    ''' </summary>
    Public caminho As String
    ''' <summary>
    ''' Loaded as the form is constructed; each CRLF-separated line of scheme.zinfo becomes one
    ''' keyword for ApplyColorSchema.
    ''' </summary>
    Dim high As String() = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/bfiles/event/scheme.zinfo", System.Text.Encoding.Default), vbCrLf)
    Private logWriter As New WorkLogWriter
    ''' <summary>
    ''' Numbers the backup files; it is never reset, so each tick gets a new name while the form
    ''' lives.
    ''' </summary>
    Dim count = 0


    ''' <summary>
    ''' Asks only when save = 1. On Yes, a known path is written directly, which adds no work-log
    ''' entry, unlike save1. A Cancel answer keeps the editor open, and QueryBuilderForm too.
    ''' </summary>
    Private Sub eventn_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing the main window only hides it, so the editor stays open and is not asked about.
        If e.CloseReason = CloseReason.MdiFormClosing Then Exit Sub
        ' save is 1 after any text change, Load included, so even a new untouched script raises
        ' the prompt.
        If save = 1 Then
            Dim resposta As MsgBoxResult
            Select Case idioma
                Case 0
                    msg = "Deseja salvar o projeto atual ?"
                Case 1
                    msg = "Do you want to save the current project ?"
            End Select
            ' Yes saves and No falls through to the close; only Cancel stops it.
            resposta = MsgBox(msg, MsgBoxStyle.YesNoCancel, "QuaveNix")
            If resposta = MsgBoxResult.Yes Then
                If caminho <> "" Then
                    TextBox1.SaveFile(caminho, RichTextBoxStreamType.PlainText)
                Else
                    save1()
                End If
            End If
            ' Cancel returns before QueryBuilderForm.Close, so that window also stays as it is.
            If resposta = MsgBoxResult.Cancel Then e.Cancel = True : Exit Sub
        End If
        QueryBuilderForm.Close()
    End Sub
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub eventn_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Must run before anything is shown so the editor opens inside MainForm.
        MdiParent = MainForm
        ' Builds the colouring before text is placed in the box, so the header and any loaded file
        ' are coloured.
        ApplyColorSchema()
        ' Backups run only when bkaeble is 1; bkevent becomes Timer1.Interval, counted in
        ' milliseconds.
        If My.Settings.bkaeble = 1 Then
            Timer1.Enabled = True
            Timer1.Interval = My.Settings.bkevent
        Else : Timer1.Enabled = False
        End If
        Select Case idioma
            Case 0 'Idioma para o português
                Me.Text = "QuaveNix - Editor de Npcs de Evento"
                ToolStripLabel1.Text = "Cor"
                ToolStripComboBox1.Items.Add("Escolha uma Cor")
                ToolStripComboBox1.Items.Add("Vermelho")
                ToolStripComboBox1.Items.Add("Verde")
                ToolStripComboBox1.Items.Add("Azul")
                ToolStripComboBox1.Items.Add("Amarelo")
                ToolStripComboBox1.Items.Add("Azul Claro")
                ToolStripComboBox1.Items.Add("Rosa")
                ToolStripComboBox1.Items.Add("Cinza")
                ToolStripComboBox1.Items.Add("Branco")
                ToolStripComboBox1.Items.Add("Preto")

                ' The header is the credit block, then mapa,x,y,pos, TAB, the word script, TAB,
                ' nome, TAB, sprite and ",{". For example mapa m1, x 150, y 180, pos 4, nome Guide
                ' and sprite 111 give the line "m1,150,180,4<TAB>script<TAB>Guide<TAB>111,{".
                cab = Credits(0) & mmenu.mapa & "," & mmenu.x & "," & mmenu.y & "," & mmenu.pos & vbTab & "script" & vbTab & mmenu.nome & vbTab & mmenu.sprite & ",{" & vbCrLf & vbCrLf
                Exit Select

            Case 1 'Idioma para o Inglês
                Me.Text = "QuaveNix - Event Npc Editor"
                ArquivoToolStripMenuItem.Text = "File"
                ToolStripButton1.Text = "Commands"
                ToolStripButton2.Text = "Maps"
                ToolStripButton4.Text = "PCommands"
                ToolStripMenuItem1.Text = "Open ... "
                ToolStripMenuItem2.Text = "Save ... "
                ToolStripComboBox1.Items.Add("Select a Color")
                ToolStripComboBox1.Items.Add("Red")
                ToolStripComboBox1.Items.Add("Green")
                ToolStripComboBox1.Items.Add("Blue")
                ToolStripComboBox1.Items.Add("Yellow")
                ToolStripComboBox1.Items.Add("Light Blue")
                ToolStripComboBox1.Items.Add("Pink")
                ToolStripComboBox1.Items.Add("Grey")
                ToolStripComboBox1.Items.Add("White")
                ToolStripComboBox1.Items.Add("Black")
                SelecionarTudoToolStripMenuItem.Text = "Select All"
                VoltarToolStripMenuItem.Text = "Undo"
                RefazerToolStripMenuItem.Text = "Redo"
                ApagarTudoToolStripMenuItem.Text = "Erase All"

                cab = Credits(1) & mmenu.mapa & "," & mmenu.x & "," & mmenu.y & "," & mmenu.pos & vbTab & "script" & vbTab & mmenu.nome & vbTab & mmenu.sprite & ",{" & vbCrLf & vbCrLf
                Exit Select
        End Select

        ' The dialog is shown here, after the form's text is set; if it is cancelled the box stays
        ' empty, without the header.
        If editando = 1 Then OpenNpcFile()
        ' A new script gets the header, two empty lines and "}", leaving the body of the block for
        ' the user to fill.
        If editando <> 1 Then TextBox1.Text = cab & vbCrLf & vbCrLf & "}"
        ' Selecting the placeholder raises SelectedIndexChanged, which applies no colour for item
        ' 0. An untranslated editor has no colour items, so there is nothing to select.
        If ToolStripComboBox1.Items.Count > 0 Then ToolStripComboBox1.SelectedItem = ToolStripComboBox1.Items.Item(0)
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Dim comamdos As String() = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/bfiles/event/commands.dll", System.Text.Encoding.Default), vbCrLf)
        For i = 0 To comamdos.Length - 1
            ListBox1.Items.Add(comamdos(i))
        Next
        ListBox1.Sorted = True
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Dim mapas As String() = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/bfiles/event/maps.dll", System.Text.Encoding.Default), vbCrLf)
        For i = 0 To mapas.Length - 1
            ListBox2.Items.Add(mapas(i))
        Next
        ListBox2.Sorted = True
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Dim atcommands As String() = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/bfiles/event/atcommands.dll", System.Text.Encoding.Default), vbCrLf)
        ' Both files feed ListBox3: @ goes before each atcommands line and # before each
        ' charcommands line, and the two kinds are then sorted together.
        Dim charcommands As String() = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/bfiles/event/charcommands.dll", System.Text.Encoding.Default), vbCrLf)

        For i = 0 To atcommands.Length - 1
            ListBox3.Items.Add("@" & atcommands(i))
        Next
        For i = 0 To charcommands.Length - 1
            ListBox3.Items.Add("#" & charcommands(i))
        Next
        ListBox3.Sorted = True
        ' Clearing and then restoring the same text raises TextChanged twice more, so the box is
        ' refreshed and save ends at 1.
        Dim escrita As String = ""
        escrita = TextBox1.Text
        TextBox1.Text = ""
        TextBox1.Text = escrita
    End Sub
    ''' <summary>
    ''' The credit header that starts every new script: Portuguese for idioma 0, English otherwise.
    ''' The shop editor writes it too.
    ''' </summary>
    Public Shared Function Credits(ByVal idioma As Integer) As String
        ' The Portuguese block is returned only for 0; every other value, 1 included, falls
        ' through to the English block.
        If idioma = 0 Then
            Return "///////////////////////////////////////////////////" & vbCrLf &
            "//   ___  ___   __   ___    ___  ___  __  ____ " & vbCrLf &
            "//  (  ,)(  ,) /  \ / __)  (  _)(   \(  )(_  _)" & vbCrLf &
            "//   ) ,\ )  \( () )\__ \   ) _) ) ) ))(   )(  " & vbCrLf &
            "//  (___/(_)\_)\__/ (___/  (___)(___/(__) (__) " & vbCrLf &
            "//" & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "// QuaveNix Script criado por : " & mmenu.autor & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "// Script compátivel com o emulador: " & My.Settings.Emulador & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "// Descrição: " & mmenu.desc & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "// Versão: " & mmenu.versao & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "// Comentários: " & mmenu.coments & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "///////////////////////////////////////////////////" & vbCrLf &
            "// >> Pedimos a gentileza de manter o crédito << //" & vbCrLf &
            "///////////////////////////////////////////////////" & vbCrLf
        End If
        ' Both blocks read mmenu.autor, desc, versao and coments and the Emulador setting at call
        ' time, so a header shows the values current when it is built.
        Return "///////////////////////////////////////////////////" & vbCrLf &
            "//   ___  ___   __   ___    ___  ___  __  ____ " & vbCrLf &
            "//  (  ,)(  ,) /  \ / __)  (  _)(   \(  )(_  _)" & vbCrLf &
            "//   ) ,\ )  \( () )\__ \   ) _) ) ) ))(   )(  " & vbCrLf &
            "//  (___/(_)\_)\__/ (___/  (___)(___/(__) (__) " & vbCrLf &
            "//" & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "// QuaveNix Script created by: " & mmenu.autor & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "// Script compatibility: " & My.Settings.Emulador & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "// Description: " & mmenu.desc & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "// Version: " & mmenu.versao & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "// Comments: " & mmenu.coments & vbCrLf &
            "// ------------------------------------------------" & vbCrLf &
            "///////////////////////////////////////////////////" & vbCrLf &
            "// >> Please keep these credits << //" & vbCrLf &
            "///////////////////////////////////////////////////" & vbCrLf
    End Function

    ''' <summary>
    ''' Called before most edits and by several handlers. Each call wraps TextBox1 in a new
    ''' clsColorRichTextBox and sets its schema, and always returns Nothing.
    ''' </summary>
    Public Function ApplyColorSchema()
        m_ColorRTB = New ColorRichTextBox.clsColorRichTextBox(TextBox1)
        m_Schema = m_ColorRTB.ColorSchema
        ' The keyword list is copied into a new array of the same length, so the schema gets high2
        ' and not the shared high field.
        Dim high2(high.Length - 1) As String
        For i As Integer = 0 To high.Length - 1
            high2(i) = high(i)
        Next
        m_Schema.Keywords = high2
        ' All fonts are 10 point Lucida Console, so only colour tells keywords, strings and
        ' comments apart.
        m_Schema.KeywordFont = New Font(New FontFamily("Lucida Console"), 10, FontStyle.Regular)
        m_Schema.NormalFont = New Font(New FontFamily("Lucida Console"), 10, FontStyle.Regular)
        m_Schema.LineCommentFont = New Font(New FontFamily("Lucida Console"), 10, FontStyle.Regular)
        m_Schema.NormalFont = New Font(New FontFamily("Lucida Console"), 10, FontStyle.Regular)
        m_Schema.NormalColor = Color.Black
        m_Schema.KeywordColor = Color.Blue
        m_Schema.LineCommentColor = Color.LimeGreen
        m_Schema.StringColor = Color.IndianRed
        ' With "//" as the line comment, every line of the credit header is coloured LimeGreen.
        m_Schema.LineComment = "//"
        Return Nothing
    End Function

    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub eventn_SizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.SizeChanged
        ' While com is False the box is widened and the method goes on to the maps and @/# checks;
        ' with all flags False it sets the full width three times.
        If com = False Then : TextBox1.Size = New Size(Me.Width - 5, Me.Height - 51)
        Else
            ' Example for an 800 by 600 form: the box becomes 587 by 549 and the list sits at x
            ' 587, 209 wide. Me.Width - (Me.Width - 209) is 209 in both window states.
            TextBox1.Size = New Size(Me.Width - 213, Me.Height - 51)
            ListBox1.Location = New Point(TextBox1.Size.Width, 25)
            ListBox1.Visible = True
            If WindowState = FormWindowState.Maximized Then
                ListBox1.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            Else
                ListBox1.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            End If
            ' Only one flag can be True, so the layout ends once the open list is placed.
            Exit Sub
        End If
        '---------------------------------------------------------------------------------------------------
        If com2 = False Then : TextBox1.Size = New Size(Me.Width - 5, Me.Height - 51)
        Else
            TextBox1.Size = New Size(Me.Width - 213, Me.Height - 51)
            ListBox2.Visible = True
            ListBox2.Location = New Point(TextBox1.Size.Width, 25)
            If WindowState = FormWindowState.Maximized Then
                ListBox2.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            Else
                ListBox2.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            End If
            Exit Sub
        End If

        '---------------------------------------------------------------------------------------------------
        If com3 = False Then : TextBox1.Size = New Size(Me.Width - 5, Me.Height - 51)
        Else
            TextBox1.Size = New Size(Me.Width - 213, Me.Height - 51)
            ListBox3.Visible = True
            ListBox3.Location = New Point(TextBox1.Size.Width, 25)
            If WindowState = FormWindowState.Maximized Then
                ListBox3.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            Else
                ListBox3.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Toggles the commands list: the maps and @/# lists close first, then ListBox1 closes when
    ''' open or opens beside a narrowed box otherwise.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1.Click
        ListBox2.Visible = False
        ListBox3.Visible = False
        com2 = False
        com3 = False
        If com = True Then
            ' Closing gives the box back its full width of Me.Width - 5.
            TextBox1.Size = New Size(Me.Width - 5, Me.Height - 51)
            ListBox1.Visible = False
            com = False
        Else
            TextBox1.Size = New Size(Me.Width - 213, Me.Height - 51)
            ' The list's x equals the box's new width, so it starts where the box ends.
            ListBox1.Location = New Point(TextBox1.Size.Width, 25)

            If WindowState = FormWindowState.Maximized Then
                ListBox1.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            Else
                ListBox1.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            End If
            ListBox1.Visible = True
            com = True
        End If
    End Sub
    ''' <summary>
    ''' Same toggle as the commands button, applied to ListBox2 and com2.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2.Click
        ListBox1.Visible = False
        ListBox3.Visible = False
        com = False
        com3 = False
        If com2 = True Then
            TextBox1.Size = New Size(Me.Width - 5, Me.Height - 51)
            ListBox2.Visible = False
            com2 = False
        Else
            TextBox1.Size = New Size(Me.Width - 213, Me.Height - 51)
            ListBox2.Location = New Point(TextBox1.Size.Width, 25)
            If WindowState = FormWindowState.Maximized Then
                ListBox2.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            Else
                ListBox2.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            End If
            ListBox2.Visible = True
            com2 = True

        End If
    End Sub
    ''' <summary>
    ''' Same toggle applied to ListBox3 and com3, which ToolStripButton4 drives.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton4.Click
        ListBox2.Visible = False
        ListBox1.Visible = False
        com = False
        com2 = False
        If com3 = True Then
            TextBox1.Size = New Size(Me.Width - 5, Me.Height - 51)
            ListBox3.Visible = False
            com3 = False
        Else
            TextBox1.Size = New Size(Me.Width - 213, Me.Height - 51)
            ListBox3.Location = New Point(TextBox1.Size.Width, 25)
            If WindowState = FormWindowState.Maximized Then
                ListBox3.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            Else
                ListBox3.Size = New Size(Me.Width - (Me.Width - 209), Me.Height - 51)
            End If
            ListBox3.Visible = True
            com3 = True
        End If
    End Sub
    Private Sub AbrirToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem1.Click
        OpenNpcFile()

    End Sub
    ''' <summary>
    ''' Shows the open dialog, reads the chosen file whole with the system default encoding into
    ''' TextBox1, and makes it caminho. Always returns Nothing.
    ''' </summary>
    Public Function OpenNpcFile()

        ApplyColorSchema()
        ' Clearing the name first lets a cancelled dialog be spotted by an empty FileName.
        OpenFileDialog1.FileName = ""
        If idioma = 0 Then
            OpenFileDialog1.Title = "Welvavo - Editor de Npcs de Evento"
            OpenFileDialog1.Filter = "Arquivos Textos (*.txt)|*.txt|Arquivos C (*.c)|*.c|Arquivos H (*.h)|*.h"
        Else
            OpenFileDialog1.Title = "Welvavo - Event Npc Editor"
            OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt|C Files (*.c)|*.c|H Files (*.h)|*.h"
        End If
        OpenFileDialog1.ShowDialog()
        ' Either check ends the load with the text and caminho left unchanged.
        If Dir(OpenFileDialog1.FileName) = "" Then Return Nothing
        If OpenFileDialog1.FileName = "" Then Return Nothing
        file2 = New StreamReader(OpenFileDialog1.FileName, System.Text.Encoding.Default)
        ' Setting the text raises TextChanged, so a file just opened already counts as changed.
        TextBox1.Text = file2.ReadToEnd
        file2.Dispose()
        file2.Close()
        ' Later saves and the closing prompt write back to this file without asking for a path.
        caminho = OpenFileDialog1.FileName
        Return Nothing
    End Function
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Colouring is set up again before the selection is wrapped.
        ApplyColorSchema()
        ' With nothing selected no tag is added; that includes the placeholder selected in Load.
        If TextBox1.SelectedText = "" Then Exit Sub
        ' Items are compared by position, so the same codes apply to both languages. Item 0
        ' matches no Case and adds nothing.
        Select Case ToolStripComboBox1.SelectedItem
            Case ToolStripComboBox1.Items(1)
                ' Wraps the selection in an opening and a closing colour tag with a space on each
                ' side; selecting Hello and choosing item 1 gives " ^FF0000Hello^000000 ".
                TextBox1.SelectedText = " ^FF0000" & TextBox1.SelectedText & "^000000 "
            Case ToolStripComboBox1.Items(2)
                TextBox1.SelectedText = " ^00FF00" & TextBox1.SelectedText & "^000000 "
            Case ToolStripComboBox1.Items(3)
                TextBox1.SelectedText = " ^0000FF" & TextBox1.SelectedText & "^000000 "
            Case ToolStripComboBox1.Items(4)
                TextBox1.SelectedText = " ^FFFF00" & TextBox1.SelectedText & "^000000 "
            Case ToolStripComboBox1.Items(5)
                TextBox1.SelectedText = " ^00FFFF" & TextBox1.SelectedText & "^000000 "
            Case ToolStripComboBox1.Items(6)
                TextBox1.SelectedText = " ^FF00FF" & TextBox1.SelectedText & "^000000 "
            Case ToolStripComboBox1.Items(7)
                TextBox1.SelectedText = " ^C0C0C0" & TextBox1.SelectedText & "^000000 "
            Case ToolStripComboBox1.Items(8)
                TextBox1.SelectedText = " ^FFFFFF" & TextBox1.SelectedText & "^000000 "
            Case ToolStripComboBox1.Items(9)
                TextBox1.SelectedText = " ^000000" & TextBox1.SelectedText & "^000000 "
        End Select
    End Sub
    Private Sub SalvarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem2.Click
        save1()
    End Sub

    ''' <summary>
    ''' Double-clicking an item, or pressing Enter in its keyup handler, replaces the current
    ''' selection in the box with the item's text, or inserts it at the caret when nothing is
    ''' selected.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ApplyColorSchema()
        TextBox1.SelectedText = ListBox1.SelectedItem
    End Sub
    Private Sub ListBox1_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox1.KeyUp
        ApplyColorSchema()
        If e.KeyCode = Keys.Enter Then
            TextBox1.SelectedText = ListBox1.SelectedItem
        End If
    End Sub
    Private Sub ListBox2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        ApplyColorSchema()
        TextBox1.SelectedText = ListBox2.SelectedItem
    End Sub
    Private Sub ListBox3_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox3.KeyUp
        ApplyColorSchema()
        If e.KeyCode = Keys.Enter Then
            TextBox1.SelectedText = ListBox3.SelectedItem
        End If
    End Sub
    Private Sub ListBox3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox3.DoubleClick
        ApplyColorSchema()
        TextBox1.SelectedText = ListBox3.SelectedItem
    End Sub
    Private Sub ListBox2_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBox2.KeyUp
        ApplyColorSchema()
        If e.KeyCode = Keys.Enter Then
            TextBox1.SelectedText = ListBox2.SelectedItem
        End If
    End Sub

    ''' <summary>
    ''' Closing first means Show brings up a fresh default instance of QueryBuilderForm.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Closing first and setting the editor to Normal come before Show.
        QueryBuilderForm.Close()
        WindowState = FormWindowState.Normal

        QueryBuilderForm.Show()
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Each change forces a repaint and marks the script as unsaved.
        TextBox1.Refresh()
        save = 1
    End Sub
    Private Sub TextBox1_keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyUp
        ' On the Tab key-up a tab character replaces the selection in the box.
        If e.KeyCode = Keys.Tab Then
            TextBox1.SelectedText = vbTab

        End If

    End Sub
    ''' <summary>
    ''' Writes the box as plain text. With caminho set it writes there with no dialog; otherwise it
    ''' asks for a path and remembers it. Always returns Nothing.
    ''' </summary>
    Public Function save1()


        If caminho <> "" Then
            ' On the known path the work log is updated before the write; on the dialog path it
            ' comes after.
            logWriter.myworks(0, caminho)
            TextBox1.SaveFile(caminho, RichTextBoxStreamType.PlainText)

            save = 0
            Return Nothing
        End If

        SaveFileDialog1.FileName = ""
        If idioma = 0 Then
            SaveFileDialog1.Title = "Welvavo - Editor de Npcs de Evento"
            SaveFileDialog1.Filter = "Arquivos Textos (*.txt)|*.txt|Arquivos C (*.c)|*.c|Arquivos H (*.h)|*.h"
        Else
            SaveFileDialog1.Title = "Welvavo - Event Npc Editor"
            SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt|C Files (*.c)|*.c|H Files (*.h)|*.h"

        End If
        SaveFileDialog1.ShowDialog()

        ' A dialog left without a name also sets save to 0, so no save prompt follows at close.
        If SaveFileDialog1.FileName = "" Or SaveFileDialog1.FileName Is Nothing Or SaveFileDialog1.FileName = "" Then
            save = 0
            Return Nothing
        End If
        TextBox1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
        logWriter.myworks(0, SaveFileDialog1.FileName)
        ' Kept so that the next save writes here without a dialog.
        caminho = SaveFileDialog1.FileName
        save = 0
        Return Nothing
    End Function

    Private Sub SelecionarTudoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelecionarTudoToolStripMenuItem.Click
        TextBox1.SelectAll()
    End Sub
    Private Sub VoltarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VoltarToolStripMenuItem.Click
        TextBox1.Undo()
    End Sub
    Private Sub RefazerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RefazerToolStripMenuItem.Click
        TextBox1.Redo()
    End Sub
    Private Sub ApagarTudoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ApagarTudoToolStripMenuItem.Click
        ' Empties the whole box, which also raises TextChanged and sets save to 1.
        TextBox1.Text = ""
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Each tick writes the box to backups/event as autoBackup0 followed by count, the date
        ' string and the hour, minute and second in brackets; the first tick gives autoBackup01.
        ' The name changes every tick, so older copies are not overwritten.
        count += 1 : TextBox1.SaveFile(Application.StartupPath & "/backups/event/autoBackup0" & count & " - " & DateString & " - [" & Hour(Now) & " " & Minute(Now) & " " & Second(Now) & "].txt", RichTextBoxStreamType.PlainText)
    End Sub
End Class
