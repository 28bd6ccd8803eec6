Imports System.Collections
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports QuaveNix

''' <summary>
''' The main window's jobs that reach outside the program (update check, full screen, opener,
''' companion editors) on their stand-ins, and the rest of its menus.
''' </summary>
Public Class MainWindowTests
    ''' <summary>What the test's update listener answers, and the request line it last read.</summary>
    Private Shared reply As String = "0.1#velha#old"
    Private Shared asked As String
    ''' <summary>
    ''' Built once, before the first shared member is used, so the listener is running before any
    ''' ShowMain call points the proxy at it.
    ''' </summary>
    Private Shared ReadOnly port As Integer = StartUpdateListener()

    ''' <summary>A loopback listener of the test's own, reached through WebClient1's proxy.</summary>
    Private Shared Function StartUpdateListener() As Integer
        ' Port 0 lets the system pick a free loopback port, which is read back from LocalEndpoint
        ' once the listener has started.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim serve As New Thread(Sub()
                                    Do
                                        ' Serves one connection at a time, forever. Using disposes
                                        ' the client and stream after each reply, and together
                                        ' with Connection: close that marks the end of the body.
                                        Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                                            Dim reader As New StreamReader(stream)
                                            ' Holds the request line. Through an HTTP proxy, the
                                            ' client puts the absolute address here, which is why
                                            ' the update test checks how it starts.
                                            asked = reader.ReadLine()
                                            ' Skips headers up to the blank line that ends them. A
                                            ' closed connection returns Nothing, which VB compares
                                            ' as equal to the empty string, so the loop ends then
                                            ' too.
                                            Do While reader.ReadLine() <> ""
                                            Loop
                                            ' The reply is read on each request, so a test can
                                            ' change it between checks. Content-Length counts
                                            ' UTF-8 bytes, not characters, which matters for the
                                            ' accented Portuguese text.
                                            Dim body = Text.Encoding.UTF8.GetBytes(reply)
                                            Dim head = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                                            stream.Write(head, 0, head.Length)
                                            stream.Write(body, 0, body.Length)
                                        End Using
                                    Loop
                                End Sub) With {.IsBackground = True}
        ' A background thread does not keep the process alive, so this endless loop ends along
        ' with the test host.
        serve.Start()
        Return CType(listener.LocalEndpoint, IPEndPoint).Port
    End Function

    ''' <summary>Shows the main window with its update check sent to the listener, and waits for the check.</summary>
    Private Shared Function ShowMain() As MainForm
        ' The proxy is set on the window's WebClient before the window is shown, so a check made
        ' afterwards reaches the local listener.
        Ui.Run(Sub() Forms.MainForm.WebClient1.Proxy = New WebProxy("http://127.0.0.1:" & port))
        Ui.ShowMain()
        Return Ui.Run(Function() Forms.MainForm)
    End Function

    ''' <summary>
    ''' Polls the condition and pumps the UI queue for 100 ms between polls, so work posted back to
    ''' the UI thread can finish. It fails the test after about 20 seconds.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim until = Date.Now.AddSeconds(20)
        Do Until done()
            Assert.True(Date.Now < until, "timed out")
            Ui.Pump(100)
        Loop
    End Sub

    <Fact>
    Public Sub UpdateCheckTellsOfANewerVersionInTheChosenLanguage()
        Ui.Reset()
        Dim language = Ui.Settings.Idioma
        reply = "9.9.9.9#Versão nova#A new version"
        Try
            For Each chosen In {"0", "1"}
                ' Clearing the form reference makes ShowMain build a new window, so each language
                ' gets its own update check.
                Ui.Run(Sub() Forms.MainForm = Nothing)
                Ui.Settings.Idioma = chosen
                ShowMain()
                ' Each window adds one message, so language "0" waits for at least 1 message and
                ' language "1" for at least 2.
                WaitFor(Function() Ui.Messages.Count > CInt(chosen))
            Next
            Assert.StartsWith("GET http://www.scriptforum.example/welvavo/updates.txt ", asked)
            ' Setting "0" yields the Portuguese note and labels, and "1" the English ones, in that
            ' order.
            Assert.Equal({"Versão nova" & vbNewLine & vbNewLine & "Versão atual: 1.0.0.0" & vbNewLine & "Versão disponível: 9.9.9.9",
                          "A new version" & vbNewLine & vbNewLine & "Current version: 1.0.0.0" & vbNewLine & "Avaible version: 9.9.9.9"}, Ui.Messages)

            reply = "0.9#velha#old"
            Dim main = ShowMain()
            ' Starts the check again on the shown window's worker, then waits until the worker is
            ' no longer busy.
            Ui.Run(Sub() main.BackgroundWorker1.RunWorkerAsync())
            WaitFor(Function() Not Ui.Run(Function() main.BackgroundWorker1.IsBusy))
            Assert.Equal(2, Ui.Messages.Count)
        Finally
            ' Restores the default reply, the language and a fresh window, so later tests start
            ' from the usual state.
            reply = "0.1#velha#old"
            Ui.Settings.Idioma = language
            Ui.Run(Sub() Forms.MainForm = Nothing)
            ShowMain()
        End Try
    End Sub

    <Fact>
    Public Sub FullScreenToggleCoversTheDisplayAndComesBack()
        Ui.Reset()
        Dim main = ShowMain()
        ' The same item toggles. The first click removes the border, keeps the window on top and
        ' sets full to 1. The second click restores a sizable window that is not on top, with full
        ' back at 0.
        Ui.Run(Sub() main.FullScreenToolStripMenuItem.PerformClick())
        Assert.Equal(FormBorderStyle.None, Ui.Run(Function() main.FormBorderStyle))
        Assert.True(Ui.Run(Function() main.TopMost))
        Assert.Equal(1, main.full)
        ' While full screen is on, ScreenX and ScreenY must hold the primary screen's size.
        Assert.Equal(Ui.Run(Function() Screen.PrimaryScreen.Bounds.Size), Ui.Run(Function() New Size(main.ScreenX, main.ScreenY)))

        Ui.Run(Sub() main.FullScreenToolStripMenuItem.PerformClick())
        Assert.Equal(FormBorderStyle.Sizable, Ui.Run(Function() main.FormBorderStyle))
        Assert.False(Ui.Run(Function() main.TopMost))
        Assert.Equal(0, main.full)
    End Sub

    <Fact>
    Public Sub DocumentationAndReadMeAskTheOpenerForTheirFiles()
        Ui.Reset()
        Dim main = ShowMain()
        ' A new temporary folder for each run holds a shell script named xdg-open, which appends
        ' every argument it receives to asked.txt.
        Dim fake = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "stand-opener-" & Guid.NewGuid().ToString("N"))).FullName
        Dim log = fake & "/asked.txt"
        File.WriteAllText(fake & "/xdg-open", "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & log & """" & vbLf)
        ' The script must be executable, or it will not be run from PATH.
        Process.Start("chmod", "+x """ & fake & "/xdg-open""").WaitForExit()
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        ' Putting the folder first in PATH means this script is found before any system opener,
        ' for this process and the processes it starts.
        Environment.SetEnvironmentVariable("PATH", fake & ":" & searchPath)
        Try
            ' Seven items: six documentation files and the readme.
            Dim items = {main.ScriptCommandsENToolStripMenuItem, main.VenusScriptCommandsPTToolStripMenuItem, main.WhisperSystemENToolStripMenuItem,
                         main.ItemBonusENToolStripMenuItem, main.CashShopPTToolStripMenuItem, main.EffectListENToolStripMenuItem, main.ToolStripMenuItem1}
            For Each item In items
                Ui.Run(Sub() item.PerformClick())
            Next
            ' The opener runs as separate processes, so the test polls until the log holds one
            ' line per clicked item.
            WaitFor(Function() File.Exists(log) AndAlso File.ReadAllLines(log).Length = items.Length)
            Dim opened = File.ReadAllLines(log)
            Dim docs = Ui.Run(Function() Application.StartupPath) & "/doc/"
            ' The readme's language follows the menu's caption: File means English, anything else
            ' means Portuguese.
            Dim readme = Ui.Run(Function() Application.StartupPath) & "/readme/readme-" & If(Ui.Run(Function() main.ArquivoToolStripMenuItem.Text) = "File", "en", "pt") & ".txt"
            ' The lines are sorted ordinally because the processes may finish in any order. The
            ' expected list is written in that sorted order, with the readme path last.
            Assert.Equal({docs & "cash-shop.txt", docs & "effect_list.txt", docs & "item_bonus.txt", docs & "script_commands.txt",
                          docs & "venus_scripts_commands.txt", docs & "whisper_sys.txt", readme}, opened.OrderBy(Function(f) f, StringComparer.Ordinal))
            ' Every path given to the opener must name a file that exists beside the program.
            Assert.All(opened, Sub(f) Assert.True(File.Exists(f), f))
        Finally
            ' PATH is restored and the folder deleted even when an assertion above fails.
            Environment.SetEnvironmentVariable("PATH", searchPath)
            Directory.Delete(fake, True)
        End Try
    End Sub

    ''' <summary>Process ids whose command line names the given file.</summary>
    Private Shared Function Running(ByVal name As String) As Integer()
        ' Keeps the numeric entries of /proc, one per process, whose cmdline file contains the
        ' name. The arguments there are separated by NUL bytes, so a substring match still finds
        ' the executable's path.
        Return Directory.GetDirectories("/proc").Select(Function(d) IO.Path.GetFileName(d)).Where(Function(d) d.All(AddressOf Char.IsDigit)).
            Where(Function(d)
                      ' A process can exit between listing and reading, or its file can be
                      ' unreadable. Such entries count as not matching.
                      Try
                          Return File.ReadAllText("/proc/" & d & "/cmdline").Contains(name)
                      Catch
                          Return False
                      End Try
                  End Function).Select(Function(d) CInt(d)).ToArray()
    End Function

    <Fact>
    Public Sub CompanionEditorsStartBesideTheProgramOrReportTheirAbsence()
        Ui.Reset()
        Dim main = ShowMain()
        Dim root = New DirectoryInfo(Ui.Run(Function() Application.StartupPath))
        ' Walks up from the program's folder to the first ancestor that contains stubs/companion.
        Do Until Directory.Exists(root.FullName & "/stubs/companion")
            root = root.Parent
        Loop
        Dim companion = root.FullName & "/stubs/companion/bin/Debug/net48/Companion.exe"
        Assert.True(File.Exists(companion), "build stubs/companion first")
        ' Pairs each menu item with the file name it is expected to start beside the program. The
        ' same stub exe is copied under both names.
        For Each entry In {Tuple.Create(main.EditorDePorcentagemToolStripMenuItem, "QuaveNix - Percent Editor.exe"),
                           Tuple.Create(main.GeneralEditorToolStripMenuItem, "QuaveNix - General Editor.exe")}
            Dim beside = Ui.Run(Function() Application.StartupPath) & "/" & entry.Item2
            File.Copy(companion, beside, True)
            Try
                Ui.Run(Sub() entry.Item1.PerformClick())
                ' A successful start is seen by name in a running command line, and it must show
                ' no message.
                WaitFor(Function() Running(entry.Item2).Length > 0)
                Assert.Empty(Ui.Messages)
            Finally
                ' Kills every matching process and deletes the copy, so the next click finds no
                ' file to start.
                For Each id In Running(entry.Item2)
                    Process.GetProcessById(id).Kill()
                Next
                File.Delete(beside)
            End Try
            ' With the file gone, the click must show exactly one message starting with Error:.
            ' Reset then clears the state before the next item.
            Ui.Run(Sub() entry.Item1.PerformClick())
            Assert.StartsWith("Error: ", Assert.Single(Ui.Messages))
            Ui.Reset()
        Next
    End Sub

    <Fact>
    Public Sub DeletingEventBackupsEmptiesTheFolderOnlyAfterYes()
        Ui.Reset()
        Dim main = ShowMain()
        Dim folder = Ui.Run(Function() Application.StartupPath) & "/backups/event/"
        ' Two marked files in the event backup folder make the effect of each click visible.
        File.WriteAllText(folder & "stand-1.txt", "x")
        File.WriteAllText(folder & "stand-2.txt", "y")
        ' The first question is answered No. One message and both files still present show that
        ' nothing was deleted.
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Run(Sub() main.EventBackupsToolStripMenuItem1.PerformClick())
        Assert.Single(Ui.Messages)
        Assert.Equal(2, Directory.GetFiles(folder).Count(Function(f) f.Contains("stand-")))

        ' The second question gets no queued No. The count of three is both questions plus one
        ' further message, and the folder ends with no files at all, not just the marked ones.
        Ui.Run(Sub() main.EventBackupsToolStripMenuItem1.PerformClick())
        Assert.Equal(3, Ui.Messages.Count)
        Assert.Empty(Directory.GetFiles(folder))
    End Sub

    <Fact>
    Public Sub MyScriptsListsPathAndTypeOfEachFullWorkLogLine()
        Ui.Reset()
        Dim main = ShowMain()
        Dim log = Ui.Run(Function() Application.StartupPath) & "/bfiles/work-log.txt"
        ' The work log is kept as raw bytes and written back in Finally.
        Dim kept = File.ReadAllBytes(log)
        Try
            ' Only lines with at least three %-separated fields are listed: the two-field line and
            ' the empty line are skipped, and a fourth field is ignored.
            File.WriteAllText(log, "npc%/scripts/event.txt%0" & vbCrLf & "short%only" & vbCrLf & vbCrLf & "shop%/scripts/shop.txt%1%x" & vbCrLf)
            ' OnMouseEnter is protected, so reflection is used to raise the hover to which the
            ' File menu responds by filling the combo box.
            Dim enter = GetType(ToolStripItem).GetMethod("OnMouseEnter", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' Hovering twice must still give two entries, so each hover rebuilds the list rather
            ' than adding to it.
            For Each time In {1, 2}
                Ui.Run(Sub() enter.Invoke(main.ArquivoToolStripMenuItem, {EventArgs.Empty}))
            Next
            Assert.Equal({"/scripts/event.txt & 0", "/scripts/shop.txt & 1"}, Ui.Run(Function() main.ToolStripComboBox1.Items.Cast(Of String).ToArray()))
        Finally
            File.WriteAllBytes(log, kept)
        End Try
    End Sub

    <Fact>
    Public Sub WebSiteOpensInsideTheMainWindow()
        Ui.Reset()
        Dim main = ShowMain()
        ' Mono's WebBrowser has no engine here (a null browser): the page asked for is not observable.
        Ui.Run(Sub() main.WelvavoHotSiteToolStripMenuItem.PerformClick())
        Try
            ' Opening the site must show bup as a child of the main window.
            Assert.True(Ui.Run(Function() Forms.bup.Visible))
            Assert.Same(main, Ui.Run(Function() Forms.bup.MdiParent))
        Finally
            ' The child window is closed in Finally, so it does not stay open for later tests.
            Ui.Run(Sub() Forms.bup.Close())
        End Try
    End Sub

    <Fact>
    Public Sub WebRadioSizesAndTitlesItsWindow()
        Ui.Reset()
        Dim main = ShowMain()
        Ui.Run(Sub() main.MultiradioPTToolStripMenuItem.PerformClick())
        Try
            Assert.True(Ui.Run(Function() Forms.radio.Visible))
            Assert.Same(main, Ui.Run(Function() Forms.radio.MdiParent))
            Assert.Equal("Multi - Radio", Ui.Run(Function() Forms.radio.Text))
            Assert.Equal(New Size(1000, 64), Ui.Run(Function() Forms.radio.Size))
        Finally
            Ui.Run(Sub() Forms.radio.Close())
        End Try
    End Sub

    <Fact>
    Public Sub TrayOpenShowsTheMainWindowAndCloseHidesTheIcon()
        Ui.Reset()
        Dim main = ShowMain()
        Ui.Run(Sub() main.Hide())
        ' The tray menu's open item must show the main window again after it was hidden.
        Ui.Run(Sub() Forms.InvComeço.AbrirOWelvavoToolStripMenuItem.PerformClick())
        Assert.True(Ui.Run(Function() main.Visible))

        ' Mono's Application.Exit closes and disposes every open form up to the first that cancels;
        ' a guard form put first in the list cancels it, so the test host and its forms live on.
        Dim guard As New Form
        AddHandler guard.FormClosing, Sub(sender, e) e.Cancel = True
        ' OpenForms keeps its forms in the non-public InnerList of ReadOnlyCollectionBase.
        ' Reflection reaches that list so the guard can be put first.
        Dim openForms = CType(GetType(ReadOnlyCollectionBase).GetProperty("InnerList", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Application.OpenForms), ArrayList)
        Ui.Run(Sub() openForms.Insert(0, guard))
        Try
            Ui.Run(Sub() Forms.InvComeço.FecharToolStripMenuItem.PerformClick())
            ' The close item must hide the tray icon. The guard cancels the exit before any other
            ' form is closed.
            Assert.False(Ui.Run(Function() Forms.InvComeço.NotifyIcon1.Visible))
        Finally
            Ui.Run(Sub() openForms.Remove(guard))
            ' The icon is shown again, so later tests find the tray as usual.
            Ui.Run(Sub() Forms.InvComeço.NotifyIcon1.Visible = True)
        End Try
    End Sub
End Class
