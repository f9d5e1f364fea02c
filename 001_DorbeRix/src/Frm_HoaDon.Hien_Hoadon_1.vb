' Renders one e-invoice XML file into the View_HoaDon_1 report, then previews, exports or prints
' it according to Pin. Hien_Hoadon_1 loads the file into an XmlDocument and walks its sections in
' a fixed order (NBan, TTChung, MCCQT, HUY_HOADON78, NMua, TTHDLQuan, TTin, LTSuat, TToan, LPhi,
' DSCKS, HHDVu). Along the way it fills report labels and shared variables declared outside this
' method, such as Mau_Full_HD, FTien and Is_DieuChinhHD, which later sections read back. Item
' lines become rows of a DM_HANGHOA table that is bound as the report's data source and padded
' with blank rows up to a minimum count. Totals rows with nothing to show are hidden and their
' heights summed so the footer can be pulled up. A failed required section shows a message and
' jumps to Ket_Thuc, which skips every output step.
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports System.Xml
Imports System.IO

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Pin selects what happens after rendering: 0 or 2 export a PDF next to File_XML, 1 or 4 print
    ''' to TenMayIn, 1 or 11 add the conversion captions, and 3 marks unnumbered invoices with
    ''' Loai_HoaDon. Nothing is returned; failures surface only as message boxes.
    ''' </summary>
    Private Sub Hien_Hoadon_1(ByVal File_XML As String, ByVal Pin As Integer)
        Try
            ' Collects the text later put into XrBarCode1 as dash-separated KEY:value parts
            ' appended section by section, shaped like
            ' "MSTBAN:<mst>-KIHEU:<mau><kyhieu>-SO:<number>-NGAY:<date>-MSTMUA:<mst>" and ending
            ' with "-THANHTOAN:<total>".
            Dim QRCODE_DATA_1 As String = ""
            ' Becomes True only when a TTin entry with TTruong "MA_QRCODE" is present. It decides
            ' whether the barcode is filled and visible and whether Create_Img_QRCode runs at the
            ' end.
            Dim CHECK_MA_TRACUU As Boolean = False
            Dim Str As String = ""
            ' Set True once any NBan or NMua SignatureProperty is parsed. Combined with an invoice
            ' number of 0, it switches on the sample watermark near the end.
            Dim Co_ChuKy As Boolean = False
            Dim Ngay_Lap As String = ""
            ' Typed table from DataSet_HoaDon whose columns (STT, COL_MA_VT, COL_TEN_VT and so on)
            ' receive one row per item plus any blank filler rows. It is bound as the report's
            ' DataSource after parsing.
            Dim oDS As DataTable = New DataSet_HoaDon.DM_HANGHOADataTable
            oDS.Clear()
            ' -1 means no CHIETKHAU_TINHCHAT3 entry was read. With 0 or below, the TToan discount
            ' is shown in its own row; with 1, it is added back into the goods total instead; any
            ' other value does neither.
            Dim ChietKhau_TonTrang As Integer = -1
            ' Holds the TTCKTMai amount as a number so it can be added to Tong_Tien_Hang when
            ' ChietKhau_TonTrang is 1.
            Dim Tienso As Double = 0
            Dim Tong_Tien_Hang As Double = 0

            Dim oRow As DataRow
            Dim nsmgr As XmlNamespaceManager
            Dim NgayKy As String
            Dim Is_TinhChatChietKhau_1 As Integer
            Dim Tenkhachhang_Now As String
            Dim Tennguoiban_Now As String
            Dim is_sign As Boolean
            Dim CHIEUCAO_DONGHANG As Integer
            Dim SL_TSuat As Integer
            Dim Info_Node_List As XmlNodeList
            Dim xmlDocument As XmlDocument
            Dim NameSpace_HDon As String
            Dim Is_Download_Ok As Boolean
            Dim is_Phi_DVu As Integer
            Dim each_row As XmlElement
            Dim SL_DongToiThieu As Integer
            Dim Str_KH As String
            Dim Len_Str As Integer
            Dim Str1 As String
            Dim iCount As Integer
            ' Each flag goes to 1 when the LTSuat table lists that kind of rate, and a flag left
            ' at 0 hides the matching totals row. SL_TSuat counts how many rate entries were
            ' matched.
            Dim Co_TSuat_KCT, Co_TSuat_0, Co_TSuat_5, Co_TSuat_10, Co_TSuat_Khac, Co_KhongChiuThue As Integer

            Try
                ' Create new XmlNamespaceManager.
                xmlDocument = New XmlDocument
                ' With no resolver, Load does not fetch external resources the file refers to,
                ' such as DTDs or external entities.
                xmlDocument.XmlResolver = Nothing
                ' A missing file or malformed XML throws here and lands in the catch at the end of
                ' this block, which shows the invalid-invoice message and jumps to Ket_Thuc.
                xmlDocument.Load(File_XML)
                nsmgr = New XmlNamespaceManager(xmlDocument.NameTable)

                nsmgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                NameSpace_HDon = xmlDocument.DocumentElement.NamespaceURI

                Tenkhachhang_Now = ""
                Tennguoiban_Now = ""
                '======================= Nguoi Ban
                Try
                    ' Item returns the first direct child element named DLHDon, or Nothing. A
                    ' missing DLHDon makes the next line throw, so the invoice is reported as
                    ' invalid in the catch below.
                    each_row = xmlDocument.DocumentElement.Item("DLHDon")

                    ' GetElementsByTagName searches all descendants, and the Exit For at the end
                    ' of the body keeps only the first NBan found.
                    Info_Node_List = each_row.GetElementsByTagName("NBan")
                    For Each ThongTinNguoiMua As Object In Info_Node_List
                        ' Ten, MST and DChi have no Try of their own, so a missing one aborts this
                        ' whole block with the message and GoTo. SDThoai and the bank fields are
                        ' optional and fail silently.
                        View_HoaDon_1.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(ThongTinNguoiMua.Item("Ten").InnerText))
                        View_HoaDon_1.MST_CONGTY.Text = Trim(ThongTinNguoiMua.Item("MST").InnerText)
                        ' MST_Ban and MST_CONGTY get the same trimmed value. MST_CONGTY.Text later
                        ' becomes part of the local logo and watermark folder path.
                        MST_Ban = Trim(ThongTinNguoiMua.Item("MST").InnerText)

                        QRCODE_DATA_1 = QRCODE_DATA_1 & "MSTBAN:" & Trim(ThongTinNguoiMua.Item("MST").InnerText)

                        View_HoaDon_1.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(ThongTinNguoiMua.Item("DChi").InnerText))

                        Try
                            View_HoaDon_1.TEL_CONGTY.Text = Trim(ThongTinNguoiMua.Item("SDThoai").InnerText)
                        Catch ex As Exception
                        End Try
                        Try
                            ' The bank line is written as "<STKNHang> - <TNHang>" only when
                            ' STKNHang is non-blank. A missing TNHang throws before the
                            ' assignment, so the label keeps its previous text.
                            Str = Trim(ThongTinNguoiMua.Item("STKNHang").InnerText)
                            If Trim(Str) <> "" Then
                                View_HoaDon_1.TEN_NH_CONGTY.Text = Str & " - " & Convert_XMLData_Text(Trim(ThongTinNguoiMua.Item("TNHang").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Exit For
                    Next
                Catch ex As Exception
                    ' A missing required NBan element ends rendering here, so nothing is
                    ' previewed, exported or printed.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                    GoTo Ket_Thuc
                End Try

                '=======================Thong Tin Chung
                Try
                    ' TTChung has no Exit For, so if several are present, the last one's values
                    ' remain on the labels and in the shared variables.
                    each_row = xmlDocument.DocumentElement.Item("DLHDon")
                    Info_Node_List = each_row.GetElementsByTagName("TTChung")
                    For Each ThongTinChung As Object In Info_Node_List
                        View_HoaDon_1.TEN_HOADON.Text = VB.UCase(Convert_XMLData_Text(Trim(ThongTinChung.Item("THDon").InnerText)))
                        ' Mau_Full_HD and KyHieu_Full_HD are read again later. Mau_Full_HD "1"
                        ' enables the tax-rate rows, a KyHieu starting with "C" enables the MCCQT
                        ' label, and both are part of the logo path.
                        Mau_Full_HD = Trim(ThongTinChung.Item("KHMSHDon").InnerText)
                        KyHieu_Full_HD = Trim(ThongTinChung.Item("KHHDon").InnerText)

                        QRCODE_DATA_1 = QRCODE_DATA_1 & "-KIHEU:" & Mau_Full_HD & KyHieu_Full_HD
                        View_HoaDon_1.KyHieu_HoaDon.Text = Mau_Full_HD & KyHieu_Full_HD

                        ' So_HD keeps the raw SHDon text, while the label receives the formatted
                        ' number.
                        Str = Trim(ThongTinChung.Item("SHDon").InnerText)
                        So_HD = Str

                        ' Val turns SHDon into a number, so "123" becomes "00000123" with zero
                        ' padding, or "123" when KhongHien_So_0000 is True. The QR "SO:" part
                        ' copies whichever label text results.
                        If KhongHien_So_0000 = False Then
                            View_HoaDon_1.So_HoaDon.Text = Val(Str).ToString("00000000")
                        Else
                            View_HoaDon_1.So_HoaDon.Text = Val(Str)
                        End If

                        QRCODE_DATA_1 = QRCODE_DATA_1 & "-SO:" & View_HoaDon_1.So_HoaDon.Text

                        Str = Trim(ThongTinChung.Item("NLap").InnerText)

                        ' Day, Month and Year convert the NLap string using VB date rules, which
                        ' gives Ngay_Lap in dd/MM/yyyy form. An unparseable date throws and ends
                        ' this block with the message.
                        Ngay_Lap = DateAndTime.Day(Str).ToString("00") & "/" & Month(Str).ToString("00") & "/" & Year(Str).ToString("0000")
                        ' TenNghiQuyet_GiamThue_HKD receives the issue date here and may be called
                        ' again below with a related invoice's date.
                        TenNghiQuyet_GiamThue_HKD(Ngay_Lap)

                        View_HoaDon_1.NGAY_HOADON.Text = "Ngày " & DateAndTime.Day(Str).ToString("00") & " tháng " & Month(Str).ToString("00") & " năm " & Year(Str).ToString("0000")

                        QRCODE_DATA_1 = QRCODE_DATA_1 & "-NGAY:" & DateAndTime.Day(Str).ToString("00") & "/" & Month(Str).ToString("00") & "/" & Year(Str).ToString("0000")

                        '=================Don Vi Tien Te
                        Try
                            View_HoaDon_1.Txt_DV_TIENTE.Text = Trim(ThongTinChung.Item("DVTTe").InnerText)
                            ' Reset before the currency check so a rate from an earlier invoice is
                            ' not reused. It stays 0 for "VND" or when TGia is missing or fails to
                            ' parse.
                            Tigia_VND = 0
                            If View_HoaDon_1.Txt_DV_TIENTE.Text <> "VND" Then
                                Try
                                    Str = Trim(ThongTinChung.Item("TGia").InnerText)
                                    ' Dots in TGia are swapped for commas before Double.Parse,
                                    ' which reads the text under the current culture. The same
                                    ' swap is applied to most amounts below.
                                    Str = Replace(Str, ".", ",")
                                    Tigia_VND = Double.Parse(Str)
                                    ' FTien here still holds the value it had before this call's
                                    ' TTin entries, because FTIEN is read further down. Txt_TyGia
                                    ' is rewritten later from Tigia_VND when the grand total is
                                    ' not "0".
                                    View_HoaDon_1.Txt_TyGia.Text = FormatNumber(Double.Parse(Str), FTien) & " VND/" & View_HoaDon_1.Txt_DV_TIENTE.Text
                                Catch ex As Exception

                                End Try
                            End If
                        Catch ex As Exception

                        End Try
                        '=================='Hinh Thuc Thanh Toan
                        Try
                            ' HTTToan codes 1, 2, 3, 4 and 9 map to fixed labels, and any other
                            ' value is shown as read. A TTin "HTTToan" entry read later replaces
                            ' this text.
                            Str = Trim(ThongTinChung.Item("HTTToan").InnerText)
                            If Trim(Str) = "1" Then
                                View_HoaDon_1.Txt_HT_THANHTOAN.Text = "Tiền mặt"
                            ElseIf Trim(Str) = "2" Then
                                View_HoaDon_1.Txt_HT_THANHTOAN.Text = "Chuyển khoản"
                            ElseIf Trim(Str) = "3" Then
                                View_HoaDon_1.Txt_HT_THANHTOAN.Text = "Tiền mặt/Chuyển khoản"
                            ElseIf Trim(Str) = "4" Then
                                View_HoaDon_1.Txt_HT_THANHTOAN.Text = "Đối trừ công nợ"
                            ElseIf Trim(Str) = "9" Then
                                View_HoaDon_1.Txt_HT_THANHTOAN.Text = "Khác"
                            Else
                                View_HoaDon_1.Txt_HT_THANHTOAN.Text = Str
                            End If
                        Catch ex As Exception

                        End Try

                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                    GoTo Ket_Thuc
                End Try

                '=================== Ma co quan thue
                If VB.Left(KyHieu_Full_HD, 1) = "C" Then
                    Str = ""
                    View_HoaDon_1.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: "
                    View_HoaDon_1.Txt_Ma_Hoadon.Visible = True
                    Try
                        ' MCCQT is looked up as a direct child of the root element, not inside
                        ' DLHDon.
                        each_row = xmlDocument.DocumentElement.Item("MCCQT")
                        Str = each_row.InnerText
                        If Trim(Str) <> "" Then
                            View_HoaDon_1.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: " & Str
                            View_HoaDon_1.Txt_Ma_Hoadon.Visible = True
                        End If
                    Catch ex As Exception

                    End Try
                End If

                '=================='Mo Hinh Huy Hoa Don
                Try
                    ' HUY_HOADON78 is searched across the whole document rather than under DLHDon.
                    ' Errors here are swallowed and rendering goes on.
                    Info_Node_List = xmlDocument.GetElementsByTagName("HUY_HOADON78")
                    For Each ThongTinChung_Huy As Object In Info_Node_List
                        Str = Trim(ThongTinChung_Huy.Item("LYDO_HUY").InnerText)
                        ' A non-blank LYDO_HUY marks the invoice in three ways: two diagonal lines
                        ' sized to GroupHeader2, watermark text chosen by whether the reason
                        ' contains the given phrase (a binary, case-sensitive match), and the
                        ' reason shown in Lbl_Title_ThayTheHD.
                        If Trim(Str) <> "" Then
                            View_HoaDon_1.Gach_Cheo1.Visible = True
                            View_HoaDon_1.Gach_Cheo2.Visible = True
                            View_HoaDon_1.Gach_Cheo1.HeightF = View_HoaDon_1.GroupHeader2.HeightF
                            View_HoaDon_1.Gach_Cheo2.HeightF = View_HoaDon_1.GroupHeader2.HeightF

                            If InStr(Str, "bị thay thế", CompareMethod.Binary) <> 0 Then
                                View_HoaDon_1.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                            Else
                                View_HoaDon_1.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"
                            End If
                            View_HoaDon_1.Watermark.TextTransparency = 100
                            View_HoaDon_1.Watermark.Font = New System.Drawing.Font("TAHOMA", 36)
                            View_HoaDon_1.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(Str)
                            View_HoaDon_1.Lbl_Title_ThayTheHD.Visible = True

                            ' Main_Hoadon.Hien_BienBan receives 100 here and 200 in the
                            ' related-invoice block. A later TTHDLQuan entry also overwrites
                            ' Lbl_Title_ThayTheHD.
                            Main_Hoadon.Rib_XemBienBan.Visible = True
                            Main_Hoadon.Hien_BienBan(100)
                        End If
                    Next

                Catch ex As Exception
                End Try

                '=======================Thong Tin Nguoi Mua
                Try
                    each_row = xmlDocument.DocumentElement.Item("DLHDon")
                    Info_Node_List = each_row.GetElementsByTagName("NMua")
                    ' Only the first NMua is read, because of the Exit For below. Each field has
                    ' its own Try, so a missing optional element leaves its label empty.
                    For Each Khach_Hang As Object In Info_Node_List

                        Try
                            View_HoaDon_1.TEN_NGUOIMUA.Text = Convert_XMLData_Text(VB.Strings.Trim(Khach_Hang.Item("HVTNMHang").InnerText))
                        Catch ex As Exception
                            View_HoaDon_1.TEN_NGUOIMUA.Text = ""
                        End Try
                        Str_KH = ""
                        Len_Str = 0
                        Try
                            Str_KH = Convert_XMLData_Text(VB.Strings.Trim(Khach_Hang.Item("Ten").InnerText))
                            Len_Str = Len(Str_KH)
                            ' Names of 65 characters or more get 4 units of right padding. The
                            ' address below uses a threshold of 95 characters and 10 units.
                            If Len_Str >= 65 Then
                                View_HoaDon_1.TEN_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 4, 1, 1)
                            End If

                            View_HoaDon_1.TEN_KHACHHANG.Text = Str_KH
                        Catch ex As Exception
                            View_HoaDon_1.TEN_KHACHHANG.Text = ""
                        End Try
                        ' Cleared first so that a missing MST does not leave the previous
                        ' invoice's value in this shared variable.
                        MST_Mua = ""
                        Try
                            MST_Mua = Trim(Khach_Hang.Item("MST").InnerText)
                        Catch ex As Exception

                        End Try
                        View_HoaDon_1.MST_KHACHHANG.Text = MST_Mua

                        'Neu Ten_Khach_Hang = Ten_NguoiMua & MST_Khach_Hang = "" ==> Ten_KhachHang = ""
                        If UCase(View_HoaDon_1.TEN_KHACHHANG.Text) = UCase(View_HoaDon_1.TEN_NGUOIMUA.Text) And View_HoaDon_1.MST_KHACHHANG.Text = "" Then
                            View_HoaDon_1.TEN_KHACHHANG.Text = ""
                        End If
                        ' The QR "MSTMUA:" part is empty when the buyer has no MST.
                        QRCODE_DATA_1 = QRCODE_DATA_1 & "-MSTMUA:" & View_HoaDon_1.MST_KHACHHANG.Text

                        Try
                            Str_KH = Convert_XMLData_Text(Trim(Khach_Hang.Item("DChi").InnerText))
                            Len_Str = Len(Str_KH)
                            If Len_Str >= 95 Then
                                View_HoaDon_1.DIACHI_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 10, 1, 1)
                            End If

                            View_HoaDon_1.DIACHI_KHACHHANG.Text = Str_KH
                        Catch ex As Exception
                            View_HoaDon_1.DIACHI_KHACHHANG.Text = ""
                        End Try
                        Try
                            View_HoaDon_1.TEL_KHACHHANG.Text = Trim(Khach_Hang.Item("SDThoai").InnerText)
                        Catch ex As Exception
                            View_HoaDon_1.TEL_KHACHHANG.Text = ""
                        End Try
                        Try
                            Str = Trim(Khach_Hang.Item("STKNHang").InnerText)
                            If Trim(Str) <> "" Then
                                View_HoaDon_1.TEN_NH_KHACHHANG.Text = Str & " - " & Convert_XMLData_Text(VB.Strings.Trim(Khach_Hang.Item("TNHang").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Khach_Hang.Item("MDVQHNSach").InnerText)

                            ' Without MDVQHNSach, TEN_NGUOIMUA is widened to end at XrLine5's left
                            ' edge, taking the place of the hidden MDVQHNSach fields. The catch
                            ' does the same when the element is missing.
                            If Trim(Str) <> "" Then
                                View_HoaDon_1.Txt_MDVQHNSach.Text = Trim(Khach_Hang.Item("MDVQHNSach").InnerText)
                                View_HoaDon_1.Txt_MDVQHNSach.Visible = True
                                View_HoaDon_1.Lbl_MDVQHNSach.Visible = True
                            Else
                                View_HoaDon_1.TEN_NGUOIMUA.WidthF = View_HoaDon_1.XrLine5.LeftF - View_HoaDon_1.TEN_NGUOIMUA.LeftF
                            End If
                        Catch ex As Exception
                            View_HoaDon_1.TEN_NGUOIMUA.WidthF = View_HoaDon_1.XrLine5.LeftF - View_HoaDon_1.TEN_NGUOIMUA.LeftF
                        End Try

                        'CCCDan
                        Try
                            ' CCCDan and SHChieu share Txt_CCCD. SHChieu is read second, so when
                            ' both are present, SHChieu is the one shown.
                            Str = Trim(Khach_Hang.Item("CCCDan").InnerText)

                            If Trim(Str) <> "" Then
                                View_HoaDon_1.Txt_CCCD.Text = Trim(Khach_Hang.Item("CCCDan").InnerText)
                                View_HoaDon_1.Lbl_CCCD.Visible = True
                                View_HoaDon_1.Txt_CCCD.Visible = True
                            Else
                                ' This 650 width is replaced below when Txt_CCCD is still empty.
                                ' It remains only when CCCDan is blank but SHChieu fills the
                                ' field.
                                View_HoaDon_1.TEN_NH_KHACHHANG.WidthF = 650
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Khach_Hang.Item("SHChieu").InnerText)

                            If Trim(Str) <> "" Then
                                View_HoaDon_1.Txt_CCCD.Text = Trim(Khach_Hang.Item("SHChieu").InnerText)
                                View_HoaDon_1.Lbl_CCCD.Visible = True
                                View_HoaDon_1.Txt_CCCD.Visible = True
                            End If
                        Catch ex As Exception

                        End Try

                        ' When neither CCCDan nor SHChieu left text in Txt_CCCD, the buyer bank
                        ' label is stretched up to XrLine5's left edge.
                        If Trim(View_HoaDon_1.Txt_CCCD.Text) = "" Then
                            View_HoaDon_1.TEN_NH_KHACHHANG.WidthF = View_HoaDon_1.XrLine5.LeftF - View_HoaDon_1.TEN_NH_KHACHHANG.LeftF
                        End If

                        Exit For

                    Next

                Catch ex As Exception
                    ' A failure outside the per-field Try blocks, such as a missing DLHDon, ends
                    ' rendering here.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                    GoTo Ket_Thuc
                End Try

                '=======================Thong Tin Hoa Don Lien Quan
                Try
                    ' Errors anywhere in this related-invoice block are ignored. Each TTHDLQuan
                    ' has its own Try, so a bad entry leaves the title as it was.
                    each_row = xmlDocument.DocumentElement.Item("DLHDon")
                    Info_Node_List = each_row.GetElementsByTagName("TTHDLQuan")
                    For Each TTHDLQuan As Object In Info_Node_List
                        Try
                            Str = Trim(TTHDLQuan.Item("NLHDCLQuan").InnerText)

                            ' NLHDCLQuan is reformatted to dd/MM/yyyy for the title text and then
                            ' passed to TenNghiQuyet_GiamThue_HKD.
                            Str = DateAndTime.Day(Str).ToString("00") & "/" & Month(Str).ToString("00") & "/" & Year(Str).ToString("0000")
                            TenNghiQuyet_GiamThue_HKD(Str)

                            Dim So_Hoadon_QuanHe As String = ""
                            If KhongHien_So_0000 = False Then
                                So_Hoadon_QuanHe = Val(Trim(TTHDLQuan.Item("SHDCLQuan").InnerText)).ToString("00000000")
                            Else
                                So_Hoadon_QuanHe = Val(Trim(TTHDLQuan.Item("SHDCLQuan").InnerText))
                            End If

                            ' Thay The Dieu Chinh
                            If Trim(TTHDLQuan.Item("TCHDon").InnerText) = 2 Then
                                Is_DieuChinhHD = 2
                                View_HoaDon_1.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " & Trim(TTHDLQuan.Item("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(TTHDLQuan.Item("KHHDCLQuan").InnerText) & ", số hóa đơn " & So_Hoadon_QuanHe & ", ngày " & Str & "")
                            Else
                                Is_DieuChinhHD = 1
                                'Thay the cho hoa don
                                View_HoaDon_1.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " & Trim(TTHDLQuan.Item("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(TTHDLQuan.Item("KHHDCLQuan").InnerText) & ", số hóa đơn " & So_Hoadon_QuanHe & ", ngày " & Str & "")
                            End If

                            View_HoaDon_1.Lbl_Title_ThayTheHD.Visible = True

                            ' Is_DieuChinhHD is 1 or 2 whenever this line is reached, so each
                            ' parsed TTHDLQuan shows Rib_XemBienBan and calls Hien_BienBan(200).
                            If Is_DieuChinhHD >= 1 Then
                                Main_Hoadon.Rib_XemBienBan.Visible = True
                                Main_Hoadon.Hien_BienBan(200)
                            End If
                        Catch ex As Exception

                        End Try
                    Next

                Catch ex As Exception
                End Try

                ' Local cache paths for the logo and watermark: app folder,
                ' Rep_Form\SO_BAOCAO_DIENTU, seller MST, HOADON_DIENTU, Mau_Full_HD, then
                ' KyHieu_Full_HD with "/" turned into "_", ending in Logo.png or Water_Mark.png.
                LogoPath = My.Application.Info.DirectoryPath & "\Rep_Form\" & "SO_BAOCAO_DIENTU\" & View_HoaDon_1.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\" & "SO_BAOCAO_DIENTU\" & View_HoaDon_1.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"
                Is_Download_Ok = False
                is_Phi_DVu = 0
                Dim Thu_Muc_HoaDon As String = My.Application.Info.DirectoryPath & "\Rep_Form\" & "SO_BAOCAO_DIENTU\"
                ' MST and symbol text from the XML go into both paths, so both must pass
                ' Nam_Trong_ThuMuc against the SO_BAOCAO_DIENTU folder. When either fails, no
                ' folder is created and no download is attempted.
                Dim Duong_Dan_HopLe As Boolean = Nam_Trong_ThuMuc(LogoPath, Thu_Muc_HoaDon) And Nam_Trong_ThuMuc(Water_Mark, Thu_Muc_HoaDon)
                If Duong_Dan_HopLe Then
                    ' Create_Dir receives only the logo file path. The watermark file sits in the
                    ' same folder.
                    Create_Dir(LogoPath)
                End If

                ' These shared variables are cleared before the TTin loop so values from an
                ' earlier invoice do not carry over. Only matching TTin entries fill them.
                Path_FTP_Online = ""
                LogoPath_Online = ""
                WATER_MARK_Online = ""

                BankCode = ""

                BankName = ""

                AccountNumber = ""

                AccountName = ""
                Try
                    each_row = xmlDocument.DocumentElement.Item("DLHDon")

                    ' TTin entries act as key/value pairs, with TTruong as the key and DLieu as
                    ' the value. Every key test runs on every entry, so keys may come in any
                    ' order, and for plain assignments a repeated key lets the last entry win.
                    Info_Node_List = each_row.GetElementsByTagName("TTin")
                    For Each Thong_Tin As Object In Info_Node_List
                        Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                        If Trim(Str) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(Thong_Tin.Item("DLieu").InnerText))

                            If Trim(LogoPath_Online) <> "" Then

                                ' The three path keys and the TTruong read have no Try of their
                                ' own. A failure there ends the whole TTin block in its catch,
                                ' which clears the watermark image and skips loading both the logo
                                ' and the watermark.
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online

                                End If
                            End If
                        End If
                        Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                        If Trim(Str) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(Thong_Tin.Item("DLieu").InnerText))

                            If Trim(WATER_MARK_Online) <> "" Then

                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online

                                End If
                            End If
                        End If

                        Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                        If Trim(Str) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(Thong_Tin.Item("DLieu").InnerText))

                            If Trim(Path_FTP_Online) <> "" Then

                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online

                                End If
                            End If
                        End If
                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "FONT_KOREA" Then
                                ' Font_KOREA keeps the raw text. Only a Val of 1 switches the
                                ' goods-name cell to the "Arial Unicode MS" font.
                                Font_KOREA = Trim(Thong_Tin.Item("DLieu").InnerText)
                                If Val(Font_KOREA) = 1 Then
                                    View_HoaDon_1.XrTab_TenHangHoa.Font = New System.Drawing.Font("Arial Unicode MS", 10)
                                End If

                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            ' MA_TRA_CUU shows the lookup-code label and its value. MA_QRCODE only
                            ' raises CHECK_MA_TRACUU; its DLieu is not read.
                            If Trim(Str) = "MA_TRA_CUU" Then
                                View_HoaDon_1.Txt_Ma_TraCuu.Text = Trim(Thong_Tin.Item("DLieu").InnerText)
                                View_HoaDon_1.Lbl_TraCuu.Visible = True
                                View_HoaDon_1.Txt_Ma_TraCuu.Visible = True

                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "MA_QRCODE" Then
                                CHECK_MA_TRACUU = True

                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "TK_QRCODE" Then
                                ' AccountNumber, BankCode, BankName and AccountName were cleared
                                ' above and are set from TK_QRCODE, NH_QRCODE, NH_NAME_QRCODE and
                                ' TEN_TK_QRCODE respectively.
                                AccountNumber = Trim(Thong_Tin.Item("DLieu").InnerText)

                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "NH_QRCODE" Then
                                BankCode = Trim(Thong_Tin.Item("DLieu").InnerText)

                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "NH_NAME_QRCODE" Then
                                BankName = Trim(Thong_Tin.Item("DLieu").InnerText)

                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "TEN_TK_QRCODE" Then
                                AccountName = Trim(Thong_Tin.Item("DLieu").InnerText)

                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            ' GIAM_VAT stores a fixed suffix that the LTSuat block appends to the
                            ' 5% and 10% total labels. Like BO_DONGTRANG, TIEN_TINHCHAT2, GIOKY
                            ' and the FGia/FLuong/FTien formats, it is not reset in this method,
                            ' so without its key it keeps its earlier value.
                            If Trim(Str) = "GIAM_VAT" Then
                                Giam_Vat_Uudai = " x 70%"
                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "BO_DONGTRANG" Then
                                ' BO_DONGTRANG 0 allows blank filler rows. TIEN_TINHCHAT2 1 lets
                                ' zero prices and amounts print for TChat "2" items. GIOKY 0 keeps
                                ' the time in signing dates.
                                BO_DONGTRANG = Val(Trim(Thong_Tin.Item("DLieu").InnerText))
                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "TIEN_TINHCHAT2" Then
                                TIEN_TINHCHAT2 = Val(Trim(Thong_Tin.Item("DLieu").InnerText))
                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "GIOKY" Then
                                GIOKY = Val(Trim(Thong_Tin.Item("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            ' PHI_DICHVU sets the fee title and TLPHI_DICHVU appends a space plus
                            ' its value, so the entry order shapes the title. For example, "A"
                            ' then "5%" gives "A 5%". The LPhi block later compares TLPhi against
                            ' this full title.
                            If Trim(Str) = "PHI_DICHVU" Then
                                is_Phi_DVu = 1
                                View_HoaDon_1.Lbl_Title_PhiDVu.Text = Trim(Thong_Tin.Item("DLieu").InnerText)

                            End If

                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "TLPHI_DICHVU" Then
                                is_Phi_DVu = 1
                                View_HoaDon_1.Lbl_Title_PhiDVu.Text = View_HoaDon_1.Lbl_Title_PhiDVu.Text & " " & Trim(Thong_Tin.Item("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            ' GIAM_NQ15_20 writes the reduction note using Ten_GiamThue20, moves
                            ' Lbl_Tong_Tien_TT to the left edge and sets XrRow_TongCong to 40
                            ' high. An item named exactly like the note is later left out of the
                            ' item table.
                            If Trim(Str) = "GIAM_NQ15_20" Then
                                View_HoaDon_1.Lbl_Tong_Tien_TT.LeftF = 0
                                View_HoaDon_1.Lbl_Giam20_HKD.Text = "Đã giảm " & Trim(Thong_Tin.Item("DLieu").InnerText) & " đồng tương ứng 20% mức tỷ lệ % để tính thuế giá trị gia tăng theo Nghị quyết số " & Ten_GiamThue20
                                View_HoaDon_1.Lbl_Giam20_HKD.Visible = True
                                View_HoaDon_1.XrRow_TongCong.HeightF = 40
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            ' FGia, FLuong and FTien are passed to FormatNumber as the number of
                            ' decimals for prices, quantities and amounts. They affect only
                            ' formatting done after this loop.
                            If Trim(Str) = "FGIA" Then
                                FGia = Trim(Thong_Tin.Item("DLieu").InnerText)
                            End If
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "FLUONG" Then
                                FLuong = Trim(Thong_Tin.Item("DLieu").InnerText)
                            End If
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "FTIEN" Then
                                FTien = Trim(Thong_Tin.Item("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            ' DVTTe and HTTToan entries overwrite the values taken from TTChung.
                            If Trim(Str) = "DVTTe" Then
                                View_HoaDon_1.Txt_DV_TIENTE.Text = Trim(Thong_Tin.Item("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "HTTToan" Then
                                View_HoaDon_1.Txt_HT_THANHTOAN.Text = Trim(Thong_Tin.Item("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            ' NBan_STKNHang and NMua_STKNHang replace the whole bank line built
                            ' from NBan or NMua.
                            If Trim(Str) = "NBan_STKNHang" Then
                                View_HoaDon_1.TEN_NH_CONGTY.Text = Trim(Thong_Tin.Item("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "NMua_STKNHang" Then
                                View_HoaDon_1.TEN_NH_KHACHHANG.Text = Trim(Thong_Tin.Item("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "NMua_DChi" Then
                                Str1 = Convert_XMLData_Text(Trim(Thong_Tin.Item("DLieu").InnerText))
                                ' A replacement address 102 to 104 characters long also gets
                                ' extra right padding. Any length replaces the NMua address.
                                If Len(Str1) >= 102 And Len(Str1) <= 104 Then
                                    View_HoaDon_1.DIACHI_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 10, 1, 1)
                                End If
                                View_HoaDon_1.DIACHI_KHACHHANG.Text = Str1
                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            If Trim(Str) = "CHIETKHAU_TINHCHAT3" Then
                                ChietKhau_TonTrang = Val(Trim(Thong_Tin.Item("DLieu").InnerText))
                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            ' A second seller account goes under the first on a new line, with the
                            ' label made multiline. If the bank label is still blank, the account
                            ' is used alone.
                            If Trim(Str) = "SOTK_NGANHANG_2" Then
                                '============ If ten ngan hang
                                If Trim(View_HoaDon_1.TEN_NH_CONGTY.Text) = "" Then
                                    View_HoaDon_1.TEN_NH_CONGTY.Text = Trim(Thong_Tin.Item("DLieu").InnerText)
                                Else
                                    View_HoaDon_1.TEN_NH_CONGTY.Multiline = True
                                    View_HoaDon_1.TEN_NH_CONGTY.Text = View_HoaDon_1.TEN_NH_CONGTY.Text & Chr(13) & Chr(10) & Trim(Thong_Tin.Item("DLieu").InnerText)
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Str = Trim(Thong_Tin.Item("TTruong").InnerText)
                            ' Only DLieu "1" changes the two party titles. Other values leave the
                            ' design text.
                            If Trim(Str) = "TENNGUOI_MUABAN" Then
                                If Trim(Thong_Tin.Item("DLieu").InnerText) = "1" Then
                                    View_HoaDon_1.Lbl_Title_NguoiBan.Text = "ĐƠN VỊ BÁN HÀNG"
                                    View_HoaDon_1.Lbl_NguoiMua.Text = "ĐƠN VỊ MUA HÀNG"
                                End If

                            End If

                        Catch ex As Exception

                        End Try

                    Next

                    ' The download is attempted only if the path is in range, no local copy
                    ' exists, an online path on the configured FTP server was given and an FTP login is set. A cached Logo.png
                    ' is reused as is, so a new logo on the server is not picked up while the old
                    ' file exists.
                    If Duong_Dan_HopLe AndAlso Dir(LogoPath) = "" And Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And LogoPath_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then

                        ' The wait cursor and DoEvents let the form repaint before the blocking
                        ' download.
                        Me.Cursor = Cursors.WaitCursor
                        System.Windows.Forms.Application.DoEvents()

                        Try
                            ' Up to five attempts, stopping at the first that returns True. The
                            ' logo is then loaded only if the file at LogoPath exists, so the
                            ' result is judged by the file on disk, not by Is_Download_Ok.
                            For i As Integer = 1 To 5
                                Is_Download_Ok = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Is_Download_Ok = True Then
                                    Exit For
                                End If
                            Next
                            Is_Download_Ok = False

                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default

                    End If
                    ' The logo stays hidden unless there is an online logo path and the local file
                    ' exists. An online path with no local file shows a message, while no online
                    ' path shows nothing.
                    View_HoaDon_1.Img_Logo.Visible = False
                    Try
                        If Trim(LogoPath_Online) <> "" Then

                            If Dir(LogoPath) <> "" Then
                                View_HoaDon_1.Img_Logo.Image = System.Drawing.Image.FromFile(LogoPath)
                                View_HoaDon_1.Img_Logo.Visible = True

                            Else

                                MsgBox("Hóa đơn điện tử không tải được Logo.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                            End If

                        End If
                    Catch ex As Exception

                    End Try

                    ' The watermark download uses the same conditions and five-attempt loop as the
                    ' logo.
                    If Duong_Dan_HopLe AndAlso Dir(Water_Mark) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then

                        Me.Cursor = Cursors.WaitCursor
                        System.Windows.Forms.Application.DoEvents()

                        Try
                            For i As Integer = 1 To 5
                                Is_Download_Ok = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Is_Download_Ok = True Then
                                    Exit For
                                End If
                            Next

                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default

                    End If

                    ' An online watermark that exists locally is recorded in File_Anh_Nen and
                    ' drawn zoomed with no transparency. With no online watermark, the image is
                    ' cleared, and any watermark text set above stays.
                    If Trim(WATER_MARK_Online) <> "" Then
                        If Dir(Water_Mark) <> "" Then
                            File_Anh_Nen = Water_Mark
                            View_HoaDon_1.Watermark.Image = System.Drawing.Image.FromFile(Water_Mark)
                            View_HoaDon_1.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom

                            View_HoaDon_1.Watermark.ImageTransparency = 0
                        Else
                            MsgBox("Hóa đơn điện tử không tải được hoa văn nền.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)

                        End If
                    Else

                        View_HoaDon_1.Watermark.Image = Nothing
                    End If

                Catch ex As Exception
                    View_HoaDon_1.Watermark.Image = Nothing
                End Try

                '=======================Thong Tin Tong Hop Hoa Don
                Co_TSuat_KCT = 0
                ' Flags and counters for the totals section start at zero. CHIEUCAO_DONGHANG
                ' collects 24 units for every totals row hidden below.
                Co_TSuat_0 = 0
                Co_TSuat_5 = 0
                Co_TSuat_10 = 0
                Co_TSuat_Khac = 0
                Is_TinhChatChietKhau_1 = 0
                Co_KhongChiuThue = 0
                SL_TSuat = 0
                CHIEUCAO_DONGHANG = 0

                '=======================Thong Tin Thue Cua Cac Mat Hang
                If Mau_Full_HD = "1" Then
                    Try
                        each_row = xmlDocument.DocumentElement.Item("DLHDon")
                        Info_Node_List = each_row.GetElementsByTagName("LTSuat")
                        For Each ThongTinThueSuat2 As Object In Info_Node_List
                            Str = Trim(ThongTinThueSuat2.Item("TSuat").InnerText)
                            ' KCT and KKKNT both fill Txt_KhongVAT. KKKNT also retitles the row
                            ' and shows "\" for a zero amount, while KCT leaves the box unchanged
                            ' for a zero amount.
                            If Trim(Str) = "KCT" Then
                                Str = Trim(ThongTinThueSuat2.Item("TThue").InnerText)
                                If Str <> "0" Then
                                    View_HoaDon_1.Txt_KhongVAT.Text = FormatNumber(Double.Parse(Str), FTien)
                                End If
                                Co_TSuat_KCT = 1
                                SL_TSuat = SL_TSuat + 1
                            End If
                            Str = Trim(ThongTinThueSuat2.Item("TSuat").InnerText)
                            If Trim(Str) = "KKKNT" Then
                                View_HoaDon_1.Lbl_Title_KhongVAT.Text = "Không kê khai, tính nộp thuế GTGT (KKKNT)"
                                Str = Trim(ThongTinThueSuat2.Item("TThue").InnerText)
                                If Str <> "0" Then
                                    View_HoaDon_1.Txt_KhongVAT.Text = FormatNumber(Double.Parse(Str), FTien)
                                Else
                                    View_HoaDon_1.Txt_KhongVAT.Text = "\"
                                End If
                                Co_KhongChiuThue = 1
                                SL_TSuat = SL_TSuat + 1
                            End If

                            Str = Trim(ThongTinThueSuat2.Item("TSuat").InnerText)

                            If Trim(Str) = "0%" Then
                                Str = Trim(ThongTinThueSuat2.Item("TThue").InnerText)
                                If Str <> "0" Then
                                    View_HoaDon_1.Txt_Tong_VAT0.Text = FormatNumber(Double.Parse(Str), FTien)
                                End If
                                Co_TSuat_0 = 1
                                SL_TSuat = SL_TSuat + 1
                            End If

                            Str = Trim(ThongTinThueSuat2.Item("TSuat").InnerText)
                            If Trim(Str) = "5%" Then
                                Str = Trim(ThongTinThueSuat2.Item("TThue").InnerText)
                                Str = Replace(Str, ".", ",")
                                ' A TThue of exactly "0" leaves the box empty, except on an
                                ' adjustment invoice (Is_DieuChinhHD 2), where "0" is written. If
                                ' Giam_Vat_Uudai is set, it is appended to the row label.
                                If Str <> "0" Then
                                    View_HoaDon_1.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(Str), FTien)
                                ElseIf Is_DieuChinhHD = 2 Then
                                    View_HoaDon_1.Txt_Tong_VAT5.Text = "0"
                                End If

                                If Trim(Giam_Vat_Uudai) <> "" Then
                                    View_HoaDon_1.Lbl_Tong_VAT5.Text = View_HoaDon_1.Lbl_Tong_VAT5.Text & Giam_Vat_Uudai
                                End If
                                Co_TSuat_5 = 1
                                SL_TSuat = SL_TSuat + 1
                            End If
                            If Trim(Str) = "10%" Then
                                Str = Trim(ThongTinThueSuat2.Item("TThue").InnerText)
                                Str = Replace(Str, ".", ",")
                                If Str <> "0" Then
                                    View_HoaDon_1.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(Str), FTien)
                                ElseIf Is_DieuChinhHD = 2 Then
                                    View_HoaDon_1.Txt_Tong_VAT10.Text = "0"
                                End If

                                If Trim(Giam_Vat_Uudai) <> "" Then
                                    View_HoaDon_1.Lbl_Tong_VAT10.Text = View_HoaDon_1.Lbl_Tong_VAT10.Text & Giam_Vat_Uudai
                                End If
                                Co_TSuat_10 = 1
                                SL_TSuat = SL_TSuat + 1
                            End If

                            ' 8% uses the same row and box as 10% and retitles the row, so a later
                            ' entry of either rate overwrites the earlier one there.
                            If Trim(Str) = "8%" Then
                                Str = Trim(ThongTinThueSuat2.Item("TThue").InnerText)
                                Str = Replace(Str, ".", ",")
                                If Str <> "0" Then
                                    View_HoaDon_1.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(Str), FTien)
                                ElseIf Is_DieuChinhHD = 2 Then
                                    View_HoaDon_1.Txt_Tong_VAT10.Text = "0"
                                End If
                                View_HoaDon_1.Lbl_Tong_VAT10.Text = "Tiền thuế GTGT 8%"
                                Co_TSuat_10 = 1
                                SL_TSuat = SL_TSuat + 1
                            End If

                            ' Rates written as "KHAC:<value>" go to the Khac row.
                            If Strings.Left(Trim(Str), 5) = "KHAC:" Then
                                Str = Trim(ThongTinThueSuat2.Item("TThue").InnerText)
                                Str = Replace(Str, ".", ",")

                                If Str <> "0" Then
                                    View_HoaDon_1.Txt_Tong_VATKhac.Text = FormatNumber(Double.Parse(Str), FTien)
                                End If
                                Co_TSuat_Khac = 1
                                SL_TSuat = SL_TSuat + 1

                            End If
                        Next
                    Catch ex As Exception

                    End Try

                End If

                ' TToan supplies the totals. Errors in TgTCThue, TgTThue or TTCKTMai are caught
                ' one by one, but a missing TgTTTBSo or TgTTTBChu ends the whole block.
                Try
                    each_row = xmlDocument.DocumentElement.Item("DLHDon")
                    Info_Node_List = each_row.GetElementsByTagName("TToan")
                    For Each ThongTinTToan As Object In Info_Node_List

                        Try
                            Str = Trim(ThongTinTToan.Item("TgTCThue").InnerText)
                            Str = Replace(Str, ".", ",")
                            If Str <> "0" Then
                                ' Tong_Tien_Hang keeps the parsed pre-tax total for the discount
                                ' add-back below. A "0" total leaves the box empty.
                                Tong_Tien_Hang = Double.Parse(Str)
                                View_HoaDon_1.Txt_Tong_TienHang.Text = FormatNumber(Double.Parse(Str), FTien)
                            Else
                                View_HoaDon_1.Txt_Tong_TienHang.Text = ""
                            End If

                        Catch ex As Exception

                        End Try

                        If Mau_Full_HD = "1" Then
                            Try
                                Str = Trim(ThongTinTToan.Item("TgTThue").InnerText)
                                Str = Replace(Str, ".", ",")
                                If Str <> "0" Then
                                    View_HoaDon_1.Txt_Tong_VAT.Text = FormatNumber(Double.Parse(Str), FTien)
                                Else
                                    View_HoaDon_1.Txt_Tong_VAT.Text = "0"
                                End If

                                'Chi co 1 thue suat
                                If SL_TSuat = 1 Then
                                    If Co_TSuat_10 = 1 And View_HoaDon_1.Txt_Tong_VAT10.Text = "" Then
                                        View_HoaDon_1.Txt_Tong_VAT10.Text = View_HoaDon_1.Txt_Tong_VAT.Text
                                    ElseIf Co_TSuat_5 = 1 And View_HoaDon_1.Txt_Tong_VAT5.Text = "" Then
                                        View_HoaDon_1.Txt_Tong_VAT5.Text = View_HoaDon_1.Txt_Tong_VAT.Text
                                    End If
                                End If
                            Catch ex As Exception

                            End Try

                        End If

                        Str = Trim(ThongTinTToan.Item("TgTTTBSo").InnerText)
                        Str = Replace(Str, ".", ",")
                        If Str <> "0" Then
                            View_HoaDon_1.Txt_Tong_Cong_TT.Text = FormatNumber(Double.Parse(Str), FTien)
                        Else
                            View_HoaDon_1.Txt_Tong_Cong_TT.Text = "0"
                        End If
                        ' A foreign-currency invoice shows the rate and the VND equivalent. A
                        ' total of 100 at a rate of 25000 gives 2500000, formatted with no
                        ' decimals, and a whole-number rate also drops its decimals. Otherwise the
                        ' conversion row is hidden and the words table shrinks by 45.
                        If Tigia_VND <> 0 Then
                            If Str <> "0" Then
                                View_HoaDon_1.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), FTien) & " VND/" & View_HoaDon_1.Txt_DV_TIENTE.Text

                                Try
                                    If Tigia_VND = Math.Round(Tigia_VND, 0) Then
                                        View_HoaDon_1.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), 0) & " VND/" & View_HoaDon_1.Txt_DV_TIENTE.Text
                                    End If
                                Catch ex As Exception

                                End Try
                                View_HoaDon_1.Txt_Quydoi.Text = FormatNumber(Double.Parse(Str) * Tigia_VND, 0) & " VND"

                            Else
                                View_HoaDon_1.Txt_Quydoi.Text = ""
                            End If
                            View_HoaDon_1.XrRow_QuyDoi.Visible = True

                        Else
                            View_HoaDon_1.XrTable_TienBangChu.HeightF = View_HoaDon_1.XrTable_TienBangChu.HeightF - 45
                            View_HoaDon_1.XrRow_QuyDoi.Visible = False
                        End If

                        View_HoaDon_1.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(ThongTinTToan.Item("TgTTTBChu").InnerText))

                        ' A "0" total with no amount in words gets a fixed text.
                        If View_HoaDon_1.Txt_Tong_Cong_TT.Text = "0" And Trim(View_HoaDon_1.ThanhTien_Text.Text) = "" Then
                            View_HoaDon_1.ThanhTien_Text.Text = "Không đồng."
                        End If

                        Try
                            Str = Trim(ThongTinTToan.Item("TTCKTMai").InnerText)
                            ' The discount is parsed only when it is not "0". It is shown in its
                            ' own row only when ChietKhau_TonTrang is 0 or below, which also keeps
                            ' that row visible.
                            If Str <> "0" Then
                                Str = Replace(Str, ".", ",")
                                Tienso = Double.Parse(Str)

                                If ChietKhau_TonTrang <= 0 Then
                                    View_HoaDon_1.Txt_Tien_GiamGia.Text = FormatNumber(Double.Parse(Str), FTien)
                                    Is_TinhChatChietKhau_1 = 1
                                End If
                            End If

                        Catch ex As Exception

                        End Try

                    Next
                    ' For example, TgTCThue 1000000 and TTCKTMai 50000 with CHIETKHAU_TINHCHAT3 1
                    ' show 1050000 as the goods total, and the discount row stays hidden.
                    If ChietKhau_TonTrang = 1 Then
                        View_HoaDon_1.Txt_Tong_TienHang.Text = FormatNumber(Tong_Tien_Hang + Tienso, FTien)
                    End If

                Catch ex As Exception

                End Try

                '==================='Thong Tin Phi Dich Vu
                Try
                    ' The fee amount is shown only for an LPhi whose TLPhi equals the title built
                    ' from PHI_DICHVU and TLPHI_DICHVU, compared without case. A "0" fee leaves
                    ' the box empty.
                    each_row = xmlDocument.DocumentElement.Item("DLHDon")
                    Info_Node_List = each_row.GetElementsByTagName("LPhi")
                    For Each LPhi As Object In Info_Node_List
                        Try
                            Str = Trim(LPhi.Item("TLPhi").InnerText)
                            If UCase(Str) = UCase(View_HoaDon_1.Lbl_Title_PhiDVu.Text) Then
                                Str = Trim(LPhi.Item("TPhi").InnerText)
                                Str = Replace(Str, ".", ",")

                                If Str <> "0" Then
                                    View_HoaDon_1.Txt_TienDichvu.Text = FormatNumber(Double.Parse(Str), FTien)
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                    Next

                    '======================End Phi Dich Vu
                Catch ex As Exception

                End Try

                ' The goods total and VAT go into the QR text only for Mau_Full_HD "1". A "\"
                ' placeholder in any of these boxes is sent as empty text.
                If Mau_Full_HD = "1" Then
                    QRCODE_DATA_1 += "-TIENHANG:" & IIf(View_HoaDon_1.Txt_Tong_TienHang.Text <> "\", View_HoaDon_1.Txt_Tong_TienHang.Text, "")
                    QRCODE_DATA_1 += "-VAT:" & IIf(View_HoaDon_1.Txt_Tong_VAT.Text <> "\", View_HoaDon_1.Txt_Tong_VAT.Text, "")
                End If

                QRCODE_DATA_1 += "-THANHTOAN:" & IIf(View_HoaDon_1.Txt_Tong_Cong_TT.Text <> "\", View_HoaDon_1.Txt_Tong_Cong_TT.Text, "")

                ' Without MA_QRCODE, the barcode is hidden, and each seller label's width is set
                ' to the gap between the matching buyer label's left edge and XrLine5.
                If CHECK_MA_TRACUU = False Then
                    View_HoaDon_1.TEN_CONGTY.WidthF = View_HoaDon_1.XrLine5.LeftF - View_HoaDon_1.TEN_KHACHHANG.LeftF
                    View_HoaDon_1.DIACHI_CONGTY.WidthF = View_HoaDon_1.XrLine5.LeftF - View_HoaDon_1.DIACHI_KHACHHANG.LeftF
                    View_HoaDon_1.TEL_CONGTY.WidthF = View_HoaDon_1.XrLine5.LeftF - View_HoaDon_1.TEL_KHACHHANG.LeftF
                    View_HoaDon_1.TEN_NH_CONGTY.WidthF = View_HoaDon_1.XrLine5.LeftF - View_HoaDon_1.TEN_NH_KHACHHANG.LeftF
                Else
                    View_HoaDon_1.XrBarCode1.Text = QRCODE_DATA_1
                End If

                View_HoaDon_1.XrBarCode1.Visible = CHECK_MA_TRACUU

                ' Each hidden totals row adds 24 units. For example, a Mau_Full_HD "2" invoice
                ' with no discount and no fee hides the discount, fee and goods rows, all five
                ' rate rows and the tax-total row: 9 rows, or 216 units.
                If Is_TinhChatChietKhau_1 = 0 Then
                    View_HoaDon_1.XrRow_TienGiamGia.Visible = False
                    CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG + 24
                End If
                If is_Phi_DVu = 0 Then
                    View_HoaDon_1.XrRow_TienDichVu.Visible = False
                    CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG + 24
                End If

                If Mau_Full_HD = "2" And Is_TinhChatChietKhau_1 = 0 Then
                    View_HoaDon_1.XrRow_TienHang.Visible = False
                    CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG + 24
                End If

                If Co_TSuat_KCT = 0 And Co_KhongChiuThue = 0 Then
                    View_HoaDon_1.XrRow_TienKhongVAT.Visible = False
                    CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG + 24
                End If
                If Co_TSuat_0 = 0 Then
                    View_HoaDon_1.XrRow_VAT0.Visible = False
                    CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG + 24
                End If

                If Co_TSuat_5 = 0 Then
                    View_HoaDon_1.XrRow_VAT5.Visible = False
                    CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG + 24
                End If
                If Co_TSuat_10 = 0 Then
                    View_HoaDon_1.XrRow_VAT10.Visible = False
                    CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG + 24
                End If
                If Co_TSuat_Khac = 0 Then
                    View_HoaDon_1.XrRow_VATKhac.Visible = False
                    CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG + 24
                End If

                ' The tax-total row is hidden unless two or more rate entries were matched.
                If SL_TSuat <= 1 Then
                    View_HoaDon_1.XrRow_TongThue.Visible = False
                    CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG + 24
                End If
                ' When anything was hidden, the words table moves directly under the totals table
                ' and the footer is resized to fit both tables. The title label's height is
                ' subtracted when no replacement or adjustment title is set.
                If CHIEUCAO_DONGHANG > 0 Then
                    View_HoaDon_1.XrTable_TienBangChu.TopF = View_HoaDon_1.XrTable_TongTien.TopF + View_HoaDon_1.XrTable_TongTien.HeightF

                    If Trim(View_HoaDon_1.Lbl_Title_ThayTheHD.Text) <> "" Then
                        View_HoaDon_1.GroupFooter1.HeightF = View_HoaDon_1.XrTable_TongTien.HeightF + View_HoaDon_1.XrTable_TienBangChu.HeightF
                    Else
                        View_HoaDon_1.GroupFooter1.HeightF = View_HoaDon_1.XrTable_TongTien.HeightF + View_HoaDon_1.XrTable_TienBangChu.HeightF - View_HoaDon_1.Lbl_Title_ThayTheHD.HeightF
                    End If

                End If

                ' Cleared first because the CQT blocks below build this text and prepend to it.
                View_HoaDon_1.Txt_Sign_CQT.Text = ""

                Dim i_Print_Sign As Integer = 0
                Dim Max_CM_PrintSign As Integer = 0

                is_sign = False

                NgayKy = ""

                ' When Is_ChuKySo_HopLe is True, all signature boxes are hidden first and shown
                ' only where DSCKS yields a parsable SignatureProperty. Otherwise this method
                ' leaves their visibility as it is.
                If Is_ChuKySo_HopLe = True Then
                    View_HoaDon_1.Txt_Sign.Visible = False
                    View_HoaDon_1.Img_Sign.Visible = False

                    View_HoaDon_1.Txt_Sign_KH.Visible = False
                    View_HoaDon_1.Img_Sign_KH.Visible = False

                    '========= Chu ky nguoi ban
                    Try
                        ' Indexing DSCKS and then NBan picks child elements by name. A missing one
                        ' throws and is ignored, leaving the seller signature hidden.
                        each_row = xmlDocument.DocumentElement("DSCKS")("NBan")
                        Info_Node_List = each_row.GetElementsByTagName("SignatureProperty")
                        For Each Item_Map_Node As XmlNode In Info_Node_List
                            Try
                                Str = "Ký bởi : " & View_HoaDon_1.TEN_CONGTY.Text & Chr(13) & Chr(10)
                                ' The "T" in SigningTime becomes a space. For a value shaped like
                                ' yyyy-MM-ddThh:mm:ss with GIOKY 0, the last 9 characters ("
                                ' hh:mm:ss") follow the dd/MM/yyyy date; otherwise only the date
                                ' is kept.
                                NgayKy = Replace(Trim(Item_Map_Node("SigningTime").InnerText), "T", " ")

                                If GIOKY = 0 Then
                                    NgayKy = DateAndTime.Day(NgayKy).ToString("00") & "/" & Month(NgayKy).ToString("00") & "/" & Year(NgayKy).ToString("0000") & Strings.Right(NgayKy, 9)
                                Else
                                    NgayKy = DateAndTime.Day(NgayKy).ToString("00") & "/" & Month(NgayKy).ToString("00") & "/" & Year(NgayKy).ToString("0000")
                                End If

                                Str = Str & "Ký ngày : " & NgayKy
                                View_HoaDon_1.Txt_Sign.Text = Str
                                View_HoaDon_1.Txt_Sign.Visible = True
                                View_HoaDon_1.Img_Sign.Visible = True

                                Co_ChuKy = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception
                    End Try

                    '========= Chu ky nguoi mua
                    Try
                        each_row = xmlDocument.DocumentElement("DSCKS")("NMua")
                        Info_Node_List = each_row.GetElementsByTagName("SignatureProperty")
                        For Each Item_Map_Node As XmlNode In Info_Node_List
                            Try
                                ' The buyer signature names TEN_KHACHHANG, which was cleared above
                                ' when it matched the buyer's personal name and there was no MST.
                                Str = "Ký bởi : " & View_HoaDon_1.TEN_KHACHHANG.Text & Chr(13) & Chr(10)
                                NgayKy = Replace(Trim(Item_Map_Node("SigningTime").InnerText), "T", " ")

                                If GIOKY = 0 Then
                                    NgayKy = DateAndTime.Day(NgayKy).ToString("00") & "/" & Month(NgayKy).ToString("00") & "/" & Year(NgayKy).ToString("0000") & Strings.Right(NgayKy, 9)
                                Else
                                    NgayKy = DateAndTime.Day(NgayKy).ToString("00") & "/" & Month(NgayKy).ToString("00") & "/" & Year(NgayKy).ToString("0000")
                                End If

                                Str = Str & "Ký ngày : " & NgayKy
                                View_HoaDon_1.Txt_Sign_KH.Text = Str

                                Co_ChuKy = True
                                View_HoaDon_1.Txt_Sign_KH.Visible = True
                                View_HoaDon_1.Img_Sign_KH.Visible = True

                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception
                    End Try

                    '========= Chu ky co quan thue
                    Try
                        ' The CQT block sets only the date line. The X509 block below prepends the
                        ' signer, so this order puts the name above the date.
                        each_row = xmlDocument.DocumentElement("DSCKS")("CQT")
                        Info_Node_List = each_row.GetElementsByTagName("SignatureProperty")
                        For Each Item_Map_Node As XmlNode In Info_Node_List
                            Try
                                NgayKy = Replace(Trim(Item_Map_Node("SigningTime").InnerText), "T", " ")

                                If GIOKY = 0 Then
                                    NgayKy = DateAndTime.Day(NgayKy).ToString("00") & "/" & Month(NgayKy).ToString("00") & "/" & Year(NgayKy).ToString("0000") & Strings.Right(NgayKy, 9)
                                Else
                                    NgayKy = DateAndTime.Day(NgayKy).ToString("00") & "/" & Month(NgayKy).ToString("00") & "/" & Year(NgayKy).ToString("0000")
                                End If

                                View_HoaDon_1.Txt_Sign_CQT.Text = "Ký ngày : " & NgayKy
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    '========= Chung thu so
                    Try
                        ' Certificate texts for the seller, buyer and CQT go to separate labels,
                        ' and a later X509Data overwrites an earlier one.
                        each_row = xmlDocument.DocumentElement("DSCKS")("NBan")
                        Info_Node_List = each_row.GetElementsByTagName("X509Data")
                        For Each Item_Map_Node As XmlNode In Info_Node_List
                            Try
                                View_HoaDon_1.Lbl_Key_CKSo_CTy.Text = Trim(Item_Map_Node("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        each_row = xmlDocument.DocumentElement("DSCKS")("NMua")
                        Info_Node_List = each_row.GetElementsByTagName("X509Data")
                        For Each Item_Map_Node As XmlNode In Info_Node_List
                            Try
                                View_HoaDon_1.Lbl_Key_CKSo_KH.Text = Trim(Item_Map_Node("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        each_row = xmlDocument.DocumentElement("DSCKS")("CQT")
                        Info_Node_List = each_row.GetElementsByTagName("X509Data")
                        For Each Item_Map_Node As XmlNode In Info_Node_List
                            Try
                                ' The signer is the CN value of the upper-cased subject. For
                                ' example, "CN=ABC,O=XYZ" becomes "ABC" after cutting at "CN=" and
                                ' at the next comma. A subject without "CN=" is kept up to its
                                ' first comma.
                                Str = VB.Strings.UCase(VB.Strings.Trim(Item_Map_Node("X509SubjectName").InnerText))

                                iCount = InStr(Str, "CN=")

                                If iCount <> 0 Then
                                    Str = Mid(Str, iCount + 3)
                                End If

                                iCount = InStr(Str, ",")

                                If iCount <> 0 Then
                                    Str = Strings.Left(Str, iCount - 1)
                                End If
                                Str = "Ký bởi : " & Str & Chr(13) & Chr(10)

                                View_HoaDon_1.Txt_Sign_CQT.Text = Str & View_HoaDon_1.Txt_Sign_CQT.Text
                                View_HoaDon_1.Lbl_Key_CKSo_CQT.Text = Trim(Item_Map_Node("X509Certificate").InnerText)

                                View_HoaDon_1.Txt_Sign_CQT.Visible = True
                                View_HoaDon_1.Img_Sign_CQT.Visible = True
                                View_HoaDon_1.Lbl_Title_Sign_CQT.Visible = True
                                View_HoaDon_1.Lbl_Title_CQT.Visible = True

                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                End If

                ' ThanhTien and ThueGTGTAt are per item. TongThue_SuatAt sums item tax and
                ' Thue_SuatAt_Old keeps the last parsed rate, both for the fallback after the
                ' loop.
                Dim Vat_at As String = ""
                Dim ThanhTien As Double = 0
                Dim ThueGTGTAt As Double = 0
                Dim TongThue_SuatAt As Double = 0
                Dim Thue_SuatAt_Old As String = ""

                Try
                    Try
                        ' HHDVu items are gathered from the whole document. The inner catch
                        ' rethrows, so any failure outside the per-field Try blocks reaches the
                        ' outer catch, which shows the message and skips output.
                        Info_Node_List = xmlDocument.GetElementsByTagName("HHDVu")

                        For Each Hang_Hoa As Object In Info_Node_List

                            ' An item whose name equals the GIAM_NQ15_20 note, ignoring case and
                            ' surrounding spaces, is skipped. It still counts in
                            ' Info_Node_List.Count when filler rows are worked out.
                            If VB.Strings.Trim(VB.Strings.UCase(View_HoaDon_1.Lbl_Giam20_HKD.Text)) = VB.Strings.Trim(VB.Strings.UCase(VB.Strings.Trim(Hang_Hoa.Item("THHDVu").InnerText))) Then
                                Continue For
                            End If

                            oRow = oDS.NewRow

                            Try
                                ' STT, MHHDVu and DVTinh fall back to empty text when missing.
                                oRow.Item("STT") = VB.Strings.Trim(Hang_Hoa.Item("STT").InnerText)
                            Catch ex As Exception
                                oRow.Item("STT") = ""
                            End Try
                            '====================Ma Ten Hang

                            Try
                                oRow.Item("COL_MA_VT") = Convert_XMLData_Text(VB.Strings.Trim(Hang_Hoa.Item("MHHDVu").InnerText))
                            Catch ex As Exception
                                oRow.Item("COL_MA_VT") = ""
                            End Try
                            ' This read has no Try of its own. An item without THHDVu ends the
                            ' item loop, and the invoice is reported as not valid.
                            oRow.Item("COL_TEN_VT") = Convert_XMLData_Text(VB.Strings.Trim(Hang_Hoa.Item("THHDVu").InnerText))
                            Try
                                oRow.Item("COL_DV_TINH") = Convert_XMLData_Text(VB.Strings.Trim(Hang_Hoa.Item("DVTinh").InnerText))
                            Catch ex As Exception
                                oRow.Item("COL_DV_TINH") = ""
                            End Try
                            '================== Don Gia
                            Try
                                Str = VB.Strings.Trim(Hang_Hoa.Item("DGia").InnerText)
                                ' AndAlso binds tighter than OrElse, so this reads Str <> "0"
                                ' OrElse (TIEN_TINHCHAT2 = 1 AndAlso TChat = "2"). A zero price is
                                ' printed only for TChat "2" lines when TIEN_TINHCHAT2 is 1. TChat
                                ' is read only when the price is "0" and TIEN_TINHCHAT2 is 1.
                                If Str <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso VB.Strings.Trim(Hang_Hoa.Item("TChat").InnerText) = "2" Then

                                    Str = Replace(Str, ".", ",")
                                    ' FGia gives the number of price decimals. A parse failure
                                    ' blanks the price.
                                    oRow.Item("COL_DON_GIA") = FormatNumber(Double.Parse(Str), FGia)
                                Else

                                    oRow.Item("COL_DON_GIA") = ""

                                End If
                            Catch ex As Exception

                                oRow.Item("COL_DON_GIA") = ""

                            End Try

                            '==============================SO LUONG
                            Try
                                Str = VB.Strings.Trim(Hang_Hoa.Item("SLuong").InnerText)

                                ' A quantity of "0" prints blank. FLuong gives the decimals.
                                If Str <> "0" Then
                                    Str = Replace(Str, ".", ",")
                                    oRow.Item("COL_SO_LUONG") = FormatNumber(Double.Parse(Str), FLuong)

                                Else
                                    oRow.Item("COL_SO_LUONG") = ""
                                End If
                            Catch ex As Exception
                                oRow.Item("COL_SO_LUONG") = ""
                            End Try

                            '=================================THANH TIEN

                            ThanhTien = 0
                            Try
                                Str = VB.Strings.Trim(Hang_Hoa.Item("ThTien").InnerText)
                                If Str <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso VB.Strings.Trim(Hang_Hoa.Item("TChat").InnerText) = "2" Then
                                    Str = Replace(Str, ".", ",")
                                    oRow.Item("COL_THANH_TIEN") = FormatNumber(Double.Parse(Str), FTien)
                                    ' ThanhTien is taken back from the formatted text, so the tax
                                    ' below uses the amount rounded to FTien decimals. For
                                    ' example, with FTien 0, 1234.6 becomes 1235.
                                    ThanhTien = FormatNumber(Double.Parse(Str), FTien)
                                Else

                                    oRow.Item("COL_THANH_TIEN") = ""

                                End If
                            Catch ex As Exception

                                oRow.Item("COL_THANH_TIEN") = ""

                            End Try

                            '========TIEN GIAM GIA
                            Try

                                ' A line discount of "0" or a missing STCKhau prints blank.
                                Str = VB.Strings.Trim(Hang_Hoa.Item("STCKhau").InnerText)
                                If Str <> "0" Then
                                    Str = Replace(Str, ".", ",")
                                    oRow.Item("COL_TIEN_GG") = FormatNumber(Double.Parse(Str), FTien)
                                Else
                                    oRow.Item("COL_TIEN_GG") = ""
                                End If

                            Catch ex As Exception
                                oRow.Item("COL_TIEN_GG") = ""
                            End Try
                            '================Thue Suat
                            Vat_at = ""
                            ThueGTGTAt = 0
                            Try
                                ' The raw TSuat is shown. A copy has "KHAC:" and "%" stripped and
                                ' dots made commas to get the number, so "10%" gives 10, and
                                ' ThanhTien 200000 then gives 20000 tax.
                                Vat_at = VB.Strings.Trim(Hang_Hoa.Item("TSuat").InnerText)
                                oRow.Item("COL_THUE_SUAT") = Vat_at

                                Vat_at = Replace(Vat_at, "KHAC:", "")
                                Vat_at = Replace(Vat_at, "%", "")
                                Vat_at = Replace(Vat_at, ".", ",")

                                ' KCT and KKKNT carry no tax amount. Other text that Double.Parse
                                ' rejects lands in the catch, which blanks both tax columns and
                                ' leaves ThueGTGTAt at 0 and Thue_SuatAt_Old at its previous
                                ' value.
                                If Vat_at = "KCT" Or Vat_at = "KKKNT" Then
                                    oRow.Item("COL_TIEN_THUE") = ""
                                Else
                                    ThueGTGTAt = ThanhTien * Double.Parse(Vat_at) / 100

                                    If ThueGTGTAt <> 0 Then
                                        oRow.Item("COL_TIEN_THUE") = FormatNumber(ThueGTGTAt, FTien)
                                    Else
                                        oRow.Item("COL_TIEN_THUE") = ""

                                    End If

                                End If

                                ' Only the last item's rate survives in Thue_SuatAt_Old, while
                                ' TongThue_SuatAt adds up every item's tax regardless of rate.
                                Thue_SuatAt_Old = Vat_at
                                TongThue_SuatAt = TongThue_SuatAt + ThueGTGTAt

                            Catch ex As Exception
                                oRow.Item("COL_THUE_SUAT") = ""
                                oRow.Item("COL_TIEN_THUE") = ""
                            End Try
                            '====================Thanh Tien Sau Thue
                            If Not (ThanhTien + ThueGTGTAt = 0) Then
                                oRow.Item("COL_THANHTIEN_VAT") = FormatNumber(ThanhTien + ThueGTGTAt, FTien)
                            Else
                                oRow.Item("COL_THANHTIEN_VAT") = ""
                            End If
                            oDS.Rows.Add(oRow)
                        Next
                    Catch ex As Exception
                        Throw
                    End Try
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                    GoTo Ket_Thuc
                End Try

                '=================== Khong co bang tong hop thue suat: lay theo mat hang
                If SL_TSuat = 0 And Thue_SuatAt_Old <> "" And Mau_Full_HD = "1" Then
                    If Co_TSuat_KCT = 0 And Thue_SuatAt_Old = "KCT" Then
                        View_HoaDon_1.XrRow_TienKhongVAT.Visible = True
                        CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG - 24
                    End If
                    If Co_TSuat_0 = 0 And Thue_SuatAt_Old = "0" Then
                        View_HoaDon_1.XrRow_VAT0.Visible = True
                        CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG - 24
                    End If
                    If Co_TSuat_5 = 0 And Thue_SuatAt_Old = "5" Then
                        View_HoaDon_1.XrRow_VAT5.Visible = True
                        View_HoaDon_1.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(TongThue_SuatAt), FTien)
                        CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG - 24
                        Co_TSuat_5 = 1
                    End If
                    If Co_TSuat_10 = 0 And Thue_SuatAt_Old = "10" Then
                        View_HoaDon_1.XrRow_VAT10.Visible = True
                        View_HoaDon_1.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(TongThue_SuatAt), FTien)
                        Co_TSuat_10 = 1
                        CHIEUCAO_DONGHANG = CHIEUCAO_DONGHANG - 24
                    End If
                    ' Same footer relayout as above, using the reduced height count.
                    If CHIEUCAO_DONGHANG > 0 Then
                        View_HoaDon_1.XrTable_TienBangChu.TopF = View_HoaDon_1.XrTable_TongTien.TopF + View_HoaDon_1.XrTable_TongTien.HeightF
                        If Trim(View_HoaDon_1.Lbl_Title_ThayTheHD.Text) <> "" Then
                            View_HoaDon_1.GroupFooter1.HeightF = View_HoaDon_1.XrTable_TongTien.HeightF + View_HoaDon_1.XrTable_TienBangChu.HeightF
                        Else
                            View_HoaDon_1.GroupFooter1.HeightF = View_HoaDon_1.XrTable_TongTien.HeightF + View_HoaDon_1.XrTable_TienBangChu.HeightF - View_HoaDon_1.Lbl_Title_ThayTheHD.HeightF
                        End If
                    End If
                End If

                '=================== Them dong trong
                SL_DongToiThieu = 10
                If Mau_Full_HD = "1" Then
                    SL_DongToiThieu = 6
                End If
                ' Info_Node_List is the HHDVu list here, since the item block either finished or
                ' jumped to Ket_Thuc.
                If Info_Node_List.Count = 0 Then
                    SL_DongToiThieu = 4
                End If
                If SL_TSuat > 1 And Info_Node_List.Count > 0 Then
                    SL_DongToiThieu = 4 - SL_TSuat
                End If
                If Info_Node_List.Count < SL_DongToiThieu And BO_DONGTRANG = 0 Then
                    ' Rows are added only up to the minimum and only when BO_DONGTRANG is 0. For
                    ' example, Mau_Full_HD "2" with three items adds seven blank rows.
                    For iDong As Integer = 1 To SL_DongToiThieu - Info_Node_List.Count
                        oRow = oDS.NewRow
                        oRow.Item("STT") = ""
                        ' Every column is set to empty text, including COL_KHOHANG, which item
                        ' rows do not set.
                        oRow.Item("COL_KHOHANG") = ""
                        oRow.Item("COL_MA_VT") = ""
                        oRow.Item("COL_TEN_VT") = ""
                        oRow.Item("COL_DV_TINH") = ""
                        oRow.Item("COL_DON_GIA") = ""
                        oRow.Item("COL_SO_LUONG") = ""
                        oRow.Item("COL_THANH_TIEN") = ""
                        oRow.Item("COL_TIEN_GG") = ""
                        oRow.Item("COL_THUE_SUAT") = ""
                        oRow.Item("COL_TIEN_THUE") = ""
                        oRow.Item("COL_THANHTIEN_VAT") = ""
                        oDS.Rows.Add(oRow)
                    Next
                End If

            Catch ex As Exception
                MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                GoTo Ket_Thuc
            End Try

            If CHECK_MA_TRACUU Then
                ' Runs only when MA_QRCODE was present. It receives the formatted grand total and
                ' the file path.
                Create_Img_QRCode("1", View_HoaDon_1.Txt_Tong_Cong_TT.Text, File_XML)
            End If

            ' ThamSo receives the file and Pin before the data source is bound and the document is
            ' generated.
            View_HoaDon_1.ThamSo(File_XML, Pin)
            View_HoaDon_1.DataSource = oDS
            View_HoaDon_1.DataMember = "DM_HANGHOA"
            View_HoaDon_1.ShowPreviewMarginLines = True

            ' GroupHeader2 repeats on every page, so the header appears on each page of a
            ' multi-page invoice.
            View_HoaDon_1.GroupHeader2.RepeatEveryPage = True

            View_HoaDon_1.Txt_Tongtrang.Visible = True
            View_HoaDon_1.Lbl_SoTrang.Visible = True

            ' An invoice number of 0 with at least one signature gets a sample watermark. For Pin
            ' 3, an unnumbered invoice gets this text with Loai_HoaDon appended, whether or not a
            ' signature was found.
            If Val(View_HoaDon_1.So_HoaDon.Text) = 0 And Co_ChuKy = True Then
                View_HoaDon_1.Watermark.Text = "HÓA ĐƠN MẪU"
                View_HoaDon_1.Watermark.TextTransparency = 100
                View_HoaDon_1.Watermark.Font = New System.Drawing.Font("TAHOMA", 36)
            End If
            If Pin = 3 Then
                If Val(View_HoaDon_1.So_HoaDon.Text) = 0 Then
                    View_HoaDon_1.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon
                End If
            ElseIf Pin = 1 Or Pin = 11 Then
                ' Pin 1 and 11 show the conversion caption, move the date label to TopF 37 and
                ' show the converter labels with today's date.
                View_HoaDon_1.LBL_LIENHOADON.Text = "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                View_HoaDon_1.LBL_LIENHOADON.Visible = True
                View_HoaDon_1.NGAY_HOADON.TopF = 37
                View_HoaDon_1.Lbl_NguoiChuyenDoi.Visible = True
                View_HoaDon_1.Lbl_Ky_NguoiChuyenDoi.Visible = True

                View_HoaDon_1.Lbl_NgayChuyenDoi.Visible = True
                View_HoaDon_1.Lbl_NgayChuyenDoi.Text = "Ngày " & DateAndTime.Day(Now.ToString).ToString("00") & " tháng " & Month(Now.ToString).ToString("00") & " năm " & Year(Now.ToString).ToString("0000")
            End If
            ' The preview control is attached to the report's printing system before
            ' CreateDocument builds the pages.
            PrintControl1.PrintingSystem = View_HoaDon_1.PrintingSystem
            View_HoaDon_1.CreateDocument()

            ' When Is_Hien_NgatTrang is set, the document is rebuilt once with a page break before
            ' GroupFooter1. The flag is cleared so the next call does not repeat this.
            If Is_Hien_NgatTrang = True Then

                View_HoaDon_1.ClosePreview()
                Is_Hien_NgatTrang = False
                View_HoaDon_1.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
                View_HoaDon_1.CreateDocument()
            End If

            ' The PDF path is File_XML with ".XML" and ".ACP" removed and ".PDF" added, so
            ' "INV001.XML" becomes "INV001.PDF". Any existing file at that path is deleted first,
            ' and export errors are ignored.
            Str = Replace(File_XML, ".XML", "")
            Str = Replace(Str, ".ACP", "")
            Str = Str & ".PDF"

            If Pin = 2 Or Pin = 0 Then
                Try
                    If (Dir(Str) <> "") Then Kill(Str)
                    View_HoaDon_1.ExportToPdf(Str)
                Catch ex As Exception

                End Try

            ElseIf Pin = 1 Then
                ' Pin 1 and 4 print straight to TenMayIn. Any other value leaves the document only
                ' in the preview, or in the PDF for 0 and 2.
                View_HoaDon_1.Print(TenMayIn)
            ElseIf Pin = 4 Then
                View_HoaDon_1.Print(TenMayIn)
            End If

' Reached both after normal output and from every GoTo in a failed section. The references to the
' table and row are dropped here.
Ket_Thuc:
            oDS = Nothing
            oRow = Nothing

        Catch ex As Exception
            ' Errors outside the inner Try, such as in Create_Img_QRCode, CreateDocument or Print,
            ' end here with the generic message.
            MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
        End Try

    End Sub
End Class
