' Builds and outputs a cancellation-record report (View_BB_Huy2) from an electronic invoice XML
' file. Frm_HoaDon.Hien_BienBan_Huy2 reads the invoice in a fixed order: seller, general invoice
' data, buyer, the TTin extra fields, cancellation details, per-rate tax totals, payment totals,
' signatures and finally the line items. It writes the values straight into report controls and
' into a DM_HANGHOA table. Several shared fields are both set and read along the way. Mau_Full_HD
' and KyHieu_Full_HD come from the general block and are later used to build the watermark path
' and to pick rows. FGia, FLuong and FTien come from TTin and set the decimal places of everything
' formatted after that block. Once parsing succeeds, the table is bound to the report and the
' report is previewed, printed or exported to PDF, depending on Pin.
Imports System.IO
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Pkcs
Imports System.Text
Imports System.Drawing.Printing
Imports System.IO.Compression
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Xml
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Pin chooses the output: 100 or 101 export to a PDF named after the invoice number, 1 prints
    ''' to TenMayIn, 2 exports to File_PDF_BB, and any other value only fills the preview. Parse
    ''' errors in the required sections show a message and jump to Thoat, so the report is never
    ''' bound or output for them. Errors in optional sections are swallowed, and those controls keep
    ''' their previous text.
    ''' </summary>
    Public Sub Hien_BienBan_Huy2(ByVal File_XML As String, ByVal Pin As Integer, ByVal File_PDF_BB As String)
        Try
            Dim So_HD As String = "", Chuoi As String, Tmp As String, Xmlns_Data As String
            Dim FileName_BB As String
            Dim nsmgr As XmlNamespaceManager
            Dim nSoNgay As Integer

            Chuoi = "" : Dim Is_ChuKySo As Boolean = False
            Dim Dr As DataRow, tmpDate As String = "" : Dim Ds1 As DataTable
            Ds1 = New DataSet_HoaDon.DM_HANGHOADataTable : Ds1.Clear() : Dim nLoai_DieuChinh As Integer = -1
            Dim Tong_ThanhTien As Double = 0, Tmp_TongTien As Double = 0, Tmp_Giam_TruTC As Integer = 0
            Dim nMang As XmlNodeList, XmlDoc As XmlDocument, Chuoi_Tam As String = ""
            Dim Resault As Boolean = False, tmpNode As System.Xml.XmlElement, Tong_TheoThueSuat As Double

            Try
                ' With XmlResolver set to Nothing, loading does not fetch external DTDs or
                ' entities referenced by the file.
                XmlDoc = New XmlDocument : XmlDoc.XmlResolver = Nothing : XmlDoc.Load(File_XML)
                nsmgr = New System.Xml.XmlNamespaceManager(XmlDoc.NameTable) : nsmgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                Xmlns_Data = XmlDoc.DocumentElement.NamespaceURI : Tmp = "" : Chuoi_Tam = ""
                Try
                    ' If there are several NBan elements, each overwrites the seller controls, so
                    ' the last one wins. A missing Ten, MST or DChi child throws, which shows the
                    ' invalid-invoice message and skips to Thoat.
                    tmpNode = XmlDoc.DocumentElement("DLHDon") : nMang = tmpNode.GetElementsByTagName("NBan")
                    For Each nItem In nMang
                        'To chuc huy bo
                        View_BB_Huy2.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(nItem("Ten").InnerText))
                        View_BB_Huy2.MST_CONGTY.Text = Trim(nItem("MST").InnerText)
                        View_BB_Huy2.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(nItem("DChi").InnerText))
                        ' The phone number is optional. If it is missing, TEL_CONGTY keeps
                        ' whatever text it already had.
                        Try : View_BB_Huy2.TEL_CONGTY.Text = Trim(nItem("SDThoai").InnerText) : Catch ex As Exception : End Try
                    Next
                Catch ex As Exception : MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", vbInformation + vbOKOnly, TieuDe_ElroRexPro) : GoTo Thoat : End Try
                '----------------------------------------------------------
                Try
                    ' nSoNgay is reset here so that a missing TTChung block leaves the legal-basis
                    ' lines unchanged.
                    tmpNode = XmlDoc.DocumentElement("DLHDon") : nMang = tmpNode.GetElementsByTagName("TTChung") : nSoNgay = 0
                    For Each nItem In nMang
                        ' These shared fields are read again later, for the watermark folder path,
                        ' the total-VAT row (template "1") and hiding the discount row (template
                        ' "2").
                        Mau_Full_HD = Trim(nItem("KHMSHDon").InnerText) : KyHieu_Full_HD = Trim(nItem("KHHDon").InnerText) : So_HD = Trim(nItem("SHDon").InnerText)
                        View_BB_Huy2.Txt_HoaDon_Huy.Text = "1. Hoá đơn bị huỷ Mẫu số: " & Mau_Full_HD & " Ký hiệu: " & KyHieu_Full_HD & " số : " & Val(So_HD).ToString("00000000") & " phát hành: "
                        Chuoi = Trim(nItem("NLap").InnerText)
                        ' NLap is reformatted as dd/MM/yyyy before it is passed on. The same
                        ' string is rebuilt below for the date text, the issue date and the day
                        ' difference.
                        TenNghiQuyet_GiamThue_HKD(DateAndTime.Day(Chuoi).ToString("00") & "/" & Month(Chuoi).ToString("00") & "/" & Year(Chuoi).ToString("0000"))
                        tmpDate = DateAndTime.Day(Chuoi).ToString("00") & "/" & Month(Chuoi).ToString("00") & "/" & Year(Chuoi).ToString("0000")
                        'Cho xem bien ban
                        View_BB_Huy2.Txt_NgayHuy.Text = "Hôm nay, ngày " & DateAndTime.Day(Chuoi).ToString("00") & "/" & Month(Chuoi).ToString("00") & "/" & Year(Chuoi).ToString("0000") & " chúng tôi gồm có:"
                        View_BB_Huy2.Txt_HoaDon_Huy.Text = View_BB_Huy2.Txt_HoaDon_Huy.Text & DateAndTime.Day(Chuoi).ToString("00") & "/" & Month(Chuoi).ToString("00") & "/" & Year(Chuoi).ToString("0000")
                        ' This counts the days from a fixed cutoff to the issue date. Only an
                        ' invoice issued after the cutoff (a positive difference) gets the
                        ' replacement legal-basis texts. Otherwise the report's built-in texts
                        ' stay.
                        nSoNgay = DateDiff("D", "01/07/2025", DateAndTime.Day(Chuoi).ToString("00") & "/" & Month(Chuoi).ToString("00") & "/" & Year(Chuoi).ToString("0000"))
                        If nSoNgay > 0 Then
                            View_BB_Huy2.Txt_NghiDinh.Text = "Căn cứ Nghị định số 70/2025/NĐ-CP ngày 20 tháng 03 năm 2025 của Chính phủ quy định về hóa đơn, chứng từ;"
                            View_BB_Huy2.Txt_ThongTu.Text = "Căn cứ Thông tư số 32/2025/TT-BTC ngày 31 tháng 5 năm 2025 của Bộ Tài chính hướng dẫn thực hiện một số điều của Luật Quản lý thuế ngày 13 tháng 6 năm 2019, Nghị định số 123/2020/NĐ-CP ngày 19 tháng 10 năm 2020 của Chính phủ quy định về hóa đơn, chứng từ;"
                        End If
                        Try : View_BB_Huy2.Txt_DV_TIENTE.Text = Trim(nItem("DVTTe").InnerText)
                            ' The exchange-rate controls are only made visible for a currency
                            ' other than VND. FTien here is whatever value it holds before the
                            ' TTin block below can change it.
                            If View_BB_Huy2.Txt_DV_TIENTE.Text <> "VND" Then
                                Try
                                    Chuoi = Trim(nItem("TGia").InnerText) : Chuoi = Replace(Chuoi, ".", ",") : View_BB_Huy2.Lbl_TyGia.Visible = True : View_BB_Huy2.Txt_TyGia.Visible = True
                                    View_BB_Huy2.Txt_TyGia.Text = FormatNumber(Double.Parse(Chuoi), FTien) & " VND/" & View_BB_Huy2.Txt_DV_TIENTE.Text
                                    ' A whole-number rate is shown without decimals: "25000"
                                    ' becomes 25,000, while "25000.5" keeps the FTien decimal
                                    ' places.
                                    Try : If CDbl(Chuoi) = Math.Round(Double.Parse(Chuoi), 0) Then View_BB_Huy2.Txt_TyGia.Text = FormatNumber(Double.Parse(Chuoi), 0) & " VND/" & View_BB_Huy2.Txt_DV_TIENTE.Text
                                    Catch ex As Exception : End Try
                                Catch ex As Exception : End Try
                            End If
                        Catch ex As Exception : End Try
                    Next
                Catch ex As Exception : MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", vbInformation + vbOKOnly, TieuDe_ElroRexPro) : GoTo Thoat : End Try

                '------Thong tin khach hang-------------
                Try
                    ' Every buyer field is optional and falls back to an empty string. A missing
                    ' DLHDon or NMua list, however, shows the buyer-invalid message.
                    tmpNode = XmlDoc.DocumentElement("DLHDon") : nMang = tmpNode.GetElementsByTagName("NMua")
                    For Each nItem In nMang
                        Try : View_BB_Huy2.TEN_KHACHHANG.Text = Convert_XMLData_Text(Trim(nItem("Ten").InnerText)) : Catch ex As Exception : View_BB_Huy2.TEN_KHACHHANG.Text = "" : End Try
                        Try : View_BB_Huy2.MST_KHACHHANG.Text = Trim(nItem("MST").InnerText) : Catch ex As Exception : View_BB_Huy2.MST_KHACHHANG.Text = "" : End Try
                        Try : View_BB_Huy2.DIACHI_KHACHHANG.Text = Convert_XMLData_Text(Trim(nItem("DChi").InnerText)) : Catch ex As Exception : View_BB_Huy2.DIACHI_KHACHHANG.Text = "" : End Try
                        Try : View_BB_Huy2.TEL_KHACHHANG.Text = Trim(nItem("SDThoai").InnerText) : Catch ex As Exception : View_BB_Huy2.TEL_KHACHHANG.Text = "" : End Try
                        ' Only the first NMua element is used.
                        Exit For
                    Next
                Catch ex As Exception : MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua.", vbInformation + vbOKOnly, TieuDe_ElroRexPro) : GoTo Thoat : End Try
                'lay cac thong tin cua hoa don
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_BB_Huy2.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png" : Resault = False : Create_Dir(Water_Mark)
                Path_FTP_Online = "" : WATER_MARK_Online = ""
                Dim Da_Nap_WaterMark As Boolean = False
                Try
                    tmpNode = XmlDoc.DocumentElement("DLHDon") : nMang = tmpNode.GetElementsByTagName("TTin")
                    ' Each TTin element is a TTruong/DLieu pair. Every branch below checks the key
                    ' on its own, so one element can only match the branch whose key it carries.
                    For Each nItem In nMang
                        Chuoi = Trim(nItem("TTruong").InnerText)
                        If Trim(Chuoi) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(nItem("DLieu").InnerText))
                            If Trim(LogoPath_Online) <> "" Then
                                ' DLieu holds an encoded path. The bytes returned by giaimaBase64
                                ' are read as UTF-8.
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                            End If
                        End If
                        Chuoi = Trim(nItem("TTruong").InnerText)
                        If Trim(Chuoi) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(nItem("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                            End If
                        End If
                        Chuoi = Trim(nItem("TTruong").InnerText)
                        If Trim(Chuoi) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(nItem("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                            End If
                        End If
                        'TU FTP NEU CON NAM TREN WEBSERVER
                        If Dir(Water_Mark) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                            Me.Cursor = Cursors.WaitCursor : Application.DoEvents()
                            Try
                                ' The download is tried at most twice and stops at the first
                                ' success. Failures are swallowed, and the report is then produced
                                ' without a watermark.
                                For IndexFTP = 1 To 2
                                    Resault = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                    If Resault = True Then Exit For
                                Next
                            Catch ex As Exception : End Try
                            Me.Cursor = Cursors.Default
                        End If
                        If Trim(WATER_MARK_Online) <> "" Then
                            ' Da_Nap_WaterMark keeps the image from being loaded from disk again
                            ' on each later TTin element. The image is loaded only if the file is
                            ' actually present locally.
                            If Dir(Water_Mark) <> "" And Not Da_Nap_WaterMark Then File_Anh_Nen = Water_Mark : View_BB_Huy2.Watermark.Image = Image.FromFile(Water_Mark) : View_BB_Huy2.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom : View_BB_Huy2.Watermark.ImageTransparency = 0 : Da_Nap_WaterMark = True
                        Else
                            ' Until a WATER_MARK entry has been seen, each element clears the
                            ' watermark image. Because of this, only the WATER_MARK entry or one
                            ' that follows it can leave an image set.
                            View_BB_Huy2.Watermark.Image = Nothing
                        End If
                        ' The format fields set here (FGia, FLuong, FTien) give the decimal places
                        ' for every amount formatted after this block, including the line items
                        ' and the totals.
                        Try
                            Chuoi = Trim(nItem("TTruong").InnerText)
                            If Trim(Chuoi) = "FGIA" Then FGia = Trim(nItem("DLieu").InnerText)

                            Chuoi = Trim(nItem("TTruong").InnerText)
                            If Trim(Chuoi) = "FLUONG" Then FLuong = Trim(nItem("DLieu").InnerText)

                            Chuoi = Trim(nItem("TTruong").InnerText)
                            If Trim(Chuoi) = "FTIEN" Then FTien = Trim(nItem("DLieu").InnerText)
                        Catch ex As Exception : End Try
                        Try
                            Chuoi = Trim(nItem("TTruong").InnerText)
                            If Trim(Chuoi) = "DVTTe" Then View_BB_Huy2.Txt_DV_TIENTE.Text = Trim(nItem("DLieu").InnerText)
                        Catch ex As Exception : End Try
                        Try
                            Chuoi = Trim(nItem("TTruong").InnerText)
                            If Trim(Chuoi) = "NMua_DChi" Then View_BB_Huy2.DIACHI_KHACHHANG.Text = Trim(nItem("DLieu").InnerText)
                        Catch ex As Exception : End Try
                        Try
                            Chuoi = Trim(nItem("TTruong").InnerText)
                            ' nLoai_DieuChinh stays -1 when the key is missing. Any value above 0
                            ' turns off the discount rows in the payment block below.
                            If Trim(Chuoi) = "CHIETKHAU_TINHCHAT3" Then nLoai_DieuChinh = Val(Trim(nItem("DLieu").InnerText))
                        Catch ex As Exception : End Try
                    Next
                Catch ex As Exception : End Try

                '---------------------------------------------------------------
                'Thong tin huy bo
                Try
                    ' This tag is searched across the whole document, not only under DLHDon. If it
                    ' appears more than once, the last occurrence sets the reason and the record
                    ' number.
                    nMang = XmlDoc.GetElementsByTagName("HUY_HOADON78")
                    For Each tmp1 In nMang
                        Chuoi = Trim(tmp1("LYDO_HUY").InnerText)
                        If Trim(Chuoi) <> "" Then
                            ' Both the delete-reason and cancel-reason prefixes are removed, so
                            ' only the reason text is shown.
                            Chuoi = Replace(Chuoi, "Lý do xóa :", "")
                            Chuoi = Replace(Chuoi, "Lý do hủy :", "")
                            View_BB_Huy2.Lbl_Title_ThayTheHD.Text = Chuoi : View_BB_Huy2.Lbl_Title_ThayTheHD.Visible = True
                        End If
                        Chuoi = Trim(tmp1("SO_BIENBAN_HUY").InnerText)
                        ' For example, SO_BIENBAN_HUY "12" is shown as "Số 12/BBTHHĐ".
                        If Trim(Chuoi) <> "" Then View_BB_Huy2.Txt_So_BienBan.Text = "Số " & Chuoi & "/BBTHHĐ"
                    Next
                Catch ex As Exception : End Try
                ' Each flag records whether a tax-rate group was found. nTotal counts the groups
                ' but is not read afterwards. nDong_Tong only needs to end up above 0 to trigger
                ' the footer re-layout.
                Dim KCT As Integer = 0, Khac08_Vat As Integer = 0, Khac01_Vat As Integer = 0, Khac05_Vat As Integer = 0, Khac10_Vat As Integer = 0, nDong_Tong As Integer = 0
                Dim KKKNT As Integer = 0, nTotal As Integer = 0

                Try
                    tmpNode = XmlDoc.DocumentElement("DLHDon")
                    nMang = tmpNode.GetElementsByTagName("LTSuat")
                    For Each nItem In nMang
                        ' Amounts use "." as the decimal point in the XML. It is replaced with ","
                        ' before Double.Parse. Only the exact string "0" counts as zero, so those
                        ' controls keep their default text.
                        Chuoi = Trim(nItem("TSuat").InnerText)
                        If Trim(Chuoi) = "KCT" Then
                            Chuoi = Trim(nItem("ThTien").InnerText) : Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                View_BB_Huy2.Txt_Tong_Tien_KCT.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                                View_BB_Huy2.Txt_Tong_Tien_Sau_KCT.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            Chuoi = Trim(nItem("TThue").InnerText) : Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then View_BB_Huy2.Txt_Tien_VAT_KCT.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            ' KCT marks the no-tax group as present, which keeps its row visible
                            ' after the loop.
                            KCT = 1 : nTotal = nTotal + 1
                        End If
                        Chuoi = Trim(nItem("TSuat").InnerText)
                        If Trim(Chuoi) = "KKKNT" Then
                            Chuoi = Trim(nItem("ThTien").InnerText) : Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                View_BB_Huy2.Txt_Tong_Truoc_VAT_KKKNT.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                                View_BB_Huy2.Txt_Tong_Sau_VAT_KKKNT.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            Chuoi = Trim(nItem("TThue").InnerText) : Chuoi = Replace(Chuoi, ".", ",")
                            ' For the KKKNT group, a zero tax amount is shown as "\" rather than
                            ' left at its default.
                            If Chuoi <> "0" Then View_BB_Huy2.Txt_Tien_VAT_KKKNT.Text = FormatNumber(Double.Parse(Chuoi), FTien) Else View_BB_Huy2.Txt_Tien_VAT_KKKNT.Text = "\"
                            KKKNT = 1 : nTotal = nTotal + 1
                        End If
                        Chuoi = Trim(nItem("TSuat").InnerText)
                        If Trim(Chuoi) = "0%" Then
                            Chuoi = Trim(nItem("ThTien").InnerText) : Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                View_BB_Huy2.Txt_Tong_Truoc_VAT0.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                                View_BB_Huy2.Txt_Tong_Sau_VAT0.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                                View_BB_Huy2.XrLabel4.Text = "0"
                            End If
                            nTotal = nTotal + 1 : Khac01_Vat = 1
                        End If
                        Chuoi = Trim(nItem("TSuat").InnerText)
                        If Trim(Chuoi) = "5%" Then
                            ' For the 5%, 10% and 8% groups, Tong_TheoThueSuat is reset and then
                            ' summed as ThTien + TThue. For example, 1,000,000 plus 50,000 gives
                            ' 1,050,000 in the after-tax cell. If both are "0", the after-tax cell
                            ' is left unchanged.
                            Chuoi = Trim(nItem("ThTien").InnerText) : Chuoi = Replace(Chuoi, ".", ",") : Tong_TheoThueSuat = 0
                            If Chuoi <> "0" Then
                                Tong_TheoThueSuat = Double.Parse(Chuoi)
                                View_BB_Huy2.Txt_Tong_Truoc_VAT5.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            Chuoi = Trim(nItem("TThue").InnerText) : Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                Tong_TheoThueSuat = Tong_TheoThueSuat + Double.Parse(Chuoi)
                                View_BB_Huy2.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            If Tong_TheoThueSuat <> 0 Then View_BB_Huy2.Txt_Tong_Sau_VAT5.Text = FormatNumber(Tong_TheoThueSuat, FTien)
                            ' A non-empty Giam_Vat_Uudai is appended to the rate label. Because
                            ' the label's current text is extended, each call adds it once more.
                            If Trim(Giam_Vat_Uudai) <> "" Then View_BB_Huy2.Lbl_Tong_VAT5.Text = View_BB_Huy2.Lbl_Tong_VAT5.Text & Giam_Vat_Uudai
                            Khac05_Vat = 1 : nTotal = nTotal + 1
                        End If
                        Chuoi = Trim(nItem("TSuat").InnerText)
                        If Trim(Chuoi) = "10%" Then
                            Chuoi = Trim(nItem("ThTien").InnerText) : Chuoi = Replace(Chuoi, ".", ",") : Tong_TheoThueSuat = 0
                            If Chuoi <> "0" Then
                                Tong_TheoThueSuat = Double.Parse(Chuoi)
                                View_BB_Huy2.Txt_Tong_Truoc_VAT10.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            Chuoi = Trim(nItem("TThue").InnerText) : Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                Tong_TheoThueSuat = Tong_TheoThueSuat + Double.Parse(Chuoi)
                                View_BB_Huy2.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            If Tong_TheoThueSuat <> 0 Then View_BB_Huy2.Txt_Tong_Sau_VAT10.Text = FormatNumber(Tong_TheoThueSuat, FTien)
                            If Trim(Giam_Vat_Uudai) <> "" Then View_BB_Huy2.Lbl_Tong_VAT10.Text = View_BB_Huy2.Lbl_Tong_VAT10.Text & Giam_Vat_Uudai
                            Khac10_Vat = 1 : nTotal = nTotal + 1
                        End If
                        Chuoi = Trim(nItem("TSuat").InnerText)
                        If Trim(Chuoi) = "8%" Then
                            Chuoi = Trim(nItem("ThTien").InnerText) : Chuoi = Replace(Chuoi, ".", ",") : Tong_TheoThueSuat = 0
                            If Chuoi <> "0" Then
                                Tong_TheoThueSuat = Double.Parse(Chuoi)
                                View_BB_Huy2.Txt_Tong_Truoc_VAT8.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            Chuoi = Trim(nItem("TThue").InnerText) : Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                Tong_TheoThueSuat = Tong_TheoThueSuat + Double.Parse(Chuoi)
                                View_BB_Huy2.Txt_Tong_VAT8.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            If Tong_TheoThueSuat <> 0 Then View_BB_Huy2.Txt_Tong_Sau_VAT_8.Text = FormatNumber(Tong_TheoThueSuat, FTien)
                            If Trim(Giam_Vat_Uudai) <> "" Then View_BB_Huy2.Lbl_Tong_VAT8.Text = View_BB_Huy2.Lbl_Tong_VAT8.Text & Giam_Vat_Uudai
                            ' Unlike the other groups, the 8% group also adds 24 to nDong_Tong
                            ' when it is present. This alone is enough to trigger the footer
                            ' re-layout.
                            nDong_Tong = nDong_Tong + 24 : Khac08_Vat = 1 : nTotal = nTotal + 1
                        End If
                    Next
                Catch ex As Exception : End Try

                'Tong tien thanh toan
                Try
                    tmpNode = XmlDoc.DocumentElement("DLHDon") : nMang = tmpNode.GetElementsByTagName("TToan")
                    For Each nItem In nMang
                        Try
                            Chuoi = Trim(nItem("TgTCThue").InnerText) : Chuoi = Replace(Chuoi, ".", ",")
                            ' Tong_ThanhTien holds the pre-tax total as a number, besides the
                            ' formatted text.
                            If Chuoi <> "0" Then Tong_ThanhTien = Double.Parse(Chuoi) : View_BB_Huy2.Txt_Tong_TienHang.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                        Catch ex As Exception : End Try
                        ' The total-VAT cell is filled only for template "1".
                        If Mau_Full_HD = "1" Then
                            Try
                                Chuoi = Trim(nItem("TgTThue").InnerText) : Chuoi = Replace(Chuoi, ".", ",")
                                If Chuoi <> "0" Then View_BB_Huy2.Txt_Tong_VAT.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            Catch ex As Exception : End Try
                        End If
                        Chuoi = Trim(nItem("TgTTTBSo").InnerText) : Chuoi = Replace(Chuoi, ".", ",")
                        If Chuoi <> "0" Then View_BB_Huy2.Txt_Tong_Cong_TT.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                        View_BB_Huy2.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(nItem("TgTTTBChu").InnerText))
                        'Giam Tru theo thong tu moi 
                        Try
                            Chuoi = Trim(nItem("TTCKTMai").InnerText)
                            ' The trade discount is shown only when it is not "0" and no
                            ' CHIETKHAU_TINHCHAT3 value above 0 was read. Tmp_Giam_TruTC = 1 then
                            ' keeps the discount row visible.
                            If Chuoi <> "0" And nLoai_DieuChinh <= 0 Then
                                Chuoi = Replace(Chuoi, ".", ",") : Tmp_TongTien = Double.Parse(Chuoi)
                                If nLoai_DieuChinh <= 0 Then
                                    View_BB_Huy2.Txt_Tien_GiamGia.Text = FormatNumber(Double.Parse(Chuoi), FTien) : View_BB_Huy2.Txt_Tien_Sau_GiamGia.Text = FormatNumber(Double.Parse(Chuoi), FTien) : Tmp_Giam_TruTC = 1
                                End If
                            End If
                        Catch ex As Exception : End Try
                    Next
                Catch ex As Exception : End Try

                'KCT
                If KCT = 0 Then View_BB_Huy2.XrRow_TienKhongVAT.Visible = False : nDong_Tong = nDong_Tong + 24
                ' Each absent tax group hides its row and adds 24 to nDong_Tong. So a positive
                ' nDong_Tong means at least one row was hidden or an 8% group exists.
                If Khac01_Vat = 0 Then View_BB_Huy2.XrRow_VAT0.Visible = False : nDong_Tong = nDong_Tong + 24
                If Khac05_Vat = 0 Then View_BB_Huy2.XrRow_VAT5.Visible = False : nDong_Tong = nDong_Tong + 24
                If Khac10_Vat = 0 Then View_BB_Huy2.XrRow_VAT10.Visible = False : nDong_Tong = nDong_Tong + 24
                If KKKNT = 0 Then View_BB_Huy2.XrRow_VAT_KKKNT.Visible = False : nDong_Tong = nDong_Tong + 24
                ' The discount row is hidden when no discount was set or when the template is "2",
                ' even if a discount amount was read.
                If Tmp_Giam_TruTC = 0 Or Mau_Full_HD = "2" Then View_BB_Huy2.XrRow_TienGiamGia.Visible = False : nDong_Tong = nDong_Tong + 24
                Try
                    If Khac08_Vat = 0 Then View_BB_Huy2.XrRow_VAT8.Visible = False : nDong_Tong = nDong_Tong + 24
                Catch ex As Exception : End Try
                ' When nDong_Tong is positive, the amount-in-words table is moved directly under
                ' the totals table. The group footer height is then set to the sum of both tables'
                ' heights, so hidden rows leave no gap.
                If nDong_Tong > 0 Then View_BB_Huy2.XrTable_TienBangChu.TopF = View_BB_Huy2.XrTable_TongTien.TopF + View_BB_Huy2.XrTable_TongTien.HeightF : View_BB_Huy2.GroupFooter1.HeightF = View_BB_Huy2.XrTable_TongTien.HeightF + View_BB_Huy2.XrTable_TienBangChu.HeightF

                Dim IndexCKS As Integer = 0, Check As Integer = 0, boolCheck As Boolean = False, Tmp_NgayKy As String = ""
                ' The signature blocks are processed only when Is_ChuKySo_HopLe is True. Otherwise
                ' the report's default signature controls stay as they are.
                If Is_ChuKySo_HopLe = True Then
                    Try
                        tmpNode = XmlDoc.DocumentElement("DSCKS") : nMang = tmpNode.GetElementsByTagName("SignatureProperty")
                        View_BB_Huy2.Txt_Sign.Visible = False : View_BB_Huy2.Img_Sign.Visible = False
                        View_BB_Huy2.Txt_Sign_KH.Visible = False : View_BB_Huy2.Img_Sign_KH.Visible = False
                        For Each Tmp1 As XmlNode In nMang
                            Try
                                ' All four signature controls are hidden first. They are shown
                                ' again only for a seller (NBan_TimeStamp) or buyer
                                ' (NMua_TimeStamp) SignatureProperty that has a readable
                                ' SigningTime.
                                If Tmp1.Attributes("Id").InnerText = "NBan_TimeStamp" Then
                                    Chuoi = "Ký bởi : " & View_BB_Huy2.TEN_CONGTY.Text & vbCrLf : Tmp_NgayKy = Replace(Trim(Tmp1("SigningTime").InnerText), "T", " ")
                                    ' SigningTime has its "T" replaced by a space. With GIOKY = 0,
                                    ' the date is shown as dd/MM/yyyy followed by the last 9
                                    ' characters (" hh:mm:ss"). Any other GIOKY value shows the
                                    ' date only.
                                    If GIOKY = 0 Then
                                        Tmp_NgayKy = (DateAndTime.Day(Tmp_NgayKy).ToString("00") & "/" & Month(Tmp_NgayKy).ToString("00") & "/" & Year(Tmp_NgayKy).ToString("0000") & Strings.Right(Tmp_NgayKy, 9))
                                    Else
                                        Tmp_NgayKy = (DateAndTime.Day(Tmp_NgayKy).ToString("00") & "/" & Month(Tmp_NgayKy).ToString("00") & "/" & Year(Tmp_NgayKy).ToString("0000"))
                                    End If
                                    Chuoi = Chuoi & "Ký ngày : " & Tmp_NgayKy
                                    View_BB_Huy2.Txt_Sign.Text = Chuoi : View_BB_Huy2.Txt_Sign.Visible = True : View_BB_Huy2.Img_Sign.Visible = True : Is_ChuKySo = True
                                Else
                                    If Tmp1.Attributes("Id").InnerText = "NMua_TimeStamp" Then
                                        Chuoi = "Ký bởi : " & View_BB_Huy2.TEN_KHACHHANG.Text & vbCrLf : Tmp_NgayKy = Replace(Trim(Tmp1("SigningTime").InnerText), "T", " ")
                                        If GIOKY = 0 Then
                                            Tmp_NgayKy = (DateAndTime.Day(Tmp_NgayKy).ToString("00") & "/" & Month(Tmp_NgayKy).ToString("00") & "/" & Year(Tmp_NgayKy).ToString("0000") & Strings.Right(Tmp_NgayKy, 9))
                                        Else
                                            Tmp_NgayKy = (DateAndTime.Day(Tmp_NgayKy).ToString("00") & "/" & Month(Tmp_NgayKy).ToString("00") & "/" & Year(Tmp_NgayKy).ToString("0000"))
                                        End If
                                        Chuoi = Chuoi & "Ký ngày : " & Tmp_NgayKy
                                        View_BB_Huy2.Txt_Sign_KH.Text = Chuoi : Is_ChuKySo = True : View_BB_Huy2.Txt_Sign_KH.Visible = True : View_BB_Huy2.Img_Sign_KH.Visible = True
                                    End If
                                End If
                            Catch ex As Exception : End Try
                        Next
                    Catch ex As Exception : End Try
                    Try
                        tmpNode = XmlDoc.DocumentElement("DSCKS")
                        ' Each certificate is matched to a party by searching its subject name for
                        ' a tax code. The buyer is checked first.
                        nMang = tmpNode.GetElementsByTagName("X509Data") : Check = 0
                        For Each nTmp In nMang
                            Try
                                Chuoi = Trim(nTmp("X509SubjectName").InnerText)
                                ' The non-empty check is needed because InStr with an empty search
                                ' string returns a non-zero result. Without it, an empty buyer tax
                                ' code would match every certificate.
                                If InStr(Chuoi, View_BB_Huy2.MST_KHACHHANG.Text) <> 0 And Trim(View_BB_Huy2.MST_KHACHHANG.Text) <> "" Then
                                    View_BB_Huy2.Lbl_Key_CKSo_KH.Text = Trim(nTmp("X509Certificate").InnerText)
                                Else
                                    If InStr(Chuoi, View_BB_Huy2.MST_CONGTY.Text) <> 0 Then View_BB_Huy2.Lbl_Key_CKSo_CTy.Text = Trim(nTmp("X509Certificate").InnerText)
                                End If
                            Catch ex As Exception : End Try
                        Next
                    Catch ex As Exception : End Try
                End If

                Dim T1 As String = "", Gia_Tri_N As Double = 0, Tmp_Thue As Double = 0.0
                Try
                    Try
                        ' Each HHDVu element becomes one row in the DM_HANGHOA table. STT, unit,
                        ' discount and tax rate are optional. A missing MHHDVu, THHDVu, DGia,
                        ' SLuong or ThTien ends the whole loop, and the rows added so far are
                        ' kept.
                        nMang = XmlDoc.GetElementsByTagName("HHDVu")
                        For Each YN In nMang
                            Dr = Ds1.NewRow
                            Try : Dr("STT") = Trim(YN("STT").InnerText) : Catch ex As Exception : Dr("STT") = "" : End Try
                            Dr("COL_MA_VT") = Convert_XMLData_Text(Trim(YN("MHHDVu").InnerText)) : Dr("COL_TEN_VT") = Convert_XMLData_Text(Trim(YN("THHDVu").InnerText))
                            Try : Dr("COL_DV_TINH") = Convert_XMLData_Text(Trim(YN("DVTinh").InnerText)) : Catch ex As Exception : Dr("COL_DV_TINH") = "" : End Try
                            Chuoi = Trim(YN("DGia").InnerText)
                            ' Unit price and quantity use the FGia and FLuong decimal places from
                            ' TTin. A literal "0" is shown as an empty cell.
                            If Chuoi <> "0" Then Chuoi = Replace(Chuoi, ".", ",") : Dr("COL_DON_GIA") = FormatNumber(Double.Parse(Chuoi), FGia) Else Dr("COL_DON_GIA") = ""
                            Chuoi = Trim(YN("SLuong").InnerText)
                            If Chuoi <> "0" Then Chuoi = Replace(Chuoi, ".", ",") : Dr("COL_SO_LUONG") = FormatNumber(Double.Parse(Chuoi), FLuong) Else Dr("COL_SO_LUONG") = ""
                            Gia_Tri_N = 0
                            Chuoi = Trim(YN("ThTien").InnerText)
                            ' Gia_Tri_N keeps the line amount after rounding to FTien places. The
                            ' tax below is computed from this rounded value.
                            If Chuoi <> "0" Then Chuoi = Replace(Chuoi, ".", ",") : Dr("COL_THANH_TIEN") = FormatNumber(Double.Parse(Chuoi), FTien) : Gia_Tri_N = FormatNumber(Double.Parse(Chuoi), FTien) Else Dr("COL_THANH_TIEN") = ""
                            Try
                                Chuoi = Trim(YN("STCKhau").InnerText) : If Chuoi <> "0" Then Chuoi = Replace(Chuoi, ".", ",") : Dr("COL_TIEN_GG") = FormatNumber(Double.Parse(Chuoi), FTien) Else Dr("COL_TIEN_GG") = ""
                            Catch ex As Exception : Dr("COL_TIEN_GG") = "" : End Try
                            T1 = "" : Tmp_Thue = 0
                            Try
                                T1 = Trim(YN("TSuat").InnerText) : Dr("COL_THUE_SUAT") = T1
                                ' The rate text is stored as given. A copy with the "KHAC:" prefix
                                ' and "%" removed is used for the calculation, so "10%" becomes
                                ' "10" and "KHAC:5.5%" becomes "5.5".
                                T1 = Replace(T1, "KHAC:", "") : T1 = Replace(T1, "%", "")
                                If T1 = "KCT" Or T1 = "KKKNT" Then
                                    Dr("COL_TIEN_THUE") = ""
                                Else
                                    ' Line tax is amount × rate / 100. For example, 1,000,000 at
                                    ' "10" gives 100,000. An unparsable rate lands in the Catch,
                                    ' which blanks both tax cells and leaves Tmp_Thue at 0.
                                    Tmp_Thue = (Gia_Tri_N * Double.Parse(Replace(T1, ".", ","))) / 100
                                    If Tmp_Thue <> 0 Then Dr("COL_TIEN_THUE") = FormatNumber(Tmp_Thue, FTien) Else Dr("COL_TIEN_THUE") = ""
                                End If
                            Catch ex As Exception : Dr("COL_THUE_SUAT") = "" : Dr("COL_TIEN_THUE") = "" : End Try
                            ' The line total is amount plus computed tax, for example 1,000,000 +
                            ' 100,000 = 1,100,000. With no tax, it equals the amount.
                            If Gia_Tri_N + Tmp_Thue <> 0 Then Dr("COL_THANHTIEN_VAT") = FormatNumber(Gia_Tri_N + Tmp_Thue, FTien) Else Dr("COL_THANHTIEN_VAT") = ""
                            Ds1.Rows.Add(Dr)
                        Next
                    Catch ex As Exception : End Try
                Catch ex As Exception : MsgBox("Biên bản hủy không hợp lệ.", vbInformation + vbOKOnly, TieuDe_ElroRexPro) : GoTo Thoat : End Try
            Catch ex As Exception : MsgBox("Biên bản hủy không hợp lệ.", vbInformation + vbOKOnly, TieuDe_ElroRexPro) : GoTo Thoat : End Try
            ' This point is reached only when all required sections parsed. The report receives
            ' the source file and the Pin value before binding and document generation.
            View_BB_Huy2.ThamSo(File_XML, Pin)
            View_BB_Huy2.DataSource = Ds1 : View_BB_Huy2.DataMember = "DM_HANGHOA" : View_BB_Huy2.ShowPreviewMarginLines = True
            View_BB_Huy2.Txt_Tongtrang.Visible = True : View_BB_Huy2.Lbl_SoTrang.Visible = True
            ' The preview control is attached to the report's printing system before
            ' CreateDocument, so the generated pages appear in PrintControl1.
            PrintControl1.PrintingSystem = View_BB_Huy2.PrintingSystem : View_BB_Huy2.CreateDocument()
            ' The PDF name is derived from the source name by replacing the eight-digit invoice
            ' number plus extension, case-insensitively. For example, So_HD "123" turns
            ' "00000123.XML" or "00000123.ACP" into "BB_00000123.PDF".
            FileName_BB = File_XML : FileName_BB = Replace(FileName_BB, Val(So_HD).ToString("00000000") & ".ACP", "BB_" & Val(So_HD).ToString("00000000") & ".PDF", 1, -1, CompareMethod.Text)
            FileName_BB = Replace(FileName_BB, Val(So_HD).ToString("00000000") & ".XML", "BB_" & Val(So_HD).ToString("00000000") & ".PDF", 1, -1, CompareMethod.Text)
            ' If neither replacement matched, the name would equal the source file. The fallback
            ' then places "BB_" plus the number plus ".PDF" in the source file's folder.
            If String.Equals(FileName_BB, File_XML, StringComparison.OrdinalIgnoreCase) Then FileName_BB = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(File_XML), "BB_" & Val(So_HD).ToString("00000000") & ".PDF")
            ' The online copy path is the PATH URL up to and including its last "/", plus the PDF
            ' file name. If PATH was empty, InStrRev returns 0 and File_BB_Online is just the file
            ' name.
            File_BienBan_Hoadon = FileName_BB : File_BB_Online = Strings.Left(Path_FTP_Online, InStrRev(Path_FTP_Online, "/")) & System.IO.Path.GetFileName(FileName_BB)
            Create_Dir(File_BienBan_Hoadon)
            ' For Pin 100 or 101, the report is written to the derived FileName_BB. For Pin 2, it
            ' goes to the caller-supplied File_PDF_BB instead.
            If Pin = 100 Or Pin = 101 Then
                Try
                    ' Any existing file is deleted first. Failures in the delete or the export are
                    ' reported with a message.
                    If Dir(FileName_BB) <> "" Then Kill(FileName_BB)
                    View_BB_Huy2.ExportToPdf(FileName_BB)
                Catch ex As Exception : MsgBox(ex.Message, vbInformation + vbOKOnly, TieuDe_ElroRexPro) : End Try
            Else
                ' Printing goes directly to the printer named in TenMayIn, without a file.
                If Pin = 1 Then
                    View_BB_Huy2.Print(TenMayIn)
                Else
                    ' Pin 2 deletes any existing target first and reports export errors with a
                    ' message, as the 100/101 branch does.
                    If Pin = 2 Then
                        Try
                            If Dir(File_PDF_BB) <> "" Then Kill(File_PDF_BB)
                            View_BB_Huy2.ExportToPdf(File_PDF_BB)
                        Catch ex As Exception : MsgBox(ex.Message, vbInformation + vbOKOnly, TieuDe_ElroRexPro) : End Try
                    End If
                End If
            End If
' Every parse failure jumps here, as does a completed run. The local table and row references are
' released in both cases.
Thoat:
            Ds1 = Nothing : Dr = Nothing
        Catch ex As Exception : MsgBox("Biên bản hủy không hợp lệ.", vbInformation + vbOKOnly, TieuDe_ElroRexPro) : Exit Sub : End Try
    End Sub


End Class
