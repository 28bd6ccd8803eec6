''' <summary>
''' The monster's picture window. MobDatabaseForm sets its BackgroundImage and Size to the picture
''' and places PictureBox1 9 px from the right edge; clicking PictureBox1 closes the window.
''' </summary>
Public Class MonsterInfoForm

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Close()
    End Sub
End Class
