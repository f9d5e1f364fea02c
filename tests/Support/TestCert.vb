' Test helper: a self-signed RSA certificate with its private key, whose subject carries a given MST
' ("CN=<name>, UID=MST:<mst>"), put into Mono's CurrentUser\My store the way a user's token would be, so that the
' programs' X509Store lookups find it (a PFX with legacy PBE that Mono reads, certmgr -add -c -p, and the folder MY
' linked to My). Dispose takes the certificate and its key out of the store again.
Imports System.IO
Imports System.Security.Cryptography.X509Certificates

Public Class TestCert
    Implements IDisposable

    Public ReadOnly Certificate As X509Certificate2
    Private ReadOnly Added As New List(Of String)
    Private ReadOnly Mono As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), ".mono")

    Public Sub New(ByVal Mst As String, Optional ByVal Name As String = "CONG TY TEST")
        ' Mono's store gives no private key with a certificate whose key has a private exponent shorter than its modulus
        ' (one key in twenty or so): such a certificate is taken out again and another one made.
        Do
            Dim Work = Path.Combine(Path.GetTempPath(), "testcert-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(Work)
            Try
                Run("openssl", "req -x509 -newkey rsa:2048 -sha256 -days 30 -nodes -keyout k.pem -out c.pem -subj ""/CN=" & Name & "/UID=MST:" & Mst & """", Work)
                Run("openssl", "pkcs12 -export -out c.pfx -inkey k.pem -in c.pem -passout pass:test -certpbe PBE-SHA1-3DES -keypbe PBE-SHA1-3DES -macalg sha1", Work)
                Dim Before = StoreFiles()
                Run("certmgr", "-add -c -p test My c.pfx", Work)
                Added.AddRange(StoreFiles().Except(Before))
                ' New X509Store(StoreLocation.CurrentUser) opens the folder "MY", certmgr writes "My".
                Dim Upper = Path.Combine(Mono, "certs", "MY")
                If Directory.Exists(Upper) AndAlso Not File.GetAttributes(Upper).HasFlag(FileAttributes.ReparsePoint) AndAlso Directory.GetFileSystemEntries(Upper).Length = 0 Then Directory.Delete(Upper)
                If Not Directory.Exists(Upper) Then
                    Run("ln", "-s My MY", Path.Combine(Mono, "certs"))
                    Added.Add(Upper)
                End If
                Certificate = New X509Certificate2(Path.Combine(Work, "c.pfx"), "test", X509KeyStorageFlags.Exportable)
            Finally
                Directory.Delete(Work, True)
            End Try
            If StoreHasKey() Then Exit Do
            Dispose()
            Added.Clear()
        Loop
    End Sub

    Private Function StoreHasKey() As Boolean
        Dim Store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
        Store.Open(OpenFlags.ReadOnly)
        Return Store.Certificates.Find(X509FindType.FindByThumbprint, Certificate.Thumbprint, False).Cast(Of X509Certificate2)().Any(Function(C) C.HasPrivateKey)
    End Function

    Private Function StoreFiles() As String()
        Return If(Directory.Exists(Mono), Directory.GetFiles(Mono, "*", SearchOption.AllDirectories), New String() {})
    End Function

    Private Shared Sub Run(ByVal Exe As String, ByVal Args As String, ByVal Folder As String)
        Dim Info As New ProcessStartInfo(Exe, Args) With {.WorkingDirectory = Folder, .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using P = Process.Start(Info)
            Dim Output = P.StandardOutput.ReadToEnd() & P.StandardError.ReadToEnd()
            P.WaitForExit()
            If P.ExitCode <> 0 Then Throw New InvalidOperationException(Exe & " " & Args & ": " & Output)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each F In Added
            File.Delete(F)
        Next
    End Sub
End Class
