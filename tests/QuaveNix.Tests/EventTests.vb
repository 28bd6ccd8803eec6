Imports System.Linq
Imports QuaveNix

''' <summary>Event NPC editor (eventn) with its colouring control and the query builder.</summary>
Public Class EventTests
    ''' <summary>
    ''' This is the line the new NPC's body starts with. It is built from the map, coordinates,
    ''' facing, name and sprite that OpenEditor puts on mmenu, joined by tabs.
    ''' </summary>
    Private Const NpcLine = "prontera,150,150,4" & vbTab & "script" & vbTab & "Guide" & vbTab & "100,{"

    ''' <summary>Opens a new event NPC as the main menu's Create does, in English unless told.</summary>
    Private Shared Function OpenEditor(Optional ByVal idioma As String = "1") As eventn
        ' Idioma is given as a string here. bkaeble 0 and Emulador Cronus fix the settings the new
        ' script reads, which is where the header's compatibility line comes from, and editando 0
        ' makes the editor open a new NPC rather than an existing file.
        Ui.ShowMain()
        Ui.Reset()
        Return Ui.Run(Function()
                          Ui.Settings.Idioma = idioma
                          Ui.Settings.bkaeble = 0
                          Ui.Settings.Emulador = "Cronus"
                          Dim m = Forms.mmenu
                          ' These mmenu fields feed the header comments and the NPC line: the
                          ' author Ann, the description Greets, version 1.0 and the comments none
                          ' all appear in the checks below.
                          m.nome = "Guide" : m.mapa = "prontera" : m.x = "150" : m.y = "150" : m.pos = "4"
                          m.sprite = "100" : m.autor = "Ann" : m.desc = "Greets" : m.versao = "1.0" : m.coments = "none"
                          Forms.eventn.editando = 0
                          Forms.eventn.Show()
                          Return Forms.eventn
                      End Function)
    End Function

    Private Shared Sub CloseEditor(ByVal ev As eventn)
        ' Closing after a change asks whether to save, so the No answer goes in first. That way
        ' the close neither waits nor writes a file.
        Ui.Answers.Enqueue(DialogResult.No)
        ' A test may already have disposed the editor, so it is closed only while it is still
        ' alive, and mmenu is closed after it.
        Ui.Run(Sub() If Not ev.IsDisposed Then ev.Close())
        Ui.Close(Function() Forms.mmenu)
        Ui.Reset()
    End Sub

    ''' <summary>
    ''' This selects the last copy of text and returns that selection's colour as ARGB. LastIndexOf
    ''' makes text typed near the end the copy that is measured. The caller's selection is left
    ''' changed.
    ''' </summary>
    Private Shared Function ColorAt(ByVal ev As eventn, ByVal text As String) As Integer
        Return Ui.Run(Function()
                          ev.TextBox1.Select(ev.TextBox1.Text.LastIndexOf(text), text.Length)
                          Return ev.TextBox1.SelectionColor.ToArgb()
                      End Function)
    End Function

    ''' <summary>Clicks to the right of the end of the line that ends with the given text.</summary>
    Private Shared Sub ClickPastEnd(ByVal box As RichTextBox, ByVal lineEnd As String)
        ' The point is 200 pixels right of the character after lineEnd and 2 pixels down, so it is
        ' inside that line but past its visible end. Mouse down and up are then raised on the box
        ' directly.
        Dim p = Ui.Run(Function() box.GetPositionFromCharIndex(box.Text.LastIndexOf(lineEnd) + lineEnd.Length))
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, p.X + 200, p.Y + 2, 0)
        Ui.Raise(box, "OnMouseDown", args)
        Ui.Raise(box, "OnMouseUp", args)
    End Sub

    <Fact>
    Public Sub NewEventNpcHasHeaderAndColours()
        Dim ev = OpenEditor()
        Try
            ' CR is dropped, so the checks hold whether the lines end with CRLF or LF.
            Dim text = Ui.Run(Function() ev.TextBox1.Text).Replace(vbCr, "")
            Assert.Contains("// QuaveNix Script created by: Ann", text)
            Assert.Contains("// Script compatibility: Cronus", text)
            Assert.Contains("// Description: Greets", text)
            Assert.Contains("// Version: 1.0", text)
            Assert.Contains("// Comments: none", text)
            ' The body is the NPC line, then four line feeds, then the closing brace.
            Assert.EndsWith(NpcLine & vbLf & vbLf & vbLf & vbLf & "}", text)
            ' Keywords are blue, comment lines are lime green and everything else is black.
            ' prontera,150 is neither a keyword nor inside a comment, so it stays black.
            Assert.Equal(Color.Blue.ToArgb(), ColorAt(ev, "script"))
            Assert.Equal(Color.LimeGreen.ToArgb(), ColorAt(ev, "// Version: 1.0"))
            Assert.Equal(Color.Black.ToArgb(), ColorAt(ev, "prontera,150"))
            ' Text typed later is coloured too, and the caret stays after it.
            Dim caret = Ui.Run(Function()
                                   ' The caret goes just before the last brace, so the inserted
                                   ' line lands inside the NPC body.
                                   ev.TextBox1.Select(ev.TextBox1.Text.LastIndexOf("}"), 0)
                                   ev.TextBox1.SelectedText = "mes ""Hi close""; // greet" & vbLf
                                   ' This is the caret's distance from the brace's new place. A
                                   ' value of 0 means the caret stayed right after the inserted
                                   ' text, even though the recolouring moved the selection while
                                   ' it painted.
                                   Return ev.TextBox1.SelectionStart - ev.TextBox1.Text.LastIndexOf("}")
                               End Function)
            Assert.Equal(0, caret)
            Assert.Equal(Color.Blue.ToArgb(), ColorAt(ev, "mes"))
            ' The whole quoted string is IndianRed, quotes included. The word close inside it is
            ' not painted as a keyword, because the colouring skips past the string as one piece.
            Assert.Equal(Color.IndianRed.ToArgb(), ColorAt(ev, """Hi close"""))
            Assert.Equal(Color.LimeGreen.ToArgb(), ColorAt(ev, "// greet"))
            ' The brace on the next line is black, which shows the comment colour stopped at the
            ' line feed.
            Assert.Equal(Color.Black.ToArgb(), ColorAt(ev, "}"))
        Finally
            CloseEditor(ev)
        End Try
    End Sub

    <Fact>
    Public Sub AnotherLanguageValueOpensTheEditorUntranslated()
        ' Idioma 2 is neither 0 nor 1. The editor still opens and lists its commands, but
        ' ToolStripComboBox1 gets no items.
        Dim ev = OpenEditor("2")
        Try
            Assert.Equal(0, Ui.Run(Function() ev.ToolStripComboBox1.Items.Count))
            Assert.True(Ui.Run(Function() ev.ListBox1.Items.Count > 0 And ev.Visible))
        Finally
            CloseEditor(ev)
            ' Idioma is set back to 1 because the setting outlasts this test and the other tests
            ' rely on it.
            Ui.Run(Sub() Ui.Settings.Idioma = "1")
        End Try
    End Sub

    <Fact>
    Public Sub ColourCodeAndListInsertAtTheCaret()
        Dim ev = OpenEditor()
        Try
            Dim text = Ui.Run(Function()
                                  ' Selection 5 to 10 covers Hello inside the quotes. Colour code
                                  ' index 1 wraps it as " ^FF0000Hello^000000 ", with a space on
                                  ' each side.
                                  ev.TextBox1.Text = "mes ""Hello"";"
                                  ev.TextBox1.Select(5, 5)
                                  ev.ToolStripComboBox1.SelectedIndex = 1
                                  Return ev.TextBox1.Text
                              End Function)
            Assert.Equal("mes "" ^FF0000Hello^000000 "";", text)
            ' Each command is listed once (Mono raises Load twice for an MDI child).
            Dim commands = Ui.Run(Function() File.ReadAllLines(Application.StartupPath & "/bfiles/event/commands.dll"))
            Assert.Equal(commands.Length, Ui.Run(Function() ev.ListBox1.Items.Count))
            text = Ui.Run(Function()
                              ev.TextBox1.Text = "{}"
                              ev.TextBox1.Select(1, 0)
                              ' Double-clicking a list item inserts its text at the caret, which
                              ' here sits between the two braces of {}.
                              ev.ListBox1.SelectedItem = "close;"
                              Ui.Raise(ev.ListBox1, "OnDoubleClick")
                              Return ev.TextBox1.Text
                          End Function)
            Assert.Equal("{close;}", text)
        Finally
            CloseEditor(ev)
        End Try
    End Sub

    <Fact>
    Public Sub SaveWritesTheFileAndLogsItOnce()
        ' The work log is shared with the application. Its bytes are kept here and written back in
        ' Finally, and it is emptied first so that only this test's lines are counted.
        Dim log = Ui.Run(Function() Application.StartupPath & "/bfiles/work-log.txt")
        Dim before = File.ReadAllBytes(log)
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "event-save-" & Guid.NewGuid().ToString("N") & ".txt")
        Dim other = path.Replace(".txt", "-2.txt")
        File.WriteAllText(log, "")
        Dim ev = OpenEditor()
        Try
            Ui.Run(Sub()
                       ' The editor saves twice to path and once to other. The log ends with one
                       ' line per file, the newest first, so saving the same path again adds no
                       ' second line.
                       ev.caminho = path
                       ev.ToolStripMenuItem2.PerformClick()
                       ev.ToolStripMenuItem2.PerformClick()
                       ev.caminho = other
                       ev.ToolStripMenuItem2.PerformClick()
                   End Sub)
            Assert.Contains(NpcLine, File.ReadAllText(path))
            Assert.Equal({"1%" & other & "%0", "0%" & path & "%0"}, File.ReadAllLines(log).Where(Function(l) l <> ""))
            ' Closing with changed text asks; Cancel keeps the editor open, Yes writes it to the known path.
            Ui.Run(Sub() ev.TextBox1.SelectedText = "end;")
            Ui.Answers.Enqueue(DialogResult.Cancel)
            Ui.Run(Sub() ev.Close())
            Assert.False(Ui.Run(Function() ev.IsDisposed))
            Ui.Run(Sub() ev.Close())
            Assert.Equal({"Do you want to save the current project ?", "Do you want to save the current project ?"}, Ui.Messages)
            ' Finding end; in other shows the second prompt saved to the last path that was set,
            ' not to path.
            Assert.Contains("end;", File.ReadAllText(other))
        Finally
            CloseEditor(ev)
            ' The log is restored and both temporary files are removed, even when an assertion
            ' failed.
            File.WriteAllBytes(log, before)
            File.Delete(path) : File.Delete(other)
        End Try
    End Sub

    <Fact>
    Public Sub QueryBuilderSelectGoesIntoTheEditor()
        Dim ev = OpenEditor()
        Try
            Dim text = Ui.Run(Function()
                                  ev.TextBox1.Text = ""
                                  ' ToolStripButton3 brings up QueryBuilderForm, and its controls
                                  ' are then filled in directly.
                                  ev.ToolStripButton3.PerformClick()
                                  Dim q = Forms.QueryBuilderForm
                                  ' Index 0 builds a SELECT. The column goes in backquotes after
                                  ' SELECT, the table in backquotes after FROM, the condition
                                  ' after WHERE as typed, and the variable after the closing quote
                                  ' and a comma.
                                  q.ComboBox1.SelectedIndex = 0
                                  q.TextBox1.Text = "char"
                                  Ui.Raise(q.AddColumnLabel, "OnClick")
                                  q.ListView1.Items(0).Text = "name"
                                  Ui.Raise(q.AddConditionLabel, "OnClick")
                                  q.ListView2.Items(0).Text = "char_id = 1"
                                  Ui.Raise(q.AddVarLabel, "OnClick")
                                  q.ListView3.Items(0).Text = ".@name$"
                                  Ui.Raise(q.Button1, "OnClick") ' PerformClick needs a visible main window
                                  Return ev.TextBox1.Text
                              End Function)
            Assert.Equal("query_sql ""SELECT `name` FROM `char` WHERE char_id = 1"",.@name$;", text)
            ' Columns listed under Insert are dropped on the switch to Delete, which takes none.
            text = Ui.Run(Function()
                              ev.TextBox1.Text = ""
                              ev.ToolStripButton3.PerformClick()
                              Dim q = Forms.QueryBuilderForm
                              ' Index 2 is Insert, and a column row is added under it. Index 3
                              ' then switches to Delete, whose text puts a space between the
                              ' condition and the closing quote.
                              q.ComboBox1.SelectedIndex = 2
                              q.TextBox1.Text = "char"
                              Ui.Raise(q.AddColumnLabel, "OnClick")
                              q.ComboBox1.SelectedIndex = 3
                              Ui.Raise(q.AddConditionLabel, "OnClick")
                              q.ListView2.Items(0).Text = "char_id = 1"
                              Ui.Raise(q.Button1, "OnClick")
                              Return ev.TextBox1.Text
                          End Function)
            Assert.Equal("query_sql ""DELETE FROM `char` WHERE char_id = 1 "";", text)
        Finally
            CloseEditor(ev)
        End Try
    End Sub

    <Fact>
    Public Sub EnterPastALineEndThenSaveWritesTheWholeScript()
        Dim log = Ui.Run(Function() Application.StartupPath & "/bfiles/work-log.txt")
        Dim before = File.ReadAllBytes(log)
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "event-enter-" & Guid.NewGuid().ToString("N") & ".txt")
        Dim ev = OpenEditor()
        Dim box = ev.TextBox1
        Try
            Ui.Run(Sub() box.Select(box.Text.LastIndexOf("}"), 0))
            ' Three lines are typed before the brace, each ending with its own LF, as pressing
            ' Enter would.
            For Each typed In {"mes ""Hi"";", "next;", "close;"}
                Ui.Run(Sub() box.SelectedText = typed & vbLf)
            Next
            ' Enter after a click to the right of "next;", then File -> Save.
            ClickPastEnd(box, "next;")
            ' Enter at the caret left by the click must start a new line right after next;, so
            ' close; ends up after a blank line.
            Ui.Run(Sub() box.SelectedText = vbLf)
            Dim text = Ui.Run(Function() box.Text)
            Assert.Contains("next;" & vbLf & vbLf & "close;", text)
            Ui.Run(Sub()
                       ev.caminho = path
                       ev.ToolStripMenuItem2.PerformClick()
                   End Sub)
            ' The saved file must match the box text apart from CR, which means the whole script
            ' is kept, line breaks included.
            Assert.Equal(text.Replace(vbCr, ""), File.ReadAllText(path).Replace(vbCr, ""))
        Finally
            CloseEditor(ev)
            File.WriteAllBytes(log, before)
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub UndoAfterAQueryInsertDoesNotThrow()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "event-undo-" & Guid.NewGuid().ToString("N") & ".txt")
        ' The file has CRLF line ends. It is opened through MainForm.OpenWorkItem with " & 0"
        ' after its path, instead of through mmenu.
        File.WriteAllText(path, NpcLine & vbCrLf & "mes ""Hi"";" & vbCrLf & "close;" & vbCrLf & "}" & vbCrLf)
        Ui.ShowMain()
        Ui.Reset()
        Dim ev = Ui.Run(Function()
                            Ui.Settings.Idioma = 1
                            Ui.Settings.bkaeble = 0
                            Ui.Forms.MainForm.OpenWorkItem(path & " & 0")
                            Return Forms.eventn
                        End Function)
        Dim box = ev.TextBox1
        Try
            ' Typed after "}", then a query from the query builder after "close;", then Undo.
            ClickPastEnd(box, "}")
            Ui.Run(Sub() box.SelectedText = "end;")
            ClickPastEnd(box, "close;")
            Ui.Run(Sub()
                       ev.ToolStripButton3.PerformClick()
                       Dim q = Forms.QueryBuilderForm
                       q.ComboBox1.SelectedIndex = 0
                       q.TextBox1.Text = "char"
                       Ui.Raise(q.Button1, "OnClick")
                   End Sub)
            Assert.Contains("query_sql", Ui.Run(Function() box.Text))
            ' VoltarToolStripMenuItem undoes the last change, the query insert. It must not throw,
            ' and it must take the query_sql text out again.
            Ui.Run(Sub() ev.VoltarToolStripMenuItem.PerformClick())
            Assert.DoesNotContain("query_sql", Ui.Run(Function() box.Text))
        Finally
            CloseEditor(ev)
            File.Delete(path)
        End Try
    End Sub
End Class
