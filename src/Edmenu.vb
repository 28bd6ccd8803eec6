'SKELETON
Public Class Edmenu
    Inherits System.Windows.Forms.Form
End Class
