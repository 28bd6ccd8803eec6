Public Class radio

    Private Sub radio_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' MainForm must have IsMdiContainer set, or this assignment throws.
        MdiParent = MainForm
    End Sub
End Class
