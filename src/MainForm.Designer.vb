<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ArquivoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MeusTrabalhosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.FecharToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LayoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LadoALadoHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LadoALadoVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FullScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FerramentasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MostrarMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MostrarMenuDeEdiçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditorDePorcentagemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneralEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BackupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PastasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventBackupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShopBackupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeletarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventBackupsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShopBackupsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DocumentaçãoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScriptCommandsENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VenusScriptCommandsPTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WhisperSystemENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItemBonusENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashShopPTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EffectListENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WelvavoUploadsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WelvavoUploadsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WelvavoHotSiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WelvavoScriptsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VectorForumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CronusEmulatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EathenaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ServersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RagnaDreamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NNFROToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RagnaLandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RagnaFriendsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebRadiosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiradioPTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioTeenPTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioAnimixPTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioBlastPTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioLandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenMusicBrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AjudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DicasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SobreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangelogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.WebClient1 = New System.Net.WebClient()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ArquivoToolStripMenuItem
        '
        Me.ArquivoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MeusTrabalhosToolStripMenuItem, Me.ToolStripSeparator5, Me.FecharToolStripMenuItem})
        Me.ArquivoToolStripMenuItem.Name = "ArquivoToolStripMenuItem"
        Me.ArquivoToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ArquivoToolStripMenuItem.Text = "Arquivo"
        '
        'MeusTrabalhosToolStripMenuItem
        '
        Me.MeusTrabalhosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox1})
        Me.MeusTrabalhosToolStripMenuItem.Name = "MeusTrabalhosToolStripMenuItem"
        Me.MeusTrabalhosToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.MeusTrabalhosToolStripMenuItem.Text = "Meus Trabalhos"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(250, 21)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(146, 6)
        '
        'FecharToolStripMenuItem
        '
        Me.FecharToolStripMenuItem.Name = "FecharToolStripMenuItem"
        Me.FecharToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.FecharToolStripMenuItem.Text = "Fechar"
        '
        'LayoutToolStripMenuItem
        '
        Me.LayoutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CascadeToolStripMenuItem, Me.LadoALadoHorizontalToolStripMenuItem, Me.ToolStripSeparator3, Me.LadoALadoVerticalToolStripMenuItem, Me.FullScreenToolStripMenuItem, Me.ToolStripSeparator4, Me.BackToolStripMenuItem})
        Me.LayoutToolStripMenuItem.Name = "LayoutToolStripMenuItem"
        Me.LayoutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.LayoutToolStripMenuItem.Text = "Layout"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.CascadeToolStripMenuItem.Text = "Em cascata"
        '
        'LadoALadoHorizontalToolStripMenuItem
        '
        Me.LadoALadoHorizontalToolStripMenuItem.Name = "LadoALadoHorizontalToolStripMenuItem"
        Me.LadoALadoHorizontalToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.LadoALadoHorizontalToolStripMenuItem.Text = "Lado a Lado - Horizontal"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(187, 6)
        '
        'LadoALadoVerticalToolStripMenuItem
        '
        Me.LadoALadoVerticalToolStripMenuItem.Name = "LadoALadoVerticalToolStripMenuItem"
        Me.LadoALadoVerticalToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.LadoALadoVerticalToolStripMenuItem.Text = "Lado a lado - Vertical"
        '
        'FullScreenToolStripMenuItem
        '
        Me.FullScreenToolStripMenuItem.Name = "FullScreenToolStripMenuItem"
        Me.FullScreenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.FullScreenToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.FullScreenToolStripMenuItem.Text = "Full Screen"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(187, 6)
        '
        'BackToolStripMenuItem
        '
        Me.BackToolStripMenuItem.Name = "BackToolStripMenuItem"
        Me.BackToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.BackToolStripMenuItem.Text = "Background Image"
        '
        'FerramentasToolStripMenuItem
        '
        Me.FerramentasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MostrarMenuToolStripMenuItem, Me.MostrarMenuDeEdiçãoToolStripMenuItem, Me.ToolStripSeparator6, Me.EditorDePorcentagemToolStripMenuItem, Me.GeneralEditorToolStripMenuItem, Me.ToolStripSeparator7, Me.BackupsToolStripMenuItem})
        Me.FerramentasToolStripMenuItem.Name = "FerramentasToolStripMenuItem"
        Me.FerramentasToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.FerramentasToolStripMenuItem.Text = "Ferramentas"
        '
        'MostrarMenuToolStripMenuItem
        '
        Me.MostrarMenuToolStripMenuItem.Name = "MostrarMenuToolStripMenuItem"
        Me.MostrarMenuToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.MostrarMenuToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.MostrarMenuToolStripMenuItem.Text = "Mostrar menu Principal"
        '
        'MostrarMenuDeEdiçãoToolStripMenuItem
        '
        Me.MostrarMenuDeEdiçãoToolStripMenuItem.Name = "MostrarMenuDeEdiçãoToolStripMenuItem"
        Me.MostrarMenuDeEdiçãoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.MostrarMenuDeEdiçãoToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.MostrarMenuDeEdiçãoToolStripMenuItem.Text = "Mostrar menu de Edição"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(224, 6)
        '
        'EditorDePorcentagemToolStripMenuItem
        '
        Me.EditorDePorcentagemToolStripMenuItem.Name = "EditorDePorcentagemToolStripMenuItem"
        Me.EditorDePorcentagemToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.EditorDePorcentagemToolStripMenuItem.Text = "Editor de Porcentagem"
        '
        'GeneralEditorToolStripMenuItem
        '
        Me.GeneralEditorToolStripMenuItem.Name = "GeneralEditorToolStripMenuItem"
        Me.GeneralEditorToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.GeneralEditorToolStripMenuItem.Text = "General Editor"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(224, 6)
        '
        'BackupsToolStripMenuItem
        '
        Me.BackupsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PastasToolStripMenuItem, Me.DeletarToolStripMenuItem})
        Me.BackupsToolStripMenuItem.Name = "BackupsToolStripMenuItem"
        Me.BackupsToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
        Me.BackupsToolStripMenuItem.Text = "Backups"
        '
        'PastasToolStripMenuItem
        '
        Me.PastasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EventBackupsToolStripMenuItem, Me.ShopBackupsToolStripMenuItem})
        Me.PastasToolStripMenuItem.Name = "PastasToolStripMenuItem"
        Me.PastasToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.PastasToolStripMenuItem.Text = "Pastas"
        '
        'EventBackupsToolStripMenuItem
        '
        Me.EventBackupsToolStripMenuItem.Name = "EventBackupsToolStripMenuItem"
        Me.EventBackupsToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.EventBackupsToolStripMenuItem.Text = "Event Backups"
        '
        'ShopBackupsToolStripMenuItem
        '
        Me.ShopBackupsToolStripMenuItem.Name = "ShopBackupsToolStripMenuItem"
        Me.ShopBackupsToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ShopBackupsToolStripMenuItem.Text = "Shop Backups"
        '
        'DeletarToolStripMenuItem
        '
        Me.DeletarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EventBackupsToolStripMenuItem1, Me.ShopBackupsToolStripMenuItem1})
        Me.DeletarToolStripMenuItem.Name = "DeletarToolStripMenuItem"
        Me.DeletarToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.DeletarToolStripMenuItem.Text = "Deletar"
        '
        'EventBackupsToolStripMenuItem1
        '
        Me.EventBackupsToolStripMenuItem1.Name = "EventBackupsToolStripMenuItem1"
        Me.EventBackupsToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.EventBackupsToolStripMenuItem1.Text = "Event Backups"
        '
        'ShopBackupsToolStripMenuItem1
        '
        Me.ShopBackupsToolStripMenuItem1.Name = "ShopBackupsToolStripMenuItem1"
        Me.ShopBackupsToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.ShopBackupsToolStripMenuItem1.Text = "Shop Backups"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackgroundImage = CType(resources.GetObject("MenuStrip1.BackgroundImage"), System.Drawing.Image)
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArquivoToolStripMenuItem, Me.LayoutToolStripMenuItem, Me.FerramentasToolStripMenuItem, Me.DocumentaçãoToolStripMenuItem, Me.WelvavoUploadsToolStripMenuItem, Me.AjudaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DocumentaçãoToolStripMenuItem
        '
        Me.DocumentaçãoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScriptCommandsENToolStripMenuItem, Me.VenusScriptCommandsPTToolStripMenuItem, Me.WhisperSystemENToolStripMenuItem, Me.ItemBonusENToolStripMenuItem, Me.CashShopPTToolStripMenuItem, Me.EffectListENToolStripMenuItem})
        Me.DocumentaçãoToolStripMenuItem.Name = "DocumentaçãoToolStripMenuItem"
        Me.DocumentaçãoToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.DocumentaçãoToolStripMenuItem.Text = "Documentação"
        '
        'ScriptCommandsENToolStripMenuItem
        '
        Me.ScriptCommandsENToolStripMenuItem.Name = "ScriptCommandsENToolStripMenuItem"
        Me.ScriptCommandsENToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ScriptCommandsENToolStripMenuItem.Text = "Script Commands (EN)"
        '
        'VenusScriptCommandsPTToolStripMenuItem
        '
        Me.VenusScriptCommandsPTToolStripMenuItem.Name = "VenusScriptCommandsPTToolStripMenuItem"
        Me.VenusScriptCommandsPTToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.VenusScriptCommandsPTToolStripMenuItem.Text = "Venus Script Commands (PT)"
        '
        'WhisperSystemENToolStripMenuItem
        '
        Me.WhisperSystemENToolStripMenuItem.Name = "WhisperSystemENToolStripMenuItem"
        Me.WhisperSystemENToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.WhisperSystemENToolStripMenuItem.Text = "Whisper System (EN)"
        '
        'ItemBonusENToolStripMenuItem
        '
        Me.ItemBonusENToolStripMenuItem.Name = "ItemBonusENToolStripMenuItem"
        Me.ItemBonusENToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.ItemBonusENToolStripMenuItem.Text = "Item Bonus (EN)"
        '
        'CashShopPTToolStripMenuItem
        '
        Me.CashShopPTToolStripMenuItem.Name = "CashShopPTToolStripMenuItem"
        Me.CashShopPTToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.CashShopPTToolStripMenuItem.Text = "Cash Shop (PT)"
        '
        'EffectListENToolStripMenuItem
        '
        Me.EffectListENToolStripMenuItem.Name = "EffectListENToolStripMenuItem"
        Me.EffectListENToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.EffectListENToolStripMenuItem.Text = "Effect List (EN)"
        '
        'WelvavoUploadsToolStripMenuItem
        '
        Me.WelvavoUploadsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WelvavoUploadsToolStripMenuItem1, Me.WelvavoHotSiteToolStripMenuItem, Me.WelvavoScriptsToolStripMenuItem, Me.VectorForumToolStripMenuItem, Me.CronusEmulatorToolStripMenuItem, Me.EathenaToolStripMenuItem, Me.ToolStripSeparator1, Me.ServersToolStripMenuItem, Me.WebRadiosToolStripMenuItem})
        Me.WelvavoUploadsToolStripMenuItem.Name = "WelvavoUploadsToolStripMenuItem"
        Me.WelvavoUploadsToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.WelvavoUploadsToolStripMenuItem.Text = "WebSites"
        '
        'WelvavoUploadsToolStripMenuItem1
        '
        Me.WelvavoUploadsToolStripMenuItem1.Name = "WelvavoUploadsToolStripMenuItem1"
        Me.WelvavoUploadsToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.WelvavoUploadsToolStripMenuItem1.Text = "Welvavo Uploads"
        '
        'WelvavoHotSiteToolStripMenuItem
        '
        Me.WelvavoHotSiteToolStripMenuItem.Name = "WelvavoHotSiteToolStripMenuItem"
        Me.WelvavoHotSiteToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.WelvavoHotSiteToolStripMenuItem.Text = "Welvavo Hot Site"
        '
        'WelvavoScriptsToolStripMenuItem
        '
        Me.WelvavoScriptsToolStripMenuItem.Name = "WelvavoScriptsToolStripMenuItem"
        Me.WelvavoScriptsToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.WelvavoScriptsToolStripMenuItem.Text = "Welvavo Scripts"
        '
        'VectorForumToolStripMenuItem
        '
        Me.VectorForumToolStripMenuItem.Name = "VectorForumToolStripMenuItem"
        Me.VectorForumToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.VectorForumToolStripMenuItem.Text = "Script Forum"
        '
        'CronusEmulatorToolStripMenuItem
        '
        Me.CronusEmulatorToolStripMenuItem.Name = "CronusEmulatorToolStripMenuItem"
        Me.CronusEmulatorToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CronusEmulatorToolStripMenuItem.Text = "Cronus Emulator"
        '
        'EathenaToolStripMenuItem
        '
        Me.EathenaToolStripMenuItem.Name = "EathenaToolStripMenuItem"
        Me.EathenaToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.EathenaToolStripMenuItem.Text = "eAthena"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(150, 6)
        '
        'ServersToolStripMenuItem
        '
        Me.ServersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RagnaDreamToolStripMenuItem, Me.NNFROToolStripMenuItem, Me.RagnaLandToolStripMenuItem, Me.RagnaFriendsToolStripMenuItem})
        Me.ServersToolStripMenuItem.Name = "ServersToolStripMenuItem"
        Me.ServersToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ServersToolStripMenuItem.Text = "Servers"
        '
        'RagnaDreamToolStripMenuItem
        '
        Me.RagnaDreamToolStripMenuItem.Image = CType(resources.GetObject("RagnaDreamToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RagnaDreamToolStripMenuItem.Name = "RagnaDreamToolStripMenuItem"
        Me.RagnaDreamToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.RagnaDreamToolStripMenuItem.Text = "RagnaDream"
        '
        'NNFROToolStripMenuItem
        '
        Me.NNFROToolStripMenuItem.Image = CType(resources.GetObject("NNFROToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NNFROToolStripMenuItem.Name = "NNFROToolStripMenuItem"
        Me.NNFROToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.NNFROToolStripMenuItem.Text = "NNFRO"
        '
        'RagnaLandToolStripMenuItem
        '
        Me.RagnaLandToolStripMenuItem.Image = CType(resources.GetObject("RagnaLandToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RagnaLandToolStripMenuItem.Name = "RagnaLandToolStripMenuItem"
        Me.RagnaLandToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.RagnaLandToolStripMenuItem.Text = "RagnaLand"
        '
        'RagnaFriendsToolStripMenuItem
        '
        Me.RagnaFriendsToolStripMenuItem.Image = CType(resources.GetObject("RagnaFriendsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RagnaFriendsToolStripMenuItem.Name = "RagnaFriendsToolStripMenuItem"
        Me.RagnaFriendsToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.RagnaFriendsToolStripMenuItem.Text = "RagnaFriends"
        '
        'WebRadiosToolStripMenuItem
        '
        Me.WebRadiosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MultiradioPTToolStripMenuItem, Me.RadioTeenPTToolStripMenuItem, Me.RadioAnimixPTToolStripMenuItem, Me.RadioBlastPTToolStripMenuItem, Me.RadioLandToolStripMenuItem, Me.OpenMusicBrToolStripMenuItem})
        Me.WebRadiosToolStripMenuItem.Name = "WebRadiosToolStripMenuItem"
        Me.WebRadiosToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.WebRadiosToolStripMenuItem.Text = "WebRadios"
        '
        'MultiradioPTToolStripMenuItem
        '
        Me.MultiradioPTToolStripMenuItem.Name = "MultiradioPTToolStripMenuItem"
        Me.MultiradioPTToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.MultiradioPTToolStripMenuItem.Text = "Multiradio"
        '
        'RadioTeenPTToolStripMenuItem
        '
        Me.RadioTeenPTToolStripMenuItem.Name = "RadioTeenPTToolStripMenuItem"
        Me.RadioTeenPTToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.RadioTeenPTToolStripMenuItem.Text = "RadioTeen"
        '
        'RadioAnimixPTToolStripMenuItem
        '
        Me.RadioAnimixPTToolStripMenuItem.Name = "RadioAnimixPTToolStripMenuItem"
        Me.RadioAnimixPTToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.RadioAnimixPTToolStripMenuItem.Text = "RadioAnimix"
        '
        'RadioBlastPTToolStripMenuItem
        '
        Me.RadioBlastPTToolStripMenuItem.Name = "RadioBlastPTToolStripMenuItem"
        Me.RadioBlastPTToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.RadioBlastPTToolStripMenuItem.Text = "RadioBlast"
        '
        'RadioLandToolStripMenuItem
        '
        Me.RadioLandToolStripMenuItem.Image = CType(resources.GetObject("RadioLandToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RadioLandToolStripMenuItem.Name = "RadioLandToolStripMenuItem"
        Me.RadioLandToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.RadioLandToolStripMenuItem.Text = "RadioLand"
        '
        'OpenMusicBrToolStripMenuItem
        '
        Me.OpenMusicBrToolStripMenuItem.Name = "OpenMusicBrToolStripMenuItem"
        Me.OpenMusicBrToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.OpenMusicBrToolStripMenuItem.Text = "OpenMusicBr"
        '
        'AjudaToolStripMenuItem
        '
        Me.AjudaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DicasToolStripMenuItem, Me.ToolStripSeparator2, Me.SobreToolStripMenuItem, Me.ChangelogToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.AjudaToolStripMenuItem.Name = "AjudaToolStripMenuItem"
        Me.AjudaToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.AjudaToolStripMenuItem.Text = "Ajuda"
        '
        'DicasToolStripMenuItem
        '
        Me.DicasToolStripMenuItem.Name = "DicasToolStripMenuItem"
        Me.DicasToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DicasToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.DicasToolStripMenuItem.Text = "Dicas"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(135, 6)
        '
        'SobreToolStripMenuItem
        '
        Me.SobreToolStripMenuItem.Name = "SobreToolStripMenuItem"
        Me.SobreToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.SobreToolStripMenuItem.Text = "Sobre..."
        '
        'ChangelogToolStripMenuItem
        '
        Me.ChangelogToolStripMenuItem.Name = "ChangelogToolStripMenuItem"
        Me.ChangelogToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ChangelogToolStripMenuItem.Text = "Changelog"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.ToolStripMenuItem1.Text = "ReadMe"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem3.Text = "RagnaDream"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem4.Text = "NNFRO"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem5.Text = "RagnaLand"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem6.Text = "RagnaFriends"
        '
        'BackgroundWorker1
        '
        '
        'WebClient1
        '
        Me.WebClient1.BaseAddress = ""
        Me.WebClient1.CachePolicy = Nothing
        Me.WebClient1.Credentials = Nothing
        Me.WebClient1.Encoding = CType(resources.GetObject("WebClient1.Encoding"), System.Text.Encoding)
        Me.WebClient1.Headers = CType(resources.GetObject("WebClient1.Headers"), System.Net.WebHeaderCollection)
        Me.WebClient1.QueryString = CType(resources.GetObject("WebClient1.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.WebClient1.UseDefaultCredentials = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1264, 764)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QuaveNix - Bizarre Rabbids Official Script Editor"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ArquivoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LayoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LadoALadoHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LadoALadoVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FerramentasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MostrarMenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AjudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DicasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SobreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangelogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FecharToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentaçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScriptCommandsENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VenusScriptCommandsPTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhisperSystemENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemBonusENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CashShopPTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EffectListENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WelvavoUploadsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WelvavoUploadsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WelvavoHotSiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WelvavoScriptsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VectorForumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CronusEmulatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EathenaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ServersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NNFROToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FullScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebRadiosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiradioPTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioTeenPTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioAnimixPTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioBlastPTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RagnaLandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioLandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenMusicBrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditorDePorcentagemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RagnaFriendsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RagnaDreamToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MeusTrabalhosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PastasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EventBackupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShopBackupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeletarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EventBackupsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShopBackupsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MostrarMenuDeEdiçãoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents WebClient1 As System.Net.WebClient

End Class
