'SKELETON
Public Class MonsterInfoForm
    Inherits System.Windows.Forms.Form
    Friend WithEvents PictureBox1 As New System.Windows.Forms.PictureBox
End Class
