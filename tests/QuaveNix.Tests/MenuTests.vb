Imports QuaveNix

''' <summary>
''' The main menu (new NPC, settings and files tabs), the edit menu, the tips and the background
''' image windows, opened as the main window opens them.
''' </summary>
Public Class MenuTests
    Implements IDisposable
    ''' <summary>
    ''' Read once on the UI thread. The lang.txt and background image paths are built from it.
    ''' </summary>
    Private Shared ReadOnly StartDir As String = Ui.Run(Function() Application.StartupPath)

    ''' <summary>Closes the main menu each test filled, so the next test gets a new one.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit makes a new instance for each test and calls Dispose after it, so this runs after
        ' every test.
        Ui.Close(Function() Forms.mmenu)
    End Sub

    ''' <summary>Shows the main window, then the main menu from Tools, and selects the given tab.</summary>
    Private Shared Function OpenMenu(ByVal tab As Integer) As mmenu
        Ui.ShowMain()
        Ui.Reset()
        Ui.Run(Sub() Forms.MainForm.MostrarMenuToolStripMenuItem.PerformClick())
        ' Gives the menu time to open before its controls are used.
        Ui.Pump(300)
        Return Ui.Run(Function()
                          Dim m = Forms.mmenu
                          ' Selecting a page raises its Enter, which fills it.
                          m.TabControl1.SelectedIndex = If(tab = 0, 4, 0)
                          m.TabControl1.SelectedIndex = tab
                          Return m
                      End Function)
    End Function

    <Fact>
    Public Sub CreateEventOpensTheEditorWithTheTypedHeader()
        Dim m = OpenMenu(0)
        ' The fields are typed and Create is clicked in one UI call. The editor's text is then
        ' read with CRs removed, so the checks can use plain LF.
        Dim text = Ui.Run(Function()
                              m.TextBox3.Text = "Guarda" : m.TextBox4.Text = "prontera"
                              m.TextBox5.Text = "150" : m.TextBox6.Text = "180" : m.TextBox9.Text = "Ana"
                              m.Button2.PerformClick()
                              Return Forms.eventn.TextBox1.Text.Replace(vbCr, "")
                          End Function)
        ' Queued as the answer to the question the editor asks when it closes, so Close does not
        ' wait on a dialog.
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Run(Sub() Forms.eventn.Close())
        Assert.Contains("prontera,150,180,4" & vbTab & "script" & vbTab & "Guarda" & vbTab & "46,{", text)
        Assert.Contains(": Ana" & vbLf, text)
    End Sub

    <Fact>
    Public Sub CreateStaysDisabledWhileAFieldIsEmpty()
        Dim m = OpenMenu(0)
        Dim states = Ui.Run(Function()
                                Dim s As New List(Of Boolean)
                                ' Create is enabled only while all four of these boxes are filled.
                                ' Three filled gives False, four gives True, and emptying one
                                ' gives False. After Button3 it is False even with all four typed.
                                m.Button3.PerformClick()
                                s.Add(m.Button2.Enabled)
                                m.TextBox3.Text = "Guarda" : m.TextBox4.Text = "prontera" : m.TextBox5.Text = "150"
                                s.Add(m.Button2.Enabled)
                                m.TextBox6.Text = "180"
                                s.Add(m.Button2.Enabled)
                                m.TextBox4.Text = ""
                                s.Add(m.Button2.Enabled)
                                m.TextBox4.Text = "prontera" : m.Button3.PerformClick()
                                s.Add(m.Button2.Enabled)
                                Return s
                            End Function)
        Assert.Equal({False, False, True, False, False}, states)
    End Sub

    <Fact>
    Public Sub SpriteInTheGapJumpsTo700()
        Dim m = OpenMenu(0)
        Dim got = Ui.Run(Function()
                             ' 200 lies in the gap, so both the text and the slider move to 700.
                             m.TextBox7.Text = "200"
                             Dim jumped = m.TextBox7.Text & "/" & m.TrackBar1.Value
                             ' A negative number is raised to the slider's minimum.
                             m.TextBox7.Text = "-5"
                             Return jumped & " " & m.TextBox7.Text & "/" & m.TrackBar1.Value
                         End Function)
        Assert.Equal("700/700 0/0", got)
    End Sub

    <Fact>
    Public Sub SettingsSaveStoresMillisecondsAndSwitchesLanguage()
        Dim langFile = StartDir & "/lang.txt"
        ' lang.txt is saved here and written back afterwards, or deleted if it did not exist
        ' before.
        Dim oldLang = If(File.Exists(langFile), File.ReadAllText(langFile), Nothing)
        Dim old = Ui.Run(Function() {Settings.Nome, CStr(Settings.bkevent), Settings.Nivel})
        Dim oldIdioma = Ui.Run(Function() Settings.Idioma)
        ' The first line holds the current language, and the test checks that saving rewrites it.
        File.WriteAllText(langFile, oldIdioma & vbCrLf & "Aegis" & vbCrLf & "Cronus")
        Dim m = OpenMenu(3)
        ' The caption shows which language is active, and the expected texts below are chosen from
        ' it.
        Dim portuguese = Ui.Run(Function() m.Text = "Menu principal")
        ' A backup interval that is no number saves nothing.
        Ui.Run(Sub()
                   ' The name changes in the same click, so an unchanged Nome afterwards shows
                   ' that the whole save was refused.
                   m.TextBox1.Text = "Tester" : m.TextBox76.Text = ""
                   m.Button1.PerformClick()
               End Sub)
        Dim refused = Ui.Run(Function() Settings.Nome)
        Ui.Run(Sub()
                   m.TextBox76.Text = "30"
                   ' Picks the other language by its caption in the current language.
                   m.ComboBox3.Text = If(portuguese, "Inglês", "Portuguese")
                   m.Button1.PerformClick()
               End Sub)
        ' 30 is stored as 30000: the box takes seconds and the setting keeps milliseconds.
        Dim saved = Ui.Run(Function() Settings.Nome & "/" & Settings.bkevent & "/" & Settings.Idioma)
        Dim firstLine = File.ReadAllLines(langFile)(0)
        ' Settings and lang.txt are put back before the assertions, so a failed assertion leaves
        ' nothing changed.
        Ui.Run(Sub()
                   Settings.Nome = old(0) : Settings.bkevent = CInt(old(1)) : Settings.Nivel = old(2)
                   Settings.Idioma = oldIdioma : Settings.Save()
               End Sub)
        If oldLang Is Nothing Then File.Delete(langFile) Else File.WriteAllText(langFile, oldLang)
        ' Switching from Portuguese gives language 1 and switching from English gives 0, the same
        ' codes the update test uses.
        Dim idioma = If(portuguese, "1", "0")
        Assert.Equal(old(0), refused)
        Assert.Equal(If(portuguese, "Apenas números", "Only Numbers"), Ui.Messages(0))
        Assert.Equal("Tester/30000/" & idioma, saved)
        Assert.Equal(idioma, firstLine)
    End Sub

    <Fact>
    Public Sub FilesTabSavesAChangedPathAndKeepsItWhenThePickIsCancelled()
        Dim m = OpenMenu(4)
        Dim old = Ui.Run(Function() Settings.mob1)
        Dim got = Ui.Run(Function()
                             ' Appending .test makes the path differ, so Button9's save has a
                             ' change to store.
                             m.TextBox15.Text = old & ".test"
                             m.Button9.PerformClick()
                             Dim saved = Settings.mob1
                             ' A cancelled pick leaves the box's path as it was.
                             Dim before = m.TextBox13.Text
                             ' OnClick is protected, and invoking it opens the picker for
                             ' TextBox13. The pick is expected to be cancelled, leaving the text
                             ' as it was.
                             Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                             onClick.Invoke(m.TextBox13, {EventArgs.Empty})
                             Return {saved, before, m.TextBox13.Text}
                         End Function)
        ' mob1 is restored after the UI call returns and before the assertions.
        Ui.Run(Sub()
                   Settings.mob1 = old : Settings.Save()
               End Sub)
        Assert.Equal(old & ".test", got(0))
        Assert.Equal(got(1), got(2))
    End Sub

    <Fact>
    Public Sub EditMenuOpensEachEditor()
        OpenMenu(0)
        Dim shown = Ui.Run(Function()
                               ' The edit menu must open as a child of the main window, and its
                               ' three buttons open the item, mob and converter windows.
                               Forms.MainForm.MostrarMenuDeEdiçãoToolStripMenuItem.PerformClick()
                               Dim ed = Forms.Edmenu
                               ed.Button1.PerformClick() : ed.Button2.PerformClick() : ed.Button3.PerformClick()
                               Return {ed.MdiParent Is Forms.MainForm, Forms.itemdb.Visible, Forms.MobDatabaseForm.Visible, Forms.converter.Visible}
                           End Function)
        Ui.Run(Sub()
                   Forms.itemdb.Close() : Forms.MobDatabaseForm.Close() : Forms.converter.Close() : Forms.Edmenu.Close()
               End Sub)
        Assert.Equal({True, True, True, True}, shown)
    End Sub

    <Fact>
    Public Sub TipsBoxWritesStartOnlyWhenClickedAndNextShowsAnotherTip()
        OpenMenu(0)
        Dim old = Ui.Run(Function() Settings.start)
        Dim got = Ui.Run(Function()
                             ' start is set to 0, so only ticking the box can make it 1. Opening,
                             ' closing and reopening must leave it at 0.
                             Settings.start = 0
                             Forms.tips2.Close()
                             Forms.MainForm.DicasToolStripMenuItem.PerformClick()
                             Dim t = Forms.tips2
                             Dim first = t.Label1.Text
                             Dim opened = Not t.CheckBox1.Checked And Settings.start = 0
                             Forms.MainForm.FecharToolStripMenuItem.PerformClick()
                             Forms.MainForm.Show()
                             Forms.MainForm.DicasToolStripMenuItem.PerformClick()
                             t = Forms.tips2
                             Dim reopened = Not t.CheckBox1.Checked And Settings.start = 0
                             ' Button1 moves to another tip, and that tip's text must be non-empty
                             ' and differ from the first one.
                             t.Button1.PerformClick()
                             ' Ticking the box is the step expected to write start = 1.
                             t.CheckBox1.Checked = True
                             Return {first <> "" And t.Label1.Text <> first, opened, reopened, Settings.start = 1}
                         End Function)
        Ui.Run(Sub()
                   Forms.tips2.Close() : Settings.start = old : Settings.Save()
               End Sub)
        Assert.Equal({True, True, True, True}, got)
    End Sub

    <Fact>
    Public Sub BackgroundApplySavesAndShowsTheImageAndRefusesANonPicture()
        Dim bg = StartDir & "/imgs/bg-images/"
        ' A 37 by 23 picture makes the applied image's size easy to check.
        Using b As New Bitmap(37, 23)
            b.Save(bg & "test-bg.png", Imaging.ImageFormat.Png)
        End Using
        ' A .png file holding text, so loading it fails.
        File.WriteAllText(bg & "test-bad.png", "not a picture")
        OpenMenu(0)
        Dim old = Ui.Run(Function() {Settings.bgi, CStr(Settings.bgl)})
        Dim got = Ui.Run(Function()
                             Forms.MainForm.BackToolStripMenuItem.PerformClick()
                             Dim b = Forms.backimage
                             ' Stretch is chosen by index, so the saved bgl is 3, that enum
                             ' member's value.
                             b.ListBox1.SelectedItem = "test-bg.png" : b.ComboBox1.SelectedIndex = ImageLayout.Stretch
                             b.Button1.PerformClick()
                             Dim main = Forms.MainForm
                             Dim size = main.BackgroundImage.Width & "x" & main.BackgroundImage.Height
                             Dim applied = {Settings.bgi, CStr(Settings.bgl), size, main.BackgroundImageLayout.ToString, ""}
                             b.ListBox1.SelectedItem = "test-bad.png"
                             ' The failed load must leave bgi at the last good picture and show a
                             ' Can't Load message.
                             b.Button1.PerformClick()
                             applied(4) = Settings.bgi
                             ' The earlier background and layout are applied again through the
                             ' same window before the settings are restored.
                             b.ListBox1.SelectedItem = old(0) : b.ComboBox1.SelectedIndex = CInt(old(1))
                             b.Button1.PerformClick()
                             b.Close()
                             Settings.bgi = old(0) : Settings.bgl = CInt(old(1)) : Settings.Save()
                             Return applied
                         End Function)
        ' The test pictures are removed after the UI call returns.
        File.Delete(bg & "test-bg.png") : File.Delete(bg & "test-bad.png")
        Assert.Equal({"test-bg.png", "3", "37x23", "Stretch", "test-bg.png"}, got)
        Assert.Contains(Ui.Messages, Function(t) t.StartsWith("Can't Load"))
    End Sub
End Class
