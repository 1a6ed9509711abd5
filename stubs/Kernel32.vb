' Replacement for the two Windows kernel32 profile functions that ModINI calls
' (GetPrivateProfileString and WritePrivateProfileString), which are not to be had here.
' It really reads and writes INI files: section and key names match whatever their case, and text
' goes through the system code page (Encoding.Default).
Imports System.Collections.Generic
Imports System.IO
Imports System.Text

Module Kernel32

    ' Copies the value of the key into lpReturnedString, cut to nSize - 1 characters, and returns
    ' the count copied. A missing file, section or key gives lpDefault.
    Public Function GetPrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String,
            ByVal lpDefault As String, ByVal lpReturnedString As StringBuilder, ByVal nSize As Int32,
            ByVal lpFileName As String) As Int32
        Dim value As String = lpDefault
        Dim lines As List(Of String) = ReadLines(lpFileName)
        Dim index As Integer = FindKey(lines, lpApplicationName, lpKeyName)
        If index >= 0 Then
            value = lines(index).Substring(lines(index).IndexOf("="c) + 1).Trim()
        End If
        If value.Length > nSize - 1 Then value = value.Substring(0, Math.Max(nSize - 1, 0))
        lpReturnedString.Length = 0
        lpReturnedString.Append(value)
        Return value.Length
    End Function

    ' Writes key=value into the section, creating the file, section or key that is absent.
    ' Nothing as lpString deletes the key.
    Public Function WritePrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String,
            ByVal lpString As String, ByVal lpFileName As String) As Long
        Dim lines As List(Of String) = ReadLines(lpFileName)
        Dim index As Integer = FindKey(lines, lpApplicationName, lpKeyName)
        If index >= 0 Then
            If lpString Is Nothing Then
                lines.RemoveAt(index)
            Else
                lines(index) = lpKeyName & "=" & lpString
            End If
        ElseIf lpString IsNot Nothing Then
            Dim section As Integer = FindSection(lines, lpApplicationName)
            If section < 0 Then
                lines.Add("[" & lpApplicationName & "]")
                section = lines.Count - 1
            End If
            ' The new key goes after the last non-blank line of its section.
            Dim last As Integer = section
            For i As Integer = section + 1 To lines.Count - 1
                If IsSection(lines(i)) Then Exit For
                If lines(i).Trim() <> "" Then last = i
            Next
            lines.Insert(last + 1, lpKeyName & "=" & lpString)
        End If
        File.WriteAllLines(lpFileName, lines.ToArray(), Encoding.Default)
        Return 1
    End Function

    Private Function ReadLines(ByVal path As String) As List(Of String)
        If Not File.Exists(path) Then Return New List(Of String)
        Return New List(Of String)(File.ReadAllLines(path, Encoding.Default))
    End Function

    Private Function IsSection(ByVal line As String) As Boolean
        Return line.Trim().StartsWith("[")
    End Function

    Private Function FindSection(ByVal lines As List(Of String), ByVal section As String) As Integer
        For i As Integer = 0 To lines.Count - 1
            Dim line As String = lines(i).Trim()
            If IsSection(line) AndAlso line.EndsWith("]") AndAlso
                    String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase) Then
                Return i
            End If
        Next
        Return -1
    End Function

    ' Returns the line of the key within the section, or -1.
    Private Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String) As Integer
        Dim start As Integer = FindSection(lines, section)
        If start < 0 Then Return -1
        For i As Integer = start + 1 To lines.Count - 1
            If IsSection(lines(i)) Then Exit For
            Dim equal As Integer = lines(i).IndexOf("="c)
            If equal > 0 AndAlso String.Equals(lines(i).Substring(0, equal).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                Return i
            End If
        Next
        Return -1
    End Function

End Module
