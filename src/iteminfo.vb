''' <summary>
''' Shows shopeditor.itemid and itemname, which the caller sets before Show, and that item's
''' description.
''' </summary>
Public Class iteminfo
    Dim idioma = My.Settings.Idioma

    ''' <summary>
    ''' desc1 (Portuguese) or desc2 (English) holds each description as a line "id#", the text
    ''' lines and a closing line "#".
    ''' </summary>
    Private Sub iteminfo_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim arquivo As String = My.Settings.desc1
        If idioma = 0 Then
            Me.Text = "Informações do item"
            Label1.Text = "ID: " & shopeditor.itemid
            Label2.Text = "Nome: " & shopeditor.itemname
        Else
            arquivo = My.Settings.desc2
            Me.Text = "Item information"
            Label1.Text = "ID: " & shopeditor.itemid
            Label2.Text = "Name: " & shopeditor.itemname
        End If
        Dim texto As String = ""
        Try
            Dim linhas() As String = Split(My.Computer.FileSystem.ReadAllText(arquivo, System.Text.Encoding.Default), vbNewLine)
            Dim i As Integer = Array.IndexOf(linhas, shopeditor.itemid & "#")
            If i >= 0 Then
                For i = i + 1 To linhas.Length - 1
                    If linhas(i) = "#" Then Exit For
                    texto &= linhas(i) & vbCrLf
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        If texto = "" Then
            If idioma = 0 Then
                texto = "Este item não possui descrição."
            Else
                texto = "This item has no description."
            End If
        End If
        TextBox1.Text = texto.TrimEnd()
    End Sub
End Class
