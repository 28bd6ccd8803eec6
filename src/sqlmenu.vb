Imports MySqlConnector

''' <summary>
''' MySQL DB access: connects with the boxes' server, port, user, password and database, runs the
''' statement as typed, and shows its rows in the grid or the count of rows it changed.
''' </summary>
Public Class sqlmenu
    Dim idioma As Integer = My.Settings.Idioma

    Private Sub sqlmenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 0 selects Portuguese and any other value selects English.
        If idioma = 0 Then
            Me.Text = "QuaveNix - Acesso DB MySql"
            Label1.Text = "Servidor"
            Label2.Text = "Porta"
            Label3.Text = "Usuário"
            Label4.Text = "Senha"
            Label5.Text = "Banco de dados"
            Label6.Text = "Comando SQL"
            Button1.Text = "Executar"
        Else
            Me.Text = "QuaveNix - MySql DB Access"
            Label1.Text = "Server"
            Label2.Text = "Port"
            Label3.Text = "User"
            Label4.Text = "Password"
            Label5.Text = "Database"
            Label6.Text = "SQL statement"
            Button1.Text = "Run"
        End If
    End Sub

    ''' <summary>
    ''' Runs the statement. A result set fills the grid; a statement without one empties the grid
    ''' and reports the rows changed. Any failure (login, SQL, no server, bad port) goes to a
    ''' message box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim dados As New MySqlConnectionStringBuilder
            dados.Server = TextBox1.Text
            dados.Port = CUInt(TextBox2.Text)
            dados.UserID = TextBox3.Text
            dados.Password = TextBox4.Text
            dados.Database = TextBox5.Text
            Using conexao As New MySqlConnection(dados.ConnectionString)
                conexao.Open()
                Using comando As New MySqlCommand(TextBox6.Text, conexao)
                    Using leitor = comando.ExecuteReader()
                        If leitor.FieldCount > 0 Then
                            Dim tabela As New DataTable
                            tabela.Load(leitor)
                            DataGridView1.DataSource = tabela
                            If idioma = 0 Then
                                Label7.Text = "Linhas: " & tabela.Rows.Count
                            Else
                                Label7.Text = "Rows: " & tabela.Rows.Count
                            End If
                        Else
                            leitor.Close()
                            DataGridView1.DataSource = Nothing
                            If idioma = 0 Then
                                Label7.Text = "Linhas alteradas: " & leitor.RecordsAffected
                            Else
                                Label7.Text = "Rows changed: " & leitor.RecordsAffected
                            End If
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            If idioma = 0 Then
                MsgBox("Erro ao acessar o banco de dados:" & Chr(13) & Chr(10) & ex.Message, MsgBoxStyle.Critical)
            Else
                MsgBox("Database access error:" & Chr(13) & Chr(10) & ex.Message, MsgBoxStyle.Critical)
            End If
        End Try
    End Sub
End Class
