Public Class listadb
    Dim idioma As String = My.Settings.Idioma
    Dim names As String
    Dim n1 As String = My.Settings.db1
    Dim n2 As String = My.Settings.db2
    Dim script As String

    Private Sub listadb_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdiParent = MainForm
        ' Zero selects Portuguese captions and the db1 file. Any other value selects English and
        ' db2.
        If idioma = 0 Then
            Me.Text = "Lista de itens"
            GroupBox1.Text = "Informações gerais"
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

        ' The file is read in the system ANSI code page and split only on CR+LF, so a file with
        ' bare LF line endings loads as a single line.
        Dim linhas() As String = Split(My.Computer.FileSystem.ReadAllText(names, System.Text.Encoding.Default), vbNewLine)
        Dim i As Integer
        For i = 0 To linhas.Length - 1
            ' Blank lines and lines starting with "//" are treated as comments and get no row.
            If linhas(i) = "" Or linhas(i).StartsWith("//") Then _
            Continue For
            ' Fields used: 0 = ID, 2 = name, 4 = price. For example, "501,x,Red Potion,0,50" gives
            ' the row 501 | Red Potion | 50.
            Dim Substring() As String = Split(linhas(i), ",")
            Dim lvw As New ListViewItem(Substring(0), 0)
            lvw.SubItems.Add(Substring(2))
            lvw.SubItems.Add(Substring(4))
            ListView1.Items.Add(lvw)
        Next i
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        Dim lvw As New ListViewItem(ListView1.FocusedItem.SubItems(0).Text, 0)
        lvw.SubItems.Add(ListView1.FocusedItem.SubItems(1).Text)
        ' An empty price is written back as "-1" into the visible list row itself before it is
        ' copied to the shop.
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

    Function nomes() As Integer
        Dim linhas() As String = Split(My.Computer.FileSystem.ReadAllText(names, System.Text.Encoding.Default), vbNewLine)
        Dim s_num2() As String
        Dim nome, s_num, s_num3, [type], spl, Damage2, Damage3, defense2, Damage5, Damage6, Damage7 As String()

        Dim i As Integer
        For i = 0 To linhas.Length - 1
            spl = Split(linhas(i), ",", -1)
            ReDim Preserve nome(i + 1), Damage3(i + 1), Damage2(i + 1), [type](i + 1), s_num(i + 1), Damage6(i + 1), defense2(i + 1), Damage7(i + 1), Damage5(i + 1)


            ' The row is matched on the ID text. Fields up to index 18 are read, so a matching
            ' line needs at least 19 comma-separated fields.
            If Not ListView1.FocusedItem Is Nothing AndAlso spl(0) = ListView1.FocusedItem.SubItems(0).Text Then
                nome(1) = spl(0)
                Damage3(1) = spl(2)
                Damage2(1) = spl(4)
                [type](1) = spl(3)
                s_num(1) = spl(6)
                Damage6(1) = spl(7)
                defense2(1) = spl(8)
                Damage7(1) = spl(9)
                Damage5(1) = spl(18)
                ' The script is the text between the first "{" and the next "}" on the line.
                s_num2 = Split(linhas(i), "{")
                s_num3 = Split(s_num2(1), "}")
                script = s_num3(0)


            End If
        Next
        If idioma = 0 Then
            Label1.Text = "ID: " & nome(1)
            Label2.Text = "Nome: " & Damage3(1)
            Label3.Text = "Tipo: " & [type](1)
            Label4.Text = "Preço: " & Damage2(1)
            Label5.Text = "Peso: " & s_num(1)
            Label6.Text = "Ataque: " & Damage6(1)
            Label7.Text = "Defesa: " & defense2(1)
            Label8.Text = "Distância: " & Damage7(1)
            Label9.Text = "View ID: " & Damage5(1)
        Else
            Label1.Text = "ID: " & nome(1)
            Label2.Text = "Name: " & Damage3(1)
            Label3.Text = "Type: " & [type](1)
            Label4.Text = "Price: " & Damage2(1)
            Label5.Text = "Weight: " & s_num(1)
            Label6.Text = "Atack: " & Damage6(1)
            Label7.Text = "Defense: " & defense2(1)
            Label8.Text = "Range: " & Damage7(1)
            Label9.Text = "View ID: " & Damage5(1)
        End If
        TextBox1.Text = script


    End Function

    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        nomes()
    End Sub

    Private Sub ListView1_KeyUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.KeyUp
        nomes()
    End Sub

    ''' <summary>
    ''' KeyDown fires before the selection moves and KeyUp after it, so the details show the newly
    ''' focused row.
    ''' </summary>
    Private Sub ListView1_KeyDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.KeyDown
        nomes()
    End Sub
End Class
