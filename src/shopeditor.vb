'SKELETON
Public Class shopeditor
    Inherits System.Windows.Forms.Form
    Friend WithEvents ListView1 As New System.Windows.Forms.ListView
    Public itemid As String
    Public itemname As String
End Class
