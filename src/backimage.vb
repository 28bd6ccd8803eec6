'SKELETON
Public Class backimage
    Inherits System.Windows.Forms.Form
End Class
