' Stand-in for SQL Server, which can't be had here: a small TDS 7.4 server on 127.0.0.1 that runs the statements
' through SQLite. It serves what System.Data.SqlClient sends for the programs' DAO: PRELOGIN (no encryption), LOGIN7
' checked against the logins the schema files create, SQL batches, and RPC calls of the stored procedures the schema
' files create; it rewrites only the T-SQL the programs and the shipped procedures use (Engine.vb).
' Start: mono SqlServer.exe <port> <data folder> <script.sql> ...
' Each start runs the scripts in order (GO ends a batch; $(PORT) stands for the port), making each database afresh
' as <data folder>/<name>.db, then serves until it is stopped.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Sub Main(ByVal Args() As String)
        If Args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServer.exe <port> <data folder> <script.sql> ...")
            Environment.Exit(2)
        End If
        Dim Port As Integer = CInt(Args(0))
        Engine.DataFolder = IO.Path.GetFullPath(Args(1))
        IO.Directory.CreateDirectory(Engine.DataFolder)
        For Each Script In Args.Skip(2)
            Try
                Engine.RunScript(IO.File.ReadAllText(Script).Replace("$(PORT)", Port.ToString()))
            Catch ex As Exception
                Console.Error.WriteLine(Script & ": " & ex.Message)
                Environment.Exit(1)
            End Try
        Next
        Dim Listener As New TcpListener(IPAddress.Loopback, Port)
        Listener.Start()
        Console.WriteLine("listening on 127.0.0.1," & Port)
        Do
            Dim Client = Listener.AcceptTcpClient()
            Dim Worker As New Thread(AddressOf New Session(Client).Run)
            Worker.IsBackground = True
            Worker.Start()
        Loop
    End Sub
End Module
