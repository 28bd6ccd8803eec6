''' <summary>
''' The one web window all WebSites entries share; the caller shows it and navigates.
''' </summary>
Public Class bup

    ''' <summary>
    ''' The MDI parent is set before the handle exists. Set in Load, Mono recreates the handle, runs
    ''' Load twice and leaves the first window behind, whose next repaint fails once the form is
    ''' closed.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Me.MdiParent = MainForm
    End Sub
End Class
