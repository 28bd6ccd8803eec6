' Runs the main MDI window. Load applies the saved background image and language, then each menu
' item hands off to another form, a browser or radio window, a bundled text file, a backup folder
' or an external tool. Closing is turned into hiding, so the form and its menus live until
' Application.Exit. A background worker started in Load compares a downloaded version string with
' the running assembly's version. The File menu's combo box is refilled from a work log on hover,
' and picking an entry reopens that file in the event or shop editor according to the type code
' stored with it.
Imports System.IO
Public Class MainForm
    ''' <summary>
    ''' Language setting read once at construction: 0 selects Portuguese balloons, prompts and
    ''' update text, 1 selects English; for menu labels any non-zero value gives English.
    ''' </summary>
    Dim idioma As Integer = My.Settings.Idioma
    ''' <summary>
    ''' A non-zero start setting makes Load open the tips window as well as the main menu.
    ''' </summary>
    Dim s As Integer = My.Settings.start
    Dim wn As String = Environment.GetEnvironmentVariable("windir")
    Dim c As New Net.WebClient
    Dim fluxoTexto As System.IO.StreamWriter
    ''' <summary>
    ''' Full-screen flag: FullScreen sets it to 1 and NormalMode sets it to 0, and the menu handler
    ''' reads it to choose which of the two to call next.
    ''' </summary>
    Public full As Integer = 0
    Dim opa As Integer

    ''' <summary>
    ''' Win32 call used only by FullScreen to move and size the window to cover the whole primary
    ''' screen.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, ByVal cy As Int32, ByVal uFlags As Int32) As Boolean

    ''' <summary>
    ''' GetSystemMetrics with index 0 or 1 returns the primary screen's width or height in pixels.
    ''' </summary>
    Private Declare Function GetSystemMetrics Lib "user32.dll" (ByVal Which As Integer) As Integer
    Const SM_CXSCREEN As Integer = 0, SM_CYSCREEN As Integer = 1
    Private Const SWP_SHOWWINDOW As Int32 = &H40
    ''' <summary>
    ''' A zero handle passed as hWndInsertAfter puts the window at the top of the Z order.
    ''' </summary>
    Private Shared HWND_TOP As IntPtr = IntPtr.Zero

    ''' <summary>
    ''' Closing is cancelled, so this form is hidden rather than disposed and its menus and
    ''' state survive. Every Me.Close in this class ends up here. Only idioma 0 and 1 get a balloon.
    ''' Application.Exit (the tray's Close) is let through.
    ''' </summary>
    Public Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub
        e.Cancel = True
        Me.Hide()

        Select Case idioma
            Case 0
                InvComeço.NotifyIcon1.ShowBalloonTip(1500, "QuaveNix", "O QuaveNix continua aberto, clique neste ícone com o botão direito para fecha-lo", ToolTipIcon.Warning)
            Case 1
                InvComeço.NotifyIcon1.ShowBalloonTip(1500, "QuaveNix", "QuaveNix is still Open, to close it, right click on this Icon", ToolTipIcon.Warning)
        End Select
    End Sub
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tray icon stays hidden until the background image has loaded, so a failed start
        ' never leaves an icon behind.
        InvComeço.NotifyIcon1.Visible = False

        ' The update check starts before the image load, so it is already running even if the load
        ' below ends the application.
        BackgroundWorker1.RunWorkerAsync()

        Try
            Me.BackgroundImage = Image.FromFile(Application.StartupPath + "/imgs/bg-images/" + My.Settings.bgi)
            ' The stored layout setting is applied as an ImageLayout value.
            Me.BackgroundImageLayout = My.Settings.bgl
        Catch ex As Exception
            MsgBox("Can't Find: " & ex.Message)
            ' Me.Close is cancelled by the Closing handler, so the form is only hidden before
            ' Application.Exit is called; the rest of the load is not run.
            Me.Close()
            Application.Exit()
            Exit Sub
        End Try

        Me.Enabled = True
        InvComeço.NotifyIcon1.Visible = True

        ' Labels are set after both forms are shown; the Portuguese branch relabels only some
        ' items, and the rest keep whatever text they already have.
        If Not s = 0 Then
            tips2.Show()
        End If
        mmenu.Show()
        If idioma = 0 Then
            ArquivoToolStripMenuItem.Text = "Arquivo"
            FerramentasToolStripMenuItem.Text = "Ferramentas"
            CascadeToolStripMenuItem.Text = "Em cascata"
            LadoALadoVerticalToolStripMenuItem.Text = "Lado a Lado - Vertical"
            LadoALadoHorizontalToolStripMenuItem.Text = "Lado a Lado - Horizontal"
            MostrarMenuToolStripMenuItem.Text = "Mostrar menu principal"
            DicasToolStripMenuItem.Text = "Dicas"
            FullScreenToolStripMenuItem.Text = "Tela Cheia"
            BackToolStripMenuItem.Text = "Imagem de Fundo"
        Else
            ArquivoToolStripMenuItem.Text = "File"
            MostrarMenuDeEdiçãoToolStripMenuItem.Text = "Show Edit Menu"

            PastasToolStripMenuItem.Text = "Folders"
            DeletarToolStripMenuItem.Text = "Delete"

            EditorDePorcentagemToolStripMenuItem.Text = "Percent Editor"
            FerramentasToolStripMenuItem.Text = "Tools"
            CascadeToolStripMenuItem.Text = "Cascade"
            LadoALadoVerticalToolStripMenuItem.Text = "Vertical"
            LadoALadoHorizontalToolStripMenuItem.Text = "Horizontal"
            MostrarMenuToolStripMenuItem.Text = "Show main Menu"
            DicasToolStripMenuItem.Text = "Tips"
            SobreToolStripMenuItem.Text = "About ..."
            DocumentaçãoToolStripMenuItem.Text = "Documentation"
            FecharToolStripMenuItem.Text = "Close"
            MeusTrabalhosToolStripMenuItem.Text = "My Scripts"
            AjudaToolStripMenuItem.Text = "Help"
        End If
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub LadoALadoHorizontalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LadoALadoHorizontalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub LadoALadoVerticalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LadoALadoVerticalToolStripMenuItem.Click
        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    ''' <summary>
    ''' A minimized menu is restored in place; otherwise Show brings it up, which does nothing
    ''' visible if it is already open.
    ''' </summary>
    Private Sub MostrarMenuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostrarMenuToolStripMenuItem.Click
        If mmenu.WindowState = FormWindowState.Minimized Then
            mmenu.WindowState = FormWindowState.Normal
        Else
            mmenu.Show()
        End If
    End Sub

    Private Sub DicasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DicasToolStripMenuItem.Click
        tips2.Show()
    End Sub

    Private Sub SobreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SobreToolStripMenuItem.Click
        AboutBox.Show()
    End Sub

    Private Sub ChangelogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangelogToolStripMenuItem.Click
        Changelog.Show()
    End Sub

    ''' <summary>
    ''' Returns True when the process start does not throw and False when it does; callers here
    ''' discard the result.
    ''' </summary>
    Public Function OpenDocument(ByVal DocName As String)
        Try
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                ' Mono's shell start of a document or folder never runs the desktop opener; ask it by name.
                System.Diagnostics.Process.Start("xdg-open", """" & DocName & """")
            Else
                ' Passing a document or folder path starts it through its shell association, so
                ' text files open in the default viewer and folders in the file browser.
                System.Diagnostics.Process.Start(DocName)
            End If
            Return True
        Catch
            Return False
        End Try
    End Function

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        If idioma = 0 Then
            OpenDocument(Application.StartupPath + "/readme/readme-pt.txt")
        Else
            OpenDocument(Application.StartupPath + "/readme/readme-en.txt")
        End If
    End Sub

    ''' <summary>
    ''' Closes tips2 and MobDatabaseForm, then calls Me.Close, which the Closing handler turns into a hide.
    ''' </summary>
    Private Sub FecharToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FecharToolStripMenuItem.Click
        ' The Closing handler reached through Me.Close shows its own balloon as well, with a
        ' shorter timeout.
        Select Case idioma
            Case 0
                InvComeço.NotifyIcon1.ShowBalloonTip(2000, "QuaveNix", "O QuaveNix continua aberto, clique neste ícone com o botão direito para fecha-lo", ToolTipIcon.Warning)
            Case 1
                InvComeço.NotifyIcon1.ShowBalloonTip(2000, "QuaveNix", "QuaveNix is still Open, to close it, right click on this Icon", ToolTipIcon.Warning)
        End Select
        tips2.Close()
        MobDatabaseForm.Close()
        Me.Close()
    End Sub

    Private Sub ScriptCommandsENToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScriptCommandsENToolStripMenuItem.Click
        OpenDocument(Application.StartupPath + "/doc/script_commands.txt")
    End Sub

    Private Sub VenusScriptCommandsPTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VenusScriptCommandsPTToolStripMenuItem.Click
        OpenDocument(Application.StartupPath + "/doc/venus_scripts_commands.txt")
    End Sub

    Private Sub WhisperSystemENToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhisperSystemENToolStripMenuItem.Click
        OpenDocument(Application.StartupPath + "/doc/whisper_sys.txt")
    End Sub

    Private Sub ItemBonusENToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemBonusENToolStripMenuItem.Click
        OpenDocument(Application.StartupPath + "/doc/item_bonus.txt")
    End Sub

    Private Sub CashShopPTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashShopPTToolStripMenuItem.Click
        OpenDocument(Application.StartupPath + "/doc/cash-shop.txt")
    End Sub

    Private Sub EffectListENToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EffectListENToolStripMenuItem.Click
        OpenDocument(Application.StartupPath + "/doc/effect_list.txt")
    End Sub

    Private Sub WelvavoUploadsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WelvavoUploadsToolStripMenuItem1.Click
        ' Each site item reuses the single browser form: it is shown first and then pointed at the
        ' address.
        bup.Show()
        bup.WebBrowser1.Navigate("http://welvavo.scriptforum.example/uploads/")
    End Sub

    Private Sub WelvavoHotSiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WelvavoHotSiteToolStripMenuItem.Click
        bup.Show()
        bup.WebBrowser1.Navigate("http://welvavo.scriptforum.example/")
    End Sub

    Private Sub WelvavoScriptsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WelvavoScriptsToolStripMenuItem.Click
        bup.Show()
        bup.WebBrowser1.Navigate("http://welvavo.scriptforum.example/uploads/index.php?act=scripts")
    End Sub

    Private Sub VectorForumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VectorForumToolStripMenuItem.Click
        bup.Show()
        bup.WebBrowser1.Navigate("http://scriptforum.example/forum/")
    End Sub

    Private Sub CronusEmulatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CronusEmulatorToolStripMenuItem.Click
        bup.Show()
        bup.WebBrowser1.Navigate("http://cronus-emulator.com/")
    End Sub

    Private Sub EathenaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EathenaToolStripMenuItem.Click
        bup.Show()
        bup.WebBrowser1.Navigate("http://eathena.ws/")
    End Sub

    Private Sub NNFROToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NNFROToolStripMenuItem.Click
        bup.Show()
        bup.WebBrowser1.Navigate("http://www.nnfro.net")
    End Sub

    ''' <summary>
    ''' Read on every access, so a resolution change is picked up the next time full screen is
    ''' entered.
    ''' </summary>
    ReadOnly Property ScreenX() As Integer
        Get
            Return GetSystemMetrics(SM_CXSCREEN)
        End Get

    End Property

    ReadOnly Property ScreenY() As Integer
        Get
            Return GetSystemMetrics(SM_CYSCREEN)
        End Get

    End Property
    ''' <summary>
    ''' Borderless and TopMost keep the window over the taskbar, and SetWindowPos forces it to
    ''' exactly (0, 0) and the screen size, for example 1920 by 1080, since a maximized borderless
    ''' form may not cover the screen.
    ''' </summary>
    Private Sub FullScreen()
        Me.WindowState = FormWindowState.Maximized
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.TopMost = True
        SetWindowPos(Me.Handle, HWND_TOP, 0, 0, ScreenX, ScreenY, SWP_SHOWWINDOW)
        full = 1
    End Sub
    ''' <summary>
    ''' The window stays maximized; only the sizable border and normal Z order return.
    ''' </summary>
    Sub NormalMode()
        Me.WindowState = Windows.Forms.FormWindowState.Maximized
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Sizable
        Me.TopMost = False
        full = 0
    End Sub
    Private Sub FullScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullScreenToolStripMenuItem.Click
        If full = 0 Then
            FullScreen()
        Else
            NormalMode()
        End If
    End Sub

    Private Sub MultiradioPTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiradioPTToolStripMenuItem.Click
        ' Every radio item reuses one form, and its height is set for each station (57 to 64
        ' pixels) at a fixed width of 1000.
        radio.WebBrowser1.Navigate("http://www.multiradio.com.br/player/laranja/")
        radio.Text = "Multi - Radio"
        radio.Size = New Size(1000, 64)
        radio.Show()
    End Sub

    Private Sub RadioTeenPTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioTeenPTToolStripMenuItem.Click
        radio.WebBrowser1.Navigate("http://www.radioteen.com.br/compact_player/player_on.php")
        radio.Text = "Radio - Teen"
        radio.Size = New Size(1000, 57)
        radio.Show()
    End Sub

    Private Sub RadioAnimixPTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioAnimixPTToolStripMenuItem.Click
        radio.WebBrowser1.Navigate("http://animixplayer.com.br/animusic/preto.shtml")
        radio.Text = "Radio - Animix"
        radio.Size = New Size(1000, 63)
        radio.Show()
    End Sub

    Private Sub RadioBlastPTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioBlastPTToolStripMenuItem.Click
        radio.WebBrowser1.Navigate("http://radioblast.com.br/parceiros/")
        radio.Text = "Radio - Blast"
        radio.Size = New Size(1000, 62)
        radio.Show()
    End Sub

    Private Sub RagnaLandToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RagnaLandToolStripMenuItem.Click
        bup.Show()
        bup.WebBrowser1.Navigate("http://www.ragnaland.net/")
    End Sub

    Private Sub RadioLandToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioLandToolStripMenuItem.Click
        radio.WebBrowser1.Navigate("http://www.ragnaland.net/radio/barra/barra.html")
        radio.Text = "Radio - Land"
        radio.Size = New Size(1000, 57)
        radio.Show()
    End Sub

    Private Sub OpenMusicBrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenMusicBrToolStripMenuItem.Click
        radio.WebBrowser1.Navigate("http://www.openmusicbr.net/Barrav3.2/barra.html")
        radio.Text = "Radio - OpenMusicBr"
        radio.Size = New Size(1000, 57)
        radio.Show()
    End Sub

    Private Sub EditorDePorcentagemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditorDePorcentagemToolStripMenuItem.Click
        Try
            ' The tool is a separate executable beside the application; a missing file or a failed
            ' launch is shown as a critical message rather than thrown.
            System.Diagnostics.Process.Start(Application.StartupPath + "/QuaveNix - Percent Editor.exe")
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub

    Private Sub RagnaFriendsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RagnaFriendsToolStripMenuItem.Click
        bup.Show()
        bup.WebBrowser1.Navigate("http://www.ragnafriends.com.br/")
    End Sub

    Private Sub GeneralEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralEditorToolStripMenuItem.Click
        Try
            System.Diagnostics.Process.Start(Application.StartupPath + "/QuaveNix - General Editor.exe")
        Catch ex As Exception
            MsgBox("Error: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToolStripMenuItem.Click
        backimage.Show()
    End Sub

    Private Sub RagnaDreamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RagnaDreamToolStripMenuItem.Click
        bup.Show()
        bup.WebBrowser1.Navigate("http://www.ragnadream.com.br")
    End Sub

    ''' <summary>
    ''' The list is rebuilt on every hover, so entries added to the log since the last visit appear
    ''' without a restart.
    ''' </summary>
    Private Sub ArquivoToolStripMenuItem_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArquivoToolStripMenuItem.MouseEnter
        ToolStripComboBox1.Items.Clear()
        ' The log is split on the platform newline; each line is made of fields separated by
        ' percent signs.
        Dim logLines = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath + "/bfiles/work-log.txt", System.Text.Encoding.Default), vbNewLine)
        For i = 0 To logLines.Length - 1
            ' Blank lines are skipped, as are lines with fewer than three fields.
            If logLines(i) = Nothing Or logLines(i) = "" Then

            Else

                Dim fields = Split(logLines(i), "%")
                If fields.Length - 1 >= 2 Then
                    ' Field 1 is a file path and field 2 a type code; for example the line
                    ' x%scripts/a.txt%0 becomes the item scripts/a.txt & 0, which OpenWorkItem
                    ' splits back apart.
                    ToolStripComboBox1.Items.Add(fields(1) + " & " + fields(2))
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Expects the text built by the File menu hover: path, then " &amp; ", then a type code. Code
    ''' 0 opens the event editor and code 1 the shop editor; any other code does nothing. Always
    ''' returns Nothing.
    ''' </summary>
    Public Function OpenWorkItem(ByVal texto)
        Dim parts = Split(texto, " & ")
        Select Case CInt(parts(1))
            Case 0
                Try
                    ' The file name and path are set before the editor is shown, and the text is
                    ' loaded only after Show and ApplyColorSchema.
                    eventn.SaveFileDialog1.FileName = parts(0)
                    eventn.caminho = parts(0)
                    eventn.Show()
                    eventn.ApplyColorSchema()
                    eventn.TextBox1.Text = My.Computer.FileSystem.ReadAllText(parts(0), System.Text.Encoding.Default)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Case 1
                Try
                    ' The shop editor takes its input from mmenu: the file path, an edit flag of 1
                    ' and an open reader on the file, all set before it is shown.
                    mmenu.file2 = parts(0)
                    mmenu.edits = 1
                    mmenu.shop = New StreamReader(mmenu.file2, System.Text.Encoding.Default)
                    shopeditor.Show()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
        End Select

        Return Nothing
    End Function
    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Each selection opens the chosen work item straight away.
        OpenWorkItem(ToolStripComboBox1.SelectedItem)
    End Sub


    Private Sub EventBackupsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventBackupsToolStripMenuItem.Click
        ' Opens the backup folder itself rather than a file.
        OpenDocument(Application.StartupPath + "/backups/event")
    End Sub

    Private Sub ShopBackupsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShopBackupsToolStripMenuItem.Click
        OpenDocument(Application.StartupPath + "/backups/shop")
    End Sub

    Private Sub EventBackupsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventBackupsToolStripMenuItem1.Click
        ' Languages other than 0 and 1 do nothing. Only files directly in the folder are deleted;
        ' subfolders are left alone, and an empty folder still gives the success message.
        Select Case idioma
            Case 0
                If MsgBox("Deseja deletar todos os Backups de Npcs De Evento ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
                Dim Files = My.Computer.FileSystem.GetFiles(Application.StartupPath + "/backups/event/")
                For i = 0 To Files.Count - 1
                    My.Computer.FileSystem.DeleteFile(Files(i))
                Next
                MsgBox("Todos os backups deletados com sucesso.", MsgBoxStyle.Exclamation)
            Case 1
                If MsgBox("Do you want to delete all the Event Npcs Backups ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
                Dim Files = My.Computer.FileSystem.GetFiles(Application.StartupPath + "/backups/event/")
                For i = 0 To Files.Count - 1
                    My.Computer.FileSystem.DeleteFile(Files(i))
                Next
                MsgBox("All the backups were deleted.", MsgBoxStyle.Exclamation)
        End Select
    End Sub

    Private Sub ShopBackupsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShopBackupsToolStripMenuItem1.Click
        ' Same flow as the event backups handler, run on the shop backup folder.
        Select Case idioma
            Case 0
                If MsgBox("Deseja deletar todos os Backups de Npcs De Shop ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
                Dim Files = My.Computer.FileSystem.GetFiles(Application.StartupPath + "/backups/shop/")
                For i = 0 To Files.Count - 1
                    My.Computer.FileSystem.DeleteFile(Files(i))
                Next
                MsgBox("Todos os backups deletados com sucesso.", MsgBoxStyle.Exclamation)
            Case 1
                If MsgBox("Do you want to delete all the Event Npcs Shop ?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
                Dim Files = My.Computer.FileSystem.GetFiles(Application.StartupPath + "/backups/shop/")
                For i = 0 To Files.Count - 1
                    My.Computer.FileSystem.DeleteFile(Files(i))
                Next
                MsgBox("All the backups were deleted.", MsgBoxStyle.Exclamation)
        End Select
    End Sub

    Private Sub MostrarMenuDeEdiçãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MostrarMenuDeEdiçãoToolStripMenuItem.Click
        Edmenu.Show()
    End Sub

    ''' <summary>
    ''' Runs on a worker thread. The downloaded text is split on #: part 0 is a version string, part
    ''' 1 the Portuguese notice and part 2 the English one.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            WebClient1.DownloadFile("http://www.scriptforum.example/welvavo/updates.txt", Path.GetTempPath & "welvavo-check-version.txt")
            Dim bytarchivo As String
            bytarchivo = My.Computer.FileSystem.ReadAllText(Path.GetTempPath & "/welvavo-check-version.txt", System.Text.Encoding.Default)
            Dim dados() As String = bytarchivo.Split("#")
            If New Version(dados(0)) > My.Application.Info.Version Then
                Select Case idioma
                    Case 0
                        MsgBox(dados(1) + vbNewLine + vbNewLine + "Versão atual: " + My.Application.Info.Version.ToString + vbNewLine + "Versão disponível: " + dados(0), MsgBoxStyle.Information, "Nova Versão")
                    Case 1
                        MsgBox(dados(2) + vbNewLine + vbNewLine + "Current version: " + My.Application.Info.Version.ToString + vbNewLine + "Avaible version: " + dados(0), MsgBoxStyle.Information, "New Version")
                End Select

            End If
            ' The temporary copy is removed whether or not a notice was shown; any download, parse
            ' or delete failure jumps to the message below.
            My.Computer.FileSystem.DeleteFile(Path.GetTempPath & "welvavo-check-version.txt")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Marks the run as cancelled for any RunWorkerCompleted handler; the check itself has
        ' already finished here.
        e.Cancel = True
    End Sub
End Class
