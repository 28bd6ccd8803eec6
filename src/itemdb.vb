' An editor form for a comma-separated item database file. The whole file is held in memory as an
' array of lines, and the list shows each entry's ID and display name. Selecting an entry copies
' its fields into the controls. Each control's change handler then finds the focused entry's line
' by ID, replaces one field, rebuilds the line and mirrors it in TextBox13. Save writes the array
' back in its original order. One of the two database menu entries must run first, because only
' they fill the line array and enable the controls.
Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports Microsoft.VisualBasic.FileIO

Public Class itemdb
    ''' <summary>
    ''' Read once when the form is created. 0 selects the Portuguese texts and the db1/db21 paths;
    ''' any other value selects English and the db2/db22 paths.
    ''' </summary>
    Private idioma As Integer = My.Settings.Idioma
    ''' <summary>
    ''' Path of the file most recently chosen. Load sets it, each database menu entry sets it again,
    ''' and Save writes to whatever it holds at that moment.
    ''' </summary>
    Private db As String
    ''' <summary>
    ''' One entry per CR LF line of the open file, in file order. Edits replace entries in place,
    ''' new items are appended, and deletions turn entries into comment or blank lines, so Save
    ''' reproduces every line's position. Stays Nothing until a database menu entry has run.
    ''' </summary>
    Private Linha() As String
    Private lala As String
    ''' <summary>
    ''' Fills the combo boxes in the chosen language and locks the editing controls. The position of
    ''' each combo entry matters, because the selection and change handlers refer to entries by
    ''' fixed index.
    ''' </summary>
    Private Sub itemdb_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' MainForm is used as the MDI container, so this editor opens as a child window inside it.
        MdiParent = MainForm
        If idioma = 0 Then
            ToolStripButton1.Text = "Salvar"
            ToolStripButton2.Text = "Criar Item"
            DeleteToolStripMenuItem.Text = "Deletar item selecionado"
            Text = " Editor de Item DB"
            db = My.Settings.db1
            ' The number before the first space is what the type handler writes to field 3. The
            ' list order gives the indexes used on reading: code 0 is index 0, 2 is 1, and so on
            ' up to 11 at index 9. Codes 1 and 9 have no entry.
            ComboBox1.Items.Add("0 - Itens de Recuperaçao")
            ComboBox1.Items.Add("2 - Itens Usaveis")
            ComboBox1.Items.Add("3 - Itens etc...")
            ComboBox1.Items.Add("4 - Arma")
            ComboBox1.Items.Add("5 - Armadura/Botas/Manto/Chapeu/...")
            ComboBox1.Items.Add("6 - Carta")
            ComboBox1.Items.Add("7 - Ovo de Pet")
            ComboBox1.Items.Add("8 - Equipamento de Pet")
            ComboBox1.Items.Add("10 - Muniçao (Arrows/Bullets/etc)")
            ComboBox1.Items.Add("11 - Itens com alvo, como de pets ou skills.")
            ' The number before the colon is written to field 12. Reading selects index value
            ' minus one, so "7" selects index 6.
            ComboBox3.Items.Add("1: Normal jobs")
            ComboBox3.Items.Add("2: Avançado(jobs)")
            ComboBox3.Items.Add("3: Normal e avançados")
            ComboBox3.Items.Add("4: Baby(jobs)")
            ComboBox3.Items.Add("5: Normal e babys")
            ComboBox3.Items.Add("6: Avançado e babys")
            ComboBox3.Items.Add("7: Todas")
            ' The index equals the value stored in field 13, and reading uses the stored number
            ' directly as the index.
            ComboBox4.Items.Add("0: Feminino")
            ComboBox4.Items.Add("1: Masculino")
            ComboBox4.Items.Add("2: Ambos")
            ' The first space-separated token is written to field 14 as shown, so "001" keeps its
            ' leading zeros. The last entry, index 15, stands for an empty field. Both language
            ' lists must keep this order, because reading and writing use fixed indexes.
            ComboBox5.Items.Add("256 Cabeça - Cima")
            ComboBox5.Items.Add("512 Cabeça - Meio")
            ComboBox5.Items.Add("001 Cabeça - Baixo")
            ComboBox5.Items.Add("016 Armadura")
            ComboBox5.Items.Add("002 Arma")
            ComboBox5.Items.Add("032 Escudo")
            ComboBox5.Items.Add("004 Manto")
            ComboBox5.Items.Add("064 Pe")
            ComboBox5.Items.Add("008 Acessorio 1")
            ComboBox5.Items.Add("128 Acessorio 2")
            ComboBox5.Items.Add("034 Duas maos")
            ComboBox5.Items.Add("768 Cabeça - Cima e Meio")
            ComboBox5.Items.Add("513 Cabeça - Baixo e Meio")
            ComboBox5.Items.Add("769 Cabeça - Baixo,Cima e Meio")
            ComboBox5.Items.Add("136 Accessorios 1 e 2")
            ComboBox5.Items.Add("Nulo - Nao Equipavel")
        Else
            ' Besides the shared combo lists, the English branch also renames list column 1 and
            ' the field labels.
            ListView1.Columns(1).Text = "Name"
            ToolStripButton1.Text = "Save"
            ToolStripButton2.Text = "Create an Item"
            DeleteToolStripMenuItem.Text = "Delete selected item"
            Text = " Item DB Editor"
            db = My.Settings.db2
            ComboBox1.Items.Add("0 - Healing item")
            ComboBox1.Items.Add("2 - Usable item")
            ComboBox1.Items.Add("3 - Etc item")
            ComboBox1.Items.Add("4 - Weapon")
            ComboBox1.Items.Add("5 - Armor/Garment/Boots/Headgear")
            ComboBox1.Items.Add("6 - Card")
            ComboBox1.Items.Add("7 - Pet egg")
            ComboBox1.Items.Add("8 - Pet Equipment")
            ComboBox1.Items.Add("10 - Ammo (Arrows/Bullets/etc)")
            ComboBox1.Items.Add("11 - Items with target, like capture pet items or skills.")
            ComboBox3.Items.Add("1: Normal jobs")
            ComboBox3.Items.Add("2: Upper(jobs)")
            ComboBox3.Items.Add("3: Normal And Upper")
            ComboBox3.Items.Add("4: Baby(jobs)")
            ComboBox3.Items.Add("5: Normal and Baby")
            ComboBox3.Items.Add("6: Upper and Babys")
            ComboBox3.Items.Add("7: All of them")
            ComboBox4.Items.Add("0: Female")
            ComboBox4.Items.Add("1: Male")
            ComboBox4.Items.Add("2: Both")
            ComboBox5.Items.Add("256 Upper Headgear")
            ComboBox5.Items.Add("512 Middle Headgear")
            ComboBox5.Items.Add("001 Lower Headgear")
            ComboBox5.Items.Add("016 Armor")
            ComboBox5.Items.Add("002 Weapon")
            ComboBox5.Items.Add("032 Shield")
            ComboBox5.Items.Add("004 Garment")
            ComboBox5.Items.Add("064 Footgear")
            ComboBox5.Items.Add("008 Accessory 1")
            ComboBox5.Items.Add("128 Accessory 2")
            ComboBox5.Items.Add("034 Two Hands")
            ComboBox5.Items.Add("768 Up and Mid HeadGear")
            ComboBox5.Items.Add("513 Mid and Lower HeadGear")
            ComboBox5.Items.Add("769 Up,Mid and Low HeadGear")
            ComboBox5.Items.Add("136 Accessorys 1 and 2")
            ComboBox5.Items.Add("Null - Non Equipable")
            Label2.Text = "Name:"
            Label3.Text = "Type:"
            Label4.Text = "Price:"
            Label5.Text = "Sell:"
            Label6.Text = "Weight:"
            Label11.Text = "Class:"
            Label13.Text = "Sex:"
            Label14.Text = "Location:"
            Label15.Text = "Weapon Lvl:"
            Label16.Text = "Req. Lvl:"
            Label17.Text = "Refinable:"

        End If
        ' Everything stays locked until a database menu entry loads the file. The handlers all
        ' walk the line array and would fail while it is Nothing.
        GroupBox1.Enabled = False
        ListView1.Enabled = False
        ToolStripButton1.Enabled = False
        ToolStripButton2.Enabled = False

    End Sub

    ''' <summary>
    ''' Hands the focused entry's ID and display name to shopeditor's members, then closes and
    ''' reopens the iteminfo default instance so it is shown again after the new values are set.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        shopeditor.itemid = ListView1.FocusedItem.SubItems(0).Text
        shopeditor.itemname = ListView1.FocusedItem.SubItems(1).Text
        iteminfo.Close()
        iteminfo.Show()
    End Sub

    ''' <summary>
    ''' Finds the first line whose field 0 equals the focused entry's ID and spreads its fields over
    ''' the controls. Only that first match is used, because of the Exit For at the end.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        For i As Integer = 0 To Linha.Length - 1
            ' Blank lines and lines starting with "//" carry no entry. This includes entries
            ' deleted by commenting them out.
            If Linha(i) = "" Or Linha(i) = Nothing Or Linha(i).StartsWith("//") Then Continue For
            ' The split is taken at every comma, including commas inside the brace groups. Fields
            ' 0 to 18 all come before the first "{", so commas inside a script only add extra
            ' trailing entries and never shift these fields.
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then

                ' Setting a control raises its change handler, which writes the shown value back
                ' into the line. For example, a name change in TextBox2 also rebuilds field 1 from
                ' field 2.
                TextBox1.Text = campos(0)
                TextBox2.Text = campos(2)
                TextBox3.Text = campos(4)
                TextBox4.Text = campos(5)
                TextBox5.Text = campos(6)
                TextBox6.Text = campos(7)
                TextBox7.Text = campos(8)
                TextBox8.Text = campos(9)
                TextBox12.Text = campos(11)
                ' The raw line is placed here before anything else, because TextBox1_KeyUp finds
                ' the line by this exact text.
                TextBox13.Text = Linha(i)
                ' The three brace groups are cut out by text rather than by comma. Everything
                ' after the first ",{" is split at the first "}," to get group one, and the rest
                ' gets a comma put back in front so the same ",{" cut works again. For
                ' "501,...,{a;},{b;},{}" this gives "a;", then "b;", then "" from the last group,
                ' which is closed by "}" only. A group is cut at the first "}," it contains.
                Dim split1() As String = Split(Linha(i), ",{", 2)
                Dim split2() As String = Split(split1(1), "},", 2)
                TextBox9.Text = split2(0)
                split2(1) = "," & split2(1)
                split1 = Split(split2(1), ",{", 2)
                split2 = Split(split1(1), "},", 2)
                TextBox10.Text = split2(0)
                split2(1) = "," & split2(1)
                split1 = Split(split2(1), ",{", 2)
                split2 = Split(split1(1), "}", 2)
                TextBox11.Text = split2(0)
                ' An empty field reads as 0, matching the value handlers, which write 0 back as an
                ' empty field. The text must be a whole number within the control's range.
                If campos(10) = "" Then
                    NumericUpDown1.Value = 0
                Else : NumericUpDown1.Value = CInt(campos(10))
                End If
                If campos(15) = "" Then
                    NumericUpDown2.Value = 0
                Else : NumericUpDown2.Value = CInt(campos(15))
                End If
                If campos(16) = "" Then
                    NumericUpDown3.Value = 0
                Else : NumericUpDown3.Value = CInt(campos(16))

                End If
                ' An empty field or 0 leaves the box unchecked; any other text checks it.
                If campos(17) = "" Or campos(17) = "0" Then
                    CheckBox1.Checked = False
                Else : CheckBox1.Checked = True
                End If
                If campos(18) = "" Then
                    NumericUpDown5.Value = 0
                Else : NumericUpDown5.Value = CInt(campos(18))
                End If
                ' Only the part before any colon counts. For a stored "3", index 2 ("3: ...") is
                ' selected, and an empty field selects index 6, the all-classes entry.
                Dim job() As String = campos(12).Split(":")
                If campos(12) = "" Then
                    ComboBox3.SelectedItem = ComboBox3.Items(6)
                Else : ComboBox3.SelectedItem = ComboBox3.Items(CInt(CDbl(job(0)) - 1))
                End If


                ' An empty field selects "both" at index 2. Any other value is used directly as
                ' the index, so it must be 0, 1 or 2.
                If campos(13) = "" Or campos(13) = Nothing Then
                    ComboBox4.SelectedItem = ComboBox4.Items(2)
                Else : ComboBox4.SelectedItem = ComboBox4.Items(CInt(campos(13)))
                End If
                ' Empty, "Nulo" or "Null" all select the non-equippable entry at index 15. The
                ' handler for that entry writes an empty field, so both spellings become empty
                ' once the location is written again.
                If campos(14) = "" Or campos(14) = "Nulo" Or campos(14) = "Null" Then
                    ComboBox5.SelectedItem = ComboBox5.Items(15)
                Else
                    ' Values are matched as text, so both the zero-padded and unpadded forms are
                    ' listed where they differ. A value not listed here leaves the previous
                    ' entry's selection in place and raises no change.
                    If campos(14) = "256" Then ComboBox5.SelectedItem = ComboBox5.Items(0)
                    If campos(14) = "512" Then ComboBox5.SelectedItem = ComboBox5.Items(1)
                    If campos(14) = "001" Or campos(14) = "1" Then ComboBox5.SelectedItem = ComboBox5.Items(2)
                    If campos(14) = "016" Or campos(14) = "16" Then ComboBox5.SelectedItem = ComboBox5.Items(3)
                    If campos(14) = "002" Or campos(14) = "2" Then ComboBox5.SelectedItem = ComboBox5.Items(4)
                    If campos(14) = "032" Or campos(14) = "32" Then ComboBox5.SelectedItem = ComboBox5.Items(5)
                    If campos(14) = "004" Or campos(14) = "4" Then ComboBox5.SelectedItem = ComboBox5.Items(6)
                    If campos(14) = "064" Or campos(14) = "64" Then ComboBox5.SelectedItem = ComboBox5.Items(7)
                    If campos(14) = "008" Or campos(14) = "8" Then ComboBox5.SelectedItem = ComboBox5.Items(8)
                    If campos(14) = "128" Then ComboBox5.SelectedItem = ComboBox5.Items(9)
                    If campos(14) = "34" Or campos(14) = "034" Then ComboBox5.SelectedItem = ComboBox5.Items(10)
                    If campos(14) = "768" Then ComboBox5.SelectedItem = ComboBox5.Items(11)
                    If campos(14) = "513" Then ComboBox5.SelectedItem = ComboBox5.Items(12)
                    If campos(14) = "769" Then ComboBox5.SelectedItem = ComboBox5.Items(13)
                    If campos(14) = "136" Then ComboBox5.SelectedItem = ComboBox5.Items(14)
                End If

                ' A type code without an entry here, such as 1 or 9, leaves the combo showing the
                ' previous entry's type.
                If campos(3) = "0" Then ComboBox1.SelectedItem = ComboBox1.Items(0)
                If campos(3) = "2" Then ComboBox1.SelectedItem = ComboBox1.Items(1)
                If campos(3) = "3" Then ComboBox1.SelectedItem = ComboBox1.Items(2)
                If campos(3) = "4" Then ComboBox1.SelectedItem = ComboBox1.Items(3)
                If campos(3) = "5" Then ComboBox1.SelectedItem = ComboBox1.Items(4)
                If campos(3) = "6" Then ComboBox1.SelectedItem = ComboBox1.Items(5)
                If campos(3) = "7" Then ComboBox1.SelectedItem = ComboBox1.Items(6)
                If campos(3) = "8" Then ComboBox1.SelectedItem = ComboBox1.Items(7)
                If campos(3) = "10" Then ComboBox1.SelectedItem = ComboBox1.Items(8)
                If campos(3) = "11" Then ComboBox1.SelectedItem = ComboBox1.Items(9)

                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs on every key release in the ID box and renames the entry in the line array and in the
    ''' list. No uniqueness check is made here.
    ''' </summary>
    Private Sub TextBox1_KeyUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.KeyUp


        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            ' The line is found by its text shown in TextBox13, not by the ID, which another item
            ' may share while the new ID is typed. TextBox13 is updated right after, so the next
            ' key release still finds the same line.
            If Linha(i) = TextBox13.Text Then
                ' Commas are removed so the ID cannot add a field and shift every following one.
                campos(0) = TextBox1.Text.Replace(",", "")
                ' The loop joins all split parts with commas, giving back the line exactly,
                ' including the commas inside the brace groups, with only field 0 replaced.
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                ' The list text has to follow the new ID, because every other handler finds the
                ' line by comparing field 0 with this list text.
                ListView1.FocusedItem.SubItems(0).Text = campos(0)
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Writes the display name to field 2 and rebuilds field 1 from it, then updates the list's
    ''' name column.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                campos(2) = TextBox2.Text.Replace(",", "")
                ' Spaces become underscores but case is kept: "Red Potion" gives "Red_Potion".
                ' Creating an item also upper-cases field 1.
                campos(1) = campos(2).Replace(" ", "_")
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                ListView1.FocusedItem.SubItems(1).Text = campos(2)
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Writes the numeric type code to field 3 and leaves the other fields unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                ' The code is the text before the first space, so "10 - Ammo (Arrows/Bullets/etc)"
                ' stores "10".
                campos(3) = ComboBox1.Text.Split(" ")(0)
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next


    End Sub

    ''' <summary>
    ''' Writes the box's text, with commas removed, to field 4 and rebuilds the line the same way as
    ''' the other single-field handlers.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                campos(4) = TextBox3.Text.Replace(",", "")
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the box's text, with commas removed, to field 5.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                campos(5) = TextBox4.Text.Replace(",", "")
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the box's text, with commas removed, to field 6.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                campos(6) = TextBox5.Text.Replace(",", "")
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the box's text, with commas removed, to field 7.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                campos(7) = TextBox6.Text.Replace(",", "")
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the box's text, with commas removed, to field 8.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                campos(8) = TextBox7.Text.Replace(",", "")
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the box's text, with commas removed, to field 9.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                campos(9) = TextBox8.Text.Replace(",", "")
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next
    End Sub


    ''' <summary>
    ''' Stores the value in field 10.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                ' Zero is stored as an empty field, and the reading code turns empty back into 0.
                ' Any other Decimal value is stored as its text, so 12 becomes "12".
                If NumericUpDown1.Value = 0 Then campos(10) = "" Else campos(10) = NumericUpDown1.Value
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Writes the box's text, with commas removed, to field 11.
    ''' </summary>
    Private Sub TextBox12_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                campos(11) = TextBox12.Text.Replace(",", "")
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next


    End Sub

    ''' <summary>
    ''' Stores the class value in field 12.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                ' The text before the colon is kept, so "7: All of them" stores "7".
                campos(12) = ComboBox3.Text.Split(":")(0)
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Stores the number before the colon, 0 to 2, in field 13.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                campos(13) = ComboBox4.Text.Split(":")(0)
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For

                    End If
                    Linha(i) += campos(x) & ","

                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Stores the equip location in field 14.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                ' The non-equippable entry clears the field instead of storing its text.
                If ComboBox5.SelectedItem = ComboBox5.Items(15) Then
                    campos(14) = ""
                Else
                    ' Stores the leading code as shown, so "034 Two Hands" stores "034". The
                    ' reading code accepts "34" as well.
                    campos(14) = ComboBox5.Text.Split(" ")(0)
                End If
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Stores the value in field 15, with 0 stored as an empty field.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                If NumericUpDown2.Value = 0 Then campos(15) = "" Else campos(15) = NumericUpDown2.Value
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next


    End Sub

    ''' <summary>
    ''' Stores the value in field 16, with 0 stored as an empty field.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                If NumericUpDown3.Value = 0 Then campos(16) = "" Else campos(16) = NumericUpDown3.Value
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Stores the check box state in field 17.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                ' Refinable is stored as "1" or empty. On reading, any value but empty or 0 counts
                ' as checked.
                If Not CheckBox1.Checked Then campos(17) = "" Else campos(17) = "1"
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Stores the value in field 18, with 0 stored as an empty field.
    ''' </summary>
    Private Sub NumericUpDown5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown5.ValueChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                If NumericUpDown5.Value = 0 Then campos(18) = "" Else campos(18) = NumericUpDown5.Value
                Linha(i) = ""
                For x As Integer = 0 To campos.Length - 1
                    If x = campos.Length - 1 Then
                        Linha(i) += campos(x) : Exit For
                    End If
                    Linha(i) += campos(x) & ","
                Next
                TextBox13.Text = Linha(i)
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the line from fields 0 to 18 and then from all three script boxes, so one edit
    ''' rewrites every group together.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                Linha(i) = ""
                TextBox13.Text = ""
                ' Stops at field 18. Split parts beyond it are pieces of the old brace groups,
                ' which are replaced whole by the box contents.
                For x As Integer = 0 To 18
                    Linha(i) += campos(x) & ","
                    TextBox13.Text += campos(x) & ","
                Next
                ' The box text goes between the braces as typed, with commas kept. Text holding
                ' "}," would end the group early the next time this entry is selected.
                Linha(i) = Linha(i) & "{" & TextBox9.Text & "},{" & TextBox10.Text & "},{" & TextBox11.Text & "}"
                TextBox13.Text = TextBox13.Text & "{" & TextBox9.Text & "},{" & TextBox10.Text & "},{" & TextBox11.Text & "}"
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Same rebuild as the first script box. It is triggered by the second box, and all three
    ''' groups are written again.
    ''' </summary>
    Private Sub TextBox10_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                Linha(i) = ""
                TextBox13.Text = ""
                For x As Integer = 0 To 18
                    Linha(i) += campos(x) & ","
                    TextBox13.Text += campos(x) & ","
                Next
                Linha(i) = Linha(i) & "{" & TextBox9.Text & "},{" & TextBox10.Text & "},{" & TextBox11.Text & "}"
                TextBox13.Text = TextBox13.Text & "{" & TextBox9.Text & "},{" & TextBox10.Text & "},{" & TextBox11.Text & "}"
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Same rebuild, triggered by the third box. The closing group ends with "}" and no comma,
    ''' which is the form the reading code expects.
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                Linha(i) = ""
                TextBox13.Text = ""
                For x As Integer = 0 To 18
                    Linha(i) += campos(x) & ","
                    TextBox13.Text += campos(x) & ","
                Next
                Linha(i) = Linha(i) & "{" & TextBox9.Text & "},{" & TextBox10.Text & "},{" & TextBox11.Text & "}"
                TextBox13.Text = TextBox13.Text & "{" & TextBox9.Text & "},{" & TextBox10.Text & "},{" & TextBox11.Text & "}"
                Exit For
            End If
        Next


    End Sub

    ''' <summary>
    ''' Overwrites the open file with the line array.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' The file is truncated, not appended to. Encoding.Default matches the encoding used when
        ' the file was read.
        Dim sw As StreamWriter = New System.IO.StreamWriter(db, False, Encoding.Default)
        ' CR LF as the loader splits on it (Mono's default line end is LF).
        sw.NewLine = vbCrLf
        ' A fixed comment header is put first unless the first line already holds it. After a
        ' reload the header is the first line, so repeated saves do not stack copies.
        If Linha(0) <> "//QuaveNix - Bizarre Telvelin Official Script Editor" Then sw.WriteLine("//QuaveNix - Bizarre Telvelin Official Script Editor")
        ' Lines are written in their original order. Deleted lines are written as comment lines or
        ' as blank lines. The last entry gets no line end, as it had none when the file was read.
        For i As Integer = 0 To Linha.Length - 1
            If i < Linha.Length - 1 Then sw.WriteLine(Linha(i)) Else sw.Write(Linha(i))
        Next
        ' The writer is disposed here, which flushes the buffered text to the file.
        sw.Dispose()
        sw.Close()
    End Sub

    ''' <summary>
    ''' Shows or hides the new-item inputs (ID box, name box and their labels) as a group.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If Textbox15.Visible = True Then
            Textbox15.Visible = False
            ToolStripTextBox1.Visible = False
            ToolStripLabel1.Visible = False
            ToolStripLabel2.Visible = False
            ToolStripSeparator2.Visible = False
        Else
            Textbox15.Visible = True
            ToolStripTextBox1.Visible = True
            ToolStripLabel1.Visible = True
            ToolStripLabel2.Visible = True
            ToolStripSeparator2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Creates an item once both the ID and name boxes hold text. The Leave handler of the other
    ''' box does the same, so whichever box is left second triggers creation.
    ''' </summary>
    Private Sub Textbox15_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Textbox15.Leave
        If Textbox15.Text <> "" And ToolStripTextBox1.Text <> "" Then

            ' Each line's field 0 is compared with the new ID. Commented-out lines start with
            ' "//", so their IDs never match and can be used again.
            For i As Integer = 0 To Linha.Length - 1
                Dim column() As String = Linha(i).Split(",")
                If Textbox15.Text = column(0) Then
                    If idioma = 0 Then
                        MsgBox("Ja existe um item com este ID")
                        Exit Sub
                    Else
                        MsgBox("An Item exists with this ID")
                        Exit Sub
                    End If
                End If

            Next

            Dim items As New ListViewItem(Textbox15.Text, 0)
            items.SubItems.Add(ToolStripTextBox1.Text)
            ListView1.Items.Add(items)
            ' The array grows by one and the new line goes at the end, so Save writes it last.
            ReDim Preserve Linha(UBound(Linha) + 1)

            ' Fields follow the stored layout: ID, name upper-cased with spaces turned to
            ' underscores, name as typed, empty fields, then three empty brace groups. For ID
            ' 30000 and "my item" this starts "30000,MY_ITEM,my item,".
            Linha(UBound(Linha)) = Textbox15.Text & "," & ToolStripTextBox1.Text.Replace(",", "").ToUpper.Replace(" ", "_") & "," & ToolStripTextBox1.Text.Replace(",", "") & ",,,,,,,,,,,,,,,,,{},{},{}"

            Textbox15.Visible = False
            ToolStripTextBox1.Visible = False
            ToolStripLabel1.Visible = False
            ToolStripLabel2.Visible = False
            ToolStripSeparator2.Visible = False
            ' Clearing both boxes means the other box's Leave handler finds an empty box and
            ' creates nothing more.
            Textbox15.Text = ""
            ToolStripTextBox1.Text = ""
            ' The first real item also unlocks editing and removes the "Null" placeholder that is
            ' added when a loaded file has no entries.
            If ListView1.Items.Count > 0 Then
                GroupBox1.Enabled = True
                ListView1.Enabled = True
                If ListView1.Items(0).SubItems(0).Text = "Null" Then ListView1.Items(0).Remove()
            End If
        End If


    End Sub


    ''' <summary>
    ''' Same creation steps as the ID box's Leave handler, for when the name box is the one left
    ''' last.
    ''' </summary>
    Private Sub ToolStripTextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Leave
        If Textbox15.Text <> "" And ToolStripTextBox1.Text <> "" Then
            For i As Integer = 0 To Linha.Length - 1
                Dim column() As String = Linha(i).Split(",")
                If Textbox15.Text = column(0) Then
                    If idioma = 0 Then
                        MsgBox("Ja existe um item com este ID")
                        Exit Sub
                    Else
                        MsgBox("An Item exists with this ID")
                        Exit Sub
                    End If
                End If

            Next
            Dim items As New ListViewItem(Textbox15.Text, 0)
            items.SubItems.Add(ToolStripTextBox1.Text)
            ListView1.Items.Add(items)
            ReDim Preserve Linha(UBound(Linha) + 1)

            Linha(UBound(Linha)) = Textbox15.Text & "," & ToolStripTextBox1.Text.Replace(",", "").ToUpper.Replace(" ", "_") & "," & ToolStripTextBox1.Text.Replace(",", "") & ",,,,,,,,,,,,,,,,,{},{},{}"

            Textbox15.Visible = False
            ToolStripTextBox1.Visible = False
            ToolStripLabel1.Visible = False
            ToolStripLabel2.Visible = False
            ToolStripSeparator2.Visible = False
            Textbox15.Text = ""
            ToolStripTextBox1.Text = ""
            If ListView1.Items.Count > 0 Then
                GroupBox1.Enabled = True
                ListView1.Enabled = True
                If ListView1.Items(0).SubItems(0).Text = "Null" Then ListView1.Items(0).Remove()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the first database file for the current language into the array and the list.
    ''' </summary>
    Private Sub ItemDBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemDBToolStripMenuItem.Click
        ' Clicking the entry that is already checked does nothing, so in-memory edits are not
        ' replaced by a fresh read of the file.
        If ItemDBToolStripMenuItem.Checked = True Then Exit Sub
        ItemDBToolStripMenuItem.Checked = True
        ItemDB2ToolStripMenuItem.Checked = False
        ListView1.Items.Clear()

        If idioma = 0 Then
            db = My.Settings.db1
        Else
            db = My.Settings.db2
        End If
        ' Lines are split on CR LF only, so a file with LF-only line ends would load as a single
        ' line. Save writes CR LF for this reason.
        Linha = Split(My.Computer.FileSystem.ReadAllText(db, System.Text.Encoding.Default), ControlChars.NewLine)

        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = Nothing Or Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim column() As String = Split(Linha(i), ",")
            ' The list shows field 0 (ID) and field 2 (display name). Every handler later finds
            ' lines by this ID text.
            Dim items As New ListViewItem(column(0), 0)
            items.SubItems.Add(column(2))
            ListView1.Items.Add(items)
        Next

        ' Save and create are enabled even for an empty file, since creating the first item is the
        ' only way to fill it.
        ToolStripButton2.Enabled = True
        ToolStripButton1.Enabled = True

        ' A "Null" placeholder keeps the list from being empty, and editing stays locked until an
        ' item is created.
        If ListView1.Items.Count < 1 Then
            GroupBox1.Enabled = False
            ListView1.Enabled = False
            Dim values As New ListViewItem("Null", 0)
            values.SubItems.Add("Null")
            ListView1.Items.Add(values)
        Else
            GroupBox1.Enabled = True
            ListView1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Loads the second database file (db21 or db22 by language), with the same steps as the first
    ''' entry.
    ''' </summary>
    Private Sub ItemDB2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemDB2ToolStripMenuItem.Click
        If ItemDB2ToolStripMenuItem.Checked = True Then Exit Sub
        ItemDBToolStripMenuItem.Checked = False
        ItemDB2ToolStripMenuItem.Checked = True
        ListView1.Items.Clear()

        If idioma = 0 Then
            db = My.Settings.db21
        Else
            db = My.Settings.db22
        End If
        Linha = Split(My.Computer.FileSystem.ReadAllText(db, System.Text.Encoding.Default), ControlChars.NewLine)

        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim column() As String = Split(Linha(i), ",")
            Dim items As New ListViewItem(column(0), 0)
            items.SubItems.Add(column(2))
            ListView1.Items.Add(items)
        Next

        ToolStripButton2.Enabled = True
        ToolStripButton1.Enabled = True

        If ListView1.Items.Count < 1 Then
            GroupBox1.Enabled = False
            ListView1.Enabled = False
            Dim values As New ListViewItem("Null", 0)
            values.SubItems.Add("Null")
            ListView1.Items.Add(values)
        Else
            GroupBox1.Enabled = True
            ListView1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The Delete key removes the focused entry's line. Only the first line with a matching ID is
    ''' changed.
    ''' </summary>
    Private Sub ListView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView1.KeyUp
        If e.KeyCode = Keys.Delete And ListView1.FocusedItem IsNot Nothing Then
            For i As Integer = 0 To Linha.Length - 1
                If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
                Dim campos() As String = Split(Linha(i), ",")
                If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                    ' With the deletei setting at 0 the line is commented out and kept in the
                    ' file. Any other value blanks it, which leaves an empty line on save. Both
                    ' forms are skipped by loading and by every handler.
                    If My.Settings.deletei = 0 Then
                        Linha(i) = "//" & Linha(i)
                    Else
                        Linha(i) = ""
                    End If

                    ListView1.FocusedItem.Remove()
                    Exit For
                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' A click on the main part of the split button opens its drop-down too, so it behaves like the
    ''' arrow.
    ''' </summary>
    Private Sub ToolStripSplitButton1_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.ButtonClick
        ToolStripSplitButton1.ShowDropDown()

    End Sub

    Private Sub Textbox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Textbox15.TextChanged
        ' After the message, the listed letters and symbols are removed one by one (the box
        ' turns typed letters to lower case). Each change raises this event again until the text
        ' is numeric or empty. The removals go to the text box that the toolbar item holds:
        ' under Mono, setting the item's own Text raises this event before the box holds the
        ' new text, so the message would come back without end.
        Dim Textbox15 As TextBox = Me.Textbox15.TextBox
        ' For example, typing "12a" shows the message, the "a" is removed, the event runs again on
        ' "12", which is numeric, and stops. A character missing from the list below keeps the
        ' message coming each time the text changes.
        If Not IsNumeric(Textbox15.Text) And Textbox15.Text <> "" Then
            If idioma = 0 Then
                MsgBox("Apenas Numeros.")
            Else
                MsgBox("Only Numbers")
            End If
            Textbox15.Text = Textbox15.Text.Replace("a", "")
            Textbox15.Text = Textbox15.Text.Replace("b", "")
            Textbox15.Text = Textbox15.Text.Replace("c", "")
            Textbox15.Text = Textbox15.Text.Replace("d", "")
            Textbox15.Text = Textbox15.Text.Replace("e", "")
            Textbox15.Text = Textbox15.Text.Replace("f", "")
            Textbox15.Text = Textbox15.Text.Replace("g", "")
            Textbox15.Text = Textbox15.Text.Replace("h", "")
            Textbox15.Text = Textbox15.Text.Replace("i", "")
            Textbox15.Text = Textbox15.Text.Replace("j", "")
            Textbox15.Text = Textbox15.Text.Replace("k", "")
            Textbox15.Text = Textbox15.Text.Replace("l", "")
            Textbox15.Text = Textbox15.Text.Replace("m", "")
            Textbox15.Text = Textbox15.Text.Replace("n", "")
            Textbox15.Text = Textbox15.Text.Replace("o", "")
            Textbox15.Text = Textbox15.Text.Replace("p", "")
            Textbox15.Text = Textbox15.Text.Replace("q", "")
            Textbox15.Text = Textbox15.Text.Replace("r", "")
            Textbox15.Text = Textbox15.Text.Replace("s", "")
            Textbox15.Text = Textbox15.Text.Replace("t", "")
            Textbox15.Text = Textbox15.Text.Replace("u", "")
            Textbox15.Text = Textbox15.Text.Replace("v", "")
            Textbox15.Text = Textbox15.Text.Replace("x", "")
            Textbox15.Text = Textbox15.Text.Replace("z", "")
            Textbox15.Text = Textbox15.Text.Replace("w", "")
            Textbox15.Text = Textbox15.Text.Replace("y", "")
            Textbox15.Text = Textbox15.Text.Replace(".", "")
            Textbox15.Text = Textbox15.Text.Replace("/", "")
            Textbox15.Text = Textbox15.Text.Replace("?", "")
            Textbox15.Text = Textbox15.Text.Replace("°", "")
            Textbox15.Text = Textbox15.Text.Replace(",", "")
            Textbox15.Text = Textbox15.Text.Replace(";", "")
            Textbox15.Text = Textbox15.Text.Replace(":", "")
            Textbox15.Text = Textbox15.Text.Replace("'", "")
            Textbox15.Text = Textbox15.Text.Replace("""", "")
            Textbox15.Text = Textbox15.Text.Replace("{", "")
            Textbox15.Text = Textbox15.Text.Replace("}", "")
            Textbox15.Text = Textbox15.Text.Replace("[", "")
            Textbox15.Text = Textbox15.Text.Replace("]", "")
            Textbox15.Text = Textbox15.Text.Replace("´", "")
            Textbox15.Text = Textbox15.Text.Replace("`", "")
            Textbox15.Text = Textbox15.Text.Replace("(", "")
            Textbox15.Text = Textbox15.Text.Replace(")", "")
            Textbox15.Text = Textbox15.Text.Replace("+", "")
            Textbox15.Text = Textbox15.Text.Replace("-", "")
            Textbox15.Text = Textbox15.Text.Replace("=", "")
            Textbox15.Text = Textbox15.Text.Replace("*", "")
            Textbox15.Text = Textbox15.Text.Replace("!", "")
            Textbox15.Text = Textbox15.Text.Replace("#", "")
            Textbox15.Text = Textbox15.Text.Replace("%", "")
            Textbox15.Text = Textbox15.Text.Replace("¨", "")
            Textbox15.Text = Textbox15.Text.Replace("$", "")
            Textbox15.Text = Textbox15.Text.Replace("&", "")
            Textbox15.Text = Textbox15.Text.Replace("§", "")
            Textbox15.Text = Textbox15.Text.Replace("º", "")


        End If
    End Sub

    ''' <summary>
    ''' Context-menu form of the Delete key: the same comment-out or blank rule is applied to the
    ''' focused entry, and nothing happens when no entry is focused.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        If ListView1.FocusedItem Is Nothing Then Exit Sub
        For i As Integer = 0 To Linha.Length - 1
            If Linha(i) = "" Or Linha(i).StartsWith("//") Then Continue For
            Dim campos() As String = Split(Linha(i), ",")
            If campos(0) = ListView1.FocusedItem.SubItems(0).Text Then
                If My.Settings.deletei = 0 Then
                    Linha(i) = "//" & Linha(i)
                Else
                    Linha(i) = ""
                End If

                ListView1.FocusedItem.Remove()
                Exit For
            End If
        Next
    End Sub

End Class
