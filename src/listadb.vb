Public Class listadb
    ''' <summary>
    ''' Language setting compared with 0 throughout: 0 picks the Portuguese captions and the db1
    ''' file, any other value the English captions and the db2 file.
    ''' </summary>
    Dim idioma As String = My.Settings.Idioma
    Dim names As String
    Dim n1 As String = My.Settings.db1
    Dim n2 As String = My.Settings.db2
    Dim script As String

    Private Sub listadb_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MainForm
        If idioma = 0 Then
            Me.Text = "Lista de itens"
            GroupBox1.Text = "Informações gerais"
            ' The item database path is chosen here and kept in names, so ShowItemDetails later
            ' rereads the same file the list was built from.
            names = n1
            Label1.Text = "ID:"
            Label2.Text = "Nome:"
            Label3.Text = "Tipo:"
            Label4.Text = "Preço:"
            Label5.Text = "Peso:"
            Label6.Text = "Ataque:"
            Label7.Text = "Defesa"
            Label8.Text = "Distância:"
            Label9.Text = "View ID:"
        Else
            GroupBox1.Text = "General information"
            Me.Text = "Items List"
            names = n2
            Label1.Text = "ID:"
            Label2.Text = "Name:"
            Label3.Text = "Type:"
            Label4.Text = "Price:"
            Label5.Text = "Weight:"
            Label6.Text = "Atack:"
            Label7.Text = "Defense"
            Label8.Text = "Range:"
            Label9.Text = "View ID:"
        End If

        ' The whole file is read with the system's default encoding and split on vbNewLine, so
        ' each array entry is one item record.
        Dim linhas() As String = Split(My.Computer.FileSystem.ReadAllText(names, System.Text.Encoding.Default), vbNewLine)
        Dim i As Integer
        For i = 0 To linhas.Length - 1
            ' Blank lines and lines starting with "//" are comment or padding lines and are
            ' skipped; every other line must have at least five comma-separated fields or the
            ' indexing below fails.
            If linhas(i) = "" Or linhas(i).StartsWith("//") Then _
            Continue For
            Dim Substring() As String = Split(linhas(i), ",")
            ' Columns are field 0 (ID), field 2 (name) and field 4 (price), matching the field
            ' positions ShowItemDetails reads.
            Dim lvw As New ListViewItem(Substring(0), 0)
            lvw.SubItems.Add(Substring(2))
            lvw.SubItems.Add(Substring(4))
            ListView1.Items.Add(lvw)
        Next i
    End Sub

    ''' <summary>
    ''' Copies the focused row's ID, name and price into the shop editor's list.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Dim lvw As New ListViewItem(ListView1.FocusedItem.SubItems(0).Text, 0)
        lvw.SubItems.Add(ListView1.FocusedItem.SubItems(1).Text)
        ' An empty price is written back into the source row as "-1" before copying, so both lists
        ' then show "-1".
        If ListView1.FocusedItem.SubItems(2).Text = "" Then _
        ListView1.FocusedItem.SubItems(2).Text = "-1"
        lvw.SubItems.Add(ListView1.FocusedItem.SubItems(2).Text)
        shopeditor.ListView1.Items.Add(lvw)
        If idioma = 0 Then
            MsgBox("Item adicionado ao shop!")
        Else
            MsgBox("Item added to the shop !")
        End If
    End Sub

    Function ShowItemDetails() As Integer
        ' The file is reread on every call, so the details reflect the file's current contents
        ' rather than the list.
        Dim linhas() As String = Split(My.Computer.FileSystem.ReadAllText(names, System.Text.Encoding.Default), vbNewLine)
        Dim braceParts() As String
        Dim itemId, weight, scriptParts, [type], fields, price, itemName, defense, viewId, attack, range As String()

        Dim i As Integer
        For i = 0 To linhas.Length - 1
            fields = Split(linhas(i), ",", -1)
            ' Arrays grow to i + 2 slots each pass; only slot 1 is ever used, holding the last
            ' matching record.
            ReDim Preserve itemId(i + 1), itemName(i + 1), price(i + 1), [type](i + 1), weight(i + 1), attack(i + 1), defense(i + 1), range(i + 1), viewId(i + 1)


            ' A row matches when its first field equals the focused item's ID text.
            If Not ListView1.FocusedItem Is Nothing AndAlso fields(0) = ListView1.FocusedItem.SubItems(0).Text Then
                itemId(1) = fields(0)
                itemName(1) = fields(2)
                price(1) = fields(4)
                [type](1) = fields(3)
                weight(1) = fields(6)
                attack(1) = fields(7)
                defense(1) = fields(8)
                range(1) = fields(9)
                viewId(1) = fields(18)
                ' The script is the text between the line's first "{" and the next "}", e.g. "x,{
                ' a; b; },y" gives " a; b; ".
                braceParts = Split(linhas(i), "{")
                scriptParts = Split(braceParts(1), "}")
                script = scriptParts(0)


            End If
        Next
        ' When no line matched, the slot-1 values are Nothing and the labels show only their
        ' captions; script keeps its earlier value.
        If idioma = 0 Then
            Label1.Text = "ID: " & itemId(1)
            Label2.Text = "Nome: " & itemName(1)
            Label3.Text = "Tipo: " & [type](1)
            Label4.Text = "Preço: " & price(1)
            Label5.Text = "Peso: " & weight(1)
            Label6.Text = "Ataque: " & attack(1)
            Label7.Text = "Defesa: " & defense(1)
            Label8.Text = "Distância: " & range(1)
            Label9.Text = "View ID: " & viewId(1)
        Else
            Label1.Text = "ID: " & itemId(1)
            Label2.Text = "Name: " & itemName(1)
            Label3.Text = "Type: " & [type](1)
            Label4.Text = "Price: " & price(1)
            Label5.Text = "Weight: " & weight(1)
            Label6.Text = "Atack: " & attack(1)
            Label7.Text = "Defense: " & defense(1)
            Label8.Text = "Range: " & range(1)
            Label9.Text = "View ID: " & viewId(1)
        End If
        TextBox1.Text = script


    End Function

    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        ShowItemDetails()
    End Sub

    ''' <summary>
    ''' Both key handlers refresh the details during keyboard navigation, so each keystroke reads
    ''' the file twice.
    ''' </summary>
    Private Sub ListView1_KeyUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.KeyUp
        ShowItemDetails()
    End Sub

    Private Sub ListView1_KeyDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.KeyDown
        ShowItemDetails()
    End Sub
End Class
