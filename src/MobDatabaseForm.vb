' Declares the controls of a window that pairs a two-column list view with a three-page tab editor
' made of labelled text boxes, check boxes, a combo box and a picture box, under a toolbar with
' two buttons, two labelled text boxes and a split button. The constructor builds the controls,
' attaches the window to MainForm as an MDI child and then passes the two toolbar text boxes to
' KeepWidth. Two pairs of multi-line help strings, one English and one Portuguese in each pair,
' and a language number read from settings are fixed when each instance is created. Dispose
' releases the designer's component container before the base form tears down the window.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MobDatabaseForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The toolbar controls, from ToolStripButton1 through ToolStripSplitButton1, are created and
    ''' filled in by InitializeComponent, so each of these fields is Nothing until the constructor
    ''' has run that call.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Despite its name, Textbox15 is a ToolStripTextBox hosted on the toolbar, not a TextBox on
    ''' the form, so it exposes ToolStripItem members rather than Control members.
    ''' </summary>
    Friend WithEvents Textbox15 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The split button's drop-down holds the two ItemDB menu items declared next.
    ''' </summary>
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ItemDBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemDB2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' The list view's two columns are ColumnHeader1 and ColumnHeader2. Because these fields are
    ''' declared WithEvents, a Handles clause elsewhere in the class can bind to their events.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The tab control holds TabPage1, TabPage2 and TabPage3, which is declared further down.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Both tool tip components are owned by the components container, so Dispose releases them
    ''' along with it.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The context menu's only declared item is DeleteToolStripMenuItem. The menu appears only on a
    ''' control whose ContextMenuStrip property points to it.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'idioma
    Dim idioma As Integer = CInt(My.Settings.Idioma)

    ''' <summary>
    ''' DatabaseName, SelectedName, nome and first start as Nothing. Any code that reads them before
    ''' assigning them gets Nothing, not an empty string or an empty array.
    ''' </summary>
    Dim DatabaseName As String
    Dim SelectedName As String
    Dim nome() As String
    Dim first As String
    ''' <summary>
    ''' Twelve lines numbered 0 to 11 and joined by CR LF. This English copy pairs with the
    ''' Portuguese copy on the next line, which has the same numbers in the same order.
    ''' </summary>
    Dim raca1 As String = "0 - Shapeless" & vbCrLf & "1 - Undead" & vbCrLf & "2 - Animal" & vbCrLf & "3 - Plant" & vbCrLf & "4 - Insect" & vbCrLf & "5 - Fish" & vbCrLf & "6 - Demon" & vbCrLf & "7 - Demi-Human" & vbCrLf & "8 - Angel" & vbCrLf & "9 - Dragon" & vbCrLf & "10 - Boss" & vbCrLf & "11 - Non Boss"
    Dim raca0 As String = "0 - Normal" & vbCrLf & "1 - Morto-Vivo" & vbCrLf & "2 - Animal" & vbCrLf & "3 - Planta" & vbCrLf & "4 - Inseto" & vbCrLf & "5 - Peixe" & vbCrLf & "6 - Demonio" & vbCrLf & "7 - Demi-Humano" & vbCrLf & "8 - Anjo" & vbCrLf & "9 - Dragão" & vbCrLf & "10 - Chefe" & vbCrLf & "11 - Nao Chefe"
    ''' <summary>
    ''' Declared As Object though it holds a String, so any use of it as text goes through late
    ''' binding. The first line asks the user to add values together. Name and number pairs 0 to 9
    ''' follow, and the next field repeats the same content in Portuguese.
    ''' </summary>
    Dim elem1 As Object = "Just add the desired values" & vbCrLf & "Ele_Neutral" & vbTab & "0" & vbCrLf & "Ele_Water" & vbTab & "1" & vbCrLf & "Ele_Earth  2" & vbCrLf & "Ele_Fire   3" & vbCrLf & "Ele_Wind" & vbTab & "4" & vbCrLf & "Ele_Poison" & vbTab & "5" & vbCrLf & "Ele_Holy" & vbTab & "6" & vbCrLf & "Ele_Dark" & vbTab & "7" & vbCrLf & "Ele_Ghost" & vbTab & "8" & vbCrLf & "Ele_Undead" & vbTab & "9"
    Dim elem0 As Object = "Apenas some os valores desejados" & vbCrLf & "Ele_Neutro" & vbTab & "0" & vbCrLf & "Ele_Agua" & vbTab & "1" & vbCrLf & "Ele_Terra" & vbTab & "2" & vbCrLf & "Ele_Fogo" & vbTab & "3" & vbCrLf & "Ele_Vento" & vbTab & "4" & vbCrLf & "Ele_Veneno" & vbTab & "5" & vbCrLf & "Ele_Sagrado" & vbTab & "6" & vbCrLf & "Ele_Trevas" & vbTab & "7" & vbCrLf & "Ele_Fantasma" & vbTab & "8" & vbCrLf & "Ele_Morto-Vivo" & vbTab & "9"
    ''' <summary>
    ''' Linha is Nothing until assigned. Indexing it or reading its Length before that throws
    ''' NullReferenceException.
    ''' </summary>
    Dim Linha() As String

    ''' <summary>
    ''' VB runs the field initializers above, including the CInt read of My.Settings.Idioma, before
    ''' this body. The language number is therefore fixed per instance, and changing the setting
    ''' later does not affect a form that is already open. If the setting cannot be converted, CInt
    ''' throws and construction fails. MdiParent throws ArgumentException unless MainForm has
    ''' IsMdiContainer set to True.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Before the window exists, as in MdiChildren.vb.
        Me.MdiParent = MainForm
        ' This must follow InitializeComponent, because Textbox15 and ToolStripTextBox1 are still
        ' Nothing until that call assigns them.
        KeepWidth(Textbox15, ToolStripTextBox1)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try and Finally make MyBase.Dispose run even if disposing the container throws, so the
        ' window handle and child controls are still released.
        Try
            ' Disposal happens only when disposing is True, meaning Dispose was called explicitly
            ' rather than from a finalizer, and only when a container exists. The container stays
            ' Nothing if no component on the form needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form call comes last so the managed components are released before it
            ' disposes the child controls and destroys the handle.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
