' The SQL side of the SQL Server stand-in: databases (one SQLite file each), logins and database users, stored
' procedures (kept as text; a call runs the body with its parameters bound), and the rewriting of the T-SQL that the
' programs and the shipped procedures use: N'...', Convert(varchar(n), col, 112|103), len(, TOP n, EXEC(...) of a
' string built with +. GRANT is accepted and ignored (no permissions here).
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

' An error the client gets as an ERROR token (SQL Server's number and severity).
Public Class TdsError
    Inherits Exception
    Public ReadOnly Number As Integer, Level As Byte

    Public Sub New(ByVal Number As Integer, ByVal Level As Byte, ByVal Message As String)
        MyBase.New(Message)
        Me.Number = Number
        Me.Level = Level
    End Sub
End Class

' What one statement gave: a result set (Names set) or a row count (-1 when it counts none).
Public Class Result
    Public Names(), Types() As String
    Public ReadOnly Rows As New List(Of Object())
    Public Count As Integer = -1
End Class

Public Class Procedure
    Public ReadOnly Params As New List(Of String)
    Public Body As String
End Class

Public Class Database
    Public Connection As SqliteConnection
    Public ReadOnly Users As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly Procedures As New Dictionary(Of String, Procedure)(StringComparer.OrdinalIgnoreCase)
End Class

Public Module Engine
    Public DataFolder As String
    Private ReadOnly Lock As New Object
    Private ReadOnly Logins As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Databases As New Dictionary(Of String, Database)(StringComparer.OrdinalIgnoreCase)
    Private Const I As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline

    Public Sub RunScript(ByVal Text As String)
        Dim Db As String = "master"
        For Each Batch In Regex.Split(Text, "^[ \t]*GO[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Execute(Batch, Db)
        Next
    End Sub

    ' Checks a login and the database it asks for; gives the database to start in.
    Public Function Login(ByVal User As String, ByVal Password As String, ByVal Db As String) As String
        SyncLock Lock
            Dim Known As String = Nothing
            If Not Logins.TryGetValue(User, Known) OrElse Known <> Password Then Throw New TdsError(18456, 14, "Login failed for user '" & User & "'.")
            ' No requested database always gives master here, whereas SQL Server starts the
            ' session in the login's default database.
            If Db = "" Then Return "master"
            Dim D As Database = Nothing
            If Not Databases.TryGetValue(Db, D) OrElse Not D.Users.Contains(User) Then Throw New TdsError(4060, 11, "Cannot open database """ & Db & """ requested by the login. The login failed.")
            Return Db
        End SyncLock
    End Function

    ' Runs a batch in database Db (USE changes it).
    Public Function Execute(ByVal Batch As String, ByRef Db As String) As List(Of Result)
        SyncLock Lock
            Dim Results As New List(Of Result)
            Dim Statements = Split(Batch)
            Dim M = Regex.Match(String.Join(";" & vbLf, Statements), "^CREATE\s+PROC(?:EDURE)?\s+(?:\[?dbo\]?\.)?\[?(\w+)\]?(.*?)\bAS\b(.*)$", I)
            If M.Success Then
                Dim P As New Procedure With {.Body = M.Groups(3).Value}
                For Each N As Match In Regex.Matches(M.Groups(2).Value, "@\w+")
                    P.Params.Add(N.Value)
                Next
                ' A procedure of the same name is replaced without complaint here, whereas SQL
                ' Server's CREATE PROCEDURE fails when the object already exists.
                Current(Db).Procedures(M.Groups(1).Value) = P
            Else
                For Each S In Statements
                    Run(S, Db, Nothing, Results)
                Next
            End If
            Return Results
        End SyncLock
    End Function

    ' Calls a stored procedure of database Db with the RPC's parameters.
    Public Function CallProcedure(ByVal Db As String, ByVal Name As String, ByVal Args As Dictionary(Of String, Object)) As List(Of Result)
        SyncLock Lock
            Dim P As Procedure = Nothing
            If Not Current(Db).Procedures.TryGetValue(Name, P) Then Throw New TdsError(2812, 16, "Could not find stored procedure '" & Name & "'.")
            ' Parameter defaults in the procedure header are not kept (only the @names are), so
            ' every declared parameter must be passed, unlike SQL Server, where a parameter with a
            ' default may be left out.
            If Args.Keys.Any(Function(K) Not P.Params.Contains(K, StringComparer.OrdinalIgnoreCase)) Then Throw New TdsError(8144, 16, "Procedure or function " & Name & " has too many arguments specified.")
            Dim Missing = P.Params.FirstOrDefault(Function(K) Not Args.ContainsKey(K))
            If Missing IsNot Nothing Then Throw New TdsError(201, 16, "Procedure or function '" & Name & "' expects parameter '" & Missing & "', which was not supplied.")
            Dim Results As New List(Of Result)
            For Each S In Split(P.Body)
                Run(S, Db, Args, Results)
            Next
            Return Results
        End SyncLock
    End Function

    Private Function Current(ByVal Db As String) As Database
        Dim D As Database = Nothing
        If Not Databases.TryGetValue(Db, D) Then Throw New TdsError(911, 16, "Database '" & Db & "' does not exist. Make sure that the name is entered correctly.")
        Return D
    End Function

    Private Sub Run(ByVal S As String, ByRef Db As String, ByVal Params As Dictionary(Of String, Object), ByVal Results As List(Of Result))
        Dim M = Regex.Match(S, "^CREATE\s+DATABASE\s+\[?(\w+)\]?$", I)
        If M.Success Then
            Dim File = IO.Path.Combine(DataFolder, M.Groups(1).Value & ".db")
            ' An existing database of that name is replaced here, its file deleted first, whereas
            ' SQL Server refuses CREATE DATABASE for a name that already exists.
            IO.File.Delete(File)
            Dim D As New Database With {.Connection = New SqliteConnection("Data Source=" & File)}
            D.Connection.Open()
            Databases(M.Groups(1).Value) = D
            Return
        End If
        M = Regex.Match(S, "^USE\s+\[?(\w+)\]?$", I)
        If M.Success Then
            Current(M.Groups(1).Value)
            Db = M.Groups(1).Value
            Return
        End If
        M = Regex.Match(S, "^CREATE\s+LOGIN\s+\[?(\w+)\]?\s+WITH\s+PASSWORD\s*=\s*N?'((?:[^']|'')*)'", I)
        If M.Success Then
            ' An existing login just gets the new password here, whereas SQL Server's CREATE LOGIN
            ' fails when the login already exists.
            Logins(M.Groups(1).Value) = M.Groups(2).Value.Replace("''", "'")
            Return
        End If
        M = Regex.Match(S, "^CREATE\s+USER\s+\[?\w+\]?\s+FOR\s+LOGIN\s+\[?(\w+)\]?$", I)
        If M.Success Then
            Current(Db).Users.Add(M.Groups(1).Value)
            Return
        End If
        If Regex.IsMatch(S, "^GRANT\s", I) Then Return
        M = Regex.Match(S, "^EXEC(?:UTE)?\s*\((.*)\)$", I)
        If M.Success Then
            Dim Sql = Concat(M.Groups(1).Value, Params)
            If Sql IsNot Nothing Then
                For Each Inner In Split(Sql)
                    Run(Inner, Db, Nothing, Results)
                Next
            End If
            Return
        End If
        Query(Current(Db), Rewrite(S), Params, Results)
    End Sub

    Private Sub Query(ByVal D As Database, ByVal Sql As String, ByVal Params As Dictionary(Of String, Object), ByVal Results As List(Of Result))
        Using Cmd As New SqliteCommand(Sql, D.Connection)
            If Params IsNot Nothing Then
                For Each P In Params
                    Cmd.Parameters.AddWithValue(P.Key, If(P.Value, DBNull.Value))
                Next
            End If
            Try
                Using R = Cmd.ExecuteReader()
                    Dim Res As New Result
                    If R.FieldCount = 0 Then
                        If Regex.IsMatch(Sql, "^\s*(INSERT|UPDATE|DELETE)\s", I) Then Res.Count = R.RecordsAffected
                    Else
                        ReDim Res.Names(R.FieldCount - 1), Res.Types(R.FieldCount - 1)
                        For C = 0 To R.FieldCount - 1
                            Res.Names(C) = R.GetName(C)
                            Res.Types(C) = R.GetDataTypeName(C)
                        Next
                        While R.Read()
                            Dim Row(R.FieldCount - 1) As Object
                            For C = 0 To R.FieldCount - 1
                                Row(C) = If(R.IsDBNull(C), Nothing, R.GetValue(C))
                            Next
                            Res.Rows.Add(Row)
                        End While
                        Res.Count = Res.Rows.Count
                    End If
                    Results.Add(Res)
                End Using
            Catch ex As SqliteException
                Dim Why = ex.Message.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Last()
                Dim M = Regex.Match(Why, "^no such (table|column): (.*)$")
                If M.Success AndAlso M.Groups(1).Value = "table" Then Throw New TdsError(208, 16, "Invalid object name '" & M.Groups(2).Value & "'.")
                If M.Success Then Throw New TdsError(207, 16, "Invalid column name '" & M.Groups(2).Value & "'.")
                ' Every SQLite error other than a missing table or column, constraint violations
                ' included, comes back as syntax error 102, whereas SQL Server gives each its own
                ' number.
                Throw New TdsError(102, 15, "Incorrect syntax (" & Why & ").")
            End Try
        End Using
    End Sub

    ' The string an EXEC(...) runs: literals and @parameters joined with +; Nothing when a part is NULL.
    Private Function Concat(ByVal Expr As String, ByVal Params As Dictionary(Of String, Object)) As String
        Dim Sb As New StringBuilder
        For Each M As Match In Regex.Matches(Expr, "\s*(?:N?'((?:[^']|'')*)'|(@\w+)|(\+)|(\S+))\s*")
            If M.Groups(4).Success OrElse (M.Groups(2).Success AndAlso (Params Is Nothing OrElse Not Params.ContainsKey(M.Groups(2).Value))) Then
                Throw New TdsError(102, 15, "Incorrect syntax near '" & M.Value.Trim() & "'.")
            End If
            If M.Groups(1).Success Then Sb.Append(M.Groups(1).Value.Replace("''", "'"))
            If M.Groups(2).Success Then
                Dim V = Params(M.Groups(2).Value)
                If V Is Nothing OrElse V Is DBNull.Value Then Return Nothing
                Sb.Append(Convert.ToString(V, CultureInfo.InvariantCulture))
            End If
        Next
        Return Sb.ToString()
    End Function

    ' T-SQL as the programs write it, made SQLite's; string literals are left as they are.
    Private Function Rewrite(ByVal S As String) As String
        Dim Parts = Regex.Split(S, "('(?:[^']|'')*')")
        For P = 0 To Parts.Length - 1 Step 2
            Dim Code = Parts(P)
            If P + 1 < Parts.Length Then Code = Regex.Replace(Code, "(?<![\w@#$])N$", "")
            Code = Regex.Replace(Code, "\bConvert\s*\(\s*n?varchar\s*\(\s*(\d+)\s*\)\s*,\s*([^,()]+?)\s*,\s*(112|103)\s*\)", AddressOf ConvertDate, I)
            Code = Regex.Replace(Code, "\blen\s*\(", "length(", I)
            Parts(P) = Code
        Next
        S = String.Concat(Parts)
        Dim M = Regex.Match(S, "^\s*SELECT\s+TOP\s*\(?\s*(\d+)\s*\)?\s", I)
        If M.Success Then S = "SELECT " & S.Substring(M.Length) & " LIMIT " & M.Groups(1).Value
        Return S
    End Function

    ' Convert(varchar(n), col, 112) gives yyyymmdd, style 103 dd/mm/yyyy, cut to n characters; typed as text, so
    ' that a number it is compared with is compared as text, as SQL Server compares such 8-digit dates.
    Private Function ConvertDate(ByVal M As Match) As String
        Dim Format = If(M.Groups(3).Value = "112", "%Y%m%d", "%d/%m/%Y")
        Return "CAST(substr(strftime('" & Format & "', " & M.Groups(2).Value & "), 1, " & M.Groups(1).Value & ") AS TEXT)"
    End Function

    ' The statements of a batch: split at ; outside quotes and brackets, comments dropped.
    Private Function Split(ByVal Text As String) As List(Of String)
        Dim Statements As New List(Of String), Sb As New StringBuilder, Quote As Char = ChrW(0)
        Dim P = 0
        While P < Text.Length
            Dim C = Text(P)
            If Quote <> ChrW(0) Then
                If C = Quote Then Quote = ChrW(0)
                Sb.Append(C)
            ElseIf C = "'"c OrElse C = "["c Then
                Quote = If(C = "["c, "]"c, C)
                Sb.Append(C)
            ElseIf C = "-"c AndAlso P + 1 < Text.Length AndAlso Text(P + 1) = "-"c Then
                While P + 1 < Text.Length AndAlso Text(P + 1) <> vbLf
                    P += 1
                End While
            ElseIf C = ";"c Then
                Statements.Add(Sb.ToString())
                Sb.Clear()
            Else
                Sb.Append(C)
            End If
            P += 1
        End While
        Statements.Add(Sb.ToString())
        Return Statements.Select(Function(St) St.Trim()).Where(Function(St) St <> "").ToList()
    End Function
End Module
