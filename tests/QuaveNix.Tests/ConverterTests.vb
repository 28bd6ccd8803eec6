Imports QuaveNix

''' <summary>Script converter: open, convert between dialects, lock text, save.</summary>
Public Class ConverterTests
    ''' <summary>
    ''' Every test starts from a fresh main window and sets Idioma to 1 before the converter is
    ''' shown, so the converter's messages come in English, the language of the expected strings.
    ''' </summary>
    Private Shared Function Open() As converter
        Ui.ShowMain()
        Ui.Reset()
        Return Ui.Run(Function()
                          Settings.Idioma = 1
                          Dim f = Forms.converter
                          f.Show()
                          Return f
                      End Function)
    End Function

    <Fact>
    Public Sub OpensConvertsAndSavesAScript()
        ' The script has bare LF line ends, and the check after opening expects them back
        ' unchanged, so opening must not turn them into CRLF.
        Dim file = Path.Combine(Path.GetTempPath(), "quavenix-converter-test.txt")
        IO.File.WriteAllText(file, "show ""Hello"";" & vbLf & "additem 501,1;")
        Try
            Dim f = Open()
            Ui.DialogAnswer = DialogResult.OK
            ' The Open menu item takes its path from OpenFileDialog1.FileName, so the name is set
            ' before the click.
            Ui.Run(Sub() f.OpenFileDialog1.FileName = file)
            Ui.Run(Sub() f.AbrirToolStripMenuItem.PerformClick())
            Assert.Equal("show ""Hello"";" & vbLf & "additem 501,1;", Ui.Run(Function() f.RichTextBox1.Text))
            ' Setting the combo text is enough to run the conversion, with no button pressed. For
            ' example, show becomes mes and additem becomes getitem, while the quoted text and the
            ' numbers stay as they were.
            Ui.Run(Sub() f.ToolStripComboBox1.Text = "Cronus -> eAthena")
            Assert.Equal({"Script Converted !"}, Ui.Messages)
            Ui.Run(Sub() f.SalvarToolStripMenuItem.PerformClick())
            ' Save writes back to the file that was just opened. TrimEnd allows a trailing line
            ' end that the save may add.
            Assert.Equal("mes ""Hello"";" & vbLf & "getitem 501,1;", IO.File.ReadAllText(file).TrimEnd())
            ' A cancelled save writes nothing, and a cancelled open keeps the text.
            Ui.Reset()
            Ui.Run(Sub() f.RichTextBox1.Text = "edited")
            Ui.Run(Sub() f.SalvarToolStripMenuItem.PerformClick())
            Ui.Run(Sub() f.AbrirToolStripMenuItem.PerformClick())
            Assert.Equal("edited", Ui.Run(Function() f.RichTextBox1.Text))
            Assert.Equal("mes ""Hello"";" & vbLf & "getitem 501,1;", IO.File.ReadAllText(file).TrimEnd())
            ' The cancelled save reports Invalid Path and the cancelled open reports Invalid File,
            ' in the order of the two clicks.
            Assert.Equal({"Invalid Path", "Invalid File"}, Ui.Messages)
        Finally
            ' The converter is closed even when an assertion fails, so the next test's Open starts
            ' from a new form.
            Ui.Close(Function() Forms.converter)
            IO.File.Delete(file)
        End Try
    End Sub

    ''' <summary>
    ''' Each row pairs a conversion with a script made of the words it rewrites. Read together, the
    ''' rows map Cronus show, digit, additem, setbase and setjob to eAthena mes, input, getitem,
    ''' changebase and jobchange, and Venus uses dialog, wait and dropitem.
    ''' </summary>
    <Theory>
    <InlineData("Cronus -> eAthena", "show ""a""; digit .@n; additem 501,1; setbase 1; setjob 1;", "mes ""a""; input .@n; getitem 501,1; changebase 1; jobchange 1;")>
    <InlineData("Cronus -> Venus", "show ""a""; digit .@n; next; additem 501,1;", "dialog ""a""; input .@n; wait; dropitem 501,1;")>
    <InlineData("eAthena -> Cronus", "mes ""a""; input .@n; getitem 501,1; changebase 1; jobchange 1;", "show ""a""; digit .@n; additem 501,1; setbase 1; setjob 1;")>
    <InlineData("eAthena -> Venus", "mes ""a""; next; getitem 501,1;", "dialog ""a""; wait; dropitem 501,1;")>
    <InlineData("Venus -> Cronus", "dialog ""a""; input .@n; wait; dropitem 501,1; changebase 1;", "show ""a""; digit .@n; next; additem 501,1; setbase 1;")>
    <InlineData("Venus -> eAthena", "dialog ""a""; wait; dropitem 501,1; dropitem2 502,1;", "mes ""a""; next; getitem 501,1; getitem2 502,1;")>
    Public Sub EachConversionRewritesItsWords(ByVal conversion As String, ByVal script As String, ByVal converted As String)
        Try
            Dim f = Open()
            Ui.Run(Sub()
                       f.RichTextBox1.Text = script
                       ' The script is set before the combo text, so the conversion runs on the
                       ' new script and not on the old one.
                       f.ToolStripComboBox1.Text = conversion
                   End Sub)
            Assert.Equal(converted, Ui.Run(Function() f.RichTextBox1.Text))
        Finally
            Ui.Close(Function() Forms.converter)
        End Try
    End Sub

    <Fact>
    Public Sub LockBoxMakesTheTextReadOnly()
        Try
            Dim f = Open()
            ' The lock box starts checked with the text read-only, and the next two steps show
            ' that ReadOnly follows each later change of the box.
            Assert.True(Ui.Run(Function() f.CheckBox1.Checked And f.RichTextBox1.ReadOnly))
            Ui.Run(Sub() f.CheckBox1.Checked = False)
            Assert.False(Ui.Run(Function() f.RichTextBox1.ReadOnly))
            Ui.Run(Sub() f.CheckBox1.Checked = True)
            Assert.True(Ui.Run(Function() f.RichTextBox1.ReadOnly))
        Finally
            Ui.Close(Function() Forms.converter)
        End Try
    End Sub
End Class
