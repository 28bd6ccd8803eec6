' The MDI children: the parent is set here, before the window exists, so
' an assignment in Load changes nothing. Set first in Load, Mono recreates the window, runs
' Load twice and leaves the first window behind, whose next repaint fails once the form is closed.

Partial Class converter
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class QueryBuilderForm
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class Changelog
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class eventn
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class itemdb
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
        KeepWidth(Textbox15, ToolStripTextBox1)
    End Sub
End Class

Partial Class listadb
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class radio
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class sqlmenu
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class mmenu
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class Edmenu
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class tips2
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class backimage
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class bup
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class shopeditor
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class iteminfo
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Partial Class MonsterInfoForm
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class

Module ToolStripBoxes
    ' Mono sizes a ToolStripTextBox to its text, so the empty ID and name boxes of the create
    ' buttons (itemdb, MobDatabaseForm) got no width when shown; this keeps the designer's width.
    Sub KeepWidth(ByVal ParamArray boxes() As ToolStripTextBox)
        For Each box As ToolStripTextBox In boxes
            box.TextBox.MinimumSize = New Size(box.Width, 0) : box.TextBox.MaximumSize = box.TextBox.MinimumSize
        Next
    End Sub
End Module
