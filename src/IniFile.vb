Imports System.IO

''' <summary>Reads the settings of an INI file: [SECTION] headers and KEY=VALUE lines.</summary>
Public Class IniFile
    Private ReadOnly filePath As String

    Public Sub New(ByVal path As String)
        filePath = path
    End Sub

    Public Function IsCFGFileExist() As Boolean
        Return File.Exists(filePath)
    End Function

    Public Function GetString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
        ' A missing file gives the default for every key.
        If Not IsCFGFileExist() Then Return defaultValue
        Dim inSection As Boolean = False
        ' The file is read again on each call, so a change on disk shows up in the next lookup.
        For Each rawLine As String In File.ReadAllLines(filePath)
            Dim line As String = rawLine.Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                ' Every header line resets inSection, and section names match ignoring case and
                ' outer spaces.
                inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
            ElseIf inSection AndAlso line.Contains("=") AndAlso Not line.StartsWith(";") Then
                ' The split is at the first "=", so "A=b=c" gives the value "b=c".
                Dim pos As Integer = line.IndexOf("="c)
                If String.Equals(line.Substring(0, pos).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    ' The first matching line in file order wins, and later duplicates are
                    ' ignored.
                    Return line.Substring(pos + 1).Trim()
                End If
            End If
        Next
        Return defaultValue
    End Function
End Class
