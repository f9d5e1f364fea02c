' Test helper: runs the SQL Server stand-in (stubs/SqlServer, copied into the test bin folder) with mono on a free
' port of 127.0.0.1, with its own temporary data folder, the schema files sql/*.sql and the given seed files of
' tests/Data/ (in which $(PORT) stands for the port); Dispose stops it and removes the folder.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net

Public Class SqlStandIn
    Implements IDisposable

    Public ReadOnly Port As Integer
    Private ReadOnly Server As Process, Folder As String

    Public Sub New(ParamArray Seeds() As String)
        Dim Root = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not File.Exists(Path.Combine(Root.FullName, "sql", "qlkh_banquyen.sql"))
            Root = Root.Parent
        End While
        Dim Free As New Sockets.TcpListener(IPAddress.Loopback, 0)
        Free.Start()
        Port = CType(Free.LocalEndpoint, IPEndPoint).Port
        Free.Stop()
        Folder = Path.Combine(Path.GetTempPath(), "sqlstandin-" & Port)
        Dim Scripts = Directory.GetFiles(Path.Combine(Root.FullName, "sql"), "*.sql").OrderBy(Function(F) F).Concat(Seeds.Select(Function(S) Path.Combine(Root.FullName, "tests", "Data", S)))
        Dim Info As New ProcessStartInfo("mono", String.Join(" ", {Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServer.exe"), Port.ToString(), Folder}.Concat(Scripts).Select(Function(A) """" & A & """"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Server = Process.Start(Info)
        Dim Line = Server.StandardOutput.ReadLine()
        If Line Is Nothing OrElse Not Line.StartsWith("listening") Then Throw New InvalidOperationException("SQL Server stand-in: " & Server.StandardError.ReadToEnd())
    End Sub

    ' A connection string as CONFIG.INI [CONECTDATA] holds one for the programs.
    Public Function ConnectionString(ByVal Database As String, ByVal User As String, ByVal Password As String) As String
        Return "server=127.0.0.1," & Port & ";database=" & Database & ";trusted_connection=false;uid=" & User & ";pwd=" & Password & ";Connect Timeout=5"
    End Function

    ' The central database (MyConnectString_BQ) and the e-invoice database (MyConnectString_HoaDonDT) of sql/.
    Public ReadOnly Property BQ As String
        Get
            Return ConnectionString("qlkh_banquyen", "banquyen", "BanQuyen@2026")
        End Get
    End Property

    Public ReadOnly Property HoaDonDT As String
        Get
            Return ConnectionString("hoadon_dientu", "hoadon", "HoaDon@2026")
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Server.HasExited Then Server.Kill()
        Server.WaitForExit()
        SqlConnection.ClearAllPools()
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
