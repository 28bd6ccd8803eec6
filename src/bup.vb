''' <summary>
''' The one web window all WebSites entries share; the caller shows it and navigates.
''' </summary>
Public Class bup

End Class
