' Turns one e-invoice XML file into a cancellation or replacement record report (View_BB_Huy),
' then exports it to PDF or prints it, depending on Pin. The XML is read section by section in a
' fixed order: seller, cancellation data, general invoice data, buyer, extra key/value fields,
' tax-rate summary, totals, signatures and finally line items, which go into a DataTable bound to
' the report. Several form-level fields carry state between these steps, such as Mau_Full_HD,
' FTien, FGia, FLuong, Water_Mark and Path_FTP_Online. The key/value section must therefore run
' before totals and items are formatted with FTien, FGia and FLuong. A failure in a required
' section shows a message and leaves before any output.
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports System.Data.OleDb
Imports System.Xml
Imports System.Security.Cryptography.Xml
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography
Imports System.Text
#Disable Warning
Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Pin selects the output. 100 or 101 exports to a PDF path derived from File_XML, 1 prints to
    ''' TenMayIn, and 2 exports to File_PDF_BB. Any other value builds the document and attaches it
    ''' to PrintControl1 without exporting or printing.
    ''' </summary>
    Sub Hien_BienBan_Huy(ByVal File_XML As String, ByVal Pin As Integer, ByVal File_PDF_BB As String)
        ' Declared outside the Try blocks because the invoice number (SHDon) stored here is still
        ' needed after parsing, to name the output PDF.
        Dim File_22_ACP_Dang1 As String = ""
        Try
            Dim Dleu As String = ""
            Dim Check_BB_Huy As Boolean = False
            ' The item rows built below must use this typed table's column names (STT, COL_MA_VT,
            ' COL_TEN_VT, …), because the report fields read them.
            Dim Dt_HangHoa As DataTable = New DataSet_HoaDon.DM_HANGHOADataTable
            Dt_HangHoa.Clear()
            ' -1 means the CHIETKHAU_TINHCHAT3 field was not found. A value of 0 or less shows the
            ' trade discount row, and 1 adds the discount back into the goods total instead.
            Dim ChietKhau_TinhChat3 As Integer = -1
            Dim TTCKTM_HangHoa As Double = 0, TgTien_HangHoa As Double = 0
            Dim File_PDF_Out As String
            Dim Tb_XML As XmlDocument
            Dim Hide_TienGiamGia As Integer

            Dim TSuat As String

            Dim N_Path As String
            Dim TagNode As XmlElement

            Dim Lap_BienBan As Boolean
            Dim TTin_BienBan As XmlNodeList
            Dim nsmgr As XmlNamespaceManager
            Dim AttributeName As String, AttributeValue As String
            Dim FNode As Object
            Dim FNode_NB, FNode_KH As XmlNode
            Dim XmlDocDate As String
            Dim DrNew As DataRow
            Dim Gia_tri As Double, Tien_VAT As Double
            Dim TTruong As String
            Dim DLieu_Nho As Object
            Dim Ngay_ThayThe As String
            Dim Hien_ChuKy As Boolean
            Dim i, j, K As Integer
            Dim Khong_Tien_VAT As Integer

            Try
                Tb_XML = New XmlDocument
                ' With no resolver, Load does not fetch external resources referenced by the XML,
                ' such as DTDs or external entities.
                Tb_XML.XmlResolver = Nothing
                Tb_XML.Load(File_XML)

                nsmgr = New XmlNamespaceManager(Tb_XML.NameTable)
                nsmgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")

                AttributeName = Tb_XML.DocumentElement.NamespaceURI

                N_Path = ""

                ' Lay thông tin bán hàng
                AttributeValue = ""
                Try
                    ' Item returns Nothing when DLHDon is missing, so the GetElementsByTagName
                    ' call throws. The catch below then reports an invalid seller section and
                    ' leaves.
                    TagNode = Tb_XML.DocumentElement.Item("DLHDon")
                    TTin_BienBan = TagNode.GetElementsByTagName("NBan")

                    ' Every NBan element under DLHDon is visited, so if there are several, the
                    ' last one's values stay on the report.
                    For Each FNode In TTin_BienBan
                        With View_BB_Huy
                            .TEN_CONGTY.Text = Convert_XMLData_Text(Trim(FNode.Item("Ten").InnerText)) 'Tên đơn vị
                            .MST_CONGTY.Text = Trim(FNode.Item("MST").InnerText) 'Mã số thuế
                            .DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(FNode.Item("DChi").InnerText)) 'Địa chỉ
                            ' Phone is optional: a missing SDThoai makes Item return Nothing, the
                            ' exception is swallowed, and the label keeps its design-time text.
                            Try
                                .TEL_CONGTY.Text = Trim(FNode.Item("SDThoai").InnerText) 'Số DT
                            Catch ex As Exception

                            End Try
                        End With
                    Next
                Catch ex As Exception
                    ' Reached when Ten, MST or DChi is missing, because those three lookups have
                    ' no inner handler.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try
                '
                ' Noi dung yeu cau sua hoac loi 
                '
                Ngay_ThayThe = ""
                Try
                    ' Searched across the whole document rather than under DLHDon. This section is
                    ' optional, and any error in it is swallowed silently.
                    TTin_BienBan = Tb_XML.GetElementsByTagName("HUY_HOADON78")
                    For Each FNode In TTin_BienBan
                        Dleu = Trim(FNode.Item("LYDO_HUY").InnerText)
                        If Trim(Dleu) <> "" Then
                            ' Drops the "delete reason" and "cancel reason" prefixes so the label
                            ' shows only the reason itself.
                            Dleu = Replace(Dleu, "Lý do xóa :", "")
                            Dleu = Replace(Dleu, "Lý do hủy :", "")
                            With View_BB_Huy
                                Try
                                    Ngay_ThayThe = ""
                                    ' Replacement case: the reason text names the replacing
                                    ' invoice. InStr returns the 1-based position of ", NGÀY ",
                                    ' and adding 7 (the length of ", ngày ") lands on the first
                                    ' character after it. Mid then takes the 10-character
                                    ' dd/MM/yyyy date. If the marker is absent, InStr gives 0 and
                                    ' Mid starts at position 7.
                                    If InStr(Dleu, "Hóa đơn bị thay thế bởi hóa đơn : Mẫu số") <> 0 Then
                                        Ngay_ThayThe = Mid(UCase(Dleu), InStr(UCase(Dleu), UCase(", ngày ")) + 7, 10)
                                        .Lbl_Ten_BienBan.Text = "BIÊN BẢN HÓA ĐƠN BỊ THAY THẾ"
                                    End If
                                Catch ex As Exception

                                End Try
                                ' The full cleaned reason is shown, whether the record is a
                                ' replacement or a plain cancellation.
                                .Lbl_Title_ThayTheHD.Text = Dleu
                                .Lbl_Title_ThayTheHD.Visible = True
                            End With
                        End If
                        'Lay so bien ban huy
                        Dleu = Trim(FNode.Item("SO_BIENBAN_HUY").InnerText)
                        If Trim(Dleu) <> "" Then
                            ' Example: SO_BIENBAN_HUY "12" gives "Số 12/BBTHHĐ". A missing
                            ' SO_BIENBAN_HUY throws, which ends this whole section through the
                            ' silent catch below.
                            View_BB_Huy.Txt_So_BienBan.Text = "Số " + Dleu + "/BBTHHĐ"
                        End If

                    Next
                Catch ex As Exception

                End Try
                ' Thong tin hoa don
                Try
                    TagNode = Tb_XML.DocumentElement.Item("DLHDon")
                    TTin_BienBan = TagNode.GetElementsByTagName("TTChung")
                    K = 0
                    For Each FNode In TTin_BienBan
                        ' Mau_Full_HD, KyHieu_Full_HD and So_HD are form-level fields. The
                        ' watermark path and the total-VAT and goods-row logic further down read
                        ' Mau_Full_HD and KyHieu_Full_HD.
                        Mau_Full_HD = Trim(FNode.Item("KHMSHDon").InnerText)
                        KyHieu_Full_HD = Trim(FNode.Item("KHHDon").InnerText)
                        File_22_ACP_Dang1 = Trim(FNode.Item("SHDon").InnerText)
                        So_HD = File_22_ACP_Dang1

                        ' Val(...).ToString("00000000") pads the number to eight digits, so "123"
                        ' becomes "00000123". A non-numeric SHDon gives 0, which becomes
                        ' "00000000". The same padding is used later to name the PDF.
                        View_BB_Huy.Txt_HoaDon_Huy.Text = "1. Hoá đơn bị huỷ - " + "Mẫu số: " + Mau_Full_HD + " - Ký hiệu: " + KyHieu_Full_HD + " - Số : " + Val(File_22_ACP_Dang1).ToString("00000000") + " - Phát hành: "

                        Dleu = Trim(FNode.Item("NLap").InnerText)
                        ' NLap is converted by Day/Month/Year and rebuilt as dd/MM/yyyy. That text
                        ' goes to TenNghiQuyet_GiamThue_HKD and is also used for the record date
                        ' and the issue date below.
                        TenNghiQuyet_GiamThue_HKD(DateAndTime.Day(Dleu).ToString("00") + "/" + Month(Dleu).ToString("00") + "/" + Year(Dleu).ToString("0000"))
                        View_BB_Huy.Txt_NgayHuy.Text = "Hôm nay, ngày " + DateAndTime.Day(Dleu).ToString("00") + "/" + Month(Dleu).ToString("00") + "/" + Year(Dleu).ToString("0000") + " chúng tôi gồm có:"

                        View_BB_Huy.Txt_HoaDon_Huy.Text = View_BB_Huy.Txt_HoaDon_Huy.Text + DateAndTime.Day(Dleu).ToString("00") + "/" + Month(Dleu).ToString("00") + "/" + Year(Dleu).ToString("0000")

                        ' DateDiff counts days from a fixed cutoff to the invoice date. Both
                        ' strings are converted to dates by VB's culture-dependent conversion.
                        ' Only invoices strictly after the cutoff (K > 0) get the replacement
                        ' legal-basis texts. Otherwise the report's design-time texts stay.
                        K = DateDiff("D", "01/07/2025", DateAndTime.Day(Dleu).ToString("00") + "/" + Month(Dleu).ToString("00") + "/" + Year(Dleu).ToString("0000"))
                        If K > 0 Then

                            View_BB_Huy.Txt_NghiDinh.Text = "Căn cứ Nghị định số 70/2025/NĐ-CP ngày 20 tháng 03 năm 2025 của Chính phủ quy định về hóa đơn, chứng từ;"
                            View_BB_Huy.Txt_ThongTu.Text = "Căn cứ Thông tư số 32/2025/TT-BTC ngày 31 tháng 5 năm 2025 của Bộ Tài chính hướng dẫn thực hiện một số điều của Luật Quản lý thuế ngày 13 tháng 6 năm 2019, Nghị định số 123/2020/NĐ-CP ngày 19 tháng 10 năm 2020 của Chính phủ quy định về hóa đơn, chứng từ;"

                        End If
                        Try
                            ' Currency is optional. For anything other than "VND", the exchange
                            ' rate row is made visible and filled.
                            View_BB_Huy.Txt_DV_TIENTE.Text = Trim(FNode.Item("DVTTe").InnerText) 'Đơn vị tiền tệ
                            If View_BB_Huy.Txt_DV_TIENTE.Text <> "VND" Then
                                Try
                                    Dleu = Trim(FNode.Item("TGia").InnerText) 'Tỷ giá
                                    ' Swapping "." for "," lets Double.Parse read the XML decimal
                                    ' point under a culture that uses a comma for decimals; for
                                    ' example "23500.5" becomes "23500,5". The same swap is done
                                    ' before every Double.Parse below.
                                    Dleu = Replace(Dleu, ".", ",")
                                    View_BB_Huy.Lbl_TyGia.Visible = True
                                    View_BB_Huy.Txt_TyGia.Visible = True
                                    View_BB_Huy.Txt_TyGia.Text = FormatNumber(Double.Parse(Dleu), FTien) + " VND/" + View_BB_Huy.Txt_DV_TIENTE.Text
                                    Try
                                        ' A whole-number rate is shown again with no decimals,
                                        ' replacing the FTien-decimal text set just above. A parse
                                        ' failure here keeps that earlier text.
                                        If Dleu = Math.Round(Double.Parse(Dleu), 0) Then
                                            View_BB_Huy.Txt_TyGia.Text = FormatNumber(Double.Parse(Dleu), 0) + " VND/" + View_BB_Huy.Txt_DV_TIENTE.Text
                                        End If
                                    Catch ex As Exception

                                    End Try
                                Catch ex As Exception

                                End Try
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception
                    ' Any failure in TTChung, such as a missing KHMSHDon, KHHDon, SHDon or NLap,
                    ' ends the method with this message.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try
                ' Thong tin nguoi mua
                Try
                    TagNode = Tb_XML.DocumentElement.Item("DLHDon")
                    TTin_BienBan = TagNode.GetElementsByTagName("NMua")

                    ' Each buyer field is optional and falls back to an empty string. Exit For
                    ' limits the loop to the first NMua element.
                    For Each FNode In TTin_BienBan
                        With View_BB_Huy
                            Try
                                .TEN_KHACHHANG.Text = Convert_XMLData_Text(Trim(FNode.Item("Ten").InnerText)) 'Tên đơn vị
                            Catch ex As Exception
                                .TEN_KHACHHANG.Text = ""
                            End Try
                            Try
                                .MST_KHACHHANG.Text = Trim(FNode.Item("MST").InnerText) 'Mã số thuế
                            Catch ex As Exception
                                .MST_KHACHHANG.Text = ""
                            End Try
                            Try
                                .DIACHI_KHACHHANG.Text = Convert_XMLData_Text(Trim(FNode.Item("DChi").InnerText)) 'Địa chỉ
                            Catch ex As Exception
                                .DIACHI_KHACHHANG.Text = ""
                            End Try
                            Try
                                .TEL_KHACHHANG.Text = Trim(FNode.Item("SDThoai").InnerText) 'Số DT
                            Catch ex As Exception
                                .TEL_KHACHHANG.Text = ""
                            End Try
                            Exit For
                        End With
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try
                '
                ' Gan anh nen
                '
                Water_Mark = My.Application.Info.DirectoryPath + "\Rep_Form\SO_BAOCAO_DIENTU\" + View_BB_Huy.MST_CONGTY.Text + "\HOADON_DIENTU\" + Mau_Full_HD + "\" + Replace(KyHieu_Full_HD, "/", "_") + "\Water_Mark.png"

                Lap_BienBan = False
                ' The result of Nam_Trong_ThuMuc gates the folder creation, the FTP download and
                ' the image load below.
                Dim Water_Mark_TrongThuMuc As Boolean = Nam_Trong_ThuMuc(Water_Mark, My.Application.Info.DirectoryPath + "\Rep_Form\SO_BAOCAO_DIENTU\")
                If Water_Mark_TrongThuMuc Then Create_Dir(Water_Mark)
                Dim Water_Mark_DaNap As Boolean = False
                ' Both are cleared so values from a previously shown invoice do not carry over.
                ' Path_FTP_Online is read again when building File_BB_Online.
                Path_FTP_Online = ""
                WATER_MARK_Online = ""
                Try
                    TagNode = Tb_XML.DocumentElement.Item("DLHDon")
                    TTin_BienBan = TagNode.GetElementsByTagName("TTin")

                    ' Each TTin node is one key/value pair (TTruong/DLieu). Every node is checked
                    ' against every known key, so the order of the nodes does not matter except
                    ' for the watermark steps.
                    For Each FNode In TTin_BienBan
                        '   Lay thong tin can thiet cua HD
                        TTruong = Trim(FNode.Item("TTruong").InnerText)
                        If Trim(TTruong) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(FNode.Item("DLieu").InnerText))
                            If Trim(LogoPath_Online) <> "" Then
                                LogoPath_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" + FTP_SERVER_HD + "/" + LogoPath_Online
                                End If
                            End If
                        End If
                        TTruong = Trim(FNode.Item("TTruong").InnerText)
                        If Trim(TTruong) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(FNode.Item("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" + FTP_SERVER_HD + "/" + WATER_MARK_Online
                                End If
                            End If
                        End If

                        TTruong = Trim(FNode.Item("TTruong").InnerText)
                        If Trim(TTruong) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(FNode.Item("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" + FTP_SERVER_HD + "/" + Path_FTP_Online
                                End If
                            End If
                        End If

                        ' A download is tried only when the local watermark file is absent, an
                        ' online path and an FTP login are set, and the URL points at
                        ' FTP_SERVER_HD. There are at most two attempts, and Lap_BienBan holds the
                        ' success flag. Since this runs on every TTin node, a file that already
                        ' exists stops further downloads because Dir no longer returns "".
                        If Water_Mark_TrongThuMuc AndAlso Dir(Water_Mark) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" AndAlso UCase(WATER_MARK_Online).StartsWith(UCase("Ftp://" + FTP_SERVER_HD + "/")) Then
                            ' Wait cursor plus DoEvents lets the form repaint before the blocking
                            ' download starts.
                            Cursor = Cursors.WaitCursor
                            Application.DoEvents()
                            Try
                                For i = 1 To 2
                                    Lap_BienBan = FTP_DowndloadFile(Water_Mark, (WATER_MARK_Online), DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                    If Lap_BienBan = True Then Exit For
                                Next
                            Catch ex As Exception

                            End Try
                            Cursor = Cursors.Default
                        End If
                        If Trim(WATER_MARK_Online) <> "" Then
                            ' Water_Mark_DaNap makes the image load at most once across the loop.
                            ' Image.FromFile keeps the file open while the image is in use.
                            If Water_Mark_TrongThuMuc AndAlso Not Water_Mark_DaNap AndAlso Dir(Water_Mark) <> "" Then
                                Water_Mark_DaNap = True
                                File_Anh_Nen = Water_Mark
                                View_BB_Huy.Watermark.Image = Image.FromFile(Water_Mark)
                                View_BB_Huy.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                                View_BB_Huy.Watermark.ImageTransparency = 0
                            End If
                        Else
                            ' Runs for nodes seen before any WATER_MARK value is found. If none is
                            ' ever found, the report has no watermark.
                            View_BB_Huy.Watermark.Image = Nothing
                        End If
                        Try
                            TTruong = Trim(FNode.Item("TTruong").InnerText)
                            ' FGia, FLuong and FTien are the decimal-place counts that
                            ' FormatNumber uses for prices, quantities and amounts in the totals
                            ' and item sections below.
                            If Trim(TTruong) = "FGIA" Then FGia = Trim(FNode.Item("DLieu").InnerText)
                            TTruong = Trim(FNode.Item("TTruong").InnerText)
                            If Trim(TTruong) = "FLUONG" Then FLuong = Trim(FNode.Item("DLieu").InnerText)
                            TTruong = Trim(FNode.Item("TTruong").InnerText)
                            If Trim(TTruong) = "FTIEN" Then FTien = Trim(FNode.Item("DLieu").InnerText)
                        Catch ex As Exception

                        End Try
                        Try
                            TTruong = Trim(FNode.Item("TTruong").InnerText)
                            ' A DVTTe key here overrides the currency read from TTChung. Likewise
                            ' NMua_DChi below overrides the buyer address, without passing through
                            ' Convert_XMLData_Text.
                            If Trim(TTruong) = "DVTTe" Then View_BB_Huy.Txt_DV_TIENTE.Text = Trim(FNode.Item("DLieu").InnerText)
                        Catch ex As Exception

                        End Try
                        Try
                            TTruong = Trim(FNode.Item("TTruong").InnerText)
                            If Trim(TTruong) = "NMua_DChi" Then View_BB_Huy.DIACHI_KHACHHANG.Text = Trim(FNode.Item("DLieu").InnerText)
                        Catch ex As Exception

                        End Try
                        Try
                            TTruong = Trim(FNode.Item("TTruong").InnerText)
                            If Trim(TTruong) = "CHIETKHAU_TINHCHAT3" Then
                                ' Val turns non-numeric text into 0, so such a value behaves like
                                ' "show the discount row".
                                ChietKhau_TinhChat3 = CInt(Val(Trim(FNode.Item("DLieu").InnerText)))
                            End If
                        Catch ex As Exception

                        End Try

                    Next
                Catch ex As Exception

                End Try

                ' 
                ' Thong tin thanh tien
                '
                Khong_Tien_VAT = 0
                ' Each Dem_ flag marks whether a tax-rate group appeared, and its row is shown
                ' only if it did. Tong_Thue_So_Khoan counts the groups. H_xrTable gains 24 for
                ' each row hidden, and is only tested for being above zero.
                Dim Dem_VAT0 As Integer = 0
                Dim Dem_VAT5 As Integer = 0
                Dim Dem_VAT10 As Integer = 0
                Dim Dem_VATKhac As Integer = 0
                Hide_TienGiamGia = 0
                Dim Tong_Thue_So_Khoan As Integer = 0
                Dim H_xrTable As Integer = 0
                Try
                    TagNode = Tb_XML.DocumentElement.Item("DLHDon")
                    TTin_BienBan = TagNode.GetElementsByTagName("LTSuat")
                    For Each FNode In TTin_BienBan
                        'Dem tong so thue suat
                        TSuat = Trim(FNode.Item("TSuat").InnerText)
                        ' A "KCT" rate keeps the non-VAT row visible and counts as one group.
                        If Trim(TSuat) = "KCT" Then
                            Khong_Tien_VAT = 1
                            Tong_Thue_So_Khoan = Tong_Thue_So_Khoan + 1
                        End If
                        'Dem thue suat 0%
                        TSuat = Trim(FNode.Item("TSuat").InnerText)
                        If Trim(TSuat) = "0%" Then
                            TSuat = Trim(FNode.Item("TThue").InnerText)
                            TSuat = Replace(TSuat, ".", ",")
                            ' A TThue of exactly "0" leaves the amount cell with its design-time
                            ' text.
                            If TSuat <> "0" Then View_BB_Huy.Txt_Tong_VAT0.Text = FormatNumber(Double.Parse(TSuat), FTien)
                            Dem_VAT0 = 1
                            Tong_Thue_So_Khoan = Tong_Thue_So_Khoan + 1
                        End If
                        'Add 5% vao Danh sach
                        TSuat = Trim(FNode.Item("TSuat").InnerText)
                        If Trim(TSuat) = "5%" Then
                            TSuat = Trim(FNode.Item("TThue").InnerText)
                            TSuat = Replace(TSuat, ".", ",")
                            If TSuat <> "0" Then View_BB_Huy.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(TSuat), FTien)
                            ' Giam_Vat_Uudai is appended to the 5% and 10% labels when it is set.
                            If Trim(Giam_Vat_Uudai) <> "" Then View_BB_Huy.Lbl_Tong_VAT5.Text = View_BB_Huy.Lbl_Tong_VAT5.Text + Giam_Vat_Uudai
                            Dem_VAT5 = 1
                            Tong_Thue_So_Khoan = Tong_Thue_So_Khoan + 1
                        End If
                        'Add 10% vao Danh sach
                        If Trim(TSuat) = "10%" Then
                            TSuat = Trim(FNode.Item("TThue").InnerText)
                            TSuat = Replace(TSuat, ".", ",")
                            If TSuat <> "0" Then View_BB_Huy.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(TSuat), FTien)
                            If Trim(Giam_Vat_Uudai) <> "" Then View_BB_Huy.Lbl_Tong_VAT10.Text = View_BB_Huy.Lbl_Tong_VAT10.Text + Giam_Vat_Uudai
                            Dem_VAT10 = 1
                            Tong_Thue_So_Khoan = Tong_Thue_So_Khoan + 1
                        End If
                        If Trim(TSuat) = "8%" Then
                            TSuat = Trim(FNode.Item("TThue").InnerText)
                            TSuat = Replace(TSuat, ".", ",")
                            If TSuat <> "0" Then View_BB_Huy.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(TSuat), FTien)
                            ' 8% shares the 10% row, which is relabelled for it.
                            View_BB_Huy.Lbl_Tong_VAT10.Text = "Tiền thuế GTGT 8%"
                            Dem_VAT10 = 1
                            Tong_Thue_So_Khoan = Tong_Thue_So_Khoan + 1
                        End If
                        ' Other rates arrive as "KHAC:" followed by the rate, such as "KHAC:3.5%",
                        ' and fill the separate "other" row.
                        If Strings.Left(Trim(TSuat), 5) = "KHAC:" Then
                            TSuat = Trim(FNode.Item("TThue").InnerText)
                            TSuat = Replace(TSuat, ".", ",")
                            If TSuat <> "0" Then View_BB_Huy.Txt_Tong_VATKhac.Text = FormatNumber(Double.Parse(TSuat), FTien)
                            Dem_VATKhac = 1
                            Tong_Thue_So_Khoan = Tong_Thue_So_Khoan + 1
                        End If
                    Next
                Catch ex As Exception

                End Try

                ' Tong tien
                '
                Try
                    TagNode = Tb_XML.DocumentElement.Item("DLHDon")
                    TTin_BienBan = TagNode.GetElementsByTagName("TToan")
                    For Each FNode In TTin_BienBan
                        Try
                            'Tong tien hang
                            Dleu = Trim(FNode.Item("TgTCThue").InnerText)
                            Dleu = Replace(Dleu, ".", ",")
                            If Dleu <> "0" Then

                                TgTien_HangHoa = Double.Parse(Dleu)
                                View_BB_Huy.Txt_Tong_TienHang.Text = FormatNumber(Double.Parse(Dleu), FTien)
                            End If
                        Catch ex As Exception

                        End Try

                        ' The total VAT amount is filled only when Mau_Full_HD is "1".
                        If Mau_Full_HD = "1" Then
                            Try
                                Dleu = Trim(FNode.Item("TgTThue").InnerText)
                                Dleu = Replace(Dleu, ".", ",")
                                If Dleu <> "0" Then View_BB_Huy.Txt_Tong_VAT.Text = FormatNumber(Double.Parse(Dleu), FTien)
                            Catch ex As Exception

                            End Try
                        End If

                        ' TgTTTBSo has no inner handler. If it is missing, the rest of TToan,
                        ' including the discount and the add-back, is skipped.
                        Dleu = Trim(FNode.Item("TgTTTBSo").InnerText)
                        Dleu = Replace(Dleu, ".", ",")
                        If Dleu <> "0" Then View_BB_Huy.Txt_Tong_Cong_TT.Text = FormatNumber(Double.Parse(Dleu), FTien)
                        '
                        View_BB_Huy.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(FNode.Item("TgTTTBChu").InnerText)) 'Bang chữ
                        Try
                            ' The trade discount is always kept in TTCKTM_HangHoa. It is shown,
                            ' and its row kept visible through Hide_TienGiamGia = 1, only when
                            ' ChietKhau_TinhChat3 is 0 or less.
                            Dleu = Trim(FNode.Item("TTCKTMai").InnerText)
                            If Dleu <> "0" Then
                                Dleu = Replace(Dleu, ".", ",")
                                TTCKTM_HangHoa = Double.Parse(Dleu)
                                If ChietKhau_TinhChat3 <= 0 Then
                                    View_BB_Huy.Txt_Tien_GiamGia.Text = FormatNumber(Double.Parse(Dleu), FTien)
                                    Hide_TienGiamGia = 1
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                    '
                    ' Neu tien giam doi
                    If ChietKhau_TinhChat3 = 1 Then
                        ' Example: TgTCThue 900,000 and TTCKTMai 100,000 show a goods total of
                        ' 1,000,000.
                        View_BB_Huy.Txt_Tong_TienHang.Text = FormatNumber(TgTien_HangHoa + TTCKTM_HangHoa, FTien)
                    End If

                Catch ex As Exception

                End Try
                ' Each hidden totals row below adds 24 to H_xrTable. Any hidden row triggers the
                ' layout adjustment further down.
                If Hide_TienGiamGia = 0 Then
                    View_BB_Huy.XrRow_TienGiamGia.Visible = False
                    H_xrTable = H_xrTable + 24
                End If


                ' The goods row is hidden when Mau_Full_HD equals 2 (compared after implicit
                ' conversion) and there is no discount.
                If Mau_Full_HD = 2 And Hide_TienGiamGia = 0 Then
                    View_BB_Huy.XrRow_TienHang.Visible = False
                    H_xrTable = H_xrTable + 24
                End If

                If Khong_Tien_VAT = 0 Then
                    View_BB_Huy.XrRow_TienKhongVAT.Visible = False
                    H_xrTable = H_xrTable + 24
                End If

                If Dem_VAT0 = 0 Then
                    View_BB_Huy.XrRow_VAT0.Visible = False
                    H_xrTable = H_xrTable + 24
                End If

                If Dem_VAT5 = 0 Then
                    View_BB_Huy.XrRow_VAT5.Visible = False
                    H_xrTable = H_xrTable + 24
                End If

                If Dem_VAT10 = 0 Then
                    View_BB_Huy.XrRow_VAT10.Visible = False
                    H_xrTable = H_xrTable + 24
                End If
                If Dem_VATKhac = 0 Then
                    View_BB_Huy.XrRow_VATKhac.Visible = False
                    H_xrTable = H_xrTable + 24
                End If
                ' With one rate group or none, the total-tax row would only repeat that single
                ' group, so it is hidden.
                If Tong_Thue_So_Khoan <= 1 Then
                    View_BB_Huy.XrRow_TongThue.Visible = False
                    H_xrTable = H_xrTable + 24
                End If

                If H_xrTable > 0 Then
                    ' Moves the amount-in-words table to sit right under the totals table, and
                    ' sizes the footer to the two tables' combined height.
                    View_BB_Huy.XrTable_TienBangChu.TopF = View_BB_Huy.XrTable_TongTien.TopF + View_BB_Huy.XrTable_TongTien.HeightF
                    View_BB_Huy.GroupFooter1.HeightF = View_BB_Huy.XrTable_TongTien.HeightF + View_BB_Huy.XrTable_TienBangChu.HeightF
                End If
                ' Chu ky nguoi ban
                '
                Dim K1 As Integer = 0
                Dim K2 As Integer = 0
                Hien_ChuKy = False
                XmlDocDate = ""
                ' Is_ChuKySo_HopLe is a form-level flag. When it is False, no signature boxes or
                ' certificate keys are filled.
                If Is_ChuKySo_HopLe = True Then
                    Try
                        TagNode = Tb_XML.DocumentElement.Item("DSCKS").Item("NBan")
                        TTin_BienBan = TagNode.GetElementsByTagName("SignatureProperty")
                        For Each FNode_NB In TTin_BienBan

                            Try
                                AttributeValue = "Ký bởi : " + View_BB_Huy.TEN_CONGTY.Text + vbCrLf
                                ' SigningTime's "T" becomes a space so the value converts to a
                                ' date. When GIOKY is 0, Right(…, 9) appends the last nine
                                ' characters, " HH:mm:ss", so "…T10:15:30" becomes "dd/MM/yyyy
                                ' 10:15:30". That holds only when nothing follows the seconds.
                                XmlDocDate = Replace(Trim(FNode_NB.Item("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    XmlDocDate = DateAndTime.Day(XmlDocDate).ToString("00") + "/" + Month(XmlDocDate).ToString("00") + "/" + Year(XmlDocDate).ToString("0000") + Strings.Right(XmlDocDate, 9)
                                Else
                                    XmlDocDate = DateAndTime.Day(XmlDocDate).ToString("00") + "/" + Month(XmlDocDate).ToString("00") + "/" + Year(XmlDocDate).ToString("0000")
                                End If
                                AttributeValue = AttributeValue + "Ký ngày : " + XmlDocDate
                                View_BB_Huy.Txt_Sign.Text = AttributeValue
                                View_BB_Huy.Txt_Sign.Visible = True
                                View_BB_Huy.Img_Sign.Visible = True
                                Check_BB_Huy = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                    Try
                        ' Same as the seller block but for the buyer signature. A missing
                        ' DSCKS/NMua is swallowed, leaving the buyer box hidden.
                        TagNode = Tb_XML.DocumentElement.Item("DSCKS").Item("NMua")
                        TTin_BienBan = TagNode.GetElementsByTagName("SignatureProperty")
                        For Each FNode_KH In TTin_BienBan
                            Try
                                AttributeValue = "Ký bởi : " + View_BB_Huy.TEN_KHACHHANG.Text + vbCrLf
                                XmlDocDate = Replace(Trim(FNode_KH.Item("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    XmlDocDate = DateAndTime.Day(XmlDocDate).ToString("00") + "/" + Month(XmlDocDate).ToString("00") + "/" + Year(XmlDocDate).ToString("0000") + Strings.Right(XmlDocDate, 9)
                                Else
                                    XmlDocDate = DateAndTime.Day(XmlDocDate).ToString("00") + "/" + Month(XmlDocDate).ToString("00") + "/" + Year(XmlDocDate).ToString("0000")
                                End If
                                AttributeValue = AttributeValue + "Ký ngày : " + XmlDocDate
                                View_BB_Huy.Txt_Sign_KH.Text = AttributeValue
                                Check_BB_Huy = True
                                View_BB_Huy.Txt_Sign_KH.Visible = True
                                View_BB_Huy.Img_Sign_KH.Visible = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                    '
                    ' Thong tin chu ky so
                    '
                    Try
                        TagNode = Tb_XML.DocumentElement.Item("DSCKS")
                        TTin_BienBan = TagNode.GetElementsByTagName("X509Data")

                        j = 0
                        For Each FNode In TTin_BienBan
                            Try
                                Dleu = Trim(FNode.Item("X509SubjectName").InnerText)
                                ' Certificates are matched by MST appearing in the subject name.
                                ' The non-empty buyer MST check is needed because InStr with an
                                ' empty search string returns 1, which would send every
                                ' certificate to the buyer. The buyer is tested first, so a
                                ' subject containing both MSTs goes to the buyer.
                                If InStr(Dleu, View_BB_Huy.MST_KHACHHANG.Text) <> 0 And Trim(View_BB_Huy.MST_KHACHHANG.Text) <> "" Then
                                    View_BB_Huy.Lbl_Key_CKSo_KH.Text = Trim(FNode.Item("X509Certificate").InnerText)
                                ElseIf InStr(Dleu, View_BB_Huy.MST_CONGTY.Text) <> 0 Then
                                    View_BB_Huy.Lbl_Key_CKSo_CTy.Text = Trim(FNode.Item("X509Certificate").InnerText)
                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                End If
                ' Chi tiet hang hoa
                '
                TSuat = ""
                Gia_tri = 0.0
                Tien_VAT = 0.0

                Try
                    Try
                        ' Items are searched across the whole document. STT, DVTinh and STCKhau
                        ' are optional. A missing MHHDVu, THHDVu, DGia, SLuong or ThTien ends the
                        ' loop through the silent catch, keeping the rows already added.
                        TTin_BienBan = Tb_XML.GetElementsByTagName("HHDVu")
                        For Each DLieu_Nho In TTin_BienBan
                            DrNew = Dt_HangHoa.NewRow
                            Try
                                DrNew.Item("STT") = Trim(DLieu_Nho.Item("STT").InnerText) 'Stt
                            Catch ex As Exception
                                DrNew.Item("STT") = ""
                            End Try
                            DrNew.Item("COL_MA_VT") = Convert_XMLData_Text(Trim(DLieu_Nho.Item("MHHDVu").InnerText)) 'Ma vat tu
                            DrNew.Item("COL_TEN_VT") = Convert_XMLData_Text(Trim(DLieu_Nho.Item("THHDVu").InnerText)) 'Ten hang hoa

                            Try
                                DrNew.Item("COL_DV_TINH") = Convert_XMLData_Text(Trim(DLieu_Nho.Item("DVTinh").InnerText)) 'Dvt
                            Catch ex As Exception
                                DrNew.Item("COL_DV_TINH") = ""
                            End Try

                            'Don gia
                            Dleu = Trim(DLieu_Nho.Item("DGia").InnerText)
                            ' Only the exact text "0" gives an empty cell; "0.00" would still be
                            ' formatted.
                            If Dleu <> "0" Then
                                Dleu = Replace(Dleu, ".", ",")
                                DrNew.Item("COL_DON_GIA") = FormatNumber(Double.Parse(Dleu), FGia)
                            Else
                                DrNew.Item("COL_DON_GIA") = "" 'D gia
                            End If

                            'So luong
                            Dleu = Trim(DLieu_Nho.Item("SLuong").InnerText)
                            If Dleu <> "0" Then
                                Dleu = Replace(Dleu, ".", ",")
                                DrNew.Item("COL_SO_LUONG") = FormatNumber(Double.Parse(Dleu), FLuong)
                            Else
                                DrNew.Item("COL_SO_LUONG") = "" 'S luong
                            End If

                            'Gia tri
                            Gia_tri = 0.0
                            Dleu = Trim(DLieu_Nho.Item("ThTien").InnerText)
                            If Dleu <> "0" Then
                                Dleu = Replace(Dleu, ".", ",")
                                DrNew.Item("COL_THANH_TIEN") = FormatNumber(Double.Parse(Dleu), FTien) 'Thanh tien
                                ' Gia_tri takes the FormatNumber text converted back to Double.
                                ' The tax below is therefore computed from the amount rounded to
                                ' FTien decimals.
                                Gia_tri = FormatNumber(Double.Parse(Dleu), FTien)
                            Else
                                DrNew.Item("COL_THANH_TIEN") = ""
                            End If

                            Try
                                Dleu = Trim(DLieu_Nho.Item("STCKhau").InnerText)
                                If Dleu <> "0" Then
                                    Dleu = Replace(Dleu, ".", ",")
                                    DrNew.Item("COL_TIEN_GG") = FormatNumber(Double.Parse(Dleu), FTien) 'Tien chiet khau
                                Else
                                    DrNew.Item("COL_TIEN_GG") = ""
                                End If
                            Catch ex As Exception
                                DrNew.Item("COL_TIEN_GG") = ""
                            End Try

                            TSuat = ""
                            Tien_VAT = 0.0
                            Try
                                TSuat = Trim(DLieu_Nho.Item("TSuat").InnerText)
                                DrNew.Item("COL_THUE_SUAT") = TSuat
                                ' Strips the "KHAC:" and "%" parts, so "KHAC:5.26%" becomes 5.26
                                ' and "10%" becomes 10. Example: Gia_tri 1,000,000 at 10% gives
                                ' Tien_VAT 100,000. KCT and KKKNT get no tax, and a rate that will
                                ' not parse clears both rate and tax cells, with Tien_VAT staying
                                ' 0.
                                TSuat = Replace(TSuat, "KHAC:", "")
                                TSuat = Replace(TSuat, "%", "")
                                If TSuat = "KCT" Or TSuat = "KKKNT" Then
                                    DrNew.Item("COL_TIEN_THUE") = ""
                                Else
                                    Tien_VAT = (Gia_tri * Double.Parse(Replace(TSuat, ".", ","))) / 100
                                    If Tien_VAT <> 0 Then
                                        DrNew.Item("COL_TIEN_THUE") = FormatNumber(Tien_VAT, FTien)
                                    Else
                                        DrNew.Item("COL_TIEN_THUE") = ""
                                    End If
                                End If
                            Catch ex As Exception
                                DrNew.Item("COL_THUE_SUAT") = ""
                                DrNew.Item("COL_TIEN_THUE") = ""
                            End Try
                            ' Example: 1,000,000 + 100,000 gives 1,100,000. A line with both
                            ' values zero shows an empty cell.
                            If Gia_tri + Tien_VAT <> 0 Then
                                DrNew.Item("COL_THANHTIEN_VAT") = FormatNumber(Gia_tri + Tien_VAT, FTien)
                            Else
                                DrNew.Item("COL_THANHTIEN_VAT") = ""
                            End If

                            Dt_HangHoa.Rows.Add(DrNew)
                        Next
                    Catch ex As Exception

                    End Try


                Catch ex As Exception
                    MsgBox("Biên bản hủy không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub

                End Try
            Catch ex As Exception
                ' Catches failures not handled inside, such as a missing or malformed XML file in
                ' Load, and leaves before anything is shown or written.
                MsgBox("Biên bản hủy không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                Exit Sub
            End Try

            View_BB_Huy.ThamSo(File_XML, Pin)
            ' DataMember names the table inside the data source that the report's detail rows read
            ' from.
            View_BB_Huy.DataSource = Dt_HangHoa
            View_BB_Huy.DataMember = "DM_HANGHOA"

            View_BB_Huy.ShowPreviewMarginLines = True
            View_BB_Huy.Txt_Tongtrang.Visible = True
            View_BB_Huy.Lbl_SoTrang.Visible = True

            ' The preview control shows the same printing system the report fills.
            PrintControl1.PrintingSystem = View_BB_Huy.PrintingSystem

            ' The pages are built here, before any export or print below.
            View_BB_Huy.CreateDocument()
            File_PDF_Out = File_XML
            ' This swaps the invoice file name for the record name. For example,
            ' "...\00000123.XML" becomes "...\BB_00000123.PDF". A name without the 8-digit number
            ' followed by ".ACP" or ".XML" gets "BB_<number>.PDF" in the same folder.
            File_PDF_Out = Replace(File_PDF_Out, Val(File_22_ACP_Dang1).ToString("00000000") + ".ACP", "BB_" + Val(File_22_ACP_Dang1).ToString("00000000") + ".PDF", 1, -1, CompareMethod.Text)
            File_PDF_Out = Replace(File_PDF_Out, Val(File_22_ACP_Dang1).ToString("00000000") + ".XML", "BB_" + Val(File_22_ACP_Dang1).ToString("00000000") + ".PDF", 1, -1, CompareMethod.Text)
            If String.Equals(File_PDF_Out, File_XML, StringComparison.OrdinalIgnoreCase) Then File_PDF_Out = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(File_XML), "BB_" + Val(File_22_ACP_Dang1).ToString("00000000") + ".PDF")

            ' Tạo thư mục chứa PDF biên bản hủy nếu ko tồn tại 
            File_BienBan_Hoadon = File_PDF_Out : File_BB_Online = Strings.Left(Path_FTP_Online, InStrRev(Path_FTP_Online, "/")) & System.IO.Path.GetFileName(File_PDF_Out)
            Create_Dir(File_BienBan_Hoadon)
            ' An existing PDF is deleted before export. Export errors are reported with a message.
            If Pin = 100 Or Pin = 101 Then
                Try
                    If Dir(File_PDF_Out) <> "" Then Kill(File_PDF_Out)
                    View_BB_Huy.ExportToPdf(File_PDF_Out)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                End Try
            ElseIf Pin = 1 Then
                ' Print errors have no local handler and reach the outer catch, which shows the
                ' generic invalid-record message.
                View_BB_Huy.Print(TenMayIn)
            ElseIf Pin = 2 Then
                ' Pin 2 writes to the caller-given File_PDF_BB rather than the derived
                ' File_PDF_Out. File_BienBan_Hoadon and File_BB_Online still refer to the derived
                ' name.
                Try
                    If Dir(File_PDF_BB) <> "" Then Kill(File_PDF_BB)
                    View_BB_Huy.ExportToPdf(File_PDF_BB)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                End Try
            End If
            ' Releases the local references to the item table and last row once the output is
            ' done.
            Dt_HangHoa = Nothing
            DrNew = Nothing
        Catch ex As Exception
            ' Last-resort handler for anything outside the inner blocks, including report setup
            ' and printing.
            MsgBox("Biên bản hủy không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try
    End Sub

End Class
#Enable Warning
