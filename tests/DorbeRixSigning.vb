' The buyer signs an opened invoice and uploads it ("Ký điện tử"), driven from Main_Hoadon as a user does,
' against the FTP server of .ci/services (vsftpd on 127.0.0.1:2121, its files under /srv/hddt-ftp) and the SQL Server
' stand-in. tests/Data/DorbeRixSigning_00000123.XML, laid out on indented lines, is signed by its seller 0106000007
' for buyer 0316000007.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Security.Cryptography.Xml
Imports System.Xml
Imports DorbeRix

<Collection("DorbeRix")>
Public Class DorbeRixSigning
    Implements IDisposable

    Private Const Ftp As String = "/srv/hddt-ftp/HOADON_DIENTU/0106000007/1/C26TAA"
    Private Shared ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "signing-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Xml As String = Path.Combine(Folder, "00000123.XML")
    Private ReadOnly Original As String
    Private ReadOnly Sql As New SqlStandIn("DorbeRixSigning.sql")
    Private ReadOnly Boxes As New Dialogs
    Private Main As Main_Hoadon

    Public Sub New()
        Dim Root = New DirectoryInfo(Bin)
        While Not File.Exists(Path.Combine(Root.FullName, "tests", "Data", "DorbeRixSigning_00000123.XML"))
            Root = Root.Parent
        End While
        Original = File.ReadAllText(Path.Combine(Root.FullName, "tests", "Data", "DorbeRixSigning_00000123.XML"))
        Directory.CreateDirectory(Folder)
        File.WriteAllText(Xml, Original)
    End Sub

    ' The invoice without the seller's signature, changed by Edit (a signed invoice can't be changed).
    Private Sub Unsigned(ByVal Edit As Func(Of String, String))
        Dim Text = Original.Substring(0, Original.IndexOf("<DSCKS>")) & "<DSCKS><NBan/><NMua/></DSCKS></HDon>"
        File.WriteAllText(Xml, Edit(Text))
    End Sub

    Private Shared Function Base64(ByVal Value As String) As String
        Return Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(Value))
    End Function

    ' Starts the program with CONFIG.INI pointing at the stand-in and the FTP server, and opens the invoice.
    Private Sub Start(Optional ByVal FtpPassword As String = "hddtftp")
        File.WriteAllText(Path.Combine(Bin, "CONFIG.INI"), "[CONECTDATA]" & vbLf & "MyConnectString_BQ=" & Sql.BQ & vbLf &
            "MyConnectString_HoaDonDT=" & Sql.HoaDonDT & vbLf & "FTP_SERVER_HD=127.0.0.1:2121" & vbLf &
            "DANGNHAP_FTP_SERVER=hddtftp" & vbLf & "MATKHAU_FTP_SERVER=" & FtpPassword & vbLf)
        Module1.File_Config_VAT = Path.Combine(Bin, "CONFIG_VAT.INI")
        Main = DorbeRix.My.MyProject.Forms.Main_Hoadon
        Main.Show()
        Dialogs.Pump(Function() Main.Visible)
        Open()
    End Sub

    Private Sub Open()
        Boxes.Files.Enqueue(Xml)
        Main.Button_Open.PerformClick()
    End Sub

    ' The Ids of the file's signatures that check true (by Cert's key alone when given).
    Private Shared Function ValidSignatures(ByVal File As String, Optional ByVal Cert As Security.Cryptography.X509Certificates.X509Certificate2 = Nothing) As String()
        Dim Doc As New XmlDocument With {.PreserveWhitespace = True}
        Doc.Load(File)
        Return Doc.GetElementsByTagName("Signature").Cast(Of XmlElement).Where(
            Function(S)
                Dim Check As New SignedXml(Doc)
                Check.LoadXml(S)
                Return If(Cert Is Nothing, Check.CheckSignature(), Check.CheckSignature(Cert, True))
            End Function).Select(Function(S) S.GetAttribute("Id")).ToArray()
    End Function

    Private Shared Function OnServer() As String()
        Return Directory.GetFiles(Ftp).Select(Function(F) Path.GetFileName(F)).OrderBy(Function(F) F).ToArray()
    End Function

    ' TRANGTHAI_KY of the invoice's status row (the only row of DorbeRixSigning.sql).
    Private Function Status() As Integer
        Using Connection As New SqlConnection(Sql.HoaDonDT), Command As New SqlCommand("SELECT TRANGTHAI_KY FROM HOADON_DOANHNGHIEP", Connection)
            Connection.Open()
            Return CInt(Command.ExecuteScalar())
        End Using
    End Function

    ' The XML gains the buyer's signature beside the seller's, the XML and its PDF reach the invoice's folder on
    ' the FTP server, the status row is set, the message shows and the button turns off; opened again, it stays off.
    <Fact>
    Public Sub Sign_SignsUploadsAndRecordsTheInvoice()
        Using Cert As New TestCert("0316000007", "CONG TY CO PHAN BEN MUA")
            Start()
            Assert.True(Main.Cmd_KyDienTu.Enabled)
            Main.Cmd_KyDienTu.PerformClick()
            Assert.Equal({"NMua"}, ValidSignatures(Xml, Cert.Certificate))
        End Using
        Assert.Equal({"Đã thực hiện ký hóa đơn điện tử xong."}, Boxes.Messages)
        Assert.False(Main.Cmd_KyDienTu.Enabled)
        Assert.Equal({"NBan", "NMua"}, ValidSignatures(Xml))
        Assert.Equal({"00000123.PDF", "00000123.XML", "Test.ACP"}, OnServer())
        Assert.Equal(File.ReadAllBytes(Xml), File.ReadAllBytes(Path.Combine(Ftp, "00000123.XML")))
        Assert.Equal(File.ReadAllBytes(Path.Combine(Folder, "00000123.PDF")), File.ReadAllBytes(Path.Combine(Ftp, "00000123.PDF")))
        Assert.Equal(1, Status())
        Open()
        Assert.False(Main.Cmd_KyDienTu.Enabled)
        Assert.Single(Boxes.Messages)
    End Sub

    ' An invoice file named with a lower-case ".xml" is signed like any other, and the signed file stays.
    <Fact>
    Public Sub Sign_LowerCaseExtension_KeepsTheSignedInvoice()
        Dim Lower = Path.Combine(Folder, "00000123.xml")
        File.Delete(Xml)
        File.WriteAllText(Lower, Original)
        Boxes.Files.Enqueue(Lower)
        Using New TestCert("0316000007", "CONG TY CO PHAN BEN MUA")
            Start()
            Main.Cmd_KyDienTu.PerformClick()
        End Using
        Assert.Equal("Đã thực hiện ký hóa đơn điện tử xong.", Boxes.Messages.Last())
        Assert.Equal({"NBan", "NMua"}, ValidSignatures(Lower))
    End Sub

    ' No certificate for the buyer's MST: the message names it, nothing is signed, uploaded or recorded.
    <Fact>
    Public Sub Sign_WithoutCertificate_SaysSoAndDoesNothing()
        Start()
        Main.Cmd_KyDienTu.PerformClick()
        Assert.Equal({"Không tìm thấy USB chữ ký số 0316000007"}, Boxes.Messages)
        Assert.Equal(Original, File.ReadAllText(Xml))
        Assert.Empty(OnServer())
        Assert.Equal(0, Status())
    End Sub

    ' The FTP server refuses the login: the test upload fails (the server's error, both tries) before anything
    ' is signed, so the invoice stays as it was, nothing is uploaded or recorded and the button stays on.
    <Fact>
    Public Sub Sign_FtpRefusesTheLogin_LeavesTheInvoiceUnsigned()
        Using New TestCert("0316000007")
            Start("wrong")
            Main.Cmd_KyDienTu.PerformClick()
        End Using
        Assert.Equal(2, Boxes.Messages.Where(Function(M) M.Contains("(530)")).Count())
        Assert.Equal(Original, File.ReadAllText(Xml))
        Assert.Empty(OnServer())
        Assert.Equal(0, Status())
        Assert.True(Main.Cmd_KyDienTu.Enabled)
    End Sub

    ' A PATH naming another FTP host (here the same server under the name localhost) is refused: nothing goes there,
    ' "Không Upload hóa đơn điện tử được." shows, the signed XML is deleted, the invoice's commands turn off and
    ' nothing is recorded.
    <Fact>
    Public Sub Sign_PathOnAnotherHost_IsNotUploaded()
        Unsigned(Function(T) T.Replace(Base64("HOADON_DIENTU/0106000007/1/C26TAA/00000123"), Base64("ftp://localhost:2121/HOADON_DIENTU/0106000007/1/C26TAA/00000123")))
        Using New TestCert("0316000007")
            Start()
            Main.Cmd_KyDienTu.PerformClick()
        End Using
        Assert.Equal("Không Upload hóa đơn điện tử được.", Boxes.Messages.Last())
        Assert.False(File.Exists(Xml))
        Assert.False(Main.Cmd_Print_HDDT.Enabled)
        Assert.Equal({"Test.ACP"}, OnServer())
        Assert.Equal(0, Status())
    End Sub

    ' An adjusting invoice (layout 10 with TTHDLQuan): "Xem biên bản" writes the minutes BB_00000123.PDF beside it;
    ' "Ký điện tử" then signs those minutes with the buyer's certificate and uploads them beside the invoice.
    <Fact>
    Public Sub Sign_AfterTheMinutes_SignsAndUploadsThem()
        Unsigned(Function(T) T.Replace("<DLieu>1</DLieu>", "<DLieu>10</DLieu>").Replace("</TTChung>", "<TTHDLQuan><TCHDon>2</TCHDon><LHDCLQuan>1</LHDCLQuan><KHMSHDCLQuan>1</KHMSHDCLQuan><KHHDCLQuan>C26TAA</KHHDCLQuan><SHDCLQuan>100</SHDCLQuan><NLHDCLQuan>2026-02-02</NLHDCLQuan></TTHDLQuan></TTChung>"))
        ' The signature text's font is read beside the running exe, which in a test is the test host's.
        Dim Font = Path.Combine(Application.StartupPath, "times.ttf"), OwnFont = Not File.Exists(Font)
        If OwnFont Then File.Copy(Path.Combine(Bin, "times.ttf"), Font)
        Using New TestCert("0316000007", "CONG TY CO PHAN BEN MUA")
            Start()
            Boxes.Handlers.Add(Function(F)
                                   If Not F.Modal Then Return False
                                   F.Close()
                                   Return True
                               End Function)
            Main.Cmd_XemBienBan_HoaDon.PerformClick()
            Main.Cmd_KyDienTu.PerformClick()
        End Using
        If OwnFont Then File.Delete(Font)
        Dim Minutes = Path.Combine(Folder, "BB_00000123.PDF")
        Assert.Equal(File.ReadAllBytes(Minutes), File.ReadAllBytes(Path.Combine(Ftp, "BB_00000123.PDF")))
        Dim Info As New ProcessStartInfo("pdfsig", """" & Minutes & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using P = Process.Start(Info)
            Dim Text = P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            Assert.Contains("UID=MST:0316000007,CN=CONG TY CO PHAN BEN MUA", Text)
            Assert.Contains("Signature is Valid.", Text)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DorbeRix.My.MyProject.Forms.Frm_HoaDon = Nothing
        DorbeRix.My.MyProject.Forms.Main_Hoadon = Nothing
        Boxes.Dispose()
        Sql.Dispose()
        Directory.Delete(Folder, True)
        For Each F In Directory.GetFiles(Ftp)
            File.Delete(F)
        Next
        File.Delete(Path.Combine(Bin, "CONFIG.INI"))
        If Directory.Exists(Path.Combine(Bin, "Rep_Form")) Then Directory.Delete(Path.Combine(Bin, "Rep_Form"), True)
    End Sub
End Class
