'SKELETON
Public Class SplashScreen1
    Inherits System.Windows.Forms.Form
End Class
