' Stand-in for the INI functions of Windows' kernel32.dll (GetPrivateProfileStringA, WritePrivateProfileStringA),
' which can't be loaded here. Both programs' Module1 call these instead of the two Declare lines.
' Windows' semantics: sections and keys match without regard to case, values are trimmed and lose one pair of
' surrounding quotes, a missing key gives the default without its trailing blanks, a Nothing value deletes the key.
Imports System.IO
Imports System.Text

Public Module Kernel32

    Public Function GetPrivateProfileStringA(ByVal AppName As String, ByVal KeyName As String, ByVal lpDefault As String, ByRef ReturnString As String, ByVal NumBytes As Short, ByVal FileName As String) As Short
        Dim Value As String = If(lpDefault, "").TrimEnd(" "c)
        If File.Exists(FileName) Then
            Dim Lines = File.ReadAllLines(FileName, Encoding.UTF8)
            Dim Found = FindKey(Lines, AppName, KeyName)
            If Found >= 0 Then
                Value = Lines(Found).Substring(Lines(Found).IndexOf("="c) + 1).Trim()
                If Value.Length >= 2 AndAlso (Value(0) = """"c OrElse Value(0) = "'"c) AndAlso Value(Value.Length - 1) = Value(0) Then Value = Value.Substring(1, Value.Length - 2)
            End If
        End If
        If NumBytes <= 0 Then Return 0
        If Value.Length > NumBytes - 1 Then Value = Value.Substring(0, NumBytes - 1)
        ReturnString = Value & If(ReturnString IsNot Nothing AndAlso ReturnString.Length > Value.Length, ReturnString.Substring(Value.Length), "")
        Return CShort(Value.Length)
    End Function

    Public Function WritePrivateProfileStringA(ByVal AppName As String, ByVal KeyName As String, ByVal Value As String, ByVal FileName As String) As Short
        Dim Lines As New List(Of String)
        If File.Exists(FileName) Then Lines.AddRange(File.ReadAllLines(FileName, Encoding.UTF8))
        Dim Section = FindSection(Lines.ToArray(), AppName)
        If KeyName Is Nothing Then
            If Section >= 0 Then Lines.RemoveRange(Section, SectionEnd(Lines.ToArray(), Section) - Section)
        Else
            Dim Found = FindKey(Lines.ToArray(), AppName, KeyName)
            If Found >= 0 Then
                If Value Is Nothing Then Lines.RemoveAt(Found) Else Lines(Found) = KeyName & "=" & Value
            ElseIf Value IsNot Nothing Then
                If Section < 0 Then
                    Lines.Add("[" & AppName & "]")
                    Lines.Add(KeyName & "=" & Value)
                Else
                    Lines.Insert(SectionEnd(Lines.ToArray(), Section), KeyName & "=" & Value)
                End If
            End If
        End If
        File.WriteAllLines(FileName, Lines, New UTF8Encoding(False))
        Return 1
    End Function

    Private Function FindSection(ByVal Lines() As String, ByVal AppName As String) As Integer
        For i = 0 To Lines.Length - 1
            Dim L = Lines(i).Trim()
            If L.StartsWith("[") AndAlso L.EndsWith("]") AndAlso String.Equals(L.Substring(1, L.Length - 2).Trim(), AppName, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    ' Index after the last key line of the section that starts at Section (blank lines before the next section stay after it).
    Private Function SectionEnd(ByVal Lines() As String, ByVal Section As Integer) As Integer
        Dim Last = Section
        For i = Section + 1 To Lines.Length - 1
            Dim L = Lines(i).Trim()
            If L.StartsWith("[") Then Exit For
            If L <> "" Then Last = i
        Next
        Return Last + 1
    End Function

    Private Function FindKey(ByVal Lines() As String, ByVal AppName As String, ByVal KeyName As String) As Integer
        Dim Section = FindSection(Lines, AppName)
        If Section < 0 Then Return -1
        For i = Section + 1 To SectionEnd(Lines, Section) - 1
            Dim L = Lines(i)
            Dim Eq = L.IndexOf("="c)
            If Eq > 0 AndAlso Not L.TrimStart().StartsWith(";") AndAlso String.Equals(L.Substring(0, Eq).Trim(), KeyName, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function
End Module
