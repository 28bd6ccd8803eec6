'SKELETON
Public Class iteminfo
    Inherits System.Windows.Forms.Form
End Class
