''' <summary>
''' Builds one query_sql line from the form's controls and writes it into the selection of
''' eventn.TextBox1. The selected index of ComboBox1 (0 to 3) decides which controls are enabled and
''' how they are labelled, and in Button1_Click it decides which string shape is built. The item
''' text, uppercased into tipo, becomes the first word inside the quotes. ListView1 supplies columns
''' or set clauses, TextBox1 the table name, and ListView2 conditions or values. For index 0 only,
''' ListView3 supplies variables that go after the closing quote. Conditions are joined by ANDOR,
''' which follows the radio buttons, and the form can be dragged by its own surface.
''' </summary>
Public Class QueryBuilderForm
    ''' <summary>
    ''' Uppercased text of the selected ComboBox1 item, refreshed on every selection change and
    ''' copied as-is into the query.
    ''' </summary>
    Dim tipo As String = ""
    Dim colunas As String = ""
    ''' <summary>
    ''' Mirrors TextBox1.Text on each change and is placed between backticks, so an empty box gives
    ''' `` in the index 0, 2 and 3 strings.
    ''' </summary>
    Dim table As String = ""
    ''' <summary>
    ''' Joiner put between conditions for indices 0, 1 and 3. It starts as AND, so conditions are
    ''' ANDed until a radio button changes it.
    ''' </summary>
    Dim ANDOR As String = "AND"
    Dim condicoes As String = ""

    Dim query = ""
    Dim vars As String = ""
    ''' <summary>
    ''' Read once when the form instance is created. 0 selects the Portuguese label texts and 1 the
    ''' English ones; any other value leaves labels 2 and 6 unchanged except under delete, where
    ''' anything but 0 gets English.
    ''' </summary>
    Dim idioma As Integer = My.Settings.Idioma

    'mover janela
    Dim mWin As Boolean = False
    ''' <summary>
    ''' Cursor position inside the form at mouse down, kept as the grab offset for the drag.
    ''' </summary>
    Dim mCX, mCY As Integer
    Private Sub QueryBuilderForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Makes the dialog a child window of MainForm.
        Me.MdiParent = MainForm
    End Sub
    ''' <summary>
    ''' Only presses on the form's own surface start a drag, because child controls receive their
    ''' own mouse events.
    ''' </summary>
    Private Sub QueryBuilderForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        mWin = True
        mCX = e.X
        mCY = e.Y
    End Sub
    Private Sub QueryBuilderForm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If mWin Then
            ' e.X and e.Y are relative to the form, which moves on every step. For example,
            ' grabbed at y=10 with the cursor now at y=14, the form moves down 4 and the cursor is
            ' back at y=10.
            Me.Top = Me.Top + e.Y - mCY
            Me.Left = Me.Left + e.X - mCX
        End If
    End Sub
    Private Sub QueryBuilderForm_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        mWin = False
    End Sub
    ''' <summary>
    ''' Each index block sets the full enabled and visible state itself, so switching between types
    ''' in any order leaves a consistent layout.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        tipo = ComboBox1.SelectedItem
        tipo = tipo.ToUpper

        ' Index 0 enables everything and shows ListView3, the only list of variables the builder
        ' reads.
        If ComboBox1.SelectedItem = ComboBox1.Items.Item(0) Then
            Label2.Enabled = True
            AddColumnLabel.Enabled = True
            RemoveColumnLabel.Enabled = True
            ListView1.Enabled = True
            Label3.Enabled = True
            TextBox1.Enabled = True
            Label6.Enabled = True
            AddConditionLabel.Enabled = True
            RemoveConditionLabel.Enabled = True
            ListView2.Enabled = True

            ListView3.Visible = True
            ListView3.Enabled = True
            AddVarLabel.Enabled = True
            RemoveVarLabel.Enabled = True
            Label8.Enabled = True
            AddVarLabel.Visible = True
            RemoveVarLabel.Visible = True
            Label8.Visible = True


            Select Case idioma
                Case 0
                    Label2.Text = "Colunas"
                    Label6.Text = "Condições"
                Case 1
                    Label2.Text = "Columns"
                    Label6.Text = "Conditions"
            End Select
        End If

        ' Index 1 treats ListView1 items as whole set clauses such as a=1, hence the "Sets"
        ' heading; the variable controls are hidden.
        If ComboBox1.SelectedItem = ComboBox1.Items.Item(1) Then
            Label2.Enabled = True
            AddColumnLabel.Enabled = True
            RemoveColumnLabel.Enabled = True
            ListView1.Enabled = True
            Label3.Enabled = True
            TextBox1.Enabled = True
            Label6.Enabled = True
            AddConditionLabel.Enabled = True
            RemoveConditionLabel.Enabled = True
            ListView2.Enabled = True

            ListView3.Visible = False
            ListView3.Enabled = False
            AddVarLabel.Enabled = False
            RemoveVarLabel.Enabled = False
            Label8.Enabled = False
            AddVarLabel.Visible = False
            RemoveVarLabel.Visible = False
            Label8.Visible = False


            Select Case idioma
                Case 0
                    Label2.Text = "Sets"
                    Label6.Text = "Condições"
                Case 1
                    Label2.Text = "Sets"
                    Label6.Text = "Conditions"
            End Select
        End If

        ' Index 2 relabels ListView2 as values, which Button1_Click joins with commas inside
        ' VALUES ( ... ).
        If ComboBox1.SelectedItem = ComboBox1.Items.Item(2) Then
            Label2.Enabled = True
            AddColumnLabel.Enabled = True
            RemoveColumnLabel.Enabled = True
            ListView1.Enabled = True
            Label3.Enabled = True
            TextBox1.Enabled = True
            Label6.Enabled = True
            AddConditionLabel.Enabled = True
            RemoveConditionLabel.Enabled = True
            AddVarLabel.Enabled = False
            RemoveVarLabel.Enabled = False
            Label8.Enabled = False
            ListView2.Enabled = True

            ListView3.Enabled = False
            ListView3.Visible = False
            AddVarLabel.Visible = False
            RemoveVarLabel.Visible = False
            Label8.Visible = False


            Select Case idioma
                Case 0
                    Label2.Text = "Colunas"
                    Label6.Text = "Valores"
                Case 1
                    Label2.Text = "Columns"
                    Label6.Text = "Values"
            End Select
        End If

        ' Index 3 disables the column controls; only the table and the conditions feed the query.
        If ComboBox1.SelectedItem = ComboBox1.Items.Item(3) Then
            Label2.Enabled = False
            AddColumnLabel.Enabled = False
            RemoveColumnLabel.Enabled = False
            ListView1.Enabled = False
            Label3.Enabled = True
            TextBox1.Enabled = True
            Label6.Enabled = True
            AddConditionLabel.Enabled = True
            AddVarLabel.Enabled = False
            RemoveVarLabel.Enabled = False
            Label8.Enabled = False
            RemoveConditionLabel.Enabled = True
            ListView2.Enabled = True
            ListView3.Visible = False
            AddVarLabel.Visible = False
            ListView3.Enabled = False
            RemoveVarLabel.Visible = False
            Label8.Visible = False


            ' Delete shows this text whatever the language setting. Its query takes no columns,
            ' so any listed under another statement type are dropped.
            Label2.Text = "Disabled"
            ' Button1_Click builds a delete string only while ListView1 is empty, so this clear is
            ' what lets it produce output after switching from another type.
            ListView1.Items.Clear()
            Label6.Text = If(idioma = 0, "Condições", "Conditions")
        End If

    End Sub


    ''' <summary>
    ''' The placeholder text is used by Button1_Click exactly as it stands unless it is edited. Only
    ''' Text is read; the subitem copy is not.
    ''' </summary>
    Private Sub AddColumnLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddColumnLabel.Click
        Dim item As New ListViewItem("Click here And Edit", 0)
        item.SubItems.Add("Click here And Edit")
        ListView1.Items.Add(item)
    End Sub

    ''' <summary>
    ''' Acts on the focused row and does nothing when no row has focus or its text is empty. In VB,
    ''' comparing a string to Nothing treats Nothing as "", so all three tests check for empty text.
    ''' </summary>
    Private Sub RemoveColumnLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveColumnLabel.Click
        If ListView1.FocusedItem Is Nothing Then
            Exit Sub
        End If
        If ListView1.FocusedItem.Text = "" Or ListView1.FocusedItem.Text = Nothing Or ListView1.FocusedItem.Text Is Nothing Then
            Exit Sub
        End If

        ListView1.FocusedItem.Remove()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        table = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Every new condition starts as "var &gt; 0". Radio buttons are enabled only with two or more
    ''' conditions, since a joiner matters only then. Insert is skipped because it joins values with
    ''' commas; for example, adding a second condition under index 0 enables both radios.
    ''' </summary>
    Private Sub AddConditionLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddConditionLabel.Click
        Dim item As New ListViewItem("var > 0", 0)
        ListView2.Items.Add(item)
        If ComboBox1.SelectedItem <> ComboBox1.Items.Item(2) Then
            If ListView2.Items.Count < 2 Then
                RadioButton2.Enabled = False
                RadioButton1.Enabled = False
            Else
                RadioButton2.Enabled = True
                RadioButton1.Enabled = True
            End If
        End If
    End Sub

    Private Sub RemoveConditionLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveConditionLabel.Click
        If ListView2.FocusedItem Is Nothing Then
            Exit Sub
        End If
        If ListView2.FocusedItem.Text = "" Or ListView2.FocusedItem.Text = Nothing Or ListView2.FocusedItem.Text Is Nothing Then
            Exit Sub
        End If

        ' Unlike adding, removal recomputes the radio state under every statement type, insert
        ' included.
        ListView2.FocusedItem.Remove()
        If ListView2.Items.Count < 2 Then
            RadioButton2.Enabled = False
            RadioButton1.Enabled = False
        Else
            RadioButton2.Enabled = True
            RadioButton1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the string afresh from the cleared buffers and takes the branch for the selected
    ''' index. It then writes the result and closes the form, so each open of the dialog inserts at
    ''' most once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        colunas = ""
        condicoes = ""
        vars = ""
        query = ""
        If ComboBox1.SelectedItem = ComboBox1.Items.Item(0) Then
            If ListView1.Items.Count < 1 Then
                ' With no columns listed, the select list is "*".
                query = "query_sql """ & tipo & " * FROM `" & table & "` "

                If ListView2.Items.Count < 1 Then
                    ' Join pattern used throughout: every item but the last gets a trailing
                    ' separator, and the last one exits the loop; zero items leave the string
                    ' empty.
                    For i = 0 To ListView3.Items.Count - 1
                        If i = ListView3.Items.Count - 1 Then
                            vars = vars & ListView3.Items(i).Text
                            Exit For
                        End If
                        vars = vars & ListView3.Items(i).Text & ","
                    Next
                    ' Variables follow the closing quote. For table t and vars .@a and .@b this
                    ' gives: query_sql "<tipo> * FROM `t` ",.@a,.@b; and with no vars it gives:
                    ' query_sql "<tipo> * FROM `t` ";
                    query = query + "" + """" + If(vars = "", "", ",") + vars + ";"
                Else

                    For i = 0 To ListView1.Items.Count - 1
                        If i = ListView1.Items.Count - 1 Then
                            colunas = colunas & ListView1.Items(i).Text
                            Exit For
                        End If
                        colunas = colunas & ListView1.Items(i).Text & ","
                    Next
                    ' Conditions a>1 and b<2 with OR selected become "a>1 OR b<2".
                    For i = 0 To ListView2.Items.Count - 1
                        If i = ListView2.Items.Count - 1 Then
                            condicoes = condicoes & ListView2.Items(i).Text
                            Exit For
                        End If
                        condicoes = condicoes & ListView2.Items(i).Text & " " & ANDOR & " "
                    Next

                    For i = 0 To ListView3.Items.Count - 1
                        If i = ListView3.Items.Count - 1 Then
                            vars = vars & ListView3.Items(i).Text
                            Exit For
                        End If
                        vars = vars & ListView3.Items(i).Text & ","
                    Next
                    ' Example with one condition a>1 and no vars: query_sql "<tipo> * FROM `t`
                    ' WHERE a>1";
                    query = query & "WHERE " + condicoes + """" + If(vars = "", "", ",") + vars + ";"
                End If
            Else
                ' Each column is wrapped in backticks, so a and b become `a`,`b`.
                For i = 0 To ListView1.Items.Count - 1
                    If i = ListView1.Items.Count - 1 Then
                        colunas = colunas & "`" & ListView1.Items(i).Text & "`"
                        Exit For
                    End If
                    colunas = colunas & "`" & ListView1.Items(i).Text & "`,"
                Next

                query = "query_sql """ & tipo & " " & colunas & " FROM `" & table & "` "

                If ListView2.Items.Count < 1 Then
                    For i = 0 To ListView3.Items.Count - 1
                        If i = ListView3.Items.Count - 1 Then
                            vars = vars & ListView3.Items(i).Text
                            Exit For
                        End If
                        vars = vars & ListView3.Items(i).Text & ","
                    Next
                    query = query + "" + """" + If(vars = "", "", ",") + vars + ";"
                Else

                    For i = 0 To ListView2.Items.Count - 1
                        If i = ListView2.Items.Count - 1 Then
                            condicoes = condicoes & ListView2.Items(i).Text
                            Exit For
                        End If
                        condicoes = condicoes & ListView2.Items(i).Text & " " & ANDOR & " "
                    Next

                    For i = 0 To ListView3.Items.Count - 1
                        If i = ListView3.Items.Count - 1 Then
                            vars = vars & ListView3.Items(i).Text
                            Exit For
                        End If
                        vars = vars & ListView3.Items(i).Text & ","
                    Next
                    query = query & "WHERE " + condicoes + """" + If(vars = "", "", ",") + vars + ";"
                End If
            End If

        End If

        '---------------UPDATE-------------------------
        If ComboBox1.SelectedItem = ComboBox1.Items.Item(1) Then
            ' With an empty table box, the string uses "* SET" with no table name. Sets a=1 and
            ' b=2 with no conditions give: query_sql "<tipo> * SET a=1,b=2";
            If TextBox1.Text = "" Then
                For i = 0 To ListView1.Items.Count - 1
                    If i = ListView1.Items.Count - 1 Then
                        ' Set clauses are joined without backticks because each item is a whole
                        ' assignment.
                        colunas = colunas + "" & ListView1.Items(i).Text + ""
                        Exit For
                    End If
                    colunas = colunas + "" & ListView1.Items(i).Text + ","
                Next

                query = "query_sql """ & tipo & " * SET " & colunas
                If ListView2.Items.Count < 1 Then
                    query = query + """;"
                Else
                    For i = 0 To ListView2.Items.Count - 1
                        If i = ListView2.Items.Count - 1 Then
                            condicoes = condicoes & ListView2.Items(i).Text
                            Exit For
                        End If
                        condicoes = condicoes & ListView2.Items(i).Text & " " & ANDOR & " "
                    Next
                    query = query + " WHERE " + condicoes + """;"
                End If
            Else
                For i = 0 To ListView1.Items.Count - 1
                    If i = ListView1.Items.Count - 1 Then
                        colunas = colunas + "" & ListView1.Items(i).Text + ""
                        Exit For
                    End If
                    colunas = colunas + "" & ListView1.Items(i).Text + ","
                Next

                ' Sets a=1 on table t with condition id=3 give: query_sql "<tipo> `t` SET a=1
                ' WHERE id=3";
                query = "query_sql """ & tipo & " `" & table & "` SET " & colunas
                If ListView2.Items.Count < 1 Then
                    query = query + """;"
                Else
                    For i = 0 To ListView2.Items.Count - 1
                        If i = ListView2.Items.Count - 1 Then
                            condicoes = condicoes & ListView2.Items(i).Text
                            Exit For
                        End If
                        condicoes = condicoes & ListView2.Items(i).Text & " " & ANDOR & " "
                    Next
                    query = query + " WHERE " + condicoes + """;"
                End If
            End If
        End If

        '-------------INSERT----------------------------
        If ComboBox1.SelectedItem = ComboBox1.Items.Item(2) Then
            For i = 0 To ListView1.Items.Count - 1
                If i = ListView1.Items.Count - 1 Then
                    colunas = colunas + "`" & ListView1.Items(i).Text & "`"
                    Exit For
                End If
                colunas = colunas + "`" & ListView1.Items(i).Text & "`,"
            Next

            ' Columns a and b with values 1 and 2 on table t give: query_sql "<tipo> `t` (`a`,`b`)
            ' VALUES ( 1,2) ";
            query = "query_sql """ & tipo & " `" & table & "` (" & colunas & ") VALUES ( "

            If ListView2.Items.Count < 1 Then
                ' With no values the result ends in VALUES ( )";
                query = query + ")" + """;"
            Else
                For i = 0 To ListView2.Items.Count - 1
                    If i = ListView2.Items.Count - 1 Then
                        condicoes = condicoes & ListView2.Items(i).Text
                        Exit For
                    End If
                    condicoes = condicoes & ListView2.Items(i).Text & ","
                Next
                query = query & condicoes + ") " + """;"
            End If
        End If

        '-------------DELETE-----------------------
        If ComboBox1.SelectedItem = ComboBox1.Items.Item(3) Then
            ' If ListView1 still holds items, no branch sets query, so an empty string is written.
            If ListView1.Items.Count < 1 Then
                query = "query_sql """ & tipo & " FROM `" & table & "` "

                If ListView2.Items.Count < 1 Then
                    ' Without conditions: query_sql "<tipo> FROM `t`  "; with two spaces before
                    ' the closing quote.
                    query = query + " """ + ";"
                Else

                    For i = 0 To ListView2.Items.Count - 1
                        If i = ListView2.Items.Count - 1 Then
                            condicoes = condicoes & ListView2.Items(i).Text
                            Exit For
                        End If
                        condicoes = condicoes & ListView2.Items(i).Text & " " & ANDOR & " "
                    Next

                    ' Condition id=3 gives: query_sql "<tipo> FROM `t` WHERE id=3 ";
                    query = query & "WHERE " + condicoes + " """ + ";"
                End If
            End If
        End If

        ' SelectedText += replaces the selection with itself followed by query. With nothing
        ' selected this inserts at the caret; with a selection, the selected text is kept and the
        ' query follows it.
        eventn.TextBox1.SelectedText += query

        Me.Close()
    End Sub

    ''' <summary>
    ''' Both radio handlers apply the same test, so whichever fires, ANDOR follows RadioButton1: AND
    ''' when it is checked, otherwise OR.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            ANDOR = "AND"
        Else
            ANDOR = "OR"
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton1.Checked Then
            ANDOR = "AND"
        Else
            ANDOR = "OR"
        End If
    End Sub

    Private Sub Label4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseEnter
        ' Setar Vermelho
        Label4.ForeColor = Color.OrangeRed
    End Sub

    Private Sub Label4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseLeave
        Label4.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Label4 closes the dialog without writing anything into the target box.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The placeholder variable is joined as-is, after the closing quote, for index 0 queries.
    ''' </summary>
    Private Sub AddVarLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddVarLabel.Click
        Dim item As New ListViewItem(".@$NewVar$ Edit", 0)
        item.SubItems.Add(".@$NewVar$ Edit")
        ListView3.Items.Add(item)
    End Sub

    ''' <summary>
    ''' Same rules as the column and condition removal: the focused row only, and never one with
    ''' empty text.
    ''' </summary>
    Private Sub RemoveVarLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveVarLabel.Click
        If ListView3.FocusedItem Is Nothing Then
            Exit Sub
        End If
        If ListView3.FocusedItem.Text = "" Or ListView3.FocusedItem.Text = Nothing Or ListView3.FocusedItem.Text Is Nothing Then
            Exit Sub
        End If

        ListView3.FocusedItem.Remove()
    End Sub
End Class
