'SKELETON
Public Class sqlmenu
    Inherits System.Windows.Forms.Form
End Class
