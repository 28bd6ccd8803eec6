''' <summary>
''' The edit menu: opens the item DB editor, the monster editor and the script converter, which
''' nothing else opens.
''' </summary>
Public Class Edmenu
    ''' <summary>
    ''' Read once when the form is made, so a change to Idioma shows only in a new instance of this
    ''' form.
    ''' </summary>
    Dim idioma As Integer = My.Settings.Idioma

    Private Sub Edmenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 0 selects the Portuguese texts; any other value selects English.
        If idioma = 0 Then
            Me.Text = "Menu de Edição"
            Button1.Text = "Editor de Item DB"
            Button2.Text = "Editor de Monstros"
            Button3.Text = "Conversor de Scripts"
        Else
            Me.Text = "Edit Menu"
            Button1.Text = "Item DB Editor"
            Button2.Text = "Monster Editor"
            Button3.Text = "Script Converter"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The default instance is created on first use, and its constructor makes it an MDI child
        ' of MainForm.
        itemdb.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MobDatabaseForm.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        converter.Show()
    End Sub
End Class
