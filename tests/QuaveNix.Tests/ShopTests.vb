Imports System.Reflection
Imports QuaveNix

Public Class ShopTests
    Implements IDisposable
    ''' <summary>
    ''' The program's work log; the tests that save read it first and write it back in Finally,
    ''' since a save puts a line at its top.
    ''' </summary>
    Private Shared ReadOnly WorkLog As String = Ui.Run(Function() Application.StartupPath) & "/bfiles/work-log.txt"

    ''' <summary>Closes the main menu whose fields each test filled, so the next test gets a new one.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Close(Function() Forms.mmenu)
    End Sub

    ''' <summary>Settings and main-menu fields of a new shop in the given language.</summary>
    Private Shared Sub NewShop(ByVal idioma As String)
        Ui.ShowMain()
        Ui.Reset()
        Ui.Run(Sub()
                   Dim bin = Application.StartupPath
                   Ui.Settings.Idioma = idioma : Ui.Settings.Emulador = "rAthena" : Ui.Settings.bksable = "0"
                   Ui.Settings.db1 = bin & "\bfiles\dbs\item_db1-1.txt" : Ui.Settings.db2 = bin & "\bfiles\dbs\item_db1-2.txt"
                   Ui.Settings.desc1 = bin & "\bfiles\desc1.txt" : Ui.Settings.desc2 = bin & "\bfiles\desc2.txt"
                   With Forms.mmenu
                       ' Map, x, y and pos become prontera,150,160,4 at the start of the shop
                       ' line; name and sprite follow after tabs.
                       .nome = "Name" : .mapa = "prontera" : .x = "150" : .y = "160" : .pos = "4" : .sprite = "46"
                       .autor = "Author" : .desc = "Sells potions" : .versao = "1.0" : .coments = "None" : .edits = 0
                   End With
               End Sub)
    End Sub

    ''' <summary>Focuses and selects the row with this ID and double-clicks the list (UI thread).</summary>
    Private Shared Sub DoubleClickRow(ByVal list As ListView, ByVal id As String)
        Dim row = list.Items.Cast(Of ListViewItem).First(Function(r) r.Text = id)
        list.FocusedItem = row : row.Selected = True
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' ID, name and third column are joined with | so a whole list is checked in one assertion.
    ''' </summary>
    Private Shared Function Rows() As String()
        Return Ui.Run(Function() Forms.shopeditor.ListView1.Items.Cast(Of ListViewItem).Select(Function(r) r.Text & "|" & r.SubItems(1).Text & "|" & r.SubItems(2).Text).ToArray())
    End Function

    <Fact>
    Public Sub NewShopWithItemsFromTheListSavesHeaderAndShopLine()
        NewShop("1")
        Dim oldLog = File.ReadAllText(WorkLog)
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "shop-new.txt")
        Try
            Ui.Run(Sub()
                       Forms.shopeditor.Show()
                       Forms.shopeditor.ToolStripButton1.PerformClick()
                       ' Each double-click in the item list adds that item to the shop; the item
                       ' list keeps all four rows.
                       DoubleClickRow(Forms.listadb.ListView1, "501")
                       DoubleClickRow(Forms.listadb.ListView1, "502")
                       ' No path yet: the file dialog is asked and, cancelled, nothing is written.
                       Forms.shopeditor.ToolStripButton3.PerformClick()
                   End Sub)
            Assert.Equal({"501|Red Potion|-1", "502|Orange Potion|10"}, Rows())
            Assert.Equal(4, Ui.Run(Function() Forms.listadb.ListView1.Items.Count))
            ' The cancelled save left the work log untouched.
            Assert.Equal(oldLog, File.ReadAllText(WorkLog))
            Ui.Run(Sub()
                       ' With caminho set, the save writes straight to the temp file without
                       ' asking.
                       Forms.shopeditor.caminho = path
                       Forms.shopeditor.ToolStripButton3.PerformClick()
                   End Sub)
            Dim text = File.ReadAllText(path)
            ' The first byte is the slash itself, so no byte-order mark precedes the header.
            Assert.Equal(AscW("/"), CInt(File.ReadAllBytes(path)(0)))
            Assert.StartsWith("///////////////////////////////////////////////////" & vbCrLf, text)
            Assert.Contains("// QuaveNix Script created by: Author" & vbCrLf, text)
            Assert.Contains("// Script compatibility: rAthena" & vbCrLf & "// ---", text)
            Assert.Contains("// Description: Sells potions" & vbCrLf, text)
            ' The file ends with the shop line, items joined as ID:value after the sprite, with no
            ' line break after it.
            Assert.EndsWith("//" & vbCrLf & "prontera,150,160,4" & vbTab & "shop" & vbTab & "Name" & vbTab & "46,501:-1,502:10", text)
            ' The work log's first line ends with the path between percent signs, then 1.
            Assert.EndsWith("%" & path & "%1", Split(File.ReadAllText(WorkLog), vbNewLine)(0))
        Finally
            Ui.Run(Sub()
                       Forms.listadb.Close()
                       Forms.shopeditor.Close()
                   End Sub)
            File.WriteAllText(WorkLog, oldLog) : File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub ReopenedShopFillsTheListSavesBackAndDropsRemovedRows()
        NewShop("0")
        Dim oldLog = File.ReadAllText(WorkLog)
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "shop-old.txt")
        ' A comma in the header must not be taken for an item.
        Dim before = "// Comentários: um, dois" & vbCrLf & "prontera,1,2,3" & vbTab & "shop" & vbTab & "Old" & vbTab & "46"
        ' Written with a trailing CRLF, yet the unchanged save below yields the text without it.
        File.WriteAllText(path, before & ",1201:50,9999:7" & vbCrLf)
        Try
            Ui.Run(Sub() Forms.MainForm.OpenWorkItem(path & " & 1"))
            ' 9999 gets an empty name column, and opening the file leaves edits at 0.
            Assert.Equal({"1201|Faca|50", "9999||7"}, Rows())
            Assert.Equal(0, Ui.Run(Function() Forms.mmenu.edits))
            Ui.Run(Sub() Forms.shopeditor.ToolStripButton3.PerformClick())
            Assert.Equal(before & ",1201:50,9999:7", File.ReadAllText(path))
            Ui.Run(Sub()
                       ' Removing the selected second row drops 9999:7 from the saved line while
                       ' the header comma stays as it was.
                       Forms.shopeditor.ListView1.Items(1).Selected = True
                       Forms.shopeditor.ToolStripButton2.PerformClick()
                       Forms.shopeditor.ToolStripButton3.PerformClick()
                   End Sub)
            Assert.Equal(before & ",1201:50", File.ReadAllText(path))
            Assert.EndsWith("%" & path & "%1", Split(File.ReadAllText(WorkLog), vbNewLine)(0))
        Finally
            Ui.Run(Sub() Forms.shopeditor.Close())
            File.WriteAllText(WorkLog, oldLog) : File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub ItemInfoShowsTheDescriptionOrSaysThereIsNone()
        NewShop("1")
        Try
            Ui.Run(Sub()
                       Forms.shopeditor.Show()
                       Forms.shopeditor.ListView1.Items.Add(New ListViewItem({"501", "Red Potion", "-1"}))
                       Forms.shopeditor.ListView1.Items.Add(New ListViewItem({"2301", "Cotton Shirt", "10"}))
                       DoubleClickRow(Forms.shopeditor.ListView1, "501")
                   End Sub)
            Assert.Equal({"ID: 501", "Name: Red Potion"}, Ui.Run(Function() {Forms.iteminfo.Label1.Text, Forms.iteminfo.Label2.Text}))
            Assert.Equal({"A potion made from red herbs.", "Restores 45 to 65 HP.", "Weight: 7"}, Ui.Run(Function() Forms.iteminfo.TextBox1.Lines))
            Ui.Run(Sub() DoubleClickRow(Forms.shopeditor.ListView1, "2301"))
            ' An item without description text gets the fixed English sentence, as NewShop chose
            ' language 1.
            Assert.Equal("This item has no description.", Ui.Run(Function() Forms.iteminfo.TextBox1.Text))
        Finally
            Ui.Run(Sub()
                       Forms.iteminfo.Close()
                       Forms.shopeditor.Close()
                   End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub AutoBackupWritesTheShopIntoBackupsShop()
        NewShop("1")
        Dim folder = Ui.Run(Function() Application.StartupPath) & "/backups/shop"
        Dim old = Directory.GetFiles(folder)
        ' Starts empty so the loop in Finally has nothing to delete if the test fails before the
        ' new files are listed.
        Dim made As String() = {}
        Try
            Ui.Run(Sub()
                       ' Backups are enabled only now, after NewShop turned them off, and before
                       ' Show so the new editor sees them.
                       Ui.Settings.bksable = "1" : Ui.Settings.bkshop = 100
                       Forms.shopeditor.Show()
                   End Sub)
            Ui.Pump(600)
            Ui.Run(Sub() Forms.shopeditor.Close())
            ' Only files that were not there before count, so older backups are neither checked
            ' nor deleted.
            made = Directory.GetFiles(folder).Except(old).ToArray()
            Assert.Contains(made, Function(f) IO.Path.GetFileName(f).StartsWith("autoBackup01 - " & DateString & " - ["))
            ' A shop with no items ends its line at the sprite, with nothing after 46.
            Assert.EndsWith(vbTab & "Name" & vbTab & "46", File.ReadAllText(made(0)))
        Finally
            Ui.Run(Sub()
                       Forms.shopeditor.Close()
                       ' Turned off again so editors in later tests make no backups.
                       Ui.Settings.bksable = "0"
                   End Sub)
            For Each f In made : File.Delete(f) : Next
        End Try
    End Sub
End Class
