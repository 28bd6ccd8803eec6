' Edits a comma-separated monster database held line by line in the shared array Linha, with
' DatabaseName naming the file it came from. Choosing one of the two database menu items reads
' that file into Linha and lists each entry's field 0 and field 2 in ListView1. Selecting a row
' copies that line's fields into the text boxes and shows its picture in MonsterInfoForm. Key-up
' and text-change handlers call UpdateMonsterLine, which rebuilds the focused entry's line from
' the boxes, while adding and deleting change Linha directly. The list, edit, add and delete
' handlers all read Linha, so a database must be chosen first, and nothing reaches disk until
' ToolStripButton1 writes Linha back.
Partial Public Class MobDatabaseForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the tooltips, docks the form inside MainForm and sets the captions. With idioma 0 the
    ''' Portuguese texts are used and with 1 the English ones. For any other value the flag tooltip
    ''' is English, but the captions keep their designer text and ComboBox1 gets no items.
    ''' </summary>
    Private Sub MobDatabaseForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If idioma = 0 Then
            first = "Basta somar os valores desejados para o monstro, tanto do jeito 0x ou numero comum"
        Else
            first = "You just add the values deserved, even to the 0x method or common number"
        End If
        ' Each flag is its own power of two, so the sum typed into TextBox46 (field 25) names
        ' exactly one set of flags: MD_CANMOVE, MD_AGGRESSIVE and MD_CANATTACK give 1 + 4 + 128 =
        ' 133, or 0x0085. Chr(13) + Chr(10) breaks the tooltip into rows.
        Dim msg2 As String = first + Chr(13) + Chr(10) + "-------------------------------------------------------------------------------" + Chr(13) + Chr(10) + "MD_CANMOVE             | 0x0001 |      1" + Chr(13) + Chr(10) + "MD_LOOTER              | 0x0002 |      2" + Chr(13) + Chr(10) + "MD_AGGRESSIVE          | 0x0004 |      4" + Chr(13) + Chr(10) + "MD_ASSIST              | 0x0008 |      8" + Chr(13) + Chr(10) + "MD_CASTSENSOR_IDLE     | 0x0010 |      16" + Chr(13) + Chr(10) + "MD_BOSS                | 0x0020 |      32" + Chr(13) + Chr(10) + "MD_PLANT               | 0x0040 |      64" + Chr(13) + Chr(10) + "MD_CANATTACK           | 0x0080 |      128" + Chr(13) + Chr(10) + "MD_DETECTOR            | 0x0100 |      256" + Chr(13) + Chr(10) + "MD_CASTSENSOR_CHASE    | 0x0200 |      512" + Chr(13) + Chr(10) + "MD_CHANGECHASE         | 0x0400 |      1024" + Chr(13) + Chr(10) + "MD_ANGRY               | 0x0800 |      2048" + Chr(13) + Chr(10) + "MD_CHANGETARGET_MELEE  | 0x1000 |      4096" + Chr(13) + Chr(10) + "MD_CHANGETARGET_CHASE  | 0x2000 |      8192" + Chr(13) + Chr(10) + "-------------------------------------------------------------------------------"
        Me.ToolTip1.SetToolTip(Me.TextBox46, msg2)
        ' TextBox47 and TextBox78 hold fields 23 and 24; their tooltip text comes from raca0 and
        ' elem0 when idioma is 0, else from raca1 and elem1.
        Dim msgx As String = "", msgy As String = ""
        If idioma = 0 Then
            msgx = raca0
            msgy = elem0
        Else
            msgx = raca1
            msgy = elem1
        End If
        Me.ToolTip2.SetToolTip(Me.TextBox47, msgx)
        Me.ToolTip2.SetToolTip(Me.TextBox78, msgy)
        Me.MdiParent = MainForm
        If idioma = 0 Then
            Me.Text = "QuaveNix - Editor de Monstro"
            TabControl1.TabPages(0).Text = "Informaçoes Basicas"
            ' The order and the leading digit of these items matter: selecting a monster picks
            ' Items(n) for size n, and UpdateMonsterLine stores the text before the first space,
            ' so "1 Medio" saves 1.
            ComboBox1.Items.Add("0 Pequeno")
            ComboBox1.Items.Add("1 Medio")
            ComboBox1.Items.Add("2 Grande")
            Label31.Text = "Ataque 1:"
            Label32.Text = "Ataque 2:"
        ElseIf idioma = 1 Then
            ' Only this branch renames the toolbar buttons, the second tab, the list column and
            ' most labels; with idioma 0 those keep their designer text.
            ToolStripButton1.Text = "Save"
            ToolStripButton2.Text = "Create New"
            Me.Text = "QuaveNix - Monster Editor"
            TabControl1.TabPages(0).Text = "Basic Informations"
            TabControl1.TabPages(1).Text = "Properties"
            ComboBox1.Items.Add("0 Small")
            ComboBox1.Items.Add("1 Medium")
            ComboBox1.Items.Add("2 Huge")
            ListView1.Columns(1).Text = "Name"
            Label2.Text = "Name:"
            Label3.Text = "iRO Name:"
            Label4.Text = "Sprite Name:"
            Label6.Text = "Experience:"
            Label33.Text = "Defense:"
            Label34.Text = "M.Defense:"
            Label35.Text = "Size:"
            Label36.Text = "Speed:"
            Label46.Text = "Evase:"
            Label37.Text = "Strength:"
            Label38.Text = "Agility:"
            Label39.Text = "Vitality:"
            Label40.Text = "Intelligence:"
            Label41.Text = "Dexterity:"
            Label42.Text = "Luck:"
            Label47.Text = "Hit"
            Label48.Text = "Aspd"
            Label43.Text = "Damage Delay"
            Label44.Text = "Length of attack animation"
            Label45.Text = "Time Between Attacks (miliseconds)"
            Label52.Text = "Type:"
            Label53.Text = "Race:"
            Label84.Text = "Element:"
            Label55.Text = "Of attack"
            Label54.Text = "Of Hunting"
            Label56.Text = "Of Sight"
            GroupBox6.Text = "Type"
            GroupBox7.Text = "Distance"
            Label58.Text = "Percent"
            Label59.Text = "Percent"
            Label61.Text = "Percent"
            Label63.Text = "Percent"
            Label65.Text = "Percent"
            Label67.Text = "Percent"
            Label69.Text = "Percent"
            Label71.Text = "Percent"
            Label73.Text = "Percent"
            Label75.Text = "Percent"
            Label78.Text = "Percent"
            Label80.Text = "Percent"
            Label82.Text = "Percent"
            Label77.Text = "Chance of Mvp Exp"
        End If


    End Sub

    ''' <summary>
    ''' Clicking the button part opens the same drop-down as the arrow, so both parts show its menu.
    ''' </summary>
    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick
        Me.ToolStripSplitButton1.ShowDropDown()
    End Sub

    ''' <summary>
    ''' Both database menu items share this handler, and because sender is Object, Checked is read
    ''' late-bound. Re-choosing the item that is already checked returns at once and keeps any
    ''' unsaved edits in Linha. Choosing the other item checks only that one and rereads a file,
    ''' which drops those edits.
    ''' </summary>
    Private Sub ItemDBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemDBToolStripMenuItem.Click, ItemDB2ToolStripMenuItem.Click
        If sender.Checked = True Then Exit Sub
        Me.ItemDBToolStripMenuItem.Checked = sender Is Me.ItemDBToolStripMenuItem
        Me.ItemDB2ToolStripMenuItem.Checked = sender Is Me.ItemDB2ToolStripMenuItem
        Me.ListView1.Items.Clear()
        If idioma = 0 Then
            ' The file comes from a setting chosen by idioma and by the clicked item: mob1 or
            ' mob21 when idioma is 0, mob2 or mob22 otherwise, with the second of each pair used
            ' for ItemDB2ToolStripMenuItem.
            DatabaseName = If(sender Is Me.ItemDB2ToolStripMenuItem, My.Settings.mob21, My.Settings.mob1)
        Else
            DatabaseName = If(sender Is Me.ItemDB2ToolStripMenuItem, My.Settings.mob22, My.Settings.mob2)
        End If
        ' Lines must end in CR LF to be split. A trailing CR LF leaves a last empty element, which
        ' the loops pass over as blank and Save writes back unchanged.
        Linha = Split(My.Computer.FileSystem.ReadAllText(DatabaseName), Chr(13) + Chr(10))
        Dim l As Integer
        For l = 0 To Linha.Length - 1
            ' Blank and // lines stay in Linha and keep their place when it is saved, but they get
            ' no list row.
            If Linha(l) = "" Or Linha(l).StartsWith("//") Then
                GoTo Skip2
            End If
            ' Every other line needs at least three fields; "1001,ABC,Abc,..." becomes a row with
            ' text 1001 and Abc in the second column.
            Dim conta() As String = Split(Linha(l), ",")
            Dim meuItem2 As New ListViewItem(conta(0), 0)
            meuItem2.SubItems.Add(conta(2))
            ListView1.Items.Add(meuItem2)
Skip2:
        Next l
        ' Save and New are enabled once a file has been read.
        Me.ToolStripButton2.Enabled = True
        Me.ToolStripButton1.Enabled = True
        ' An empty database gets one "Null" row, with the list and GroupBox1 disabled;
        ' Textbox15_Leave removes that row when the first monster is added.
        If Me.ListView1.Items.Count < 1 Then
            Me.GroupBox1.Enabled = False
            ListView1.Enabled = False
            Dim meuItemx As New ListViewItem("Null", 0)
            meuItemx.SubItems.Add("Null")
            ListView1.Items.Add(meuItemx)
        Else
            ListView1.Enabled = True
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Lines are matched on field 0 against the focused row's text, and the scan never stops early,
    ''' so if two lines share an ID the boxes end up holding the later one.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' The preview window is shown on every selection and closed together with this form in
        ' MobDatabaseForm_FormClosing.
        MonsterInfoForm.Show()
        ' Re-enables the editors that an empty database left disabled.
        Me.GroupBox1.Enabled = True
        Dim conta As Integer
        Dim q As String()
        For conta = 0 To Linha.Length - 1
            If Linha(conta) = vbNullString Or Linha(conta) = "" Or Linha(conta).StartsWith("//") Then
                GoTo skip3
            End If
            q = Split(Linha(conta), ",")
            If q(0) = ListView1.FocusedItem.SubItems(0).Text Then
                Me.TextBox1.Text = q(0)
                Me.TextBox4.Text = q(1)
                Me.TextBox2.Text = q(2)
                Me.TextBox3.Text = q(3)
                Me.TextBox6.Text = q(4)
                Me.TextBox19.Text = q(5)
                Me.TextBox20.Text = q(6)
                Me.TextBox7.Text = q(7)
                Me.TextBox8.Text = q(8)
                Me.TextBox49.Text = q(9)
                Me.TextBox32.Text = q(10)
                Me.TextBox33.Text = q(11)
                Me.TextBox34.Text = q(12)
                Me.TextBox35.Text = q(13)
                Me.TextBox37.Text = q(14)
                Me.TextBox38.Text = q(15)
                Me.TextBox39.Text = q(16)
                Me.TextBox40.Text = q(17)
                Me.TextBox41.Text = q(18)
                Me.TextBox42.Text = q(19)
                Me.TextBox50.Text = q(20)
                Me.TextBox48.Text = q(21)
                ' A size other than 0, 1 or 2 matches no case and leaves the previous monster's
                ' choice in ComboBox1.
                Select Case q(22)
                Case "0"
                    Me.ComboBox1.SelectedItem = Me.ComboBox1.Items(0)
                Case "1"
                    Me.ComboBox1.SelectedItem = Me.ComboBox1.Items(1)
                Case "2"
                    Me.ComboBox1.SelectedItem = Me.ComboBox1.Items(2)
                End Select
                Me.TextBox47.Text = q(23)
                Me.TextBox78.Text = q(24)
                Me.TextBox46.Text = q(25)
                Me.TextBox36.Text = q(26)
                Me.TextBox45.Text = q(27)
                Me.TextBox44.Text = q(28)
                Me.TextBox43.Text = q(29)
                Me.TextBox71.Text = q(31)
                Me.TextBox73.Text = q(32)
                Me.TextBox72.Text = q(33)
                Me.TextBox75.Text = q(34)
                Me.TextBox74.Text = q(35)
                Me.TextBox77.Text = q(36)
                Me.TextBox76.Text = q(37)
                Me.TextBox51.Text = q(38)
                Me.TextBox52.Text = q(39)
                Me.TextBox54.Text = q(40)
                Me.TextBox53.Text = q(41)
                Me.TextBox56.Text = q(42)
                Me.TextBox55.Text = q(43)
                Me.TextBox58.Text = q(44)
                Me.TextBox57.Text = q(45)
                Me.TextBox60.Text = q(46)
                Me.TextBox59.Text = q(47)
                Me.TextBox64.Text = q(48)
                Me.TextBox63.Text = q(49)
                Me.TextBox66.Text = q(50)
                Me.TextBox65.Text = q(51)
                Me.TextBox68.Text = q(52)
                Me.TextBox67.Text = q(53)
                Me.TextBox62.Text = q(54)
                Me.TextBox61.Text = q(55)
                Me.TextBox70.Text = q(56)
                Me.TextBox69.Text = q(57)
                ' Setting Checked raises CheckedChanged, which puts "1" into TextBox18 and rewrites
                ' the line through UpdateMonsterLine, so every box holds this monster before it.
                If Not q(30) = "" And Not q(30) = "0" Then
                    ' The stored value must therefore be written after this line, not before.
                    Me.CheckBox1.Checked = True
                    Me.TextBox18.Text = q(30)
                    Me.SplitContainer1.Panel2.Enabled = True
                Else
                    ' Unchecking zeroes TextBox18 and TextBox71 to TextBox77.
                    Me.CheckBox1.Checked = False
                    Me.SplitContainer1.Panel2.Enabled = False
                End If
                ' TextBox5 shows the raw line, and UpdateMonsterLine refreshes it after each
                ' rewrite.
                Me.TextBox5.Text = Linha(conta)
                ' The picture is looked up by the id in column 0. If no gif exists, the
                ' placeholder image is used. The one shown before is released first.
                If MonsterInfoForm.BackgroundImage IsNot Nothing Then MonsterInfoForm.BackgroundImage.Dispose()
                If Dir(Application.StartupPath + "\mobs\" + q(0) + ".gif") = "" Then
                    MonsterInfoForm.BackgroundImage = Bitmap.FromFile(Application.StartupPath + "/npc/No-IMG.gif")
                Else
                    MonsterInfoForm.BackgroundImage = Bitmap.FromFile(Application.StartupPath + "/mobs/" + TextBox1.Text + ".gif")
                End If
                ' The preview takes the picture's size, and PictureBox1's left side sits 9 pixels
                ' in from the right edge, so a 150-pixel-wide picture puts it at x = 141.
                MonsterInfoForm.Size = New Size(MonsterInfoForm.BackgroundImage.Size.Width, MonsterInfoForm.BackgroundImage.Size.Height)
                MonsterInfoForm.PictureBox1.Location = New Point(MonsterInfoForm.Size.Width - 9, 0)
                ' CInt needs numeric text in fields 4, 15 and 18. Label49 shows field 4 plus field
                ' 15 and Label50 shows field 4 plus field 18, so 10 and 5 give 15.
                Label49.Text = CStr(CInt(TextBox6.Text) + CInt(TextBox38.Text))
                Label50.Text = CStr(CInt(TextBox6.Text) + CInt(TextBox41.Text))
                ' An empty field 27 counts as 0 for the label only, since TextBox45 already holds
                ' the original text. Because / divides as Double, 1000 shows 150 and 1234 gives
                ' 138.3, keeping its fraction.
                If q(27) = "" Then
                    q(27) = "0"
                End If
                Label51.Text = CStr(200 - CInt(q(27)) / 20)
            End If
skip3:
        Next conta


    End Sub

    ''' <summary>
    ''' UpdateMonsterLine must run before the row's text changes, because it finds the line by the
    ''' row's old ID and writes the new one there; updating the row first would leave no line to
    ''' match. The picture is then looked up again for the new ID.
    ''' </summary>
    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.KeyUp
        Me.UpdateMonsterLine(Me.TextBox1)
        ListView1.FocusedItem.SubItems(0).Text = Me.TextBox1.Text
        If MonsterInfoForm.BackgroundImage IsNot Nothing Then MonsterInfoForm.BackgroundImage.Dispose()
        If Dir(Application.StartupPath + "\mobs\" + TextBox1.Text + ".gif") = "" Then
            MonsterInfoForm.BackgroundImage = Bitmap.FromFile(Application.StartupPath + "/npc/No-IMG.gif")
        Else
            MonsterInfoForm.BackgroundImage = Bitmap.FromFile(Application.StartupPath + "/mobs/" + TextBox1.Text + ".gif")
        End If
        MonsterInfoForm.Size = New Size(MonsterInfoForm.BackgroundImage.Size.Width, MonsterInfoForm.BackgroundImage.Size.Height)
        MonsterInfoForm.PictureBox1.Location = New Point(MonsterInfoForm.Size.Width - 9, 0)
    End Sub
    ''' <summary>
    ''' Copies the boxes into the focused entry's line, not only the box that was edited, and stops
    ''' at the first match. The box argument only supplies the return value, which every call here
    ''' discards. The line must have at least 58 fields; any fields past 57 are kept, because w
    ''' keeps its length.
    ''' </summary>
    Private Function UpdateMonsterLine(ByVal box As TextBox)
        Dim conta As Integer
        Dim w As String()
        For conta = 0 To Linha.Length - 1
            If Linha(conta) = vbNullString Or Linha(conta) = "" Or Linha(conta).StartsWith("//") Then
                GoTo skip7
            End If
            w = Split(Linha(conta), ",")
            If w(0) = ListView1.FocusedItem.SubItems(0).Text Then
                w(0) = Me.TextBox1.Text
                ' Field 1 is stored upper-case with spaces turned into underscores, so "big rat"
                ' becomes BIG_RAT, while TextBox4 keeps what was typed.
                w(1) = Me.TextBox4.Text.ToUpper.Replace(" ", "_")
                w(2) = Me.TextBox2.Text
                w(3) = Me.TextBox3.Text
                w(4) = Me.TextBox6.Text
                w(5) = Me.TextBox19.Text
                w(6) = Me.TextBox20.Text
                w(7) = Me.TextBox7.Text
                w(8) = Me.TextBox8.Text
                w(9) = Me.TextBox49.Text
                w(10) = Me.TextBox32.Text
                w(11) = Me.TextBox33.Text
                w(12) = Me.TextBox34.Text
                w(13) = Me.TextBox35.Text
                w(14) = Me.TextBox37.Text
                w(15) = Me.TextBox38.Text
                w(16) = Me.TextBox39.Text
                w(17) = Me.TextBox40.Text
                w(18) = Me.TextBox41.Text
                w(19) = Me.TextBox42.Text
                w(20) = Me.TextBox50.Text
                w(21) = Me.TextBox48.Text
                ' Only the text before the first space is stored, so "2 Huge" gives 2 and an empty
                ' ComboBox1 gives an empty field.
                w(22) = Me.ComboBox1.Text.Split(" ")(0)
                w(23) = Me.TextBox47.Text
                w(24) = Me.TextBox78.Text
                w(25) = Me.TextBox46.Text
                w(26) = Me.TextBox36.Text
                w(27) = Me.TextBox45.Text
                w(28) = Me.TextBox44.Text
                w(29) = Me.TextBox43.Text
                ' An empty or "0" TextBox18 is stored as 0, and Panel2 follows the same test that
                ' CheckBox1_CheckedChanged applies.
                If Not Me.TextBox18.Text = "" And Not Me.TextBox18.Text = "0" Then
                    w(30) = Me.TextBox18.Text
                    Me.SplitContainer1.Panel2.Enabled = True
                Else
                    w(30) = "0"
                    Me.SplitContainer1.Panel2.Enabled = False
                End If
                w(31) = Me.TextBox71.Text
                w(32) = Me.TextBox73.Text
                w(33) = Me.TextBox72.Text
                w(34) = Me.TextBox75.Text
                w(35) = Me.TextBox74.Text
                w(36) = Me.TextBox77.Text
                w(37) = Me.TextBox76.Text
                w(38) = Me.TextBox51.Text
                w(39) = Me.TextBox52.Text
                w(40) = Me.TextBox54.Text
                w(41) = Me.TextBox53.Text
                w(42) = Me.TextBox56.Text
                w(43) = Me.TextBox55.Text
                w(44) = Me.TextBox58.Text
                w(45) = Me.TextBox57.Text
                w(46) = Me.TextBox60.Text
                w(47) = Me.TextBox59.Text
                w(48) = Me.TextBox64.Text
                w(49) = Me.TextBox63.Text
                w(50) = Me.TextBox66.Text
                w(51) = Me.TextBox65.Text
                w(52) = Me.TextBox68.Text
                w(53) = Me.TextBox67.Text
                w(54) = Me.TextBox62.Text
                w(55) = Me.TextBox61.Text
                w(56) = Me.TextBox70.Text
                w(57) = Me.TextBox69.Text
                ' Rebuilds the line with a comma between fields and none after the last, the same
                ' result as Join(w, ",").
                Linha(conta) = ""
                Dim u As Integer
                For u = 0 To w.Length - 1
                    If u = w.Length - 1 Then
                        Linha(conta) += w(u)
                        Exit For
                    Else
                        Linha(conta) += w(u) + ","

                    End If
                Next u
                Me.TextBox5.Text = Linha(conta)
                Exit For
            End If
skip7:
        Next conta
        Return box.Text
    End Function

    ''' <summary>
    ''' Field 2 is also the list's second column, so the row is updated to match.
    ''' </summary>
    Private Sub TextBox2_KeyUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.KeyUp
        Me.UpdateMonsterLine(Me.TextBox2)
        ListView1.FocusedItem.SubItems(1).Text = Me.TextBox2.Text
    End Sub

    Private Sub TextBox3_KeyUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.KeyUp
        Me.UpdateMonsterLine(Me.TextBox3)
    End Sub

    Private Sub TextBox4_KeyUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.KeyUp
        Me.UpdateMonsterLine(Me.TextBox4)
    End Sub

    ''' <summary>
    ''' Checking shows TextBox18 with 1 and enables Panel2. Each TextBox18 change goes through
    ''' TextBox18_TextChanged into UpdateMonsterLine, so the stored line follows the checkbox.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Me.Label17.Visible = True
            Me.TextBox18.Visible = True
            Me.TextBox18.Text = "1"
            Me.SplitContainer1.Panel2.Enabled = True
        Else
            Me.Label17.Visible = False
            Me.TextBox18.Visible = False
            ' Fields 31 to 37 are cleared both in the boxes and, through the TextBox18 change
            ' below, in the line.
            Me.TextBox71.Text = "0"
            Me.TextBox73.Text = "0"
            Me.TextBox72.Text = "0"
            Me.TextBox75.Text = "0"
            Me.TextBox74.Text = "0"
            Me.TextBox77.Text = "0"
            Me.TextBox76.Text = "0"
            ' Set last, so the line it rewrites holds the zeroed fields.
            Me.TextBox18.Text = "0"
            Me.SplitContainer1.Panel2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This uses TextChanged rather than KeyUp, so values set in code, whether from CheckBox1 or
    ''' from loading a monster, also rewrite the focused line.
    ''' </summary>
    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        Me.UpdateMonsterLine(Me.TextBox18)
    End Sub

    ''' <summary>
    ''' Each key-up below rewrites the whole line, so it also stores edits made earlier in any other
    ''' box; here TextBox6 is field 4.
    ''' </summary>
    Private Sub TextBox6_keyup(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.KeyUp
        Me.UpdateMonsterLine(Me.TextBox6)

    End Sub

    Private Sub TextBox7_keyup(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.KeyUp
        Me.UpdateMonsterLine(Me.TextBox7)
    End Sub

    Private Sub TextBox8_keyup(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.KeyUp
        Me.UpdateMonsterLine(Me.TextBox8)
    End Sub

    ''' <summary>
    ''' The handler takes plain EventArgs, which VB's relaxed delegate binding accepts for
    ''' FormClosing.
    ''' </summary>
    Private Sub MobDatabaseForm_FormClosing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        MonsterInfoForm.Close()
    End Sub

    Private Sub TextBox19_keyup(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.KeyUp
        Me.UpdateMonsterLine(Me.TextBox19)
    End Sub

    Private Sub TextBox20_keyup(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.KeyUp
        Me.UpdateMonsterLine(Me.TextBox20)
    End Sub

    Private Sub TextBox32_keyup(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox32.KeyUp
        Me.UpdateMonsterLine(Me.TextBox32)
    End Sub

    Private Sub TextBox33_keyup(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.KeyUp
        Me.UpdateMonsterLine(Me.TextBox33)
    End Sub

    Private Sub TextBox34_keyup(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.KeyUp
        Me.UpdateMonsterLine(Me.TextBox34)
    End Sub

    Private Sub TextBox35_keyup(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox35.KeyUp
        Me.UpdateMonsterLine(Me.TextBox35)
    End Sub

    ''' <summary>
    ''' Encoding.Default is the system's ANSI code page, and False overwrites the file. Until this
    ''' runs, edits, new monsters and deletions exist only in Linha.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Linha goes back, line for line, to the file it was read from.
        My.Computer.FileSystem.WriteAllText(DatabaseName, Join(Linha, vbCrLf), False, System.Text.Encoding.Default)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' Only shows or hides the ID and name boxes; the monster is added when they are left.
        Dim mostra As Boolean = Not Textbox15.Available
        Textbox15.Visible = mostra : ToolStripTextBox1.Visible = mostra
        ToolStripLabel1.Visible = mostra : ToolStripLabel2.Visible = mostra : ToolStripSeparator2.Visible = mostra
    End Sub

    Private Sub Textbox15_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Textbox15.Leave, ToolStripTextBox1.Leave
        ' Whichever box is left second, with both filled, adds the monster unless a line starts
        ' with the same ID.
        If Textbox15.Text = "" Or ToolStripTextBox1.Text = "" Then Exit Sub
        ' Field 0 of every line is compared, so neither a blank line nor a line commented out by
        ' Delete, such as "//1002,...", blocks ID 1002.
        For i As Integer = 0 To Linha.Length - 1
            If Split(Linha(i), ",")(0) = Textbox15.Text Then
                If idioma = 0 Then MsgBox("Ja existe um monstro com este ID") Else MsgBox("A monster exists with this ID")
                Exit Sub
            End If
        Next
        Dim meuItem As New ListViewItem(Textbox15.Text, 0)
        meuItem.SubItems.Add(ToolStripTextBox1.Text)
        ListView1.Items.Add(meuItem)
        ' ReDim Preserve grows Linha by one, so the new line goes last, after any trailing blank
        ' element, and Save writes it after that blank line.
        ReDim Preserve Linha(UBound(Linha) + 1)
        ' ID, sprite name, the name twice, then "0" in fields 4 to 57, so selecting it loads.
        Linha(UBound(Linha)) = Textbox15.Text & "," & ToolStripTextBox1.Text.ToUpper.Replace(" ", "_") & "," & ToolStripTextBox1.Text & "," & ToolStripTextBox1.Text & Replace(Space(54), " ", ",0")
        ' Calling the New handler again hides the boxes, since they are visible at this point.
        ToolStripButton2_Click(sender, e)
        ' Emptied boxes keep the other box's Leave from adding it again.
        Textbox15.Text = "" : ToolStripTextBox1.Text = ""
        ListView1.Enabled = True
        ' Items(0) exists because a row was just added.
        If ListView1.Items(0).SubItems(0).Text = "Null" Then ListView1.Items(0).Remove()
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        ' As in itemdb: with deletem = 0 the line is kept as a comment, otherwise it is emptied.
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            If Split(Linha(i), ",")(0) = ListView1.FocusedItem.SubItems(0).Text Then
                If My.Settings.deletem = 0 Then Linha(i) = "//" & Linha(i) Else Linha(i) = ""
                ListView1.FocusedItem.Remove()
                Exit For
            End If
        Next
    End Sub
End Class
