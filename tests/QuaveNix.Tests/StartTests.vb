Imports QuaveNix

''' <summary>First and later start, settings that survive a save, and the main window.</summary>
Public Class StartTests
    ''' <summary>
    ''' lang.txt next to the program; its first line holds the language number.
    ''' </summary>
    Private ReadOnly langFile As String = Ui.Run(Function() Application.StartupPath) & "/lang.txt"

    <Fact>
    Public Sub FirstStartPicksLanguageThenProfileAndLandsInMainWindow()
        Ui.Reset()
        ' Deleting lang.txt and zeroing Cadastrado and Idioma make this a first start; setting
        ' InvComeço to Nothing discards the default instance so Show makes a new form.
        File.Delete(langFile)
        Ui.Run(Sub()
                   Settings.Cadastrado = 0
                   Settings.Idioma = ""
                   Forms.InvComeço = Nothing
                   Forms.InvComeço.Show()
               End Sub)
        Ui.Pump()
        Assert.True(Ui.Run(Function() Forms.cadastrando.Visible))
        Ui.Run(Sub()
                   ' Choosing English sets Idioma to 1 and writes lang.txt as 1, with Aegis on the
                   ' next line.
                   Forms.cadastrando.ComboBox1.SelectedItem = "English"
                   Forms.cadastrando.Button1.PerformClick()
               End Sub)
        Ui.Pump()
        Assert.Equal("1", Settings.Idioma)
        Assert.StartsWith("1" & vbCrLf & "Aegis", File.ReadAllText(langFile))

        Dim profile = Ui.Run(Function() Forms.cadastrando2)
        Ui.Run(Sub()
                   profile.TextBox1.Text = "Ana"
                   profile.ComboBox1.SelectedIndex = 0
                   profile.ComboBox2.SelectedIndex = 1
               End Sub)
        ' The profile's button stays disabled while TextBox2 is empty, even with the name and both
        ' combo boxes set.
        Assert.False(Ui.Run(Function() profile.Button1.Enabled))
        Ui.Run(Sub() profile.TextBox2.Text = "ana")
        Assert.True(Ui.Run(Function() profile.Button1.Enabled))
        Ui.Run(Sub() profile.Button1.PerformClick())
        Ui.Pump()
        ' After the profile is saved, ComboBox2's index 1 reads as Medium and db1 points into
        ' bfiles\dbs.
        Assert.Equal(1, Settings.Cadastrado)
        Assert.Equal("Medium", Settings.Nivel)
        Assert.EndsWith("bfiles\dbs\item_db1-1.txt", Settings.db1)
        Assert.True(Ui.Run(Function() Forms.MainForm.Visible))
        ' The next test gets a shown main window whose update check has ended; it is then hidden.
        Ui.ShowMain()
        Ui.Run(Sub() Forms.MainForm.Hide())
    End Sub

    <Theory>
    <InlineData("1", "1")>
    <InlineData("x", "0")>
    Public Sub LaterStartReadsLangFile(ByVal firstLine As String, ByVal idioma As String)
        Ui.Reset()
        ' A first line of 1 gives language 1, while x falls back to 0; either way the main window
        ' and the tray icon both show.
        File.WriteAllText(langFile, firstLine & vbCrLf & "Aegis")
        Ui.Run(Sub()
                   Settings.Cadastrado = 1
                   Forms.InvComeço = Nothing
                   Forms.InvComeço.Show()
               End Sub)
        Ui.Pump()
        Assert.Equal(idioma, Settings.Idioma)
        Assert.True(Ui.Run(Function() Forms.MainForm.Visible And Forms.InvComeço.NotifyIcon1.Visible))
        Ui.ShowMain()
        Ui.Run(Sub() Forms.MainForm.Hide())
    End Sub

    <Fact>
    Public Sub SettingNotAssignedInThisRunSurvivesSave()
        ' The first save into a new settings file is where Mono wrote unassigned settings as empty.
        ' Mono keeps the file under LocalApplicationData/<product>/<exe>_Url_<hash>/; the one just
        ' saved is this run's.
        Ui.Run(Sub() Settings.Save())
        ' Ordering by LastWriteTimeUtc and taking the last picks the newest user.config in that
        ' folder tree.
        Dim userConfig = New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)).
            GetFiles("user.config", SearchOption.AllDirectories).OrderBy(Function(f) f.LastWriteTimeUtc).Last().FullName
        File.Delete(userConfig)
        ' A new instance assigns only Nome, so bgi is saved without being set in it; a third
        ' instance must then read bgi's default name back, not an empty string.
        Dim fresh As New QuaveNix.My.MySettings()
        fresh.Nome = "Ana"
        fresh.Save()
        Assert.True(File.Exists(userConfig), userConfig)
        Assert.Equal("stars-By Jordan.jpg", New QuaveNix.My.MySettings().bgi)
    End Sub

    <Fact>
    Public Sub MainWindowShowsBackgroundAndTranslatedMenusAndOnlyHidesOnClose()
        Ui.Reset()
        Ui.Run(Sub()
                   Settings.Idioma = "1"
                   Settings.bgi = "stars-By Jordan.jpg"
                   ' Dropping the main form makes ShowMain build a new one that reads the language
                   ' and background set here.
                   Forms.MainForm = Nothing
               End Sub)
        Ui.ShowMain()
        Dim main = Ui.Run(Function() Forms.MainForm)
        Assert.NotNull(Ui.Run(Function() main.BackgroundImage))
        Assert.Equal("File", Ui.Run(Function() main.ArquivoToolStripMenuItem.Text))
        Assert.Equal("Tools", Ui.Run(Function() main.FerramentasToolStripMenuItem.Text))
        ' Closing only hides the main window; it is not disposed.
        Ui.Run(Sub() main.Close())
        Assert.False(Ui.Run(Function() main.Visible Or main.IsDisposed))
    End Sub

    <Fact>
    Public Sub FileCloseOnlyHidesMainWhileTrayCloseEndsTheProgram()
        Ui.Reset()
        Ui.ShowMain()
        Dim main = Ui.Run(Function()
                              ' File > Close hides the main window, while the tray menu's Close
                              ' disposes it and leaves no form open.
                              Forms.MainForm.FecharToolStripMenuItem.PerformClick()
                              Return Forms.MainForm
                          End Function)
        Ui.Pump()
        Assert.False(Ui.Run(Function() main.Visible Or main.IsDisposed))
        Ui.Run(Sub() Forms.InvComeço.FecharToolStripMenuItem.PerformClick())
        Ui.Pump()
        Assert.True(Ui.Run(Function() main.IsDisposed And Application.OpenForms.Count = 0))
    End Sub

    <Fact>
    Public Sub ChangelogShowsChangelogFile()
        Ui.ShowMain()
        Ui.Run(Sub() Forms.MainForm.ChangelogToolStripMenuItem.PerformClick())
        Ui.Pump()
        Assert.StartsWith("QuaveNix - ChangeLog", Ui.Run(Function() Forms.Changelog.ch.Text))
        Ui.Run(Sub() Forms.Changelog.Close())

        ' A changelog that cannot be read is named in a message, and the window opens empty.
        Dim changelog = Ui.Run(Function() Application.StartupPath) & "/changelog.txt"
        File.Move(changelog, changelog & ".away")
        Try
            ' Reset right before the click, so the single recorded message is the one naming the
            ' missing file.
            Ui.Reset()
            Ui.Run(Sub() Forms.MainForm.ChangelogToolStripMenuItem.PerformClick())
            Ui.Pump()
            Assert.Equal("", Ui.Run(Function() Forms.Changelog.ch.Text))
            Assert.Contains("changelog.txt", Ui.Messages.Single())
        Finally
            ' The file is moved back before the window closes, even when an assertion failed.
            File.Move(changelog & ".away", changelog)
            Ui.Run(Sub() Forms.Changelog.Close())
        End Try
    End Sub
End Class
