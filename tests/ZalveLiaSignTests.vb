' ZalveLia, the signing of contract files: "Ký file PDF" (Frm_Test) signs contract PDFs, and
' KySo_File_Excel_Doc_KhachHang signs Office files, with the certificate whose subject carries the login MST
' (tests/Support/TestCert.vb puts one into Mono's store).
Imports System.IO
Imports System.IO.Packaging
Imports System.Security.Cryptography.Xml
Imports ZalveLia

<Collection("ZalveLia")>
Public Class ZalveLiaSignTests
    Inherits ZalveLiaCase

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "zalvelia-sign-" & Guid.NewGuid().ToString("N"))
    ' The signature text's font is read beside the running exe, which in a test is the test host's.
    Private ReadOnly Font As String = Path.Combine(Application.StartupPath, "times.ttf")
    Private ReadOnly OwnFont As Boolean = Not File.Exists(Font)

    Public Sub New()
        Directory.CreateDirectory(Folder)
        If OwnFont Then File.Copy(Path.Combine(Bin, "times.ttf"), Font)
    End Sub

    Public Overrides Sub Dispose()
        MyBase.Dispose()
        Directory.Delete(Folder, True)
        If OwnFont Then File.Delete(Font)
    End Sub

    Private Function Pdf(ByVal Name As String) As String
        Dim F = Path.Combine(Folder, Name)
        Using Fs As New FileStream(F, FileMode.Create)
            Dim Doc As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4)
            iTextSharp.text.pdf.PdfWriter.GetInstance(Doc, Fs)
            Doc.Open()
            Doc.Add(New iTextSharp.text.Paragraph("Hop dong " & Name))
            Doc.Close()
        End Using
        Return F
    End Function

    ' What poppler's pdfsig says of a file's signatures.
    Private Shared Function Pdfsig(ByVal File As String) As String
        Dim Info As New ProcessStartInfo("pdfsig", """" & File & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using P = Process.Start(Info)
            Dim Output = P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            Return Output
        End Using
    End Function

    Private Function OpenSigning() As Frm_Test
        Registered()
        Dim Main = Login()
        Main.Cmd_KySo_PDF.PerformClick()
        Dim Signing = Shown(Of Frm_Test)()
        Assert.Same(Main, Signing.MdiParent)
        Return Signing
    End Function

    ' A picked PDF is signed with the login MST's certificate (a valid visible signature over the whole
    ' file); "Ký tất cả file PDF" signs every PDF of its folder and reports how many.
    <Fact>
    Public Sub SignPdf_PickedFileThenTheWholeFolder()
        Using Cert As New TestCert(Mst)
            Dim Signing = OpenSigning()
            Dim A = Pdf("A.PDF"), B = Pdf("B.PDF"), C = Pdf("C.PDF")
            Boxes.Files.Enqueue(A)
            Signing.Cmd_Nhom.PerformClick()
            Assert.Equal(A, Signing.Txt_Path.Text)
            Signing.Cmd_KySo_HopDong.PerformClick()
            Assert.Equal({"Đã ký xong"}, Boxes.Messages)
            Dim Said = Pdfsig(A)
            Assert.Contains("Signer full Distinguished Name: UID=MST:" & Mst & ",CN=CONG TY TEST", Said)
            Assert.Contains("Signature is Valid.", Said)
            Assert.Contains("Total document signed", Said)
            Assert.Equal("OK", Config("ELROREX_HOPDONG_DIENTU", "Sign_OK"))

            Signing.Cmd_XemPDF.PerformClick()
            Assert.Equal("Đã ký xong [3 of 3]", Boxes.Messages.Last())
            Assert.Equal("Đã ký xong [3 of 3]", Signing.Lbl_TenFile.Text)
            For Each F In {B, C}
                Assert.Contains("Signature is Valid.", Pdfsig(F))
            Next
        End Using
    End Sub

    ' No file picked: both buttons say so. No certificate for the MST: the user is told, the file stays as it was.
    <Fact>
    Public Sub SignPdf_RefusesWithoutFileOrCertificate()
        Dim Signing = OpenSigning()
        Signing.Cmd_KySo_HopDong.Enabled = True
        Signing.Cmd_KySo_HopDong.PerformClick()
        Signing.Cmd_XemPDF.Enabled = True
        Signing.Cmd_XemPDF.PerformClick()
        Assert.Equal({"Bạn chưa chọn đường dẫn thư muc", "Bạn chưa chọn đường dẫn thư muc"}, Boxes.Messages)

        Boxes.Messages.Clear()
        Dim A = Pdf("A.PDF"), Before = File.ReadAllBytes(A)
        Boxes.Files.Enqueue(A)
        Signing.Cmd_Nhom.PerformClick()
        Signing.Cmd_KySo_HopDong.PerformClick()
        Assert.Contains("Không tìm thấy USB chữ ký số " & Mst, Boxes.Messages)
        Assert.DoesNotContain("Đã ký xong", Boxes.Messages)
        Assert.Equal(Before, File.ReadAllBytes(A))
    End Sub

    ' An Office file gets a package signature (ECMA-376 part 2) over its parts, made with the MST's certificate;
    ' with no certificate for the MST nothing is signed.
    <Fact>
    Public Sub OfficeFile_IsSignedWithTheMstsCertificate()
        Dim Docx = Path.Combine(Folder, "HopDong.docx")
        Using Pkg = Package.Open(Docx, FileMode.Create)
            Dim Part = Pkg.CreatePart(New Uri("/word/document.xml", UriKind.Relative), "application/vnd.openxmlformats-officedocument.wordprocessingml.document.main+xml")
            Using S = Part.GetStream()
                Dim Body = Text.Encoding.UTF8.GetBytes("<w:document xmlns:w=""http://schemas.openxmlformats.org/wordprocessingml/2006/main""><w:body><w:p><w:r><w:t>Hợp đồng</w:t></w:r></w:p></w:body></w:document>")
                S.Write(Body, 0, Body.Length)
            End Using
            Pkg.CreateRelationship(Part.Uri, TargetMode.Internal, "http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument")
        End Using
        Using Cert As New TestCert(Mst)
            Assert.True(KySo_File_Excel_Doc_KhachHang(Docx, Mst))
            Assert.Equal("OK", Config("ELROREX_HOPDONG_DIENTU", "Sign_OK"))
            Using Pkg = Package.Open(Docx, FileMode.Open, FileAccess.Read)
                Dim Origin = Pkg.GetPart(New Uri("/_xmlsignatures/origin.sigs", UriKind.Relative))
                Dim Sig = Pkg.GetPart(PackUriHelper.ResolvePartUri(Origin.Uri, Origin.GetRelationships().Single().TargetUri))
                Dim Doc As New Xml.XmlDocument With {.PreserveWhitespace = True}
                Doc.Load(Sig.GetStream())
                Dim Signed As New SignedXml(Doc)
                Signed.LoadXml(Doc.DocumentElement)
                Assert.True(Signed.CheckSignature(Cert.Certificate, True))
                Dim Digest = Convert.ToBase64String(Security.Cryptography.SHA256.Create().ComputeHash(Pkg.GetPart(New Uri("/word/document.xml", UriKind.Relative)).GetStream()))
                Dim Part = Doc.GetElementsByTagName("Reference").Cast(Of Xml.XmlElement).Single(Function(R) R.GetAttribute("URI").StartsWith("/word/document.xml?"))
                Assert.Equal(Digest, Part("DigestValue").InnerText)
            End Using
            Assert.False(KySo_File_Excel_Doc_KhachHang(Docx, "0100109106"))
            Assert.Contains("Không tìm thấy USB chữ ký số 0100109106", Boxes.Messages)
        End Using
    End Sub
End Class
