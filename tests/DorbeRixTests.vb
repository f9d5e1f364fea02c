' Issue 4: DorbeRix's jobs from its ribbon window Main_Hoadon, driven as a user does: its ribbon items are clicked,
' Dialogs answers the file dialogs, message boxes and Frm_Print; the PDFs written are read with pdftotext.
Imports System.IO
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

    ' Job 2: "Mở hóa đơn" shows the invoice in the layout its LOAI_HOADON78 / LOAI_PM selects and writes its PDF beside
    ' it: seller, buyer, an item, the total and the amount in words (xml-formats.md).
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

    ' Job 2, the QR codes: with MA_QRCODE the invoice's own QR code, with the seller's bank fields the VietQR payment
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

    Public Sub Dispose() Implements IDisposable.Dispose
        DorbeRix.My.MyProject.Forms.Frm_HoaDon = Nothing
        DorbeRix.My.MyProject.Forms.Main_Hoadon = Nothing
        Boxes.Dispose()
        Directory.Delete(Folder, True)
        File.Delete(Path.Combine(Bin, "CONFIG.INI"))
        If Directory.Exists(Path.Combine(Bin, "Rep_Form")) Then Directory.Delete(Path.Combine(Bin, "Rep_Form"), True)
    End Sub
End Class
