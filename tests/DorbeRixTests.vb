' DorbeRix's jobs from its ribbon window Main_Hoadon, driven as a user does: its ribbon items are clicked,
' Dialogs answers the file dialogs, message boxes and Frm_Print; the PDFs written are read with pdftotext.
Imports System.IO
Imports System.Security.Cryptography.Xml
Imports DorbeRix

<Collection("DorbeRix")>
Public Class DorbeRixTests
    Implements IDisposable

    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "dorberix-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Boxes As New Dialogs
    Private ReadOnly Main As Main_Hoadon
    Private Shared ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory

    Public Sub New()
        Directory.CreateDirectory(Folder)
        ' A new start of the program: its start clears this global (File_Config_VAT = "").
        Module1.File_Config_VAT = Path.Combine(Bin, "CONFIG_VAT.INI")
        Main = DorbeRix.My.MyProject.Forms.Main_Hoadon
        Main.Show()
        Dialogs.Pump(Function() Main.Visible)
    End Sub

    ' A sample of tests/Data/DorbeRix copied into this test's folder.
    Private Function Sample(ByVal Name As String) As String
        Dim Root = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not Directory.Exists(Path.Combine(Root.FullName, "tests", "Data", "DorbeRix"))
            Root = Root.Parent
        End While
        Dim Copy = Path.Combine(Folder, Name)
        File.Copy(Path.Combine(Root.FullName, "tests", "Data", "DorbeRix", Name), Copy)
        Return Copy
    End Function

    ' The text of a PDF as pdftotext gives it (layout kept).
    Private Shared Function PdfText(ByVal Pdf As String) As String
        Return Run("pdftotext", "-layout """ & Pdf & """ -")
    End Function

    Private Shared Function Run(ByVal Program As String, ByVal Arguments As String) As String
        Dim Info As New ProcessStartInfo(Program, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using P = Process.Start(Info)
            Dim Text = P.StandardOutput.ReadToEnd()
            P.WaitForExit()
            Return Text.Normalize()
        End Using
    End Function

    ' "Mở hóa đơn" with the file typed into the open dialog.
    Private Sub Open(ByVal Xml As String)
        Boxes.Files.Enqueue(Xml)
        Main.Button_Open.PerformClick()
    End Sub

    ' With no CONFIG_VAT.INI and no server set, the ribbon window opens; the update check finds no server and
    ' says nothing; only "Mở hóa đơn" and the others that need no invoice can be used.
    <Fact>
    Public Sub Start_OpensTheRibbonWindow()
        Assert.True(Main.Visible)
        Assert.Equal("ElroRex Hóa đơn điện tử - TT78", Main.Text)
        Assert.Empty(Boxes.Messages)
        Assert.True(Main.Button_Open.Enabled)
        Assert.False(Main.Cmd_Xuat_PDF.Enabled Or Main.Cmd_Print_HDDT.Enabled Or Main.Cmd_Close.Enabled)
    End Sub

    ' "Mở hóa đơn" shows the invoice in the layout its LOAI_HOADON78 / LOAI_PM selects and writes its PDF beside
    ' it: seller, buyer, an item, the total and the amount in words.
    <Theory>
    <InlineData("HD_LAYOUT01_SHD1101.XML", "Công ty TNHH Thương mại Sen Vàng|Công ty Cổ phần Cơ khí Cầu Rồng|Gạo ST25 Sóc Trăng bao 25kg|5.502.200|Năm triệu năm trăm linh hai nghìn hai trăm đồng")>
    <InlineData("HD_LAYOUT02_SHD2202.XML", "Công ty Cổ phần Dược phẩm Hồng Hà|Bệnh viện Đa khoa Tâm Đức Phú Thọ|Găng tay cao su không bột|6.852.800|Sáu triệu tám trăm năm mươi hai nghìn tám trăm đồng")>
    <InlineData("HD_LAYOUT03_SHD3303.XML", "Công ty TNHH Nội thất Gỗ Việt Mộc|Công ty TNHH Khách sạn Biển Xanh Quy Nhơn|Ghế xoay lưng lưới cao cấp|36.872.000|Ba mươi sáu triệu tám trăm bảy mươi hai nghìn đồng")>
    <InlineData("HD_LAYOUT04_SHD4404.XML", "Công ty TNHH Xuất nhập khẩu Nam Phong|Công ty TNHH Thực phẩm Hương Quê|Tiêu đen Phú Quốc (bao 5kg)|50.050.000|Năm mươi triệu không trăm năm mươi nghìn đồng")>
    <InlineData("HD_LAYOUT05_SHD5505.XML", "Công ty Cổ phần Phần mềm Lạc Hồng|Trường Cao đẳng Kỹ thuật Cao Thắng|Sách hướng dẫn sử dụng in màu|69.223.750|Sáu mươi chín triệu hai trăm hai mươi ba nghìn bảy trăm năm mươi đồng")>
    <InlineData("HD_LAYOUT06_SHD6606.XML", "Công ty TNHH Điện máy Phương Đông|Siêu thị Mini Hạnh Phúc|Máy giặt cửa trước 9kg|29.997.000|Hai mươi chín triệu chín trăm chín mươi bảy nghìn đồng")>
    <InlineData("HD_LAYOUT07_SHD7707.XML", "Công ty Cổ phần Gạch men Thạch Bàn Bảy|Kho chi nhánh Bắc Ninh - Gạch men Thạch Bàn Bảy|Gạch ốp tường 30x60 vân đá|105.547.500|Xe tải biển số 29C-777.07")>
    <InlineData("HD_LAYOUT08_SHD8808.XML", "Công ty TNHH Du lịch Hạ Long Xanh|Công ty TNHH Sự kiện Ánh Dương|Thuê xe 45 chỗ đưa đón Hà Nội - Hạ Long|77.587.200|Bảy mươi bảy triệu năm trăm tám mươi bảy nghìn hai trăm đồng")>
    <InlineData("HD_LAYOUT09_SHD9909.XML", "Công ty Cổ phần Ô tô Trường Sơn|Công ty TNHH Vận tải Hải Vân|Gói bảo dưỡng định kỳ 1 năm|687.390.000|Sáu trăm tám mươi bảy triệu ba trăm chín mươi nghìn đồng")>
    <InlineData("HD_LAYOUT10_SHD10010.XML", "Công ty TNHH Xe máy Sông Hàn|Lý Thị Mai Anh|Mũ bảo hiểm 3/4 đầu|46.759.000|Bốn mươi sáu triệu bảy trăm năm mươi chín nghìn đồng")>
    <InlineData("HD_LAYOUT11_SHD11011.XML", "Công ty Cổ phần Máy nông nghiệp Cửu Long|Hợp tác xã Nông nghiệp Tân Phú|Bộ lưỡi cắt lúa thay thế|415.800.000|Bốn trăm mười lăm triệu tám trăm nghìn đồng")>
    <InlineData("HD_NUOC1_SHD12012.XML", "Công ty Cổ phần Nước sạch Hồng Lĩnh|NGUYỄN VĂN THẠCH|Nước sinh hoạt bậc 3 (trên 20 đến 30 m3)|358.800|Ba trăm năm mươi tám nghìn tám trăm đồng")>
    <InlineData("HD_NUOC2_SHD13013.XML", "Công ty TNHH MTV Cấp nước Vĩnh Long Mười Ba|HỘ KINH DOANH TẠP HÓA KIM LIÊN|Nước kinh doanh dịch vụ (trên 20 m3)|564.650|Năm trăm sáu mươi bốn nghìn sáu trăm năm mươi đồng")>
    <InlineData("HD_DIEN_NUOC1_SHD14014.XML", "Công ty TNHH Điện năng Mặt Trời Ninh Thuận|XƯỞNG MAY THANH BÌNH|Điện giờ cao điểm|3.285.274|Ba triệu hai trăm tám mươi lăm nghìn hai trăm bảy mươi bốn đồng")>
    Public Sub Open_ShowsTheInvoiceInItsLayout(ByVal Name As String, ByVal Expected As String)
        Dim Xml = Sample(Name)
        Open(Xml)
        Dim Text = PdfText(Path.ChangeExtension(Xml, ".PDF"))
        For Each Value In Expected.Split("|"c)
            Assert.Contains(Value, Text)
        Next
    End Sub

    ' An item line without its optional code, quantity and unit price is shown, and so are the lines after it.
    <Theory>
    <InlineData("HD_LAYOUT04_SHD4404.XML", "Tiêu đen Phú Quốc (bao 5kg)")>
    <InlineData("HD_LAYOUT08_SHD8808.XML", "Thuê xe 45 chỗ đưa đón Hà Nội - Hạ Long")>
    <InlineData("HD_LAYOUT10_SHD10010.XML", "Mũ bảo hiểm 3/4 đầu")>
    <InlineData("HD_NUOC1_SHD12012.XML", "Nước sinh hoạt bậc 3 (trên 20 đến 30 m3)")>
    Public Sub Open_ShowsItemsWithoutTheOptionalCodeQuantityAndPrice(ByVal Name As String, ByVal LaterItem As String)
        Dim Xml = Sample(Name)
        Dim Doc As New Xml.XmlDocument
        Doc.Load(Xml)
        Dim Item = Doc.SelectSingleNode("//HHDVu")
        For Each Element In {"MHHDVu", "SLuong", "DGia"}
            If Item(Element) IsNot Nothing Then Item.RemoveChild(Item(Element))
        Next
        Doc.Save(Xml)
        Open(Xml)
        Assert.Empty(Boxes.Messages)
        Assert.Contains(LaterItem, PdfText(Path.ChangeExtension(Xml, ".PDF")))
    End Sub

    ' An item line without its nature (TChat) still shows its unit price and amount (layout 6 also its tax and
    ' amount with tax; layout 10 the lines after it), and the invoice its tax and total.
    <Theory>
    <InlineData("HD_LAYOUT01_SHD1101.XML", "1.234.000|3.702.000|500.200|5.502.200")>
    <InlineData("HD_LAYOUT03_SHD3303.XML", "8.750.000|17.500.000|3.352.000|36.872.000")>
    <InlineData("HD_LAYOUT06_SHD6606.XML", "8.290.000|16.580.000|1.658.000|18.238.000|2.727.000|29.997.000")>
    <InlineData("HD_LAYOUT10_SHD10010.XML", "41.818.182|Mũ bảo hiểm 3/4 đầu|46.759.000")>
    Public Sub Open_ShowsThePriceOfAnItemWithoutItsNature(ByVal Name As String, ByVal Expected As String)
        Dim Xml = Sample(Name)
        Dim Doc As New Xml.XmlDocument
        Doc.Load(Xml)
        Dim Item = Doc.SelectSingleNode("//HHDVu")
        Item.RemoveChild(Item("TChat"))
        Doc.Save(Xml)
        Open(Xml)
        Assert.Empty(Boxes.Messages)
        Dim Text = PdfText(Path.ChangeExtension(Xml, ".PDF"))
        For Each Value In Expected.Split("|"c)
            Assert.Contains(Value, Text)
        Next
    End Sub

    ' The QR codes: with MA_QRCODE the invoice's own QR code, with the seller's bank fields the VietQR payment
    ' code (Create_Img_QRCode, drawn as <file>_QRCode.PNG beside it), both printed on the invoice.
    <Fact>
    Public Sub Open_PutsTheQrCodesOnTheInvoice()
        Dim Xml = Sample("HD_LAYOUT01_SHD1101.XML")
        Dim Doc As New Xml.XmlDocument
        Doc.Load(Xml)
        Dim TTKhac = Doc.SelectSingleNode("//TTKhac")
        For Each Field In {"MA_QRCODE=1", "TK_QRCODE=1101202509", "NH_QRCODE=970436", "NH_NAME_QRCODE=Vietcombank", "TEN_TK_QRCODE=CONG TY TNHH THUONG MAI SEN VANG"}
            Dim TTin = Doc.CreateElement("TTin")
            TTin.AppendChild(Doc.CreateElement("TTruong")).InnerText = Field.Split("="c)(0)
            TTin.AppendChild(Doc.CreateElement("DLieu")).InnerText = Field.Split("="c)(1)
            TTKhac.AppendChild(TTin)
        Next
        Doc.Save(Xml)
        Open(Xml)
        Assert.True(File.Exists(Path.Combine(Folder, "HD_LAYOUT01_SHD1101_QRCode.PNG")))
        Dim Images = Run("pdfimages", "-list """ & Path.ChangeExtension(Xml, ".PDF") & """")
        Assert.Matches("\bimage +128 +128\b", Images)
    End Sub

    ' "Xuất PDF" writes the invoice's PDF at the path chosen in the save dialog. Its texts start at the page's
    ' left margin (34, 0.72 pt each), and layout 5's amount in words, on two lines, stays in its row: above the row
    ' under it, whose "ĐƠN VỊ MUA HÀNG" stands 9.2 (6.6 pt) under that row's top.
    <Fact>
    Public Sub ExportPdf_WritesTheInvoiceWhereChosen()
        Dim Xml = Sample("HD_LAYOUT05_SHD5505.XML")
        File.WriteAllText(Xml, File.ReadAllText(Xml).Replace("Sáu mươi chín triệu hai trăm hai mươi ba nghìn bảy trăm năm mươi đồng", "Chín trăm chín mươi chín triệu chín trăm chín mươi chín nghìn chín trăm chín mươi chín đồng chẵn"))
        Open(Xml)
        Dim Target = Path.Combine(Folder, "Chosen.PDF")
        Boxes.Files.Enqueue(Target)
        Main.Cmd_Xuat_PDF.PerformClick()
        Assert.Contains("Sách hướng dẫn sử dụng in màu", PdfText(Target))
        Assert.Equal("Đã thực hiện xong.", Boxes.Messages.Last())
        Dim Words = Text.RegularExpressions.Regex.Matches(Run("pdftotext", "-bbox """ & Target & """ -"), "xMin=""([\d.]+)"" yMin=""([\d.]+)"" xMax=""[\d.]+"" yMax=""([\d.]+)"">([^<]*)<").Cast(Of Text.RegularExpressions.Match)()
        Dim At = Function(Word As String, Group As Integer) Words.Where(Function(W) Word = "" Or W.Groups(4).Value = Word).Min(Function(W) Double.Parse(W.Groups(Group).Value, Globalization.CultureInfo.InvariantCulture))
        Assert.InRange(At("", 1), 34 * 0.72, 827 * 0.72)
        Assert.InRange(At("chẵn", 3), 0, At("MUA", 2) - 6.6)
    End Sub

    ' "Xuất PDF chuyển đổi" shows the converted copy (Pin 11) and exports it where chosen; the "không hiển thị
    ' số 000000" toggle shows the number without its leading zeros, and a second click brings them back.
    <Fact>
    Public Sub ConvertedCopy_AndTheZerosToggle()
        Dim Xml = Sample("HD_LAYOUT01_SHD1101.XML")
        Open(Xml)
        Dim Target = Path.Combine(Folder, "Converted.PDF")
        Boxes.Files.Enqueue(Target)
        Main.Cmd_Xuat_PDF_ChuyenDoi.PerformClick()
        Assert.Contains("(Hóa đơn chuyển đổi từ hóa đơn điện tử)", PdfText(Target))

        Main.Cmd_Xuat_PDF_KhongSoKhong.PerformClick()
        Assert.Matches("Số hóa đơn: +1101\b", PdfText(Path.ChangeExtension(Xml, ".PDF")))
        Assert.Equal("Số hóa đơn hiển thị số 000000", Main.Cmd_Xuat_PDF_KhongSoKhong.Caption)
        Main.Cmd_Xuat_PDF_KhongSoKhong.PerformClick()
        Assert.Matches("Số hóa đơn: +00001101\b", PdfText(Path.ChangeExtension(Xml, ".PDF")))
    End Sub

    ' "In hóa đơn": Frm_Print lists the installed printers, and the invoice prints on the one chosen (the CUPS PDF
    ' printer of .ci/services, whose output lands in ~/PDF, its text partly as glyphs).
    <Fact>
    Public Sub Print_GoesToTheChosenPrinter()
        Open(Sample("HD_LAYOUT04_SHD4404.XML"))
        Dim Printers As New List(Of String)
        Boxes.OnForm(Of Frm_Print)(Sub(F)
                                       Printers.AddRange(F.Cb_Print.Items.Cast(Of String))
                                       F.Cb_Print.SelectedItem = "PDF"
                                       F.BeginInvoke(New Action(AddressOf F.Cmd_In.PerformClick))
                                   End Sub)
        Dim Output = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim Before = If(Directory.Exists(Output), Directory.GetFiles(Output), {})
        Main.Cmd_Print_HDDT.PerformClick()
        Assert.Contains("PDF", Printers)
        ' CUPS-PDF writes the job a little later; its text is compared where it stays ASCII (the seller's MST).
        Dim Printed = Function() If(Directory.Exists(Output), Directory.GetFiles(Output).Except(Before).FirstOrDefault(Function(F) PdfText(F).Contains("0109004404")), Nothing)
        Assert.True(Dialogs.Pump(Function() Printed() IsNot Nothing, 60))
        File.Delete(Printed())
    End Sub

    ' "View PDF" opens the PDF beside the XML in the system viewer (xdg-open, here one that notes what it is
    ' asked to open), "Xuất XML" copies the XML where chosen, "Đóng" closes the invoice and disables its buttons.
    <Fact>
    Public Sub ViewPdf_ExportXml_AndClose()
        Dim Xml = Sample("HD_LAYOUT06_SHD6606.XML")
        Open(Xml)
        Dim Viewer = Path.Combine(Folder, "xdg-open"), Asked = Path.Combine(Folder, "asked.txt")
        File.WriteAllText(Viewer, "#!/bin/sh" & vbLf & "echo ""$1"" > '" & Asked & "'" & vbLf)
        Run("chmod", "+x """ & Viewer & """")
        Dim OldPath = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Folder & ":" & OldPath)
        Try
            Main.Cmd_View_PDF.PerformClick()
            Assert.True(Dialogs.Pump(Function() File.Exists(Asked), 10))
            Assert.Equal(Path.ChangeExtension(Xml, ".PDF"), File.ReadAllText(Asked).Trim())
        Finally
            Environment.SetEnvironmentVariable("PATH", OldPath)
        End Try

        Dim Copy = Path.Combine(Folder, "Copy.XML")
        Boxes.Files.Enqueue(Copy)
        Main.Cmd_Xuat_XML.PerformClick()
        Assert.Equal(File.ReadAllBytes(Xml), File.ReadAllBytes(Copy))

        Main.Cmd_Close.PerformClick()
        Assert.Empty(Main.MdiChildren.Where(Function(F) Not F.IsDisposed))
        Assert.False(Main.Cmd_Print_HDDT.Enabled Or Main.Cmd_Xuat_PDF.Enabled Or Main.Cmd_View_PDF.Enabled Or Main.Cmd_Close.Enabled)
    End Sub

    ' "Cập nhật" writes the [ELROREX] update keys to CONFIG.INI and starts CapNhat_Exe_ElroRex.exe beside the exe
    ' (here one that notes it ran).
    <Fact>
    Public Sub Update_WritesTheKeysAndStartsTheUpdater()
        Dim Updater = Path.Combine(Bin, "CapNhat_Exe_ElroRex.exe"), Ran = Path.Combine(Folder, "ran.txt")
        File.WriteAllText(Updater, "#!/bin/sh" & vbLf & "echo ran > '" & Ran & "'" & vbLf)
        Run("chmod", "+x """ & Updater & """")
        Try
            Main.Cmd_CapNhat.PerformClick()
            Assert.True(Dialogs.Pump(Function() File.Exists(Ran), 10))
        Finally
            File.Delete(Updater)
        End Try
        Dim Ini = File.ReadAllText(Path.Combine(Bin, "CONFIG.INI"))
        For Each Line In {"CAPNHAT_PHANMEM_TIEUDE=HOA DON DIEN TU TT78", "CAPNHAT_PHANMEM=OK", "CAPNHAT_PHANMEM_VERSION=ELROREX9.1", "LOAI_PM=HOADONDIENTU78"}
            Assert.Contains(Line, Ini)
        Next
    End Sub

    ' A seller-signed invoice shows its signature box; a click on it in the preview shows that signature's
    ' certificate (the stand-in for the Windows certificate dialog).
    <Fact>
    Public Sub SignatureClick_ShowsTheCertificate()
        Using Cert As New TestCert("0109001101", "CONG TY TNHH THUONG MAI SEN VANG")
            Dim Xml = Sample("HD_LAYOUT01_SHD1101.XML")
            Dim Doc As New Xml.XmlDocument With {.PreserveWhitespace = True}
            Doc.Load(Xml)
            Dim Signer As New SignedXml(Doc) With {.SigningKey = Cert.Certificate.PrivateKey}
            Signer.Signature.Id = "NBan"
            Signer.AddReference(New Reference("#InvoiceData"))
            Signer.KeyInfo.AddClause(New KeyInfoX509Data(Cert.Certificate))
            Dim Properties = Doc.CreateElement("SignatureProperties", SignedXml.XmlDsigNamespaceUrl)
            Properties.AppendChild(Doc.CreateElement("SignatureProperty", SignedXml.XmlDsigNamespaceUrl)).AppendChild(Doc.CreateElement("SigningTime")).InnerText = "2025-09-09T10:15:30"
            Signer.AddObject(New DataObject With {.Data = Properties.SelectNodes(".")})
            Signer.ComputeSignature()
            Doc.SelectSingleNode("/HDon/DSCKS/NBan").AppendChild(Doc.ImportNode(Signer.GetXml(), True))
            Doc.Save(Xml)
            Open(Xml)
            Assert.Empty(Boxes.Messages)
            Assert.Contains("Ký ngày : 09/09/2025 10:15:30", PdfText(Path.ChangeExtension(Xml, ".PDF")))

            Dim Shown = ""
            Boxes.Handlers.Add(Function(F)
                                   If F.Text <> "Certificate" Then Return False
                                   Shown = F.Controls("Details").Text
                                   F.Close()
                                   Return True
                               End Function)
            ClickInPreview(Main.MdiChildren.OfType(Of Frm_HoaDon).Single().PrintControl1, "Txt_Sign")
            Assert.Contains("CN=CONG TY TNHH THUONG MAI SEN VANG", Shown)
            Assert.Contains(Cert.Certificate.Thumbprint, Shown)
        End Using
    End Sub

    ' A mouse click on the middle of the named report control as the preview shows it on its first page.
    Private Shared Sub ClickInPreview(ByVal Preview As DevExpress.XtraPrinting.Control.PrintControl, ByVal Name As String)
        Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim Field = Function(O As Object, F As String) O.GetType().GetField(F, Hidden).GetValue(O)
        Dim Page = CType(Field(Field(Preview.PrintingSystem, "Pages"), "Items"), IList)(0)
        Dim Item = CType(Field(Page, "Items"), IEnumerable).Cast(Of Object).First(Function(I) CType(Field(I, "Control"), DevExpress.XtraReports.UI.XRControl).Name = Name AndAlso CBool(Field(I, "Visible")))
        Dim Bounds = CType(Field(Item, "Bounds"), RectangleF)
        Dim K = Preview.CreateGraphics().DpiX / 100.0F
        Dim At As New MouseEventArgs(MouseButtons.Left, 1, CInt(12 + (Bounds.X + Bounds.Width / 2) * K), CInt(12 + (Bounds.Y + Bounds.Height / 2) * K), 0)
        Preview.GetType().GetMethod("OnMouseClick", Hidden).Invoke(Preview, {At})
    End Sub

    ' The update check at start against the SQL Server stand-in (CONFIG.INI [CONECTDATA] points at it):
    ' with no CAPNHAT_PHANMEM row (LOAI_PM 8) newer than the program's date, the program opens without a word ...
    <Fact>
    Public Sub UpdateCheck_NoNewerUpdate_TheProgramOpens()
        Using Sql As New SqlStandIn("Sql_Seed.sql")
            Main.Dispose()
            File.WriteAllText(Path.Combine(Bin, "CONFIG.INI"), "[CONECTDATA]" & vbCrLf & "MyConnectString_BQ=" & Sql.BQ & vbCrLf)
            Module1.File_Config_VAT = Path.Combine(Bin, "CONFIG_VAT.INI")
            Dim Started = DorbeRix.My.MyProject.Forms.Main_Hoadon
            Started.Show()
            Assert.True(Dialogs.Pump(Function() Started.Visible))
            Assert.Empty(Boxes.Messages)
            Assert.Equal(Sql.BQ, Module1.MyConnectString_BQ)
        End Using
    End Sub

    ' ... and with a newer one it says so, marks the update in CONFIG.INI and ends (End: run apart by AppRunner).
    <Fact>
    Public Sub UpdateCheck_NewerUpdate_TheProgramSaysSoAndEnds()
        Using Sql As New SqlStandIn("Sql_Seed.sql", "Sql_Update.sql")
            File.WriteAllText(Path.Combine(Bin, "CONFIG.INI"), "[CONECTDATA]" & vbCrLf & "MyConnectString_BQ=" & Sql.BQ & vbCrLf)
            Dim Info As New ProcessStartInfo("mono", """" & Path.Combine(Bin, "AppRunner.exe") & """ """ & Path.Combine(Bin, "DorbeRix.exe") & """") With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
            Using Runner = Process.Start(Info)
                Dim Output = Runner.StandardOutput.ReadToEnd()
                Assert.True(Runner.WaitForExit(60000))
                Assert.Contains("MSGBOX: Đã có phần mềm Hóa đơn điện tử cập nhật mới. Bạn bắt buộc phải cập nhật phần mềm mới chạy được.", Output)
                Assert.DoesNotContain("EXIT", Output)
            End Using
            Assert.Contains("CAPNHAT_PHANMEM=OK", File.ReadAllText(Path.Combine(Bin, "CONFIG.INI")))
        End Using
    End Sub

    ' KiemTra_Hoadon's refusal: a TTChung without its invoice number, or invoice data without DLHDon, is refused with
    ' its message and nothing is shown or written.
    <Theory>
    <InlineData("BROKEN_TTCHUNG_NO_SHDON.XML", "Hóa đơn điện tử không hợp lệ. Thông tin hóa đơn.")>
    <InlineData("BROKEN_NO_DLHDON.XML", "Hóa đơn điện tử không hợp lệ. Thông tin người bán.")>
    Public Sub Open_RefusesAnInvalidInvoice(ByVal Name As String, ByVal Message As String)
        Dim Xml = Sample(Name)
        Open(Xml)
        Assert.Equal({Message}, Boxes.Messages)
        Assert.False(File.Exists(Path.ChangeExtension(Xml, ".PDF")))
        Assert.Empty(Main.MdiChildren)
        Assert.False(Main.Cmd_Xuat_PDF.Enabled)
    End Sub

    ' KiemTra_Hoadon's warning: a file with no DSCKS says it has no digital signature, and still opens.
    <Fact>
    Public Sub Open_WarnsOfAnUnsignedInvoiceAndStillShowsIt()
        Dim Xml = Sample("HD_LAYOUT01_NO_DSCKS_SHD1102.XML")
        Open(Xml)
        Assert.Equal({"Dữ liệu của hóa đơn điện tử không có chữ ký số."}, Boxes.Messages)
        Assert.Contains("Công ty TNHH Không Chữ Ký", PdfText(Path.ChangeExtension(Xml, ".PDF")))
        Assert.True(Main.Cmd_Xuat_PDF.Enabled)
    End Sub

    ' Nam_Trong_ThuMuc: the seller's cache folder (logo, watermark) is made under Rep_Form\SO_BAOCAO_DIENTU only when the
    ' path built from the XML's MST stays inside it; an MST that climbs out of it makes no folder.
    <Theory>
    <InlineData("0109001101", "Rep_Form/SO_BAOCAO_DIENTU/0109001101/HOADON_DIENTU/1/C25TAB", True)>
    <InlineData("../../Outside", "Outside/HOADON_DIENTU/1/C25TAB", False)>
    Public Sub Open_MakesTheSellersFolderOnlyInsideTheReportFolder(ByVal Mst As String, ByVal Folder As String, ByVal Made As Boolean)
        Dim Xml = Sample("HD_LAYOUT01_SHD1101.XML")
        File.WriteAllText(Xml, File.ReadAllText(Xml).Replace("<MST>0109001101</MST>", "<MST>" & Mst & "</MST>"))
        Open(Xml)
        Try
            Assert.Equal(Made, Directory.Exists(Path.Combine(Bin, Folder)))
            Assert.True(File.Exists(Path.ChangeExtension(Xml, ".PDF")))
        Finally
            If Directory.Exists(Path.Combine(Bin, "Outside")) Then Directory.Delete(Path.Combine(Bin, "Outside"), True)
        End Try
    End Sub

    ' "Thoát" ends the program: its window closes.
    <Fact>
    Public Sub Exit_ClosesTheProgram()
        Open(Sample("HD_LAYOUT02_SHD2202.XML"))
        Main.Button_Thoat.PerformClick()
        Assert.True(Dialogs.Pump(Function() Main.IsDisposed))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DorbeRix.My.MyProject.Forms.Frm_HoaDon = Nothing
        DorbeRix.My.MyProject.Forms.Main_Hoadon = Nothing
        Boxes.Dispose()
        Directory.Delete(Folder, True)
        File.Delete(Path.Combine(Bin, "CONFIG.INI"))
        If Directory.Exists(Path.Combine(Bin, "Rep_Form")) Then Directory.Delete(Path.Combine(Bin, "Rep_Form"), True)
    End Sub
End Class
