''' <summary>
''' Loads a script text file into a rich text box, rewrites its command words for a chosen target
''' dialect by plain string replacement, and saves the result as plain text. The stored language
''' setting, read into idioma, decides whether the interface labels are in Portuguese or English.
''' The path of the last opened file is kept in loc, so saving offers it as the default name. The
''' conversion list stays disabled until the box holds text, and picking an entry runs that
''' conversion on the current text straight away.
''' </summary>
Public Class converter
    ''' <summary>
    ''' Read once when the form instance is created: 0 selects the Portuguese texts and any other
    ''' value selects English, so a settings change takes effect only in a new instance.
    ''' </summary>
    Dim idioma As Integer = My.Settings.Idioma
    Dim Instance As Integer
    Dim LeadingChar As String
    Dim TrailingChar As String
    ''' <summary>
    ''' Path of the last opened file, later used as the default name in the save dialog; it stays
    ''' Nothing until a file is opened.
    ''' </summary>
    Dim loc As String
    Dim Swords As String = "mes "
    Dim SFontsize As Integer
    Dim Sbold As Boolean
    Dim Sitalic As Boolean
    Dim search As Integer
    Dim fluxoTexto2 As System.IO.StreamWriter

    Private Sub converter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Makes this form a child window shown inside MainForm.
        Me.MdiParent = MainForm

        If idioma = 0 Then
            Me.Text = "Welvavo - Conversor de Scripts"
            ToolStripDropDownButton1.Text = "Arquivo"
            AbrirToolStripMenuItem.Text = "Abrir"
            SalvarToolStripMenuItem.Text = "Salvar"
            ToolStripComboBox1.Text = "Selecione..."
            ToolStripLabel1.Text = "Opções: "
            CheckBox1.Text = "Trancar Texto"
        Else
            Me.Text = "Welvavo - Script Converter"
            ToolStripDropDownButton1.Text = "File"
            AbrirToolStripMenuItem.Text = "Open"
            SalvarToolStripMenuItem.Text = "Save"
            ToolStripComboBox1.Text = "Select..."
            ToolStripLabel1.Text = "Options: "
            CheckBox1.Text = "Lock Text"
        End If
    End Sub

    Private Sub AbrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripMenuItem.Click
        ' The dialog starts in the user's Documents folder every time, not where the last file
        ' was.
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        If idioma = 0 Then
            OpenFileDialog1.Title = "Welvavo - Editor de Shops"
            OpenFileDialog1.Filter = "Arquivos Textos (*.txt)|*.txt|Arquivos C (*.c)|*.c|Arquivos H (*.h)|*.h"
        Else
            OpenFileDialog1.Title = "Welvavo - Shop Editor"
            OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt|C Files (*.c)|*.c|H Files (*.h)|*.h"
        End If

        ' A cancelled dialog counts as no file, so the text in the box is kept.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then OpenFileDialog1.FileName = ""
        If OpenFileDialog1.FileName = "" Then
            If idioma = 0 Then
                MsgBox("Arquivo inválido")
            Else
                MsgBox("Invalid File")
            End If
        Else

            ' Remembered so that saving proposes the same path and name.
            loc = OpenFileDialog1.FileName

            ' FileMode.Open requires the file to exist already. Encoding.Default reads the bytes
            ' with the system's default code page.
            Dim fluxoTexto2 As System.IO.FileStream = New System.IO.FileStream(OpenFileDialog1.FileName, System.IO.FileMode.Open)
            Dim leitor As System.IO.StreamReader = New System.IO.StreamReader(fluxoTexto2, System.Text.Encoding.Default)
            ' Replacing the text raises TextChanged, which enables the conversion list when the
            ' file is not empty.
            RichTextBox1.Text = leitor.ReadToEnd
            fluxoTexto2.Close()

        End If
    End Sub

    ''' <summary>
    ''' Keeps the conversion list disabled for an empty box, so a conversion can only be picked once
    ''' there is text to convert.
    ''' </summary>
    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged
        If RichTextBox1.Text <> "" Then
            ToolStripComboBox1.Enabled = True
        Else
            ToolStripComboBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only one branch matches, by exact comparison with the list entry's text. Each branch runs
    ''' ordinal, case-sensitive replacements in order, and each replacement works on the result of
    ''' the one before. Matches are found inside longer words too, so a word ending in "show " is
    ''' also rewritten.
    ''' </summary>
    Private Sub ToolStripComboBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.TextChanged

        If ToolStripComboBox1.Text = "Cronus -> eAthena" Then
            ' The trailing space limits this to "show " followed by a space; "show;" or "show(" is
            ' left as it is.
            RichTextBox1.Text = RichTextBox1.Text.Replace("show ", "mes ")
            RichTextBox1.Text = RichTextBox1.Text.Replace("digit ", "input ")
            ' This also turns "additem2" into "getitem2", because "additem" is its prefix, so the
            ' "additem2" rule below finds nothing left to replace.
            RichTextBox1.Text = RichTextBox1.Text.Replace("additem", "getitem")
            RichTextBox1.Text = RichTextBox1.Text.Replace("setbase", "changebase")
            RichTextBox1.Text = RichTextBox1.Text.Replace("setjob", "jobchange")
            RichTextBox1.Text = RichTextBox1.Text.Replace("additem2", "getitem2")
            If idioma = 0 Then
                MsgBox("Script Convertido !", MsgBoxStyle.Exclamation)
            Else
                MsgBox("Script Converted !", MsgBoxStyle.Exclamation)
            End If
        End If

        If ToolStripComboBox1.Text = "Cronus -> Venus" Then
            RichTextBox1.Text = RichTextBox1.Text.Replace("show ", "dialog ")
            RichTextBox1.Text = RichTextBox1.Text.Replace("digit ", "input ")
            RichTextBox1.Text = RichTextBox1.Text.Replace("next;", "wait;")
            ' As in the branch above, "additem2" already becomes "dropitem2" here through its
            ' "additem" prefix.
            RichTextBox1.Text = RichTextBox1.Text.Replace("additem", "dropitem")
            RichTextBox1.Text = RichTextBox1.Text.Replace("setbase", "changebase")
            RichTextBox1.Text = RichTextBox1.Text.Replace("setjob", "jobchange")
            RichTextBox1.Text = RichTextBox1.Text.Replace("additem2", "dropitem2")
            If idioma = 0 Then
                MsgBox("Script Convertido !", MsgBoxStyle.Exclamation)
            Else
                MsgBox("Script Converted !", MsgBoxStyle.Exclamation)
            End If
        End If

        If ToolStripComboBox1.Text = "Venus -> Cronus" Then
            ' Both "dialog " and "mes " end up as "show ", so input that mixes the two forms
            ' converts to a single one.
            RichTextBox1.Text = RichTextBox1.Text.Replace("dialog ", "show ")
            RichTextBox1.Text = RichTextBox1.Text.Replace("mes ", "show ")
            RichTextBox1.Text = RichTextBox1.Text.Replace("input ", "digit ")
            RichTextBox1.Text = RichTextBox1.Text.Replace("wait;", "next;")
            RichTextBox1.Text = RichTextBox1.Text.Replace("giveexp", "getexp")
            ' Runs before the "dropitem2" rule, so "dropitem2" becomes "additem2" through its
            ' prefix at this step.
            RichTextBox1.Text = RichTextBox1.Text.Replace("dropitem", "additem")
            RichTextBox1.Text = RichTextBox1.Text.Replace("changebase", "setbase")
            RichTextBox1.Text = RichTextBox1.Text.Replace("jobchange", "setjob")
            RichTextBox1.Text = RichTextBox1.Text.Replace("dropitem2", "additem2")
            If idioma = 0 Then
                MsgBox("Script Convertido !", MsgBoxStyle.Exclamation)
            Else
                MsgBox("Script Converted !", MsgBoxStyle.Exclamation)
            End If
        End If

        If ToolStripComboBox1.Text = "Venus -> eAthena" Then
            RichTextBox1.Text = RichTextBox1.Text.Replace("dialog ", "mes ")
            RichTextBox1.Text = RichTextBox1.Text.Replace("input ", "digit ")
            RichTextBox1.Text = RichTextBox1.Text.Replace("wait;", "next;")
            ' Through the shared prefix, "dropitem2" becomes "getitem2" here before the later rule
            ' is reached.
            RichTextBox1.Text = RichTextBox1.Text.Replace("dropitem", "getitem")
            RichTextBox1.Text = RichTextBox1.Text.Replace("changebase", "setbase")
            RichTextBox1.Text = RichTextBox1.Text.Replace("jobchange", "setjob")
            RichTextBox1.Text = RichTextBox1.Text.Replace("dropitem2", "getitem2")
            If idioma = 0 Then
                MsgBox("Script Convertido !", MsgBoxStyle.Exclamation)
            Else
                MsgBox("Script Converted !", MsgBoxStyle.Exclamation)
            End If
        End If

        If ToolStripComboBox1.Text = "eAthena -> Venus" Then
            RichTextBox1.Text = RichTextBox1.Text.Replace("mes ", "dialog ")
            RichTextBox1.Text = RichTextBox1.Text.Replace("input ", "digit ")
            RichTextBox1.Text = RichTextBox1.Text.Replace("next;", "wait;")
            ' Through the shared prefix, "getitem2" becomes "dropitem2" here, so the "getitem2"
            ' rule below matches nothing.
            RichTextBox1.Text = RichTextBox1.Text.Replace("getitem", "dropitem")
            RichTextBox1.Text = RichTextBox1.Text.Replace("changebase", "setbase")
            RichTextBox1.Text = RichTextBox1.Text.Replace("jobchange", "setjob")
            RichTextBox1.Text = RichTextBox1.Text.Replace("getitem2", "additem2")
            If idioma = 0 Then
                MsgBox("Script Convertido !", MsgBoxStyle.Exclamation)
            Else
                MsgBox("Script Converted !", MsgBoxStyle.Exclamation)
            End If
        End If


        If ToolStripComboBox1.Text = "eAthena -> Cronus" Then
            RichTextBox1.Text = RichTextBox1.Text.Replace("mes ", "show ")
            RichTextBox1.Text = RichTextBox1.Text.Replace("input ", "digit ")
            ' Through the shared prefix, "getitem2" becomes "additem2" at this step, which is the
            ' same result the later rule would give.
            RichTextBox1.Text = RichTextBox1.Text.Replace("getitem", "additem")
            RichTextBox1.Text = RichTextBox1.Text.Replace("changebase", "setbase")
            RichTextBox1.Text = RichTextBox1.Text.Replace("jobchange", "setjob")
            RichTextBox1.Text = RichTextBox1.Text.Replace("getitem2", "additem2")
            If idioma = 0 Then
                MsgBox("Script Convertido !", MsgBoxStyle.Exclamation)
            Else
                MsgBox("Script Converted !", MsgBoxStyle.Exclamation)
            End If
        End If

    End Sub

    Private Sub SalvarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalvarToolStripMenuItem.Click
        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        If idioma = 0 Then
            SaveFileDialog1.Filter = "Arquivo de texto (*.txt)|*.txt|Arquivo C (*.c)|*.c|Arquivo h (*.h)|*.h"
            SaveFileDialog1.Title = "Salvando..."
        Else
            SaveFileDialog1.Filter = "Text File (*.txt)|*.txt|C File (*.c)|*.c|H File (*.h)|*.h"
            SaveFileDialog1.Title = "Saving..."
        End If
        ' Pre-fills the dialog with the opened file's path. Before any file is opened, loc is
        ' Nothing and no name is proposed.
        SaveFileDialog1.FileName = loc
        ' As with opening, a cancelled dialog counts as no path, so nothing is written.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then SaveFileDialog1.FileName = ""
        If SaveFileDialog1.FileName = "" Then
            If idioma = 0 Then
                MsgBox("Caminho Inválido")
            Else
                MsgBox("Invalid Path")
            End If
        Else
            ' Writes the box contents as plain text, without rich text formatting, to the chosen
            ' path.
            RichTextBox1.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' ReadOnly blocks only the user's typing; conversions still rewrite the text while it is
        ' locked, because they set Text from code.
        If CheckBox1.Checked = True Then
            RichTextBox1.ReadOnly = True
        Else
            RichTextBox1.ReadOnly = False
        End If
        ' Setting ReadOnly makes a RichTextBox switch to the grey control colour, so the colour is
        ' set back to white after every toggle to look the same in both states.
        RichTextBox1.BackColor = Color.White
    End Sub

End Class
