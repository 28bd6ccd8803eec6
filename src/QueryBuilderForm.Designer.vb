<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QueryBuilderForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QueryBuilderForm))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.AddColumnLabel = New System.Windows.Forms.Label
        Me.RemoveColumnLabel = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.RemoveConditionLabel = New System.Windows.Forms.Label
        Me.AddConditionLabel = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.ListView3 = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.RemoveVarLabel = New System.Windows.Forms.Label
        Me.AddVarLabel = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Select", "Update", "Insert into", "Delete"})
        Me.ComboBox1.Location = New System.Drawing.Point(49, 6)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Tipo:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Enabled = False
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Colunas"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListView1.Enabled = False
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView1.LabelEdit = True
        Me.ListView1.Location = New System.Drawing.Point(15, 59)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(155, 56)
        Me.ListView1.TabIndex = 3
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Coluna"
        Me.ColumnHeader1.Width = 151
        '
        'AddColumnLabel
        '
        Me.AddColumnLabel.AutoSize = True
        Me.AddColumnLabel.BackColor = System.Drawing.Color.Transparent
        Me.AddColumnLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddColumnLabel.Enabled = False
        Me.AddColumnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddColumnLabel.Location = New System.Drawing.Point(63, 43)
        Me.AddColumnLabel.Name = "AddColumnLabel"
        Me.AddColumnLabel.Size = New System.Drawing.Size(17, 17)
        Me.AddColumnLabel.TabIndex = 4
        Me.AddColumnLabel.Text = "+"
        '
        'RemoveColumnLabel
        '
        Me.RemoveColumnLabel.AutoSize = True
        Me.RemoveColumnLabel.BackColor = System.Drawing.Color.Transparent
        Me.RemoveColumnLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveColumnLabel.Enabled = False
        Me.RemoveColumnLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveColumnLabel.Location = New System.Drawing.Point(83, 43)
        Me.RemoveColumnLabel.Name = "RemoveColumnLabel"
        Me.RemoveColumnLabel.Size = New System.Drawing.Size(14, 17)
        Me.RemoveColumnLabel.TabIndex = 5
        Me.RemoveColumnLabel.Text = "-"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Enabled = False
        Me.Label3.Location = New System.Drawing.Point(12, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Table:"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(49, 129)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(121, 20)
        Me.TextBox1.TabIndex = 7
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.ListView2.Enabled = False
        Me.ListView2.GridLines = True
        Me.ListView2.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView2.LabelEdit = True
        Me.ListView2.Location = New System.Drawing.Point(15, 176)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(155, 56)
        Me.ListView2.TabIndex = 9
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Coluna"
        Me.ColumnHeader2.Width = 151
        '
        'RemoveConditionLabel
        '
        Me.RemoveConditionLabel.AutoSize = True
        Me.RemoveConditionLabel.BackColor = System.Drawing.Color.Transparent
        Me.RemoveConditionLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveConditionLabel.Enabled = False
        Me.RemoveConditionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveConditionLabel.Location = New System.Drawing.Point(95, 160)
        Me.RemoveConditionLabel.Name = "RemoveConditionLabel"
        Me.RemoveConditionLabel.Size = New System.Drawing.Size(14, 17)
        Me.RemoveConditionLabel.TabIndex = 11
        Me.RemoveConditionLabel.Text = "-"
        '
        'AddConditionLabel
        '
        Me.AddConditionLabel.AutoSize = True
        Me.AddConditionLabel.BackColor = System.Drawing.Color.Transparent
        Me.AddConditionLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddConditionLabel.Enabled = False
        Me.AddConditionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddConditionLabel.Location = New System.Drawing.Point(75, 160)
        Me.AddConditionLabel.Name = "AddConditionLabel"
        Me.AddConditionLabel.Size = New System.Drawing.Size(17, 17)
        Me.AddConditionLabel.TabIndex = 10
        Me.AddConditionLabel.Text = "+"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Enabled = False
        Me.Label6.Location = New System.Drawing.Point(12, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Condições"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(15, 259)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "GO !"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(15, 236)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(44, 17)
        Me.RadioButton1.TabIndex = 13
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "And"
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(126, 236)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(36, 17)
        Me.RadioButton2.TabIndex = 14
        Me.RadioButton2.Text = "Or"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Location = New System.Drawing.Point(483, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "X"
        '
        'ListView3
        '
        Me.ListView3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.ListView3.Enabled = False
        Me.ListView3.GridLines = True
        Me.ListView3.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView3.LabelEdit = True
        Me.ListView3.Location = New System.Drawing.Point(176, 176)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(155, 56)
        Me.ListView3.TabIndex = 17
        Me.ListView3.UseCompatibleStateImageBehavior = False
        Me.ListView3.View = System.Windows.Forms.View.Details
        Me.ListView3.Visible = False
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Coluna"
        Me.ColumnHeader3.Width = 151
        '
        'RemoveVarLabel
        '
        Me.RemoveVarLabel.AutoSize = True
        Me.RemoveVarLabel.BackColor = System.Drawing.Color.Transparent
        Me.RemoveVarLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveVarLabel.Enabled = False
        Me.RemoveVarLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemoveVarLabel.Location = New System.Drawing.Point(244, 160)
        Me.RemoveVarLabel.Name = "RemoveVarLabel"
        Me.RemoveVarLabel.Size = New System.Drawing.Size(14, 17)
        Me.RemoveVarLabel.TabIndex = 19
        Me.RemoveVarLabel.Text = "-"
        Me.RemoveVarLabel.Visible = False
        '
        'AddVarLabel
        '
        Me.AddVarLabel.AutoSize = True
        Me.AddVarLabel.BackColor = System.Drawing.Color.Transparent
        Me.AddVarLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddVarLabel.Enabled = False
        Me.AddVarLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddVarLabel.Location = New System.Drawing.Point(224, 160)
        Me.AddVarLabel.Name = "AddVarLabel"
        Me.AddVarLabel.Size = New System.Drawing.Size(17, 17)
        Me.AddVarLabel.TabIndex = 18
        Me.AddVarLabel.Text = "+"
        Me.AddVarLabel.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Enabled = False
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(173, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Vars"
        Me.Label8.Visible = False
        '
        'QueryBuilderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(496, 303)
        Me.ControlBox = False
        Me.Controls.Add(Me.ListView3)
        Me.Controls.Add(Me.RemoveVarLabel)
        Me.Controls.Add(Me.AddVarLabel)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.RemoveConditionLabel)
        Me.Controls.Add(Me.AddConditionLabel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.RemoveColumnLabel)
        Me.Controls.Add(Me.AddColumnLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "QueryBuilderForm"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents AddColumnLabel As System.Windows.Forms.Label
    Friend WithEvents RemoveColumnLabel As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents RemoveConditionLabel As System.Windows.Forms.Label
    Friend WithEvents AddConditionLabel As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents RemoveVarLabel As System.Windows.Forms.Label
    Friend WithEvents AddVarLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
