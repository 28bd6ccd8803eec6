Imports QuaveNix

Public Class StartTests
    <Fact>
    Public Sub StartupPathHoldsTheData()
        Dim path = Ui.Run(Function() Application.StartupPath)
        Assert.True(File.Exists(path & "/changelog.txt"), path)
        Ui.Run(Sub() Forms.Changelog.Show())
        Assert.Contains("ChangeLog", Ui.Run(Function() Forms.Changelog.ch.Text))
    End Sub
End Class
