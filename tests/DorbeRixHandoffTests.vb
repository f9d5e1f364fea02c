' DorbeRix's hand-off start. As the launching program does, each test writes CONFIG_VAT.INI (and CONFIG.INI
' where it needs one) beside DorbeRix.exe in the test bin folder, then starts the program: in this process
' (Main_Hoadon's default instance, shown) for the pins that leave the window open, through AppRunner for those that
' end with End. The XML files are copies of tests/Data/DorbeRix samples in a scratch folder; printing goes to the CUPS PDF
' printer "PDF" of .ci/services, whose output lands in ~/PDF.
Imports System.IO
Imports DorbeRix

<Collection("DorbeRix")>
Public Class DorbeRixHandoffTests
    Implements IDisposable

    Private ReadOnly Bin As String = AppDomain.CurrentDomain.BaseDirectory
    Private ReadOnly Work As String = Path.Combine(Path.GetTempPath(), "handoff-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Printed As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    Public Sub New()
        Directory.CreateDirectory(Work)
    End Sub

    ' Copies the samples into the scratch folder and writes CONFIG_VAT.INI for the first of them.
    Private Function HandOff(ByVal Pin As Integer, ByVal Xml As String, Optional ByVal View As String = "", Optional ByVal Language As String = "", Optional ByVal Others() As String = Nothing) As String
        Dim Data = New DirectoryInfo(Bin)
        While Not Directory.Exists(Path.Combine(Data.FullName, "tests", "Data", "DorbeRix"))
            Data = Data.Parent
        End While
        For Each Name In {Xml}.Concat(If(Others, {}))
            File.Copy(Path.Combine(Data.FullName, "tests", "Data", "DorbeRix", Name), Path.Combine(Work, Name), True)
        Next
        File.WriteAllLines(Path.Combine(Bin, "CONFIG_VAT.INI"), {"[ELROREX]", "CAPNHAT_PHANMEM_VERSION=ELROREX_TEST", "[ELROREX_TEST]",
            "FILE_XML=" & Path.Combine(Work, Xml), "PIN=" & Pin, "LOAI_VIEW_PM=" & View, "TEN_MAY_IN=PDF"})
        If Language <> "" Then File.WriteAllLines(Path.Combine(Bin, "CONFIG.INI"), {"[CONECTDATA]", "NGONNGU=" & Language})
        Return Path.Combine(Work, Xml)
    End Function

    ' The program's start in this process: Main_Hoadon's default instance shown, as My.Application shows it.
    Private Function Start() As Main_Hoadon
        Module1.File_Config_VAT = Path.Combine(Bin, "CONFIG_VAT.INI")
        Dim Main = DorbeRix.My.MyProject.Forms.Main_Hoadon
        Main.Show()
        Dialogs.Pump(Function() Main.Visible)
        Return Main
    End Function

    ' The program's start in its own process (AppRunner), for the pins that end it; gives its output.
    Private Function Run() As String
        Dim Info As New ProcessStartInfo("mono", """" & Path.Combine(Bin, "AppRunner.exe") & """ """ & Path.Combine(Bin, "DorbeRix.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using P = Process.Start(Info)
            Dim Output = P.StandardOutput.ReadToEnd()
            Assert.True(P.WaitForExit(120000))
            Return Output
        End Using
    End Function

    ' The document window is open with pages in its preview.
    Private Shared Function Shown() As Boolean
        Dim F = DorbeRix.My.MyProject.Forms.Frm_HoaDon
        Return F.Visible AndAlso F.PrintControl1.AutoScrollMinSize.Height > 0
    End Function

    Private Shared Function Text(ByVal Pdf As String, Optional ByVal Options As String = "") As String
        Using P = Process.Start(New ProcessStartInfo("pdftotext", Options & "-enc UTF-8 """ & Pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = System.Text.Encoding.UTF8})
            Return P.StandardOutput.ReadToEnd()
        End Using
    End Function

    ' Whether, once Act has run, the CUPS PDF printer writes a PDF holding Expected (that PDF is then removed).
    Private Function PrintsWith(ByVal Expected As String, ByVal Act As Action) As Boolean
        Directory.CreateDirectory(Printed)
        Dim Before = Directory.GetFiles(Printed)
        Act()
        Dim Found As String = Nothing
        Dialogs.Pump(Function()
                         Found = Directory.GetFiles(Printed).Except(Before).FirstOrDefault(Function(F) Text(F).Contains(Expected))
                         Return Found IsNot Nothing
                     End Function, 60)
        If Found IsNot Nothing Then File.Delete(Found)
        Return Found IsNot Nothing
    End Function

    ' Frm_Print, when it opens, takes the PDF printer and is confirmed (after the answering timer's tick, so that its
    ' question box is answered too).
    Private Shared Sub PrintOn(ByVal Boxes As Dialogs)
        Boxes.OnForm(Of Frm_Print)(Sub(F)
                                       F.Cb_Print.Text = "PDF"
                                       F.BeginInvoke(New Action(AddressOf F.Cmd_In.PerformClick))
                                   End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DorbeRix.My.MyProject.Forms.Frm_HoaDon = Nothing
        DorbeRix.My.MyProject.Forms.Main_Hoadon = Nothing
        For Each Name In {"CONFIG_VAT.INI", "CONFIG.INI"}
            File.Delete(Path.Combine(Bin, Name))
        Next
        Directory.Delete(Work, True)
    End Sub

    ' PIN=0 shows the invoice in the window with the reduced ribbon, writes its PDF beside the XML and deletes
    ' CONFIG_VAT.INI.
    <Fact>
    Public Sub Pin0_ShowsTheInvoice_WritesItsPdf_DeletesTheIni()
        Dim Xml = HandOff(0, "HD_LAYOUT01_SHD1101.XML")
        Using Boxes As New Dialogs
            Dim Main = Start()
            Assert.Empty(Boxes.Messages)
            Assert.True(Shown())
            Assert.Same(Main, DorbeRix.My.MyProject.Forms.Frm_HoaDon.MdiParent)
            Assert.Equal({False, False, False, False, False, True, True}, {Main.Rib_Open.Visible, Main.Rib_Close.Visible, Main.Rib_KyDienTu.Visible, Main.Rib_CapNhat.Visible, Main.Rib_XemBienBan.Visible, Main.Rib_PDF.Visible, Main.Cmd_Print_HDDT.Enabled})
            Assert.Contains("00001101", Text(Path.ChangeExtension(Xml, ".PDF")))
            Assert.False(File.Exists(Path.Combine(Bin, "CONFIG_VAT.INI")))
        End Using
    End Sub

    ' PIN=2 writes the PDF, PIN=11 the converted invoice's PDF, PIN=1 prints the converted invoice on
    ' TEN_MAY_IN; each time the program ends by itself.
    <Fact>
    Public Sub Pin2_11_1_WriteOrPrint_AndEnd()
        Dim Xml = HandOff(2, "HD_LAYOUT05_SHD5505.XML")
        Assert.DoesNotContain("MSGBOX", Run())
        Assert.Contains("00005505", Text(Path.ChangeExtension(Xml, ".PDF")))
        File.Delete(Path.ChangeExtension(Xml, ".PDF"))

        HandOff(11, "HD_LAYOUT05_SHD5505.XML")
        Run()
        Assert.Contains("(Hóa đơn chuyển đổi từ hóa đơn điện tử)", Text(Path.ChangeExtension(Xml, ".PDF")))

        HandOff(1, "HD_LAYOUT05_SHD5505.XML")
        Assert.True(PrintsWith("00005505", Sub() Run()))
        Assert.False(File.Exists(Path.Combine(Bin, "CONFIG_VAT.INI")))
    End Sub

    ' PIN=100 shows the cancellation minutes with only the minutes' group ("In biên bản", "Xuất PDF biên bản")
    ' on the ribbon and writes them beside the invoice as BB_<number>.PDF; both buttons then work.
    <Fact>
    Public Sub Pin100_ShowsTheMinutes_PrintAndExportFromTheRibbon()
        Dim Xml = HandOff(100, "PIN100_BBHUY_00017017.XML")
        Using Boxes As New Dialogs
            Dim Main = Start()
            Assert.Equal({True, False, False, True}, {Main.Rib_XemBienBan.Visible, Main.Rib_PDF.Visible, Main.Rib_In_HoaDon.Visible, Shown()})
            Assert.True(Shown())
            Assert.Contains("BIÊN BẢN HỦY HÓA ĐƠN", Text(Path.Combine(Work, "PIN100_BBHUY_BB_00017017.PDF")))

            PrintOn(Boxes)
            Assert.True(PrintsWith("00017017", Sub() Main.Cmd_In_BBan.PerformClick()))
            Assert.Contains("Bạn có chắc chắn In không?", Boxes.Messages)

            Dim Chosen = Path.Combine(Work, "chosen.PDF")
            Boxes.Files.Enqueue(Chosen)
            Main.Cmd_Xuat_PDF_BB.PerformClick()
            Assert.Contains("Đã thực hiện xong.", Boxes.Messages)
            Assert.Contains("Hóa đơn lập sai đơn vị mua, mã kiểm thử HUY-17017", Text(Chosen))
        End Using
    End Sub

    ' After an adjusting invoice is shown, "Xem biên bản" opens its adjustment minutes in their own window.
    <Fact>
    Public Sub XemBienBan_ShowsTheMinutesOfTheShownInvoice()
        HandOff(0, "PIN200_BBDC_00019019.XML")
        Using Boxes As New Dialogs
            Dim Main = Start()
            Assert.True(Main.Rib_XemBienBan.Visible)
            Dim Pages = -1
            Boxes.Handlers.Add(Function(F)
                                   If TypeOf F IsNot Frm_HoaDon OrElse Not F.Modal Then Return False
                                   Pages = DirectCast(F, Frm_HoaDon).PrintControl1.AutoScrollMinSize.Height
                                   F.Close()
                                   Return True
                               End Function)
            Main.Cmd_XemBienBan_HoaDon.PerformClick()
            Assert.True(Pages > 0)
            Assert.Contains("BIÊN BẢN ĐIỀU CHỈNH HÓA ĐƠN", Text(Path.Combine(Work, "PIN200_BBDC_BB_00019019.PDF")))
        End Using
    End Sub

    ' Tax certificates and registration declarations (with the tax office's reply beside them) are shown with
    ' their captions, written as PDF beside the file and printed from the ribbon.
    <Theory>
    <InlineData("CT_TNCN_SHD15015.XML", "", "", "Hóa đơn điện tử", "Công ty TNHH Kiểm toán Minh Bạch", "00015015")>
    <InlineData("CT_TNCN70_SCT16016.XML", "", "", "Chứng từ TNCN điện tử", "Tiền lương, tiền công và thưởng tháng 13", "0016016")>
    <InlineData("TOKHAI_HD_01DKTD_100.XML", "TOKHAI_HD", "TOKHAI_HD_01DKTD_103.XML", "Tờ khai đăng ký/thay đổi hóa đơn", "103 - Cơ quan thuế đã chấp nhận tờ khai", "0109100100")>
    <InlineData("TOKHAI_TNCN_01DKTD_109.XML", "TOKHAI_TNCN", "TOKHAI_TNCN_01DKTD_111.XML", "Tờ khai đăng ký/thay đổi chứng từ", "Mã số thuế tổ chức chứng thực không hợp lệ", "0109109109")>
    Public Sub Certificates_And_Declarations_AreShownExportedAndPrinted(ByVal Xml As String, ByVal View As String, ByVal Reply As String, ByVal Caption As String, ByVal Expected As String, ByVal Paper As String)
        Xml = HandOff(0, Xml, View, Others:=If(Reply = "", {}, {Reply}))
        Using Boxes As New Dialogs
            Dim Main = Start()
            Assert.Equal(Caption, Main.Rib_Dulieu.Text)
            Assert.True(Shown())
            Assert.Contains(Expected, Text(Path.ChangeExtension(Xml, ".PDF")))

            PrintOn(Boxes)
            Assert.True(PrintsWith(Paper, Sub() Main.Cmd_Print_HDDT.PerformClick()))
        End Using
    End Sub

    ' PIN=100 takes the second cancellation layout when LOAI_HOADON78 is 2, PIN=200 the
    ' adjustment minutes, PIN=300 the error notice 04/SS (with the tax office's reply beside it); each is shown in the
    ' window and written as PDF under its own rule for the name.
    <Theory>
    <InlineData(100, "PIN100_BBHUY2_00018018.XML", "", "PIN100_BBHUY2_BB_00018018.PDF", "Số 18018/BBTHHĐ")>
    <InlineData(200, "PIN200_BBDC_00019019.XML", "", "PIN200_BBDC_BB_00019019.PDF", "Số: 19/BBĐCHĐ")>
    <InlineData(300, "PIN300_TB04SS_SS300.XML", "PIN300_TB04SS_SS301.XML", "PIN300_TB04SS_SS300.PDF", "SS301-07: Hóa đơn số 2403 không tồn tại")>
    Public Sub Minutes_AreRoutedByPinAndLayout(ByVal Pin As Integer, ByVal Xml As String, ByVal Reply As String, ByVal Pdf As String, ByVal Expected As String)
        HandOff(Pin, Xml, Others:=If(Reply = "", {}, {Reply}))
        Using Boxes As New Dialogs
            Dim Main = Start()
            Assert.Empty(Boxes.Messages)
            Assert.True(Main.Rib_XemBienBan.Visible)
            Assert.True(Shown())
            Assert.Contains(Expected, Text(Path.Combine(Work, Pdf)))
            ' The notice's rows are numbered 1, 2, 3: each row's number leads the line of its date.
            If Pin = 300 Then Assert.Equal({"1", "2", "3"}, Text(Path.Combine(Work, Pdf), "-layout ").Split(ChrW(10)).Where(Function(L) L.Contains("/2025 ")).Select(Function(L) L.Trim().Split(" "c)(0)))
        End Using
    End Sub

    ' A minutes or notice file named in lower case, or without its invoice number, stays as it was; its PDF is written
    ' beside it.
    <Theory>
    <InlineData(100, "PIN100_BBHUY_00017017.XML", "", "PIN100_BBHUY_00017017.xml")>
    <InlineData(100, "PIN100_BBHUY2_00018018.XML", "", "PIN100_BBHUY2_00018018.xml")>
    <InlineData(200, "PIN200_BBDC_00019019.XML", "", "bbdc.xml")>
    <InlineData(300, "PIN300_TB04SS_SS300.XML", "PIN300_TB04SS_SS301.XML", "PIN300_TB04SS_SS300.xml")>
    Public Sub Minutes_OtherFileNames_KeepTheXml(ByVal Pin As Integer, ByVal Xml As String, ByVal Reply As String, ByVal Renamed As String)
        Dim Given = HandOff(Pin, Xml, Others:=If(Reply = "", {}, {Reply}))
        Dim Content = File.ReadAllText(Given)
        File.Delete(Given)
        Renamed = Path.Combine(Work, Renamed)
        File.WriteAllText(Renamed, Content)
        Dim Ini = Path.Combine(Bin, "CONFIG_VAT.INI")
        File.WriteAllText(Ini, File.ReadAllText(Ini).Replace(Given, Renamed))
        Using Boxes As New Dialogs
            Start()
            Assert.True(Shown())
            Assert.Equal(Content, File.ReadAllText(Renamed))
            Assert.NotEmpty(Directory.GetFiles(Work, "*.PDF"))
        End Using
    End Sub

    ' A damaged reply of the tax office beside a valid declaration: the declaration is still written as PDF.
    <Theory>
    <InlineData("TOKHAI_HD_01DKTD_100.XML", "TOKHAI_HD", "TOKHAI_HD_01DKTD_103.XML", "0109100100")>
    <InlineData("TOKHAI_TNCN_01DKTD_109.XML", "TOKHAI_TNCN", "TOKHAI_TNCN_01DKTD_111.XML", "0109109109")>
    Public Sub Declaration_WithDamagedReply_IsStillWritten(ByVal Xml As String, ByVal View As String, ByVal Reply As String, ByVal Paper As String)
        Xml = HandOff(2, Xml, View)
        File.WriteAllText(Path.Combine(Work, Reply), "<?xml version=""1.0""?><TBao><DLieu>")
        Assert.DoesNotContain("MSGBOX", Run())
        Assert.Contains(Paper, Text(Path.ChangeExtension(Xml, ".PDF")))
    End Sub

    ' A declaration that marks the public-asset office (HTGDLHDDT's CQXLTSCong) but not public-asset sale invoices
    ' (LHDSDung's HDBTSCong): the "x" stands beside the office's label, none beside "Hóa đơn bán tài sản công".
    <Fact>
    Public Sub Declaration_PublicAssetOffice_IsMarkedBesideItsOwnLabel()
        Dim Xml = HandOff(2, "TOKHAI_HD_01DKTD_100.XML", "TOKHAI_HD")
        File.WriteAllText(Xml, File.ReadAllText(Xml).Replace("<CQXLTSCong>0</CQXLTSCong>", "<CQXLTSCong>1</CQXLTSCong>"))
        Assert.DoesNotContain("MSGBOX", Run())
        Dim Pdf = Text(Path.ChangeExtension(Xml, ".PDF"), "-layout ")
        Assert.Matches("xử lý tài sản công theo quy.*\n +x *\n +dụng tài sản công", Pdf)
        Assert.Matches("\n +Hóa đơn bán tài sản công", Pdf)
    End Sub

    ' LOAI_VIEW_PM replaces the file's LOAI_PM: a water invoice handed off as DIEN is shown as electricity.
    <Fact>
    Public Sub LoaiViewPm_ReplacesTheFilesLoaiPm()
        Dim Xml = HandOff(0, "HD_NUOC1_SHD12012.XML", "DIEN")
        Using Boxes As New Dialogs
            Start()
            Dim Pdf = Text(Path.ChangeExtension(Xml, ".PDF"))
            Assert.Contains("(THU TIỀN ĐIỆN)", Pdf)
            Assert.DoesNotContain("(THU TIỀN NƯỚC)", Pdf)
        End Using
    End Sub

    ' A FILE_XML that does not exist leaves CONFIG_VAT.INI in place, and the program starts as usual: the full
    ' ribbon and no document.
    <Fact>
    Public Sub MissingFileXml_LeavesTheNormalStart()
        File.Delete(HandOff(0, "HD_LAYOUT01_SHD1101.XML"))
        Using Boxes As New Dialogs
            Dim Main = Start()
            Assert.True(File.Exists(Path.Combine(Bin, "CONFIG_VAT.INI")))
            Assert.Equal({True, True, True, False}, {Main.Rib_Open.Visible, Main.Rib_CapNhat.Visible, Main.Rib_KyDienTu.Visible, Main.Cmd_Print_HDDT.Enabled})
            Assert.Empty(Main.MdiChildren)
        End Using
    End Sub

    ' With [CONECTDATA] NGONNGU set to another language, the captions come from CONFIG\Ngongu.xml.
    <Fact>
    Public Sub OtherLanguage_TakesTheCaptionsFromNgongu()
        HandOff(0, "HD_LAYOUT01_SHD1101.XML", Language:="ENGLISH")
        Using Boxes As New Dialogs
            Dim Main = Start()
            Assert.Equal({"E-invoice", "E-invoice", "Open e-invoice", "Close e-invoice", "Print e-invoice", "View minutes", "Print minutes", "Export minutes to PDF", "Exit"},
                         {Main.Text, Main.Rib_Dulieu.Text, Main.Button_Open.Caption, Main.Cmd_Close.Caption, Main.Cmd_Print_HDDT.Caption, Main.Cmd_XemBienBan_HoaDon.Caption, Main.Cmd_In_BBan.Caption, Main.Cmd_Xuat_PDF_BB.Caption, Main.Button_Thoat.Caption})
        End Using
    End Sub

    ' Routing: the file's LOAI_PM is tested before the pin, so a certificate handed off with PIN=300 is shown as the
    ' certificate, not read as an error notice.
    <Fact>
    Public Sub LoaiPm_IsRoutedBeforeThePin()
        HandOff(300, "CT_TNCN_SHD15015.XML")
        Using Boxes As New Dialogs
            Start()
            Assert.Empty(Boxes.Messages)
            Assert.True(Shown())
            Assert.False(File.Exists(Path.Combine(Work, "CT_TNCN_SHD15015.PDF")))
        End Using
    End Sub
End Class
