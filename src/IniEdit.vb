Imports System.IO
Imports System.Text

''' <summary>
''' Reads Config.ini the way Windows' GetPrivateProfileString does, in managed code.
''' </summary>
Public Module IniEdit

    ''' <summary>
    ''' Puts the value of Key in [Section] of FileName into ReturnedString, or Default when the
    ''' file, the section or the key is missing; at most Size - 1 characters. Returns the length.
    ''' </summary>
    Public Function GetPrivateProfileString(ByVal Section As String, ByVal Key As String, ByVal [Default] As String, ByVal ReturnedString As StringBuilder, ByVal Size As Integer, ByVal FileName As String) As Integer
        Dim Value As String = [Default]
        If File.Exists(FileName) Then
            Dim InSection As Boolean = False
            For Each Line As String In File.ReadAllLines(FileName)
                Line = Line.Trim
                If Line.StartsWith("[") And Line.EndsWith("]") Then
                    InSection = String.Equals(Line.Substring(1, Line.Length - 2).Trim, Section, StringComparison.OrdinalIgnoreCase)
                ElseIf InSection And InStr(Line, "=") > 0 Then
                    If String.Equals(Left(Line, InStr(Line, "=") - 1).Trim, Key, StringComparison.OrdinalIgnoreCase) Then
                        Value = Mid(Line, InStr(Line, "=") + 1).Trim
                        Exit For
                    End If
                End If
            Next
        End If
        If Value.Length > Size - 1 Then Value = Value.Substring(0, Math.Max(Size - 1, 0))
        ReturnedString.Length = 0
        ReturnedString.Append(Value)
        Return Value.Length
    End Function

End Module
