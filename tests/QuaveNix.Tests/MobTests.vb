Imports QuaveNix

''' <summary>Monster DB editor (MobDatabaseForm with its picture window MonsterInfoForm).</summary>
Public Class MobTests
    ''' <summary>
    ''' Folder of the mob files, ending in a slash so file names are simply appended; StartupPath is
    ''' read through Ui.Run like every other application value here.
    ''' </summary>
    Private Shared ReadOnly dbs As String = Ui.Run(Function() Application.StartupPath) & "/bfiles/dbs/"

    ''' <summary>Sets the language and the four mob files, opens the editor and loads Mob DB 1 or 2.</summary>
    Private Shared Function Open(ByVal idioma As Integer, Optional ByVal db2 As Boolean = False) As MobDatabaseForm
        Ui.ShowMain()
        Ui.Reset()
        Return Ui.Run(Function()
                          Settings.Idioma = idioma
                          Settings.mob1 = dbs & "mob_db-1.txt" : Settings.mob2 = dbs & "mob_db-2.txt"
                          Settings.mob21 = dbs & "mob_db2-1.txt" : Settings.mob22 = dbs & "mob_db2-2.txt"
                          Dim f = Forms.MobDatabaseForm
                          f.Show()
                          If db2 Then f.ItemDB2ToolStripMenuItem.PerformClick() Else f.ItemDBToolStripMenuItem.PerformClick()
                          Return f
                      End Function)
    End Function

    ''' <summary>
    ''' The text is set in one step and a single KeyUp is raised afterwards, so the form's key
    ''' handler sees the whole new text at once rather than one change per letter.
    ''' </summary>
    Private Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        Ui.Run(Sub() box.Text = text)
        Ui.Raise(box, "OnKeyUp", New KeyEventArgs(Keys.A))
    End Sub

    ''' <summary>
    ''' The file's bytes are read before the test and written back in Finally, so a save made by the
    ''' test, or an assertion failing halfway, leaves the file as it was for the next test; the
    ''' editor is closed before the bytes go back.
    ''' </summary>
    Private Shared Sub Keep(ByVal file As String, ByVal test As Action)
        Dim saved = IO.File.ReadAllBytes(dbs & file)
        Try
            test()
        Finally
            Ui.Close(Function() Forms.MobDatabaseForm)
            IO.File.WriteAllBytes(dbs & file, saved)
        End Try
    End Sub

    <Fact>
    Public Sub SelectEditSaveAndReload()
        Keep("mob_db-2.txt", Sub()
            Dim f = Open(1)
            Assert.Equal({"1001", "1002", "1003"}, Ui.Run(Function() f.ListView1.Items.Cast(Of ListViewItem).Select(Function(r) r.Text).ToArray()))
            Ui.Pick(f.ListView1, "1001")
            Ui.Run(Sub()
                       Assert.Equal("Green Slime", f.TextBox2.Text)
                       Assert.Equal("GREEN_SLIME", f.TextBox4.Text)
                       Assert.Equal({"0 Small", "1 Medium", "2 Huge"}, f.ComboBox1.Items.Cast(Of String))
                       Assert.Equal("0 Small", f.ComboBox1.Text)
                       Assert.Equal({"7", "11", "110"}, {f.Label49.Text, f.Label50.Text, f.Label51.Text})
                       ' Picking a monster also opens the picture window, expected at 120 by 100
                       ' with the picture 111 pixels from its left edge.
                       Dim pic = Forms.MonsterInfoForm
                       Assert.Contains(pic, Application.OpenForms.Cast(Of Form))
                       Assert.Equal(New Size(120, 100), pic.Size)
                       Assert.Equal(111, pic.PictureBox1.Left)
                       Assert.Equal({"Race:", "Of Sight"}, {f.Label53.Text, f.Label56.Text})
                   End Sub)
            ' The expected line below shows TextBox4's "blue slime" stored as BLUE_SLIME, and
            ' TextBox2's name replacing only the third field while the fourth keeps Green Slime.
            Type(f.TextBox2, "Blue Slime")
            Type(f.TextBox4, "blue slime")
            ' Each edit shows at once in the list's second column and in TextBox5, the monster's
            ' rebuilt line, before anything is saved.
            Assert.Equal("Blue Slime", Ui.Run(Function() f.ListView1.FocusedItem.SubItems(1).Text))
            Assert.StartsWith("1001,BLUE_SLIME,Blue Slime,Green Slime,3,", Ui.Run(Function() f.TextBox5.Text))
            ' Queued work is let finish before the picture is clicked; the click must dispose the
            ' window.
            Ui.Pump(300)
            Dim picture = Ui.Run(Function() Forms.MonsterInfoForm)
            Ui.Raise(picture.PictureBox1, "OnClick", EventArgs.Empty)
            Assert.True(Ui.Run(Function() picture.IsDisposed))
            Ui.Run(Sub() f.ToolStripButton1.PerformClick())
            ' The leading CRLF ties the match to the start of a line, and the check reaches into
            ' the sixth field.
            Assert.Contains(vbCrLf & "1001,BLUE_SLIME,Blue Slime,Green Slime,3,60,", IO.File.ReadAllText(dbs & "mob_db-2.txt"))
            ' Closing and reopening reads the file again, so the name shown afterwards proves the
            ' save and not the form's memory.
            Ui.Close(Function() Forms.MobDatabaseForm)
            f = Open(1)
            Ui.Pick(f.ListView1, "1001")
            Assert.Equal("Blue Slime", Ui.Run(Function() f.TextBox2.Text))
        End Sub)
    End Sub

    <Fact>
    Public Sub SelectingMonstersLeavesTheirLinesAsTheyAre()
        ' IDs are revisited in mixed order, so a selection that rewrote a line from another
        ' monster's boxes would show in TextBox5 or in the saved file.
        Keep("mob_db-2.txt", Sub()
            Dim before = IO.File.ReadAllText(dbs & "mob_db-2.txt")
            Dim f = Open(1)
            For Each id In {"1001", "1003", "1002", "1003", "1001"}
                Ui.Pick(f.ListView1, id)
                ' Matching the ID followed by a comma keeps 1001 from matching a longer ID, and
                ' Single fails if the file holds the ID twice.
                Assert.Equal(IO.File.ReadAllLines(dbs & "mob_db-2.txt").Single(Function(l) l.StartsWith(id & ",")), Ui.Run(Function() f.TextBox5.Text))
            Next
            Ui.Run(Sub() f.ToolStripButton1.PerformClick())
            Assert.Equal(before, IO.File.ReadAllText(dbs & "mob_db-2.txt"))
        End Sub)
    End Sub

    <Fact>
    Public Sub PictureWindowLoadsOnceAndClosesWithoutLeavingAFormBehind()
        Try
            Dim f = Open(1)
            For Each id In {"1001", "1002"}
                Dim loads = 0
                ' Reading the default instance before the pick creates the window here, so the
                ' Load handler is attached before anything shows it; loads restarts at 0 for each
                ' ID because each pass gets a new window once the last is disposed.
                Dim pic = Ui.Run(Function() Forms.MonsterInfoForm)
                Ui.Run(Sub() AddHandler pic.Load, Sub() loads += 1)
                Ui.Pick(f.ListView1, id)
                Ui.Pump()
                Ui.Raise(pic.PictureBox1, "OnClick")
                Ui.Pump()
                Assert.Equal(1, loads)
                Assert.DoesNotContain(Ui.Run(Function() Application.OpenForms.Cast(Of Form).ToList()), Function(o) TypeOf o Is MonsterInfoForm)
            Next
        Finally
            Ui.Close(Function() Forms.MobDatabaseForm)
        End Try
    End Sub

    <Fact>
    Public Sub DeleteKeepsTheLineAsACommentThatSaveWrites()
        Keep("mob_db-1.txt", Sub()
            ' Set before Open so the new editor reads it; language 0 pairs DB 1 with mob_db-1.txt,
            ' as the kept file shows.
            Ui.Settings.deletem = 0
            Dim f = Open(0)
            Ui.Pick(f.ListView1, "1002")
            Ui.Run(Sub() f.DeleteToolStripMenuItem.PerformClick())
            Assert.Equal({"1001", "1003"}, Ui.Run(Function() f.ListView1.Items.Cast(Of ListViewItem).Select(Function(r) r.Text).ToArray()))
            Ui.Run(Sub() f.ToolStripButton1.PerformClick())
            ' A deleted monster is written back behind //, exactly once, rather than dropped; on
            ' reload that line is not listed.
            Assert.Single(IO.File.ReadAllLines(dbs & "mob_db-1.txt"), Function(l) l.StartsWith("//1002,"))
            Ui.Close(Function() Forms.MobDatabaseForm)
            f = Open(0)
            Assert.Equal(2, Ui.Run(Function() f.ListView1.Items.Count))
        End Sub)
    End Sub

    <Theory>
    <InlineData(0, "2001", "Besouro da Areia")>
    <InlineData(1, "2002", "Marsh Wisp")>
    Public Sub MobDb2LoadsTheSecondFileOfTheLanguage(ByVal idioma As Integer, ByVal id As String, ByVal name As String)
        Try
            ' Each language loads its own second file: 0 lists 2001 with a Portuguese name, 1
            ' lists 2002.
            Dim f = Open(idioma, db2:=True)
            Assert.Equal(2, Ui.Run(Function() f.ListView1.Items.Count))
            Assert.True(Ui.Run(Function() f.ItemDB2ToolStripMenuItem.Checked And Not f.ItemDBToolStripMenuItem.Checked))
            Ui.Pick(f.ListView1, id)
            Assert.Equal(name, Ui.Run(Function() f.TextBox2.Text))
        Finally
            Ui.Close(Function() Forms.MobDatabaseForm)
        End Try
    End Sub

    <Fact>
    Public Sub CreateRefusesAnExistingIdAndAddsANewOne()
        Keep("mob_db-1.txt", Sub()
            Dim f = Open(0)
            ' This button shows the two toolbar boxes for a new ID and name; TypeRightOf finds
            ' them by position, just right of their labels.
            Ui.Run(Sub() f.ToolStripButton2.PerformClick())
            Assert.True(Ui.Run(Function() f.Textbox15.Available And f.ToolStripTextBox1.Available))
            Ui.TypeRightOf(f.ToolStripLabel1, "1002")
            Ui.TypeRightOf(f.ToolStripLabel2, "Rei Slime")
            ' Moving the focus to the list is what makes the form check the ID; 1002 exists, so
            ' the single message is the Portuguese refusal and the list keeps three rows.
            Ui.Run(Sub() f.ListView1.Focus())
            Assert.Equal({"Ja existe um monstro com este ID"}, Ui.Messages)
            Assert.Equal(3, Ui.Run(Function() f.ListView1.Items.Count))
            Ui.TypeRightOf(f.ToolStripLabel1, "1010")
            Ui.Run(Sub() f.ListView1.Focus())
            ' With a free ID the name box's Leave is raised as well, and only after it does the
            ' fourth row appear and both boxes hide.
            Ui.Raise(f.ToolStripTextBox1, "OnLeave", EventArgs.Empty)
            Assert.Equal(4, Ui.Run(Function() f.ListView1.Items.Count))
            Assert.False(Ui.Run(Function() f.Textbox15.Available Or f.Textbox15.TextBox.Visible Or f.ToolStripTextBox1.TextBox.Visible))
            Ui.Pick(f.ListView1, "1010")
            Assert.Equal({"REI_SLIME", "Rei Slime", "200"}, Ui.Run(Function() {f.TextBox4.Text, f.TextBox3.Text, f.Label51.Text}))
            Ui.Run(Sub() f.ToolStripButton1.PerformClick())
            Dim added = IO.File.ReadAllLines(dbs & "mob_db-1.txt").Single(Function(l) l.StartsWith("1010,"))
            ' The saved line must have 58 comma-separated fields, the ID and both names first.
            Assert.Equal(58, added.Split(","c).Length)
            Assert.StartsWith("1010,REI_SLIME,Rei Slime,Rei Slime,0,0,", added)
        End Sub)
    End Sub
End Class
