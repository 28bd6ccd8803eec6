' Manages the main form's file-setting tab and a tab that hands off to the SQL window. Entering
' TabPage6 sets Portuguese or English captions from the language value read when the form is
' built. It then fills twenty text boxes from My.Settings, and Button9 writes the same twenty
' boxes back and saves them. Clicking any of four boxes replaces its text with what ChooseFile
' returns for it. Entering TabPage2 shows sqlmenu and minimizes this form.
Partial Public Class mmenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Read once when the form instance is created, so a later change to My.Settings.Idioma reaches
    ''' this form only through a new instance. 0 gives Portuguese captions; 1 gives English captions
    ''' and the Save caption; any other value gives English language labels but leaves Button9 as it
    ''' was.
    ''' </summary>
    Private idioma As Integer = My.Settings.Idioma
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs on every entry into the tab, so edits typed into the boxes but not saved with Button9
    ''' are replaced by the stored settings when the user leaves the tab and comes back.
    ''' </summary>
    Private Sub TabPage6_Enter(sender As Object, e As EventArgs) Handles TabPage6.Enter
        Select Case idioma
            ' Only the value 1 renames Button9. With 0 or any other value, the button keeps the
            ' caption it already has.
            Case 1
                Button9.Text = "Save"
        End Select
        ' Only the Portuguese branch sets the section headings, Label18 through Label70. The other
        ' branch changes just the language labels, so the headings keep whatever text they had
        ' before.
        If idioma = 0 Then
            Label63.Text = "Português"
            Label61.Text = "Português"
            Label20.Text = "Português"
            Label22.Text = "Português"
            Label62.Text = "Ingles"
            Label60.Text = "Ingles"
            Label56.Text = "Ingles"
            Label19.Text = "Ingles"
            Label21.Text = "Ingles"
            Label18.Text = "Descrição dos itens"
            Label69.Text = "Descrição das Skills"
            Label25.Text = "Nome dos itens"
            Label29.Text = "Item DB"
            Label30.Text = "Item DB 2"
            Label26.Text = "Skill DB"
            Label31.Text = "Skill Tree"
            Label28.Text = "Mob DB"
            Label68.Text = "Mob DB 2"
            Label70.Text = "Pet DB"
        Else
            Label63.Text = "Portuguese"
            Label61.Text = "Portuguese"
            Label20.Text = "Portuguese"
            Label22.Text = "Portuguese"
            Label62.Text = "English"
            Label60.Text = "English"
            Label56.Text = "English"
            Label19.Text = "English"
            Label21.Text = "English"
        End If
        ' Each setting pair ending in 1 and 2 fills two boxes. This box-to-setting mapping must
        ' match Button9_Click exactly, or a save would write a box's value into a different
        ' setting than the one it was loaded from.
        TextBox59.Text = My.Settings.desc1
        TextBox58.Text = My.Settings.desc2
        TextBox57.Text = My.Settings.name1
        TextBox56.Text = My.Settings.name2
        TextBox55.Text = My.Settings.db1
        TextBox54.Text = My.Settings.db2

        TextBox53.Text = My.Settings.db21
        TextBox52.Text = My.Settings.db22

        TextBox15.Text = My.Settings.mob1
        TextBox14.Text = My.Settings.mob2
        TextBox17.Text = My.Settings.mob21
        TextBox16.Text = My.Settings.mob22

        TextBox51.Text = My.Settings.skill1
        TextBox50.Text = My.Settings.skill2
        TextBox49.Text = My.Settings.stree1
        TextBox48.Text = My.Settings.stree2

        TextBox13.Text = My.Settings.sdesc1
        TextBox12.Text = My.Settings.sdesc2
        TextBox19.Text = My.Settings.petdb1
        TextBox18.Text = My.Settings.petdb2
    End Sub

    ''' <summary>
    ''' Writes the twenty path boxes back to the settings TabPage6_Enter reads them from.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        My.Settings.desc1 = TextBox59.Text
        My.Settings.desc2 = TextBox58.Text
        My.Settings.name1 = TextBox57.Text
        My.Settings.name2 = TextBox56.Text
        My.Settings.db1 = TextBox55.Text
        My.Settings.db2 = TextBox54.Text

        My.Settings.db21 = TextBox53.Text
        My.Settings.db22 = TextBox52.Text

        My.Settings.mob1 = TextBox15.Text
        My.Settings.mob2 = TextBox14.Text
        My.Settings.mob21 = TextBox17.Text
        My.Settings.mob22 = TextBox16.Text

        My.Settings.skill1 = TextBox51.Text
        My.Settings.skill2 = TextBox50.Text
        My.Settings.stree1 = TextBox49.Text
        My.Settings.stree2 = TextBox48.Text

        My.Settings.sdesc1 = TextBox13.Text
        My.Settings.sdesc2 = TextBox12.Text
        My.Settings.petdb1 = TextBox19.Text
        My.Settings.petdb2 = TextBox18.Text
        ' Without Save, the assignments above last only for the current run of the application and
        ' are lost on restart.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Whatever ChooseFile returns becomes the box text. It persists across runs only after Button9
    ''' is pressed. The three handlers below follow the same pattern for their own boxes.
    ''' </summary>
    Private Sub TextBox13_Click(sender As Object, e As EventArgs) Handles TextBox13.Click
        TextBox13.Text = ChooseFile(TextBox13)
    End Sub
    Private Sub TextBox12_Click(sender As Object, e As EventArgs) Handles TextBox12.Click
        TextBox12.Text = ChooseFile(TextBox12)
    End Sub
    Private Sub TextBox19_Click(sender As Object, e As EventArgs) Handles TextBox19.Click
        TextBox19.Text = ChooseFile(TextBox19)
    End Sub

    Private Sub TextBox18_Click(sender As Object, e As EventArgs) Handles TextBox18.Click
        TextBox18.Text = ChooseFile(TextBox18)
    End Sub
    ''' <summary>
    ''' Entering this tab acts as a launcher. Selecting the first tab again means a later click on
    ''' this tab raises Enter anew and shows sqlmenu again.
    ''' </summary>
    Private Sub TabPage2_Enter(sender As Object, e As EventArgs) Handles TabPage2.Enter
        TabControl1.SelectedTab = TabControl1.TabPages.Item(0)
        sqlmenu.Show()
        ' Minimizing after Show leaves sqlmenu as the visible window while this form stays open.
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
