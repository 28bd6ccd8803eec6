' Adds an entry to bfiles/work-log.txt under the startup folder as a "number%local%type2" line
' written above the existing lines, so the top line carries the latest number. myworks reads the
' whole file and returns without writing when local is already the second field of a scanned line.
' Otherwise it rewrites the file with the new line first. It returns Nothing on every path and
' shows exceptions in a message box.
Option Strict On
Option Explicit On 
Imports System.IO
Public Class WorkLogWriter
    Dim fluxoTexto As StreamWriter
    Public Function myworks(ByVal type2 As Integer, ByVal local As String) As Object
        Dim lastnum As Integer
        Try
            Dim lines() As String = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/bfiles/work-log.txt", System.Text.Encoding.Default), vbNewLine)
            Dim topFields() As String = Split(lines(0), "%")
            ' Fewer than three %-separated fields on the top line, an empty file included, starts
            ' numbering at 0 and skips the duplicate check.
            If topFields.Length - 1 < 2 Then
                lines(0) = "0" & "%" & local & "%" & type2 & vbNewLine & lines(0)
                fluxoTexto = New StreamWriter(Application.StartupPath & "/bfiles/work-log.txt", False, System.Text.Encoding.Default)
                ' The log is split on vbNewLine when read; Mono's default line end is LF.
                fluxoTexto.NewLine = vbNewLine
                For i As Integer = 0 To lines.Length - 1
                    fluxoTexto.WriteLine(Trim(lines(i)))
                Next
                fluxoTexto.Dispose()
                fluxoTexto.Close()
                Return Nothing
            End If
            ' Scanning stops at the first blank line, so entries below it are never compared with
            ' local.
            For i As Integer = 0 To lines.Length - 1
                If lines(i) = "" Or lines(i) = Nothing Then
                    Exit For
                End If
                Dim fields() As String = Split(lines(i), "%")
                If fields(1) = local Then
                    Return Nothing
                End If
            Next
            ' Example: with top line "4%C:\a%1" and a local not yet listed, lastnum is 5 and
            ' "5%...%type2" is written above the old top line.
            lastnum = CType(topFields(0), Integer) + 1
            lines(0) = lastnum & "%" & local & "%" & type2 & vbNewLine & lines(0)
            fluxoTexto = New StreamWriter(Application.StartupPath & "/bfiles/work-log.txt", False, System.Text.Encoding.Default)
            fluxoTexto.NewLine = vbNewLine
            For i As Integer = 0 To lines.Length - 1
                If lines(i) = "" Or lines(i) = Nothing Then Continue For
                fluxoTexto.WriteLine(lines(i))
            Next
            fluxoTexto.Dispose()
            fluxoTexto.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return Nothing
        End Try
        Return Nothing

    End Function

End Class
