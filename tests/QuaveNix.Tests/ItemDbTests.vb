Imports QuaveNix

''' <summary>Item DB editor (itemdb) and items list (listadb), with their hand-over to shopeditor.</summary>
Public Class ItemDbTests
    ''' <summary>
    ''' This is the folder of the item DB files that sit beside the application. The tests point the
    ''' settings at these files, and Keep puts back the one a test writes.
    ''' </summary>
    Private Shared ReadOnly dbs As String = Ui.Run(Function() Application.StartupPath) & "/bfiles/dbs/"
    ''' <summary>
    ''' This is the first line the editor writes when it saves a DB file. The test checks that it
    ''' appears exactly once, even after two saves.
    ''' </summary>
    Private Const Header As String = "//QuaveNix - Bizarre Telvelin Official Script Editor"

    ''' <summary>
    ''' db1 and db2 name the Item DB files and db21 and db22 the Item DB 2 files. With idioma 1 the
    ''' editor reads item_db1-2.txt, the file the editing tests change.
    ''' </summary>
    Private Shared Sub Setup(ByVal idioma As Integer)
        Ui.ShowMain()
        Ui.Reset()
        Ui.Run(Sub()
                   Settings.Idioma = idioma
                   Settings.db1 = dbs & "item_db1-1.txt" : Settings.db2 = dbs & "item_db1-2.txt"
                   Settings.db21 = dbs & "item_db2-1.txt" : Settings.db22 = dbs & "item_db2-2.txt"
               End Sub)
    End Sub

    ''' <summary>Opens the item DB editor and loads Item DB (or Item DB 2).</summary>
    Private Shared Function OpenEditor(ByVal idioma As Integer, Optional ByVal db2 As Boolean = False) As itemdb
        Setup(idioma)
        Return Ui.Run(Function()
                          Dim f = Forms.itemdb
                          f.Show()
                          ' The DB is loaded through the menu items, as a user would load it, and
                          ' this fills ListView1.
                          If db2 Then f.ItemDB2ToolStripMenuItem.PerformClick() Else f.ItemDBToolStripMenuItem.PerformClick()
                          Return f
                      End Function)
    End Function

    ''' <summary>
    ''' Each row becomes its subitem texts joined by a bar. For example, the items list shows 502 as
    ''' 502|Orange Potion|10.
    ''' </summary>
    Private Shared Function Rows(ByVal list As ListView) As String()
        Return Ui.Run(Function() list.Items.Cast(Of ListViewItem).Select(Function(r) String.Join("|", r.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))).ToArray())
    End Function

    ''' <summary>
    ''' This runs a test that writes a DB file. It closes the editor and then writes the file's
    ''' saved bytes back, even when the test fails.
    ''' </summary>
    Private Shared Sub Keep(ByVal file As String, ByVal test As Action)
        Dim saved = IO.File.ReadAllBytes(dbs & file)
        Try
            test()
        Finally
            Ui.Close(Function() Forms.itemdb)
            IO.File.WriteAllBytes(dbs & file, saved)
        End Try
    End Sub

    <Fact>
    Public Sub EditorEditsSavesAndHandsTheItemToTheShop()
        Keep("item_db1-2.txt", Sub()
            Dim f = OpenEditor(1)
            Dim before = IO.File.ReadAllLines(dbs & "item_db1-2.txt")
            Ui.Pick(f.ListView1, "502")
            ' Picking 502 fills the fields. TextBox9 gets the script with its surrounding spaces
            ' kept, and TextBox10 and TextBox11 stay empty.
            Assert.Equal({"502", "Orange Potion", "10", "5", " itemheal rand(105,145),0; ", "", ""}, Ui.Run(Function() {f.TextBox1.Text, f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text, f.TextBox9.Text, f.TextBox10.Text, f.TextBox11.Text}))
            Ui.Run(Sub() f.TextBox2.Text = "Big Orange Potion")
            ' TextBox13 shows the rebuilt line. Spaces in the name become underscores in the
            ' second field and stay in the third, so Big Orange Potion becomes
            ' Big_Orange_Potion,Big Orange Potion.
            Assert.StartsWith("502,Big_Orange_Potion,Big Orange Potion,0,10,", Ui.Run(Function() f.TextBox13.Text))
            Assert.Contains("502|Big Orange Potion", Rows(f.ListView1))
            ' The editor saves, switches to Item DB 2 and back, and saves again. The file must
            ' still have one header and the same IDs in the same order.
            Ui.Run(Sub() f.ToolStripButton1.PerformClick())
            Ui.Run(Sub() f.ItemDB2ToolStripMenuItem.PerformClick())
            Ui.Run(Sub() f.ItemDBToolStripMenuItem.PerformClick())
            Ui.Run(Sub() f.ToolStripButton1.PerformClick())
            Dim after = IO.File.ReadAllLines(dbs & "item_db1-2.txt").Where(Function(l) l <> "").ToArray()
            Assert.Equal(Header, after(0))
            Assert.Equal(1, after.Count(Function(l) l = Header))
            Assert.Equal(before.Where(Function(l) l <> "").Select(Function(l) l.Split(","c)(0)), after.Skip(1).Select(Function(l) l.Split(","c)(0)))
            Assert.StartsWith("502,Big_Orange_Potion,Big Orange Potion,", after(3))
            Ui.Pick(f.ListView1, "1201")
            Try
                ' Double-clicking an item hands its ID and name to shopeditor and also opens an
                ' iteminfo window, which is checked and then closed.
                Ui.Raise(f.ListView1, "OnDoubleClick")
                Assert.Equal({"1201", "Knife"}, Ui.Run(Function() {Forms.shopeditor.itemid, Forms.shopeditor.itemname}))
                Dim info = Ui.Run(Function() Application.OpenForms.OfType(Of iteminfo).SingleOrDefault())
                Assert.NotNull(info)
                Ui.Close(Function() info)
            Finally
                Ui.Close(Function() Forms.shopeditor)
            End Try
        End Sub)
    End Sub

    <Fact>
    Public Sub EditsStayInTheFocusedItemsFields()
        Keep("item_db1-2.txt", Sub()
            Dim file = dbs & "item_db1-2.txt"
            ' The field is changed in the file before loading, so picking 2301 shows the case
            ' where the field is 0.
            IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace("16,,1,1,0,{}", "16,,1,0,0,{}"))
            Dim f = OpenEditor(1)
            ' A refinable field of 0 leaves the box unchecked.
            Ui.Pick(f.ListView1, "2301")
            Assert.False(Ui.Run(Function() f.CheckBox1.Checked))
            ' Retyping 2301 as 5010 passes through 501, another item's ID.
            For Each typed In {"501", "5010"}
                Ui.Run(Sub() f.TextBox1.Text = typed)
                ' KeyUp is raised after each text change, as typing would raise it, so the ID is
                ' checked at 501 and again at 5010.
                Ui.Raise(f.TextBox1, "OnKeyUp", New KeyEventArgs(Keys.D0))
            Next
            ' A comma typed in the name or a number adds no field.
            Ui.Run(Sub()
                       f.TextBox2.Text = "Shirt, Cotton"
                       f.TextBox3.Text = "1,000"
                       f.ToolStripButton1.PerformClick()
                   End Sub)
            Dim lines = IO.File.ReadAllLines(file)
            ' 501 keeps its own line unchanged, so passing through its ID did not overwrite that
            ' item.
            Assert.Contains(lines, Function(l) l.StartsWith("501,Red_Potion,Red Potion,0,,25,70,"))
            ' The comma is dropped from the name, giving Shirt Cotton and Shirt_Cotton, and 1,000
            ' is written as 1000. This keeps the number of fields in the line.
            Assert.Contains(lines, Function(l) l.StartsWith("5010,Shirt_Cotton,Shirt Cotton,5,1000,5,100,,1,"))
        End Sub)
    End Sub

    <Fact>
    Public Sub ItemsListShowsAnItemOnTheFirstLine()
        Setup(1)
        Dim file = IO.Path.GetTempFileName()
        ' The file holds a single item line and no header, so the list must not skip its first
        ' line.
        IO.File.WriteAllText(file, "502,Orange_Potion,Orange Potion,0,10,5,100,,,,,0xFFFFFFFF,7,2,,,,,,{ itemheal rand(105,145),0; },{},{}")
        Ui.Run(Sub() Settings.db2 = file)
        Dim f = Ui.Run(Function() Forms.listadb)
        Try
            Ui.Run(Sub() f.Show())
            Ui.Pick(f.ListView1, "502")
            Ui.Raise(f.ListView1, "OnClick")
            Assert.Equal("Name: Orange Potion", Ui.Run(Function() f.Label2.Text))
        Finally
            Ui.Close(Function() f)
            IO.File.Delete(file)
        End Try
    End Sub

    <Theory>
    <InlineData(0, False, "501|Poção Vermelha", 4)>
    <InlineData(1, False, "501|Red Potion", 4)>
    <InlineData(0, True, "12001|Poção de Aprendiz", 2)>
    <InlineData(1, True, "12002|Butterfly Wing Box", 2)>
    Public Sub EditorListsTheFileOfTheLanguage(ByVal idioma As Integer, ByVal db2 As Boolean, ByVal row As String, ByVal count As Integer)
        Try
            Dim f = OpenEditor(idioma, db2)
            ' Item DB lists four items and Item DB 2 lists two, in either language, and the
            ' expected name follows idioma.
            Assert.Equal(count, Rows(f.ListView1).Length)
            Assert.Contains(row, Rows(f.ListView1))
        Finally
            Ui.Close(Function() Forms.itemdb)
        End Try
    End Sub

    <Theory>
    <InlineData(0, "//501,Red_Potion,Red Potion,0,,25,")>
    <InlineData(1, Nothing)>
    Public Sub DeleteCommentsTheLineOutOrBlanksIt(ByVal deletei As Integer, ByVal kept As String)
        Keep("item_db1-2.txt", Sub()
            Dim f = OpenEditor(1)
            Ui.Run(Sub() Settings.deletei = deletei)
            ' With no item picked yet, Delete from the menu or the key does nothing.
            Ui.Run(Sub() f.DeleteToolStripMenuItem.PerformClick())
            Ui.Raise(f.ListView1, "OnKeyUp", New KeyEventArgs(Keys.Delete))
            ' Four rows remain, so neither Delete did anything while no item was picked.
            Assert.Equal(4, Rows(f.ListView1).Length)
            Ui.Pick(f.ListView1, "501")
            Ui.Run(Sub() f.DeleteToolStripMenuItem.PerformClick())
            Assert.DoesNotContain(Rows(f.ListView1), Function(r) r.StartsWith("501|"))
            Ui.Run(Sub() f.ToolStripButton1.PerformClick())
            Dim lines = IO.File.ReadAllLines(dbs & "item_db1-2.txt")
            Assert.DoesNotContain(lines, Function(l) l.StartsWith("501,"))
            ' With deletei 0 the line stays with // in front of it, and with 1 it is gone. In both
            ' cases three live item lines remain.
            Assert.Equal(kept IsNot Nothing, lines.Any(Function(l) kept IsNot Nothing AndAlso l.StartsWith(kept)))
            Assert.Equal(3, lines.Count(Function(l) l <> "" And Not l.StartsWith("//")))
        End Sub)
        ' deletei is set back to 0, so later tests start with the commenting-out behaviour.
        Ui.Run(Sub() Settings.deletei = 0)
    End Sub

    <Fact>
    Public Sub CreateRefusesAnExistingId()
        Try
            Dim f = OpenEditor(1)
            ' ToolStripButton2 starts a new item. The ID and name are typed into the boxes right
            ' of the two labels, and moving the focus to the list commits them.
            Ui.Run(Sub() f.ToolStripButton2.PerformClick())
            Ui.TypeRightOf(f.ToolStripLabel1, "502")
            Ui.TypeRightOf(f.ToolStripLabel2, "Other Potion")
            Ui.Run(Sub() f.ListView1.Focus())
            ' 502 is already taken, so the item is refused and the list keeps four rows. Retyping
            ' 503 then succeeds with the name that was already entered.
            Assert.Equal({"An Item exists with this ID"}, Ui.Messages)
            Assert.Equal(4, Rows(f.ListView1).Length)
            Ui.TypeRightOf(f.ToolStripLabel1, "503")
            Ui.Run(Sub() f.ListView1.Focus())
            Assert.Contains("503|Other Potion", Rows(f.ListView1))
            ' After the item is created, both entry boxes are hidden again.
            Assert.False(Ui.Run(Function() f.Textbox15.TextBox.Visible Or f.ToolStripTextBox1.TextBox.Visible))
        Finally
            Ui.Close(Function() Forms.itemdb)
        End Try
    End Sub

    <Fact>
    Public Sub CreateTakesOnlyNumbersAsTheId()
        Try
            Dim f = OpenEditor(1)
            Ui.Run(Sub() f.ToolStripButton2.PerformClick())
            Ui.TypeKeys(Ui.Run(Function() f.Textbox15.TextBox), "60B")
            ' A message that came back after its answer would come back without end: after three,
            ' the box is let go (WithEvents drops its handlers and the handler running fails), so
            ' that the test ends.
            Dim until = Date.Now.AddSeconds(10)
            ' The wait ends when the box shows 60, when three messages have arrived, or after ten
            ' seconds, whichever comes first.
            Do While Ui.Run(Function() f.Textbox15.Text) <> "60" And Ui.Messages.Count < 3 And Date.Now < until
                Threading.Thread.Sleep(100)
            Loop
            Dim box = Ui.Run(Function() f.Textbox15)
            If Ui.Messages.Count >= 3 Then Ui.Run(Sub() f.Textbox15 = Nothing)
            Ui.Pump(500)
            Ui.Run(Sub() f.Textbox15 = box)
            ' The B alone brings one Only Numbers message, and the box keeps 60, the digits that
            ' came before it.
            Assert.Equal({"Only Numbers"}, Ui.Messages)
            Assert.Equal("60", Ui.Run(Function() f.Textbox15.Text))
            Ui.TypeRightOf(f.ToolStripLabel2, "Sixty")
            Ui.Run(Sub() f.ListView1.Focus())
            Assert.Contains("60|Sixty", Rows(f.ListView1))
        Finally
            Ui.Close(Function() Forms.itemdb)
        End Try
    End Sub

    <Theory>
    <InlineData(0, "Item adicionado ao shop!", "Nome: ", "Poção Laranja")>
    <InlineData(1, "Item added to the shop !", "Name: ", "Orange Potion")>
    Public Sub ItemsListShowsDetailsAndAddsToTheShop(ByVal idioma As Integer, ByVal added As String, ByVal label As String, ByVal name As String)
        Setup(idioma)
        Dim f = Ui.Run(Function() Forms.listadb)
        Try
            Ui.Run(Sub()
                       f.Show()
                       ' The shop list is emptied first, so the two rows compared later are only
                       ' the ones this test adds.
                       Forms.shopeditor.ListView1.Items.Clear()
                   End Sub)
            Assert.Equal({"501", "502", "1201", "2301"}, Rows(f.ListView1).Select(Function(r) r.Split("|"c)(0)))
            Assert.Contains("502|" & name & "|10", Rows(f.ListView1))
            Ui.Pick(f.ListView1, "502")
            Ui.Raise(f.ListView1, "OnClick")
            Assert.Equal({label & name, " itemheal rand(105,145),0; "}, Ui.Run(Function() {f.Label2.Text, f.TextBox1.Text}))
            Ui.Raise(f.ListView1, "OnDoubleClick")
            Ui.Pick(f.ListView1, "501")
            Ui.Raise(f.ListView1, "OnDoubleClick")
            ' 502 goes to the shop with the 10 the list shows. 501's price field is empty in the
            ' DB (501,Red_Potion,Red Potion,0,,25,), and the shop row gets -1 for it.
            Assert.Equal({"502|" & name & "|10", "501|" & Rows(f.ListView1)(0).Split("|"c)(1) & "|-1"}, Rows(Ui.Run(Function() Forms.shopeditor.ListView1)))
            ' Each double-click reports the addition once, in the language that idioma selects.
            Assert.Equal({added, added}, Ui.Messages)
        Finally
            Ui.Close(Function() f)
            Ui.Close(Function() Forms.shopeditor)
        End Try
    End Sub
End Class
