Imports MySqlConnector

''' <summary>
''' MySQL DB access window against the local MariaDB (.ci/run makes the user and database).
''' Set QUAVENIX_DB_HOST to use another server.
''' </summary>
Public Class SqlTests
    ''' <summary>
    ''' The environment variable wins when set; otherwise the two-argument If falls back to
    ''' localhost.
    ''' </summary>
    Private Shared ReadOnly Servidor As String = If(Environment.GetEnvironmentVariable("QUAVENIX_DB_HOST"), "localhost")

    ''' <summary>Makes the test table with three rows, through MySqlConnector with parameters.</summary>
    Private Shared Sub MakeTable()
        ' The table is dropped first, so one left by an earlier run is replaced by just the three
        ' rows below.
        Using conexao As New MySqlConnection("Server=" & Servidor & ";User ID=quavenix;Password=quavenix;Database=quavenix_test")
            conexao.Open()
            Using comando As New MySqlCommand("DROP TABLE IF EXISTS sqltests_npc; CREATE TABLE sqltests_npc (id INT PRIMARY KEY, nome VARCHAR(40))", conexao)
                comando.ExecuteNonQuery()
            End Using
            For Each linha In {New With {.Id = 1, .Nome = "Kafra"}, New With {.Id = 2, .Nome = "Guard"}, New With {.Id = 3, .Nome = "Dealer"}}
                ' Each row is inserted by its own command, its values passed as parameters.
                Using comando As New MySqlCommand("INSERT INTO sqltests_npc (id, nome) VALUES (@id, @nome)", conexao)
                    comando.Parameters.AddWithValue("@id", linha.Id)
                    comando.Parameters.AddWithValue("@nome", linha.Nome)
                    comando.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Opens the window inside the main window, as the main menu's MySQL tab does, fills the
    ''' connection boxes and runs the statement.
    ''' </summary>
    Private Shared Function RunStatement(ByVal statement As String, Optional ByVal senha As String = "quavenix") As sqlmenu
        ' Everything, the click included, runs in one Ui.Run call; the same sqlmenu instance comes
        ' back while it stays open, so a second call runs its statement in the first call's
        ' window.
        Return Ui.Run(Function()
                          Forms.MainForm.Show()
                          Dim janela = Forms.sqlmenu
                          janela.Show()
                          janela.TextBox1.Text = Servidor
                          janela.TextBox2.Text = "3306"
                          janela.TextBox3.Text = "quavenix"
                          janela.TextBox4.Text = senha
                          janela.TextBox5.Text = "quavenix_test"
                          janela.TextBox6.Text = statement
                          janela.Button1.PerformClick()
                          Return janela
                      End Function)
    End Function

    ''' <summary>The window's own error messages; the main window's update check may add one of its own.</summary>
    Private Shared Function Errors() As List(Of String)
        ' Pumping first lets message boxes still queued be answered and recorded; the lock matches
        ' the one taken where answers are recorded.
        Ui.Pump()
        SyncLock Ui.Messages
            ' Both prefixes are kept, the English one and the Portuguese one, so the filter works
            ' in either language.
            Return Ui.Messages.Where(Function(m) m.StartsWith("Database access error:") OrElse m.StartsWith("Erro ao acessar")).ToList()
        End SyncLock
    End Function

    Private Shared Sub CloseWindows()
        Ui.Run(Sub()
                   Forms.sqlmenu.Close()
                   Forms.MainForm.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectFillsTheGridAndUpdateReportsRowsChanged()
        Ui.ShowMain()
        Ui.Reset()
        MakeTable()
        ' The language is saved here and restored in Finally; 0 gives the Portuguese labels
        ' checked below.
        Dim idioma = Ui.Settings.Idioma
        Ui.Settings.Idioma = 0
        Try
            Dim janela = RunStatement("SELECT id, nome FROM sqltests_npc ORDER BY id")
            Assert.Empty(Errors())
            Ui.Run(Sub()
                       ' Rows are ordered by id, so row 1 is Guard.
                       Assert.Equal(3, janela.DataGridView1.Rows.Count)
                       Assert.Equal("Guard", janela.DataGridView1.Rows(1).Cells("nome").Value)
                       Assert.Equal("Linhas: 3", janela.Label7.Text)
                   End Sub)
            ' Ids 2 and 3 match the WHERE clause, so the label of the window returned by the first
            ' call reports 2 changed rows.
            RunStatement("UPDATE sqltests_npc SET nome = 'Merchant' WHERE id >= 2")
            Assert.Empty(Errors())
            Assert.Equal("Linhas alteradas: 2", Ui.Run(Function() janela.Label7.Text))
        Finally
            CloseWindows()
            Ui.Settings.Idioma = idioma
        End Try
    End Sub

    <Fact>
    Public Sub FailuresEndInTheMessageInTheChosenLanguage()
        Ui.ShowMain()
        Ui.Reset()
        Dim idioma = Ui.Settings.Idioma
        ' Language 1 makes the messages start with the English prefix.
        Ui.Settings.Idioma = 1
        Try
            ' A wrong password fails on connect and a misspelled SELECT fails on syntax, each
            ' adding one message, in this order.
            RunStatement("SELECT 1", "wrong")
            RunStatement("SELEC nome FROM sqltests_npc")
            Dim erros = Errors()
            Assert.Equal(2, erros.Count)
            Assert.StartsWith("Database access error:", erros(0))
            Assert.Contains("Access denied", erros(0))
            Assert.Contains("SQL syntax", erros(1))
        Finally
            CloseWindows()
            Ui.Settings.Idioma = idioma
        End Try
    End Sub
End Class
