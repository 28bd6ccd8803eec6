Imports System.IO
''' <summary>
''' Lists the pictures in imgs/bg-images and the five image layouts. Apply sets the main window's
''' background and saves bgi and bgl, which MainForm reads at load.
''' </summary>
Public Class backimage
    Dim idioma As Integer = My.Settings.Idioma

    Private Sub backimage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 0 selects Portuguese and any other value selects English.
        If idioma = 0 Then
            Me.Text = "Imagem de Fundo"
            Label1.Text = "Imagem:"
            Button1.Text = "Aplicar"
        Else
            Me.Text = "Background Image"
            Label1.Text = "Image:"
            Button1.Text = "Apply"
        End If
        For Each arquivo As String In Directory.GetFiles(Application.StartupPath & "/imgs/bg-images")
            ListBox1.Items.Add(Path.GetFileName(arquivo))
        Next
        ' GetNames lists the layouts in value order (None, Tile, Center, Stretch, Zoom), so an
        ' item's index is its ImageLayout value.
        ComboBox1.Items.AddRange([Enum].GetNames(GetType(ImageLayout)))
        ListBox1.SelectedItem = My.Settings.bgi
        ComboBox1.SelectedIndex = My.Settings.bgl
    End Sub

    ''' <summary>
    ''' The path is written with "/", because Image.FromFile does not go through MONO_IOMAP. A file
    ''' that is not a picture is reported and nothing is changed or saved.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListBox1.SelectedIndex = -1 Or ComboBox1.SelectedIndex = -1 Then Exit Sub
        Try
            MainForm.BackgroundImage = Image.FromFile(Application.StartupPath & "/imgs/bg-images/" & ListBox1.SelectedItem)
        Catch ex As Exception
            MsgBox("Can't Load: " & ex.Message)
            Exit Sub
        End Try
        MainForm.BackgroundImageLayout = ComboBox1.SelectedIndex
        My.Settings.bgi = ListBox1.SelectedItem
        My.Settings.bgl = ComboBox1.SelectedIndex
        My.Settings.Save()
    End Sub
End Class
