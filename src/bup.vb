'SKELETON
Public Class bup
    Inherits System.Windows.Forms.Form
    Friend WithEvents WebBrowser1 As New System.Windows.Forms.WebBrowser
End Class
