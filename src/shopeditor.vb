Imports System.IO
Public Class shopeditor
    ''' <summary>
    ''' 0 selects Portuguese and the item DB db1; any other value English and db2, as in listadb.
    ''' </summary>
    Dim idioma = My.Settings.Idioma
    ''' <summary>
    ''' The text before the items: the header and shop line of a new shop, or everything a reopened
    ''' file holds before its first item.
    ''' </summary>
    Dim cab As String
    ''' <summary>
    ''' Set by the first save or by reopening; later saves write here without a dialog.
    ''' </summary>
    Public caminho As String
    ''' <summary>
    ''' The row handed to iteminfo; itemdb sets them too.
    ''' </summary>
    Public itemid As String
    Public itemname As String
    Private logWriter As New WorkLogWriter
    ''' <summary>
    ''' Numbers the auto-backups of this form instance, as eventn does.
    ''' </summary>
    Dim count = 0

    Private Sub shopeditor_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' bksable = 1 turns on timed backups every bkshop milliseconds.
        If My.Settings.bksable = 1 Then
            Timer1.Enabled = True
            Timer1.Interval = My.Settings.bkshop
        Else : Timer1.Enabled = False
        End If
        If idioma = 0 Then
            Me.Text = "QuaveNix - Editor de Npcs de Shop"
        Else
            Me.Text = "QuaveNix - Shop Npc Editor"
            ToolStripButton1.Text = "Add items"
            ToolStripButton2.Text = "Remove item"
            ToolStripButton3.Text = "Save"
            ColumnHeader2.Text = "Name"
            ColumnHeader3.Text = "Price"
        End If
        cab = eventn.Credits(idioma) & mmenu.mapa & "," & mmenu.x & "," & mmenu.y & "," & mmenu.pos & vbTab & "shop" & vbTab & mmenu.nome & vbTab & mmenu.sprite

        If mmenu.edits = 1 Then OpenShop()
    End Sub

    ''' <summary>
    ''' Reads the reader MainForm.OpenWorkItem opened on mmenu.file2 to its end. The items are the
    ''' "id:price" pairs after the sprite, i.e. after the first "," that follows the last tab; the
    ''' text before them is kept as it is. A pair without a price gets -1, as listadb writes for an
    ''' empty price.
    ''' </summary>
    Private Sub OpenShop()
        Dim texto As String = mmenu.shop.ReadToEnd
        mmenu.shop.Close()
        caminho = mmenu.file2
        mmenu.edits = 0
        Dim inicio As Integer = texto.IndexOf(",", texto.LastIndexOf(vbTab) + 1)
        If inicio < 0 Then
            cab = texto.TrimEnd()
            Exit Sub
        End If
        cab = texto.Substring(0, inicio)

        ' Names come from the item DB that listadb reads; an ID not found there gets an empty name.
        Dim nomes As New Dictionary(Of String, String)
        Dim db As String = My.Settings.db1
        If idioma <> 0 Then db = My.Settings.db2
        If File.Exists(db) Then
            For Each linha As String In Split(My.Computer.FileSystem.ReadAllText(db, System.Text.Encoding.Default), vbNewLine)
                If linha = "" Or linha.StartsWith("//") Then Continue For
                Dim campos() As String = Split(linha, ",")
                If campos.Length > 2 And Not nomes.ContainsKey(campos(0)) Then nomes.Add(campos(0), campos(2))
            Next
        End If
        For Each par As String In Split(texto.Substring(inicio + 1), ",")
            If par.Trim() = "" Then Continue For
            Dim campos() As String = Split(par.Trim(), ":")
            Dim lvw As New ListViewItem(campos(0))
            lvw.SubItems.Add(If(nomes.ContainsKey(campos(0)), nomes(campos(0)), ""))
            lvw.SubItems.Add(If(campos.Length > 1, campos(1), "-1"))
            ListView1.Items.Add(lvw)
        Next
    End Sub

    ''' <summary>
    ''' The whole script: the text before the items, then ",id:price" for each row.
    ''' </summary>
    Private Function ShopText() As String
        Dim texto As String = cab
        For Each lvw As ListViewItem In ListView1.Items
            texto &= "," & lvw.SubItems(0).Text & ":" & lvw.SubItems(2).Text
        Next
        Return texto
    End Function

    ''' <summary>
    ''' Asks for a file name only when there is no path yet; a cancelled dialog writes nothing.
    ''' Every save is logged as a shop (type 1).
    ''' </summary>
    Public Function save1()
        If caminho = "" Then
            SaveFileDialog1.FileName = ""
            If idioma = 0 Then
                SaveFileDialog1.Title = "QuaveNix - Editor de Npcs de Shop"
                SaveFileDialog1.Filter = "Arquivos Textos (*.txt)|*.txt"
            Else
                SaveFileDialog1.Title = "QuaveNix - Shop Npc Editor"
                SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
            End If
            If SaveFileDialog1.ShowDialog() <> DialogResult.OK Or SaveFileDialog1.FileName = "" Then Return Nothing
            caminho = SaveFileDialog1.FileName
        End If
        ' GetBytes writes no byte-order mark (Mono's Encoding.Default is UTF-8 with one).
        File.WriteAllBytes(caminho, System.Text.Encoding.Default.GetBytes(ShopText()))
        logWriter.myworks(1, caminho)
        Return Nothing
    End Function

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton1.Click
        listadb.Show()
        listadb.BringToFront()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2.Click
        If ListView1.SelectedItems.Count > 0 Then ListView1.SelectedItems(0).Remove()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton3.Click
        save1()
    End Sub

    ''' <summary>
    ''' Closing first means Show creates a new iteminfo instance after itemid and itemname are set.
    ''' </summary>
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListView1.DoubleClick
        If ListView1.FocusedItem Is Nothing Then Exit Sub
        itemid = ListView1.FocusedItem.SubItems(0).Text
        itemname = ListView1.FocusedItem.SubItems(1).Text
        iteminfo.Close()
        iteminfo.Show()
    End Sub

    ''' <summary>
    ''' Named as eventn names its backups, in backups/shop, which must already exist.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        count += 1 : File.WriteAllBytes(Application.StartupPath & "/backups/shop/autoBackup0" & count & " - " & DateString & " - [" & Hour(Now) & " " & Minute(Now) & " " & Second(Now) & "].txt", System.Text.Encoding.Default.GetBytes(ShopText()))
    End Sub
End Class
