''' <summary>
''' Shows an About dialog whose title and labels come from the application's assembly information,
''' worded in one of two languages picked by a stored setting. The language index is read once when
''' the form is created, and the Load handler chooses the texts from it with a Select Case. Index 0
''' gives Portuguese labels, while 1 gives English labels plus a list of contributors in the
''' description box. The OK button just closes the form.
''' </summary>
Public NotInheritable Class AboutBox
    ''' <summary>
    ''' Read by the field initializer when the form is constructed, so a later change to the setting
    ''' only affects newly created instances.
    ''' </summary>
    Dim idioma As Integer = My.Settings.Idioma
    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set the title of the form.
        Dim applicationTitle As String
        ' An empty title falls back to the assembly name with any text after its last dot removed,
        ' so "Editor" stays "Editor" and "My.Editor" becomes "My".
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' Only 0 and 1 are handled, so any other value leaves the form title and every label
        ' unchanged.
        Select Case idioma
            Case 0
                ' This branch never touches TextBoxDescription, so its text stays as it was.
                Me.Text = String.Format("Sobre {0}", applicationTitle)
                ' Initialize all of the text displayed on the About Box.
                Me.LabelProductName.Text = "Produto: " & My.Application.Info.ProductName & " - Bizarre Rabbids Official Script Editor"
                Me.LabelVersion.Text = String.Format("Versão {0}", My.Application.Info.Version.ToString)
                Me.LabelCopyright.Text = My.Application.Info.Copyright
                Me.LabelCompanyName.Text = "Empresa: " & My.Application.Info.CompanyName

            Case 1
                Me.Text = String.Format("About {0}", applicationTitle)
                ' Initialize all of the text displayed on the About Box.
                Me.LabelProductName.Text = "Product: " & My.Application.Info.ProductName & " - Bizarre Rabbids Official Script Editor"
                Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
                Me.LabelCopyright.Text = My.Application.Info.Copyright
                Me.LabelCompanyName.Text = "Company: " & My.Application.Info.CompanyName
                ' Each contributor is a name-and-role line followed by contact lines, and blocks
                ' are separated by a doubled vbCrLf that leaves a blank line.
                Me.TextBoxDescription.Text = "John Doe - Author. Scripter, Designer, Translator" & vbCrLf & "<john.doe@mail.example>" & vbCrLf & "<http://www.author-site.example>" & vbCrLf & "<http://www.project-site.example>" & vbCrLf & vbCrLf & "Jane Roe - Background Designer." & vbCrLf & "<jane.roe@mail.example>" & vbCrLf & "<http://www.artwork.example>" & vbCrLf & "Alex M. - Sugestions, Opinions, Beta Tester" & vbCrLf & "<xxxxxxxxxxxxxx@--------.com>" & vbCrLf & "<http://www.forum-one.example>" & vbCrLf & vbCrLf & "Sam Lee - Beta Tester, Opinions, Sugestions" & vbCrLf & "<xxxxxxxxxxxxxx@--------.com>" & vbCrLf & "<http://www.server-two.example>" & vbCrLf & vbCrLf & "Chris Green - Beta Tester, Opinions" & vbCrLf & "<chris.green@mail.example>" & vbCrLf & "<http://www.community-site.example>" & vbCrLf & vbCrLf & "Pat Jones - Sugestions, Helper, Opinions" & vbCrLf & "<pat.jones@mail.example>" & vbCrLf & "<http://www.community-site.example>" & vbCrLf & vbCrLf & "Taylor Smith - Beta Tester, Opinions, Sugestions" & vbCrLf & "<taylor.smith@mail.example>" & vbCrLf & "<http://www.community-site.example>" & vbCrLf & vbCrLf & "Jordan Brown - Alpha Tester, Opinions, Sugestions" & vbCrLf & "<xxxxxxxxxxxxxx@--------.com>" & vbCrLf & "<http://www.community-mirror.example>" & vbCrLf & vbCrLf & "Morgan White - Beta Tester, Opinions, Sugestions, Helper" & vbCrLf & "<morgan.white@mail.example>" & vbCrLf & "<http://www.forum-one.example> " & vbCrLf & vbCrLf & "Casey K. - Beta Tester, Helper, Sugestions." & vbCrLf & "<xxxxxxxxxxxxxx@--------.com>" & vbCrLf & "<http://www.community-site.example>" & vbCrLf & vbCrLf

        End Select
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
