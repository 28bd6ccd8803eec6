' The MDI children whose Load sets MdiParent: the parent is set here, before the window exists, so
' the same assignment in Load changes nothing. Set first in Load, Mono recreates the window, runs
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
