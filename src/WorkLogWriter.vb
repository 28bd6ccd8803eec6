Option Strict On
Option Explicit On 
Imports System.IO
Public Class WorkLogWriter
    Dim fluxoTexto As StreamWriter
    ''' <summary>
    ''' Each log line is number%path%type, newest first; the result is always Nothing.
    ''' </summary>
    Public Function myworks(ByVal type2 As Integer, ByVal local As String) As Object
        Dim lastnum As Integer
        Try
            Dim str1() As String = Split(My.Computer.FileSystem.ReadAllText(Application.StartupPath & "/bfiles/work-log.txt", System.Text.Encoding.Default), vbNewLine)
            Dim str2() As String = Split(str1(0), "%")
            ' A first line with fewer than three fields, such as an empty file, starts numbering
            ' at 0.
            If str2.Length - 1 < 2 Then
                str1(0) = "0" & "%" & local & "%" & type2 & vbNewLine & str1(0)
                fluxoTexto = New StreamWriter(Application.StartupPath & "/bfiles/work-log.txt", False, System.Text.Encoding.Default)
                ' The log is split on vbNewLine when read; Mono's default line end is LF.
                fluxoTexto.NewLine = vbNewLine
                For i As Integer = 0 To str1.Length - 1
                    fluxoTexto.WriteLine(Trim(str1(i)))
                Next
                fluxoTexto.Dispose()
                fluxoTexto.Close()
                Return Nothing
            End If
            ' The scan stops at the first empty line; a path already logged leaves the file
            ' unchanged.
            For i As Integer = 0 To str1.Length - 1
                If str1(i) = "" Or str1(i) = Nothing Then
                    Exit For
                End If
                Dim str0() As String = Split(str1(i), "%")
                If str0(1) = local Then
                    Return Nothing
                End If
            Next
            ' The next number follows the top line: "4%a.txt%1" gives 5.
            lastnum = CType(str2(0), Integer) + 1
            str1(0) = lastnum & "%" & local & "%" & type2 & vbNewLine & str1(0)
            fluxoTexto = New StreamWriter(Application.StartupPath & "/bfiles/work-log.txt", False, System.Text.Encoding.Default)
            fluxoTexto.NewLine = vbNewLine
            For i As Integer = 0 To str1.Length - 1
                ' Blank lines are dropped when rewriting.
                If str1(i) = "" Or str1(i) = Nothing Then Continue For
                fluxoTexto.WriteLine(str1(i))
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
