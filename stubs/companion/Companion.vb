' Stand-in for the companion programs "QuaveNix - Percent Editor.exe" and "QuaveNix - General Editor.exe"
' (separate programs that Tools starts beside QuaveNix.exe). Copied there under both names, it opens a
' window saying which of them it stands for, taken from its own file name.
Imports System.Drawing
Imports System.Windows.Forms

Module Companion
    Sub Main()
        Dim name As String = IO.Path.GetFileNameWithoutExtension(Application.ExecutablePath)
        Dim window As New Form With {.Text = name, .ClientSize = New Size(420, 80)}
        window.Controls.Add(New Label With {.Text = "Stand-in for " & name & ", a separate program.", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
        Application.Run(window)
    End Sub
End Module
