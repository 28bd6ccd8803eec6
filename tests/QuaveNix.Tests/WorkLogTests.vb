Imports QuaveNix

''' <summary>Work log (bfiles/work-log.txt) written by WorkLogWriter.myworks.</summary>
Public Class WorkLogTests
    <Fact>
    Public Sub EntriesAreNumberedNewestFirstAndLoggedOnce()
        Dim log = Ui.Run(Function() Application.StartupPath) & "/bfiles/work-log.txt"
        ' The original bytes are kept so the Finally block can restore the log whatever the
        ' asserts do.
        Dim saved = IO.File.ReadAllBytes(log)
        Try
            Ui.Reset()
            ' An empty log makes the first entry get index 0.
            IO.File.WriteAllText(log, "")
            Ui.Run(Sub() Call New WorkLogWriter().myworks(1, "/scripts/a.txt"))
            Assert.Equal({"0%/scripts/a.txt%1"}, IO.File.ReadAllLines(log).Where(Function(l) l <> ""))
            Ui.Run(Sub() Call New WorkLogWriter().myworks(2, "/scripts/b.txt"))
            ' The newer entry goes on top with the next index, 1.
            Assert.Equal({"1%/scripts/b.txt%2", "0%/scripts/a.txt%1"}, IO.File.ReadAllLines(log).Where(Function(l) l <> ""))
            Dim before = IO.File.ReadAllBytes(log)
            ' Repeating an already logged path and number must leave the file byte for byte
            ' unchanged.
            Ui.Run(Sub() Call New WorkLogWriter().myworks(1, "/scripts/a.txt"))
            Assert.Equal(before, IO.File.ReadAllBytes(log))
            Assert.Empty(Ui.Messages)
        Finally
            IO.File.WriteAllBytes(log, saved)
        End Try
    End Sub
End Class
