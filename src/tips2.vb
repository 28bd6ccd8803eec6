'SKELETON
Public Class tips2
    Inherits System.Windows.Forms.Form
End Class
