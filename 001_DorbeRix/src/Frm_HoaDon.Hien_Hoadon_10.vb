Imports System.IO
Imports System.Xml
Imports System.Security.Cryptography.Xml
Imports System.Security.Cryptography
Imports System.Text
Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds the printable view of one e-invoice: loads the XML file, copies seller, header,
    ''' buyer, related-invoice, extra-field, tax-summary, total and signature data into the
    ''' View_HoaDon_10 report, fills a goods table that becomes the report's data source, then
    ''' renders the report and, depending on Pin, exports a PDF or prints. Each section parses in
    ''' its own Try. Failures in the seller, header, buyer or goods sections show a message and
    ''' abandon the whole preview. Failures in other sections are swallowed and leave those fields
    ''' at their defaults.
    ''' </summary>
    Private Sub Hien_Hoadon_10(ByVal File_XML As String, ByVal Pin As Integer)
        Try
            ' NgayTT receives the related invoice's date as dd/MM/yyyy when a TTHDLQuan element is
            ' present; it is used both for the related-invoice caption and for the call that picks
            ' the tax-reduction resolution name.
            Dim NgayTT As String = ""
            Dim B_Create_Barcode As Boolean = False
            ' STKNHang is a scratch string reused by nearly every section below, so its value is
            ' only meaningful right after the line that assigns it.
            Dim STKNHang As String = ""
            ' Only_Display turns True once a seller or buyer signature label has been filled; near
            ' the end, together with an invoice number of zero, it triggers the sample-invoice
            ' watermark.
            Dim Only_Display As Boolean = False

            ' Stays -1 unless the CHIETKHAU_TINHCHAT3 extra field sets it. At 0 or below, the
            ' discount total is printed in its own row; at exactly 1, the discount is instead
            ' added back into the goods total.
            Dim Chietkhau_Themtruong As Integer = -1
            ' Reused inside the goods loop to hold one line's amount, so the per-line tax can be
            ' derived from it.
            Dim Tong_ChietKhau_v2 As Double = 0

            ' The table comes from the typed DataSet_HoaDon schema, so every column written below
            ' must exist there; it is bound later with DataMember "DM_HANGHOA".
            Dim Tbl_HangHoa As DataTable = New DataSet_HoaDon.DM_HANGHOADataTable()
            Dim Dr As DataRow
            Tbl_HangHoa.Clear()
            ' ThanhTien_Tong and ThanhTien_ChietKhau keep the parsed goods total and discount
            ' total from TToan so that option 1 of CHIETKHAU_TINHCHAT3 can add them together after
            ' the loop.
            Dim ThanhTien_Tong As Double = 0
            Dim ThanhTien_ChietKhau As Double = 0
            Try
                Dim XmlDoc As XmlDocument
                Dim nsmgr As XmlNamespaceManager
                XmlDoc = New XmlDocument()
                ' With no resolver, loading does not fetch external DTDs or entities referenced by
                ' the file, so parsing depends only on the file's own content.
                XmlDoc.XmlResolver = Nothing
                XmlDoc.Load(File_XML)
                nsmgr = New XmlNamespaceManager(XmlDoc.NameTable)
                nsmgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                Dim [NameSpace] As String = XmlDoc.DocumentElement.NamespaceURI
                Dim Result As XmlNodeList
                Dim Result_TTB_Chung As XmlElement
                ' Collects the text encoded into XrBarCode1 in a fixed order: seller tax code,
                ' form plus symbol, number, date, buyer tax code, then the totals appended near
                ' the end. It is written to the barcode only when a MA_QRCODE extra field exists.
                Dim KyHieu_NoiDung As String = ""
                Try
                    ' DLHDon must be a direct child of the root element; if it is missing, Item
                    ' returns Nothing, the next call throws, and the seller-error message ends the
                    ' method.
                    Result_TTB_Chung = XmlDoc.DocumentElement.Item("DLHDon")
                    Result = Result_TTB_Chung.GetElementsByTagName("NBan")
                    ' Only the first NBan element is read, because the loop ends with Exit For;
                    ' the always-true If only groups the statements.
                    For Each row As Object In Result
                        If 1 = 1 Then
                            ' Name, tax code and address are required: a missing child makes
                            ' row(...) Nothing, and reading InnerText throws into the seller-error
                            ' handler. Phone and bank details sit in their own Try blocks and are
                            ' optional.
                            View_HoaDon_10.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(row("Ten").InnerText))
                            View_HoaDon_10.MST_CONGTY.Text = Trim(row("MST").InnerText)
                            ' MST_Ban is kept outside this method; the same seller tax code also
                            ' becomes the first part of the barcode text.
                            MST_Ban = Trim(row("MST").InnerText)
                            KyHieu_NoiDung += "MSTBAN:" & Trim(row("MST").InnerText)
                            View_HoaDon_10.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(row("DChi").InnerText))
                            Try
                                View_HoaDon_10.TEL_CONGTY.Text = Trim(row("SDThoai").InnerText)
                            Catch ex As Exception

                            End Try
                            Try
                                STKNHang = Trim(row("STKNHang").InnerText)
                                If Trim(STKNHang) <> "" Then
                                    ' Shown as "<account> - <bank name>", for example "0123 - ABC
                                    ' Bank". An empty account leaves the field untouched, and a
                                    ' missing TNHang throws before the assignment, which also
                                    ' leaves it unchanged.
                                    View_HoaDon_10.TEN_NH_CONGTY.Text = STKNHang & " - " & Convert_XMLData_Text(Trim(row("TNHang").InnerText))
                                End If
                            Catch ex As Exception

                            End Try
                        End If
                        Exit For
                    Next
                Catch ex As Exception
                    ' Exiting here means nothing is bound, rendered, exported or printed for this
                    ' file.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                    Exit Sub
                End Try
                Try
                    Result_TTB_Chung = XmlDoc.DocumentElement.Item("DLHDon")
                    ' TTChung carries the invoice title, form (KHMSHDon), symbol (KHHDon), number,
                    ' issue date, currency and payment method. Unlike NBan, every matching element
                    ' is processed, so the last one wins.
                    Result = Result_TTB_Chung.GetElementsByTagName("TTChung")
                    For Each row As Object In Result
                        If 1 = 1 Then
                            View_HoaDon_10.TEN_HOADON.Text = UCase(Convert_XMLData_Text(Trim(row("THDon").InnerText)))
                            ' Mau_Full_HD and KyHieu_Full_HD are kept outside this method and read
                            ' later: "1" versus "2" controls which total rows appear, a leading
                            ' "C" shows the tax-authority code, and both name the logo and
                            ' watermark folder.
                            Mau_Full_HD = Trim(row("KHMSHDon").InnerText)
                            KyHieu_Full_HD = Trim(row("KHHDon").InnerText)
                            KyHieu_NoiDung += "-KIHEU:" & Mau_Full_HD & KyHieu_Full_HD
                            View_HoaDon_10.KyHieu_HoaDon.Text = KyHieu_Full_HD
                            View_HoaDon_10.Mau_HoaDon.Text = Mau_Full_HD

                            ' So_HD keeps the raw number text, while the label is normalised
                            ' through Val.
                            STKNHang = Trim(row("SHDon").InnerText)
                            So_HD = STKNHang

                            ' With KhongHien_So_0000 False, SHDon "123" goes through Val to 123
                            ' and is shown as "00000123". With it True, the label shows "123".
                            ' Non-numeric text becomes 0.
                            If KhongHien_So_0000 = False Then
                                View_HoaDon_10.So_HoaDon.Text = (Val(STKNHang)).ToString("00000000")
                            Else
                                View_HoaDon_10.So_HoaDon.Text = Val(STKNHang)
                            End If
                            KyHieu_NoiDung += "-SO:" & View_HoaDon_10.So_HoaDon.Text
                            Dim NgayHD As String = Trim(row("NLap").InnerText)
                            ' NLap is parsed by CDate with the current culture. For example,
                            ' "2023-05-07" gives "07/05/2023", which is passed on here and reused
                            ' in the barcode text below. An unparseable date throws into the
                            ' header-error handler.
                            TenNghiQuyet_GiamThue_HKD(DateAndTime.Day(CDate(NgayHD)).ToString("00") & "/" & Month(CDate(NgayHD)).ToString("00") & "/" & Year(CDate(NgayHD)).ToString("0000"))
                            View_HoaDon_10.NGAY_HOADON.Text = "Ngày " & DateAndTime.Day(CDate(NgayHD)).ToString("00") & " tháng " & Month(CDate(NgayHD)).ToString("00") & " năm " & Year(CDate(NgayHD)).ToString("0000")

                            KyHieu_NoiDung += "-NGAY:" & DateAndTime.Day(CDate(NgayHD)).ToString("00") & "/" & Month(CDate(NgayHD)).ToString("00") & "/" & Year(CDate(NgayHD)).ToString("0000")


                            Try
                                View_HoaDon_10.Txt_DV_TIENTE.Text = Trim(row("DVTTe").InnerText)
                                ' The rate is reset first so a rate left over from an earlier
                                ' invoice cannot leak in. Any non-zero value later adds the
                                ' converted-total row.
                                Tigia_VND = 0
                                If View_HoaDon_10.Txt_DV_TIENTE.Text <> "VND" Then
                                    Try
                                        STKNHang = Trim(row("TGia").InnerText)
                                        ' Dots are turned into commas before Double.Parse, which
                                        ' follows the current culture. "23500.5" becomes "23500,5"
                                        ' and parses as 23500.5 only where the comma is the
                                        ' decimal separator. A parse failure is swallowed and the
                                        ' rate stays 0.
                                        STKNHang = Replace(STKNHang, ".", ",")
                                        Tigia_VND = Double.Parse(STKNHang)
                                        View_HoaDon_10.Txt_TyGia.Text = FormatNumber(Double.Parse(STKNHang), FTien) & " VND/" & View_HoaDon_10.Txt_DV_TIENTE.Text
                                    Catch ex As Exception

                                    End Try
                                End If

                            Catch ex As Exception

                            End Try

                            Try
                                ' Codes 1, 2, 3, 4 and 9 are mapped to fixed Vietnamese captions;
                                ' any other value is shown as it appears in the file. A missing
                                ' HTTToan leaves the field empty.
                                STKNHang = Trim(row("HTTToan").InnerText)
                                If Trim(STKNHang) = "1" Then
                                    View_HoaDon_10.Txt_HT_THANHTOAN.Text = "Tiền mặt"
                                ElseIf Trim(STKNHang) = "2" Then
                                    View_HoaDon_10.Txt_HT_THANHTOAN.Text = "Chuyển khoản"
                                ElseIf Trim(STKNHang) = "3" Then
                                    View_HoaDon_10.Txt_HT_THANHTOAN.Text = "Tiền mặt/Chuyển khoản"
                                ElseIf Trim(STKNHang) = "4" Then
                                    View_HoaDon_10.Txt_HT_THANHTOAN.Text = "Đối trừ công nợ"
                                ElseIf Trim(STKNHang) = "9" Then
                                    View_HoaDon_10.Txt_HT_THANHTOAN.Text = "Khác"
                                Else
                                    View_HoaDon_10.Txt_HT_THANHTOAN.Text = STKNHang
                                End If
                            Catch ex As Exception

                            End Try

                        End If
                    Next
                Catch ex As Exception
                    ' Unlike the seller handler, this message appends the exception text, and it
                    ' also stops the whole method.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán." & vbCrLf & ex.ToString, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                    Exit Sub
                End Try
                ' Only symbols whose first character is "C" get the tax-authority code line. The
                ' label is made visible with just its prefix even if MCCQT is absent or empty.
                If Microsoft.VisualBasic.Left(KyHieu_Full_HD, 1) = "C" Then 'Thong tin ma he thong cqt phai tao Bar-code
                    STKNHang = ""
                    View_HoaDon_10.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: "
                    View_HoaDon_10.Txt_Ma_Hoadon.Visible = True
                    Try
                        ' MCCQT is looked up as a direct child of the root, outside DLHDon, and
                        ' its whole inner text is shown.
                        Result_TTB_Chung = XmlDoc.DocumentElement.Item("MCCQT")
                        STKNHang = Result_TTB_Chung.InnerText

                        If Trim(STKNHang) <> "" Then
                            View_HoaDon_10.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: " & STKNHang
                            View_HoaDon_10.Txt_Ma_Hoadon.Visible = True
                        End If
                    Catch ex As Exception

                    End Try
                End If
                'Thong tin Huy hoa don
                Try
                    ' Unlike the other sections, HUY_HOADON78 is searched anywhere in the
                    ' document, and every match with a non-empty reason is applied, so the last
                    ' reason wins.
                    Result = XmlDoc.GetElementsByTagName("HUY_HOADON78")
                    For Each row As Object In Result
                        STKNHang = Trim(row("LYDO_HUY").InnerText)
                        If Trim(STKNHang) <> "" Then
                            View_HoaDon_10.Gach_Cheo1.Visible = True
                            View_HoaDon_10.Gach_Cheo2.Visible = True
                            ' Both diagonal strike lines are stretched to the height of
                            ' GroupHeader2, so they cross the whole repeated header band.
                            View_HoaDon_10.Gach_Cheo1.HeightF = View_HoaDon_10.GroupHeader2.HeightF
                            View_HoaDon_10.Gach_Cheo2.HeightF = View_HoaDon_10.GroupHeader2.HeightF
                            ' A reason containing "bị thay thế" gets the replaced-invoice
                            ' watermark. Any other non-empty reason gets the cancelled-invoice
                            ' watermark.
                            If Not InStr(STKNHang, "bị thay thế") = 0 Then
                                View_HoaDon_10.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                            Else
                                View_HoaDon_10.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"
                            End If
                            View_HoaDon_10.Watermark.TextTransparency = 100
                            View_HoaDon_10.Watermark.Font = New Font("TAHOMA", 36)
                            View_HoaDon_10.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(STKNHang)
                            View_HoaDon_10.Lbl_Title_ThayTheHD.Visible = True
                            ' The minutes button on the ribbon is enabled, and Hien_BienBan is
                            ' called with 100 here. The related-invoice section below calls it
                            ' with 200.
                            Main_Hoadon.Rib_XemBienBan.Visible = True
                            Main_Hoadon.Hien_BienBan(100)
                        End If
                    Next
                Catch ex As Exception

                End Try

                Try
                    Result_TTB_Chung = XmlDoc.DocumentElement.Item("DLHDon")
                    Result = Result_TTB_Chung.GetElementsByTagName("NMua")
                    ' Only the first NMua element is read (Exit For at the end). Every buyer field
                    ' falls back to empty text on its own, but a missing DLHDon still reaches the
                    ' buyer-error handler.
                    For Each row As Object In Result
                        Try
                            View_HoaDon_10.TEN_NGUOIMUA.Text = Convert_XMLData_Text(Trim(row("HVTNMHang").InnerText))
                        Catch ex As Exception
                            View_HoaDon_10.TEN_NGUOIMUA.Text = ""
                        End Try
                        Dim NoiDung_NguoiMua As String = ""
                        Dim ChieuDai_Ten As Integer = 0
                        Try
                            NoiDung_NguoiMua = Convert_XMLData_Text(Trim(row("Ten").InnerText))
                            ChieuDai_Ten = Len(NoiDung_NguoiMua)
                            ' Names of 64 characters or more get a 4-unit left padding on
                            ' TEN_KHACHHANG so the long text fits its layout.
                            If ChieuDai_Ten >= 64 Then
                                View_HoaDon_10.TEN_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 4, 1, 1)
                            End If
                            View_HoaDon_10.TEN_KHACHHANG.Text = NoiDung_NguoiMua
                        Catch ex As Exception
                            View_HoaDon_10.TEN_KHACHHANG.Text = ""
                        End Try
                        ' MST_Mua is cleared before reading so a previous buyer's tax code is not
                        ' kept when this invoice has none.
                        MST_Mua = ""
                        Try
                            MST_Mua = Trim(row("MST").InnerText)
                        Catch ex As Exception

                        End Try

                        View_HoaDon_10.MST_KHACHHANG.Text = MST_Mua
                        ' When the company name equals the buyer's personal name, compared without
                        ' case, and there is no tax code, the company line is blanked so the same
                        ' name does not print twice.
                        If UCase(View_HoaDon_10.TEN_KHACHHANG.Text) = UCase(View_HoaDon_10.TEN_NGUOIMUA.Text) And View_HoaDon_10.MST_KHACHHANG.Text = "" Then
                            View_HoaDon_10.TEN_KHACHHANG.Text = ""
                        End If
                        KyHieu_NoiDung += "-MSTMUA:" & View_HoaDon_10.MST_KHACHHANG.Text

                        Try
                            NoiDung_NguoiMua = Convert_XMLData_Text(Trim(row("DChi").InnerText))
                            ChieuDai_Ten = Len(NoiDung_NguoiMua)
                            ' The threshold for the address is 95 characters with 16 units of left
                            ' padding. The NMua_DChi extra field below uses 96 and 10 for the same
                            ' control.
                            If ChieuDai_Ten >= 95 Then
                                View_HoaDon_10.DIACHI_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 16, 1, 1)
                            End If
                            View_HoaDon_10.DIACHI_KHACHHANG.Text = NoiDung_NguoiMua
                        Catch ex As Exception
                            View_HoaDon_10.DIACHI_KHACHHANG.Text = ""
                        End Try
                        Try
                            View_HoaDon_10.TEL_KHACHHANG.Text = Trim(row("SDThoai").InnerText)
                        Catch ex As Exception
                            View_HoaDon_10.TEL_KHACHHANG.Text = ""
                        End Try
                        Try
                            STKNHang = Trim(row("STKNHang").InnerText)
                            If Trim(STKNHang) <> "" Then
                                View_HoaDon_10.TEN_NH_KHACHHANG.Text = STKNHang & " - " & Convert_XMLData_Text(Trim(row("TNHang").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("MDVQHNSach").InnerText) 'Ma TMNSach
                            ' A budget-unit code is shown with its caption. When it is empty or
                            ' missing, the buyer-name box is widened to end at XrLine5, taking
                            ' over the space of the hidden code.
                            If Trim(STKNHang) <> "" Then
                                View_HoaDon_10.Txt_MDVQHNSach.Text = Trim(row("MDVQHNSach").InnerText)
                                View_HoaDon_10.Txt_MDVQHNSach.Visible = True
                                View_HoaDon_10.Lbl_MDVQHNSach.Visible = True
                            Else
                                View_HoaDon_10.TEN_NGUOIMUA.WidthF = View_HoaDon_10.XrLine5.LeftF - View_HoaDon_10.TEN_NGUOIMUA.LeftF
                            End If
                        Catch ex As Exception
                            View_HoaDon_10.TEN_NGUOIMUA.WidthF = View_HoaDon_10.XrLine5.LeftF - View_HoaDon_10.TEN_NGUOIMUA.LeftF
                        End Try
                        Try
                            STKNHang = Trim(row("CCCDan").InnerText)
                            If Trim(STKNHang) <> "" Then
                                View_HoaDon_10.Txt_CCCD.Text = Trim(row("CCCDan").InnerText)
                                ' The identity number from CCCDan is shown. If it is not exactly
                                ' 12 characters and SHChieu is present and non-empty, the SHChieu
                                ' value replaces it.
                                If Not Len(Trim(STKNHang)) = 12 Then
                                    STKNHang = Trim(row("SHChieu").InnerText)
                                    If Trim(STKNHang) <> "" Then
                                        View_HoaDon_10.Txt_CCCD.Text = Trim(row("SHChieu").InnerText)
                                    End If
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        Exit For
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua." & vbCrLf & ex.ToString, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                    Exit Sub
                End Try
                Dim Co_PhiDVu As Integer = 0
                Try
                    Result_TTB_Chung = XmlDoc.DocumentElement.Item("DLHDon")
                    Result = Result_TTB_Chung.GetElementsByTagName("TTHDLQuan") 'Ngay hoa don lien quan
                    For Each row As Object In Result
                        Try
                            ' The related invoice's date is reformatted like the issue date, for
                            ' example "2023-01-15" becomes "15/01/2023", and it also drives the
                            ' resolution-name call, which runs after the one made for the issue
                            ' date.
                            STKNHang = Trim(row("NLHDCLQuan").InnerText)
                            NgayTT = DateAndTime.Day(CDate(STKNHang)).ToString("00") & "/" & Month(CDate(STKNHang)).ToString("00") & "/" & Year(CDate(STKNHang)).ToString("0000")
                            TenNghiQuyet_GiamThue_HKD(NgayTT)
                            Dim So_HD_QT As String = ""
                            If KhongHien_So_0000 = False Then
                                So_HD_QT = (Val(Trim(row("SHDCLQuan").InnerText))).ToString("00000000")
                            Else
                                So_HD_QT = Val(Trim(row("SHDCLQuan").InnerText))
                            End If

                            ' TCHDon "2" marks an adjustment (Is_DieuChinhHD = 2); any other value
                            ' is treated as a replacement (1). The comparison converts the trimmed
                            ' text to a number, so non-numeric text throws and that element is
                            ' skipped.
                            If Trim(row("TCHDon").InnerText) = 2 Then ' Dieu chinh thay bang sao chep
                                Is_DieuChinhHD = 2
                                View_HoaDon_10.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " & Trim(row("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(row("KHHDCLQuan").InnerText) & ", số hóa đơn " & So_HD_QT & ", ngày " & NgayTT & "")
                            Else
                                Is_DieuChinhHD = 1
                                View_HoaDon_10.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " & Trim(row("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(row("KHHDCLQuan").InnerText) & ", số hóa đơn " & So_HD_QT & ", ngày " & NgayTT & "")
                            End If
                            View_HoaDon_10.Lbl_Title_ThayTheHD.Visible = True
                            ' Both branches set Is_DieuChinhHD to at least 1, so any successfully
                            ' parsed related invoice enables the minutes button and calls
                            ' Hien_BienBan(200).
                            If Is_DieuChinhHD >= 1 Then ' Trường hợp thay thế hoặc điều chỉnh hóa đơn
                                Main_Hoadon.Rib_XemBienBan.Visible = True
                                Main_Hoadon.Hien_BienBan(200)
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception

                End Try
                ' Logo and watermark images live in a per-seller folder built from tax code, form
                ' and symbol. Slashes in the symbol become underscores, so symbol "AB/23E" gives
                ' the folder name "AB_23E".
                LogoPath = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_10.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_10.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"
                Dim ThuMuc_BaoCao As String = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\"
                ' Both built paths must pass Nam_Trong_ThuMuc against the report root. Folder
                ' creation, download and image loading all run only when this flag is True.
                Dim B_DuongDan_HopLe As Boolean = Nam_Trong_ThuMuc(LogoPath, ThuMuc_BaoCao) And Nam_Trong_ThuMuc(Water_Mark, ThuMuc_BaoCao)
                Dim BLieu_Gach As Integer = 0
                Dim B_KiemTra_LogoOnline As Boolean = False
                Dim Flags_Boloc As Integer = 0
                'Kiem tra Logo moi nhat
                If B_DuongDan_HopLe Then
                    Create_Dir(LogoPath)
                End If
                ' These values are kept outside this method, so they are cleared before the TTin
                ' scan; otherwise links and bank data from a previously shown invoice would carry
                ' over.
                Path_FTP_Online = ""
                LogoPath_Online = ""
                WATER_MARK_Online = ""
                BankCode = ""
                AccountNumber = ""
                AccountName = ""
                BankName = ""
                Try
                    Result_TTB_Chung = XmlDoc.DocumentElement.Item("DLHDon")
                    Result = Result_TTB_Chung.GetElementsByTagName("TTin")
                    ' Each TTin element is a key (TTruong) and value (DLieu) pair. Every key test
                    ' below runs independently for every element, so a key that appears twice
                    ' keeps its last value, except where the text is appended.
                    For Each row As Object In Result
                        STKNHang = Trim(row("TTruong").InnerText)


                        If Trim(STKNHang) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(row("DLieu").InnerText))
                            If Trim(LogoPath_Online) <> "" Then
                                ' The DLieu text is passed through giaimaBase64, and the returned
                                ' bytes are read as UTF-8 text to get the logo location.
                                LogoPath_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                ElseIf Not UCase(LogoPath_Online).StartsWith(UCase("Ftp://" & FTP_SERVER_HD & "/")) Then
                                    LogoPath_Online = ""
                                End If
                            End If
                        End If

                        STKNHang = Trim(row("TTruong").InnerText)
                        If Trim(STKNHang) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(row("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                ' The watermark link follows the same rules as the logo: relative
                                ' paths are prefixed with FTP_SERVER_HD, and absolute links to any
                                ' other server are cleared.
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                ElseIf Not UCase(WATER_MARK_Online).StartsWith(UCase("Ftp://" & FTP_SERVER_HD & "/")) Then
                                    WATER_MARK_Online = ""
                                End If
                            End If
                        End If
                        STKNHang = Trim(row("TTruong").InnerText)
                        If Trim(STKNHang) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(row("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                ' PATH is decoded and prefixed like the logo, but unlike LOGO and
                                ' WATER_MARK an absolute link to another server is kept.
                                Path_FTP_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If
                            End If
                        End If
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "FONT_KOREA" Then
                                Font_KOREA = Trim(row("DLieu").InnerText)
                                ' Value 1 switches the goods-name column to a font named "Arial
                                ' Unicode MS"; any other value keeps the report's font.
                                If Val(Font_KOREA) = 1 Then
                                    View_HoaDon_10.XrTab_TenHangHoa.Font = New Font("Arial Unicode MS", 10)
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "MA_TRA_CUU" Then '11
                                View_HoaDon_10.Txt_Ma_TraCuu.Text = Trim(row("DLieu").InnerText)
                                View_HoaDon_10.Lbl_TraCuu.Visible = True
                                View_HoaDon_10.Txt_Ma_TraCuu.Visible = True

                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            ' Only the presence of this key matters; its value is ignored. It both
                            ' enables the barcode text and the QR image created after parsing.
                            If Trim(STKNHang) = "MA_QRCODE" Then '2
                                B_Create_Barcode = True

                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "TK_QRCODE" Then '3
                                ' TK_QRCODE, NH_QRCODE, NH_NAME_QRCODE and TEN_TK_QRCODE fill the
                                ' bank fields that were reset before this loop; keys that are
                                ' absent leave them empty.
                                AccountNumber = Trim(row("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "NH_QRCODE" Then '4
                                BankCode = Trim(row("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "NH_NAME_QRCODE" Then '5
                                BankName = Trim(row("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "TEN_TK_QRCODE" Then '10
                                AccountName = Trim(row("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            ' The " x 70%" suffix is stored before the tax-summary section runs,
                            ' which appends it to the 5% and 10% tax captions. The TTin loop must
                            ' therefore stay ahead of the LTSuat loop.
                            If Trim(STKNHang) = "GIAM_VAT" Then ' Nghi dinh 15/2022/ND-CP
                                Giam_Vat_Uudai = " x 70%"
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "BO_DONGTRANG" Then '6 Option xoa di cac dong trang
                                ' A non-zero value stops the blank filler rows from being added to
                                ' the goods table at the end.
                                BO_DONGTRANG = Val(Trim(row("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "TIEN_TINHCHAT2" Then 'Chiet khau Tinh chat 2
                                ' When 1, goods lines whose TChat is "2" show their price and
                                ' amount even when these are zero.
                                TIEN_TINHCHAT2 = Val(Trim(row("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "GIOKY" Then '7
                                ' When GIOKY is 0, signature dates keep their time part. Any other
                                ' number shows only the date.
                                GIOKY = Val(Trim(row("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            ' Either PHI_DICHVU or TLPHI_DICHVU makes the service-fee row visible.
                            ' TLPHI_DICHVU is appended to the caption, and the LPhi section
                            ' matches fee names against this combined caption.
                            If Trim(STKNHang) = "PHI_DICHVU" Then '9
                                Co_PhiDVu = 1
                                View_HoaDon_10.Lbl_Title_PhiDVu.Text = Trim(row("DLieu").InnerText)

                            End If
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "TLPHI_DICHVU" Then '15/2/2023
                                Co_PhiDVu = 1
                                View_HoaDon_10.Lbl_Title_PhiDVu.Text &= " " & Trim(row("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            ' The reduction sentence is built with Ten_GiamThue20 and the row is
                            ' made 40 units tall. Goods lines whose name equals this whole
                            ' sentence, compared without case, are left out of the goods table.
                            If Trim(STKNHang) = "GIAM_NQ15_20" Then '20

                                View_HoaDon_10.Lbl_Tong_Tien_TT.LeftF = 0
                                View_HoaDon_10.Lbl_Giam20_HKD.Text = "Đã giảm " & Trim(row("DLieu").InnerText) & " đồng tương ứng 20% mức tỷ lệ % để tính thuế giá trị gia tăng theo Nghị quyết số " & Ten_GiamThue20
                                View_HoaDon_10.Lbl_Giam20_HKD.Visible = True
                                View_HoaDon_10.XrRow_TongCong.HeightF = 40
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            ' FGIA, FLUONG and FTIEN set how many decimals FormatNumber uses for
                            ' prices, quantities and amounts. They must be read here, before the
                            ' totals and goods lines are formatted below.
                            If Trim(STKNHang) = "FGIA" Then 'Dinh dang hien thi don gia
                                FGia = Trim(row("DLieu").InnerText)
                            End If
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "FLUONG" Then 'Dinh dang hien thi so luong
                                FLuong = Trim(row("DLieu").InnerText)
                            End If
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "FTIEN" Then 'Dinh dang hien thi thanh tien
                                FTien = Trim(row("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "DVTTe" Then

                                ' DVTTe and HTTToan given as extra fields overwrite the currency
                                ' and payment captions already taken from TTChung, but do not
                                ' change the exchange rate.
                                View_HoaDon_10.Txt_DV_TIENTE.Text = Trim(row("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try


                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "HTTToan" Then

                                View_HoaDon_10.Txt_HT_THANHTOAN.Text = Trim(row("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "NBan_STKNHang" Then '17

                                View_HoaDon_10.TEN_NH_CONGTY.Text = Trim(row("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "NMua_STKNHang" Then '18
                                ' NBan_STKNHang and NMua_STKNHang replace the bank lines built
                                ' from NBan and NMua outright.
                                View_HoaDon_10.TEN_NH_KHACHHANG.Text = Trim(row("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "NMua_DChi" Then 'Dia chi nguoi non-vat1
                                Dim NoiDung As String
                                Dim ChieuDai_Nguoimua As Integer
                                ' This override of the buyer address pads by 10 units once it
                                ' reaches 96 characters, replacing the text read from NMua.
                                NoiDung = Convert_XMLData_Text(Trim(row("DLieu").InnerText))
                                ChieuDai_Nguoimua = Len(NoiDung)
                                If ChieuDai_Nguoimua >= 96 Then
                                    View_HoaDon_10.DIACHI_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 10, 1, 1)
                                End If
                                View_HoaDon_10.DIACHI_KHACHHANG.Text = NoiDung
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "CHIETKHAU_TINHCHAT3" Then 'Chiet khau Tinh chat 3
                                Chietkhau_Themtruong = Val(Trim(row("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "SOTK_NGANHANG_2" Then 'Ngan hang cty
                                ' A second company account is used alone when the bank field is
                                ' empty. Otherwise the field becomes multiline and the account is
                                ' added on a new line.
                                If Trim(View_HoaDon_10.TEN_NH_CONGTY.Text) = "" Then
                                    View_HoaDon_10.TEN_NH_CONGTY.Text = Trim(row("DLieu").InnerText)
                                Else
                                    View_HoaDon_10.TEN_NH_CONGTY.Multiline = True
                                    View_HoaDon_10.TEN_NH_CONGTY.Text &= vbCrLf & Trim(row("DLieu").InnerText)
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            STKNHang = Trim(row("TTruong").InnerText)
                            If Trim(STKNHang) = "TENNGUOI_MUABAN" Then 'Sua ten Nguoi ban va nguoi mua hang
                                ' Only the value "1" switches the two signature captions to the
                                ' seller and buyer wording; other values leave the captions as
                                ' designed.
                                If Trim(row("DLieu").InnerText) = "1" Then
                                    View_HoaDon_10.Lbl_Title_NguoiBan.Text = "NGƯỜI BÁN HÀNG"
                                    View_HoaDon_10.Lbl_NguoiMua.Text = "NGƯỜI MUA HÀNG"
                                End If
                            End If
                        Catch ex As Exception

                        End Try


                    Next
                    ' A download is tried only when the path is valid, no local logo exists yet, a
                    ' link was found and an FTP login name is set. An existing local file is
                    ' therefore reused without checking the server again.
                    If B_DuongDan_HopLe AndAlso Dir(LogoPath, Microsoft.VisualBasic.FileAttribute.Normal) = "" And Not Trim(LogoPath_Online) = "" And Not Trim(DANGNHAP_FTP_SERVER) = "" Then
                        Me.Cursor = Cursors.WaitCursor
                        ' DoEvents lets the wait cursor appear before the blocking download.
                        System.Windows.Forms.Application.DoEvents()
                        Try
                            ' Up to five attempts, stopping at the first one that reports success;
                            ' exceptions end the attempts silently.
                            For Dem As Integer = 1 To 5
                                B_KiemTra_LogoOnline = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If B_KiemTra_LogoOnline = True Then
                                    Exit For
                                End If
                            Next
                            B_KiemTra_LogoOnline = False
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default


                    End If
                    ' The logo is hidden first and only made visible after the image loads from
                    ' the local file. A load error clears the image, and a missing file after a
                    ' download attempt shows a notice.
                    View_HoaDon_10.Img_Logo.Visible = False
                    Try
                        If Not Trim(LogoPath_Online) = "" Then
                            If B_DuongDan_HopLe AndAlso Not Dir(LogoPath, Microsoft.VisualBasic.FileAttribute.Normal) = "" Then
                                View_HoaDon_10.Img_Logo.Image = Image.FromFile(LogoPath)
                                View_HoaDon_10.Img_Logo.Visible = True
                            Else
                                MsgBox("Hóa đơn điện tử không tải được Logo. Bạn kiểm tra lại.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                            End If
                        End If
                    Catch ex As Exception
                        View_HoaDon_10.Img_Logo.Image = Nothing
                    End Try
                    ' The watermark image uses the same conditions and the same five-attempt loop
                    ' as the logo.
                    If B_DuongDan_HopLe AndAlso Dir(Water_Mark, Microsoft.VisualBasic.FileAttribute.Normal) = "" And Not Trim(WATER_MARK_Online) = "" And Not Trim(DANGNHAP_FTP_SERVER) = "" Then
                        Me.Cursor = Cursors.WaitCursor
                        System.Windows.Forms.Application.DoEvents()

                        Try
                            For Dem As Integer = 1 To 5
                                B_KiemTra_LogoOnline = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If B_KiemTra_LogoOnline = True Then
                                    Exit For
                                End If
                            Next
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default

                    End If
                    ' A loaded watermark image is zoomed with zero transparency and remembered in
                    ' File_Anh_Nen. With no watermark link, any previous image is removed.
                    If Not Trim(WATER_MARK_Online) = "" Then
                        If B_DuongDan_HopLe AndAlso Not Dir(Water_Mark, Microsoft.VisualBasic.FileAttribute.Normal) = "" Then
                            File_Anh_Nen = Water_Mark
                            View_HoaDon_10.Watermark.Image = Image.FromFile(Water_Mark)
                            View_HoaDon_10.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                            View_HoaDon_10.Watermark.ImageTransparency = 0
                        Else
                            MsgBox("Hóa đơn điện tử không tải được hoa văn nền. Bạn kiểm tra lại.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                        End If
                    Else
                        View_HoaDon_10.Watermark.Image = Nothing
                    End If


                Catch ex As Exception
                    View_HoaDon_10.Watermark.Image = Nothing
                End Try
                'THong tin chi tiet HH
                Dim Is_HaveLStart As Integer = 0
                Dim Is_HaveLStart0 As Integer = 0
                Dim Is_HaveLStart5 As Integer = 0
                Dim Is_HaveLStart10 As Integer = 0
                Dim Is_HaveLStartKhac As Integer = 0
                Dim Is_HaveLStartKKKNT As Integer = 0
                Dim Dem_LoaiThue_Total As Integer = 0
                Try
                    Result_TTB_Chung = XmlDoc.DocumentElement.Item("DLHDon")
                    Result = Result_TTB_Chung.GetElementsByTagName("LTSuat")
                    For Each row As Object In Result
                        STKNHang = Trim(row("TSuat").InnerText)

                        ' A zero amount, exactly "0", leaves the field at its designed text but
                        ' still marks the row as present.
                        If Trim(STKNHang) = "KCT" Then
                            STKNHang = Trim(row("TThue").InnerText)
                            STKNHang = Replace(STKNHang, ".", ",")
                            If Not STKNHang = "0" Then
                                View_HoaDon_10.Txt_KhongVAT.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                            End If
                            Is_HaveLStart = 1
                            Dem_LoaiThue_Total += 1
                        End If

                        STKNHang = Trim(row("TSuat").InnerText)
                        If Trim(STKNHang) = "KKKNT" Then

                            ' KKKNT shares the non-VAT row with KCT, relabels it, and shows "\"
                            ' when the amount is zero.
                            View_HoaDon_10.Lbl_Title_KhongVAT.Text = "Không kê khai, tính nộp thuế GTGT (KKKNT)"
                            STKNHang = Trim(row("TThue").InnerText)
                            STKNHang = Replace(STKNHang, ".", ",")
                            If Not STKNHang = "0" Then
                                View_HoaDon_10.Txt_KhongVAT.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                            Else
                                View_HoaDon_10.Txt_KhongVAT.Text = "\"
                            End If
                            Is_HaveLStartKKKNT = 1
                            Dem_LoaiThue_Total += 1
                        End If

                        STKNHang = Trim(row("TSuat").InnerText)
                        If Trim(STKNHang) = "0%" Then
                            STKNHang = Trim(row("TThue").InnerText)
                            STKNHang = Replace(STKNHang, ".", ",")
                            If Not STKNHang = "0" Then
                                View_HoaDon_10.Txt_Tong_VAT0.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                            End If
                            Is_HaveLStart0 = 1
                            Dem_LoaiThue_Total += 1
                        End If

                        STKNHang = Trim(row("TSuat").InnerText) '3/2/2023
                        If Trim(STKNHang) = "5%" Then
                            STKNHang = Trim(row("TThue").InnerText)
                            STKNHang = Replace(STKNHang, ".", ",")
                            If Not STKNHang = "0" Then
                                View_HoaDon_10.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                            End If
                            ' The suffix stored from the GIAM_VAT extra field is appended to the
                            ' caption, for example "... x 70%".
                            If Not Trim(Giam_Vat_Uudai) = "" Then
                                View_HoaDon_10.Lbl_Tong_VAT5.Text &= Giam_Vat_Uudai
                            End If
                            Is_HaveLStart5 = 1
                            Dem_LoaiThue_Total += 1

                        End If
                        If Trim(STKNHang) = "10%" Then


                            STKNHang = Trim(row("TThue").InnerText)
                            STKNHang = Replace(STKNHang, ".", ",")
                            If Not STKNHang = "0" Then
                                View_HoaDon_10.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                            End If
                            If Not Trim(Giam_Vat_Uudai) = "" Then
                                View_HoaDon_10.Lbl_Tong_VAT10.Text &= Giam_Vat_Uudai
                            End If
                            Is_HaveLStart10 = 1
                            Dem_LoaiThue_Total += 1
                        End If

                        ' 8% has no row of its own: it reuses the 10% row with a relabelled
                        ' caption and sets the 10% flag.
                        If Trim(STKNHang) = "8%" Then


                            STKNHang = Trim(row("TThue").InnerText)
                            STKNHang = Replace(STKNHang, ".", ",")
                            If Not STKNHang = "0" Then
                                View_HoaDon_10.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                            End If
                            View_HoaDon_10.Lbl_Tong_VAT10.Text = "Tiền thuế GTGT 8%"
                            Is_HaveLStart10 = 1
                            Dem_LoaiThue_Total += 1
                        End If

                        ' Any rate starting "KHAC:" fills the other-rate row.
                        If Microsoft.VisualBasic.Left(Trim(STKNHang), 5) = "KHAC:" Then
                            STKNHang = Trim(row("TThue").InnerText)
                            STKNHang = Replace(STKNHang, ".", ",")
                            If Not STKNHang = "0" Then
                                View_HoaDon_10.Txt_Tong_VATKhac.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                            End If
                            Is_HaveLStartKhac = 1
                            Dem_LoaiThue_Total += 1
                        End If
                    Next
                Catch ex As Exception

                End Try
                Try
                    Result_TTB_Chung = XmlDoc.DocumentElement.Item("DLHDon")
                    Result = Result_TTB_Chung.GetElementsByTagName("TToan")
                    For Each row As Object In Result
                        Try
                            ' TgTCThue is both shown and kept in ThanhTien_Tong; a zero value
                            ' keeps the designed text and leaves the total at 0.
                            STKNHang = Trim(row("TgTCThue").InnerText)
                            STKNHang = Replace(STKNHang, ".", ",")
                            If Not STKNHang = "0" Then
                                ThanhTien_Tong = Double.Parse(STKNHang)
                                View_HoaDon_10.Txt_Tong_TienHang.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                            End If
                        Catch ex As Exception

                        End Try

                        ' The total VAT line is filled only for form "1"; form "2" invoices skip
                        ' TgTThue.
                        If Mau_Full_HD = "1" Then
                            Try
                                STKNHang = Trim(row("TgTThue").InnerText)
                                STKNHang = Replace(STKNHang, ".", ",")
                                If Not STKNHang = "0" Then
                                    View_HoaDon_10.Txt_Tong_VAT.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                                End If
                            Catch ex As Exception

                            End Try
                        End If


                        ' TgTTTBSo has no Try of its own, so a missing element ends the whole
                        ' TToan section, and the rows that follow are never filled.
                        STKNHang = Trim(row("TgTTTBSo").InnerText)
                        STKNHang = Replace(STKNHang, ".", ",")
                        If Not STKNHang = "0" Then
                            View_HoaDon_10.Txt_Tong_Cong_TT.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                        End If
                        ' With a foreign currency, the rate is shown with FTien decimals, or with
                        ' none when it is whole. The converted total is the invoice total times
                        ' the rate, rounded to whole VND: 1000 at a rate of 23500 gives 23,500,000
                        ' VND under comma grouping.
                        If Tigia_VND <> 0 Then

                            If Not STKNHang = "0" Then
                                View_HoaDon_10.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), FTien) & " VND/" & View_HoaDon_10.Txt_DV_TIENTE.Text
                                Try
                                    If Tigia_VND = System.Math.Round(Tigia_VND, 0) Then
                                        View_HoaDon_10.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), 0) & " VND/" & View_HoaDon_10.Txt_DV_TIENTE.Text
                                    End If
                                Catch ex As Exception

                                End Try
                                View_HoaDon_10.Txt_Quydoi.Text = FormatNumber(Double.Parse(STKNHang) * Tigia_VND, 0) & " VND"
                            Else
                                View_HoaDon_10.Txt_Quydoi.Text = ""
                            End If
                            View_HoaDon_10.XrRow_QuyDoi.Visible = True
                        Else
                            ' Without a rate, the conversion row is hidden and the words table
                            ' shrinks by 45 units to close the gap.
                            View_HoaDon_10.XrTable_TienBangChu.HeightF -= 45
                            View_HoaDon_10.XrRow_QuyDoi.Visible = False
                        End If
                        View_HoaDon_10.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(row("TgTTTBChu").InnerText))
                        Try
                            ' The trade-discount total is kept for option 1 of
                            ' CHIETKHAU_TINHCHAT3. When that option is 0 or below, the discount is
                            ' printed and Flags_Boloc keeps the discount row visible.
                            STKNHang = Trim(row("TTCKTMai").InnerText)
                            If Not STKNHang = "0" Then
                                STKNHang = Replace(STKNHang, ".", ",")
                                ThanhTien_ChietKhau = Double.Parse(STKNHang)
                                If Chietkhau_Themtruong <= 0 Then
                                    View_HoaDon_10.Txt_Tien_GiamGia.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                                    Flags_Boloc = 1
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                    ' Example: a goods total of 900000 with a discount of 100000 is printed as a
                    ' goods total of 1000000.
                    If Chietkhau_Themtruong = 1 Then
                        View_HoaDon_10.Txt_Tong_TienHang.Text = FormatNumber(ThanhTien_Tong + ThanhTien_ChietKhau, FTien)
                    End If
                Catch ex As Exception

                End Try
                Try
                    Result_TTB_Chung = XmlDoc.DocumentElement.Item("DLHDon")
                    Result = Result_TTB_Chung.GetElementsByTagName("LPhi")
                    For Each row As Object In Result
                        Try
                            STKNHang = Trim(row("TLPhi").InnerText)
                            ' A fee amount is shown only when its TLPhi name appears, compared
                            ' without case, inside the fee caption assembled from the extra
                            ' fields.
                            If Not InStr(UCase(View_HoaDon_10.Lbl_Title_PhiDVu.Text), UCase(STKNHang)) = 0 Then
                                STKNHang = Trim(row("TPhi").InnerText)
                                STKNHang = Replace(STKNHang, ".", ",")
                                If Not STKNHang = "0" Then
                                    View_HoaDon_10.Txt_TienDichvu.Text = FormatNumber(Double.Parse(STKNHang), FTien)
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                    Next
                Catch ex As Exception

                End Try
                If Mau_Full_HD = "1" Then
                    ' For form "1", the goods and VAT totals join the barcode text; the "\"
                    ' placeholder is written as empty text. The payment total is added for every
                    ' form.
                    KyHieu_NoiDung += "-TIENHANG:" & IIf(Not View_HoaDon_10.Txt_Tong_TienHang.Text = "\", View_HoaDon_10.Txt_Tong_TienHang.Text, "")
                    KyHieu_NoiDung += "-VAT:" & IIf(Not View_HoaDon_10.Txt_Tong_VAT.Text = "\", View_HoaDon_10.Txt_Tong_VAT.Text, "")
                End If
                KyHieu_NoiDung += "-THANHTOAN:" & IIf(Not View_HoaDon_10.Txt_Tong_Cong_TT.Text = "\", View_HoaDon_10.Txt_Tong_Cong_TT.Text, "")
                ' Without a QR code, the seller's name, address, phone and bank fields are widened
                ' up to XrLine5, using the space the barcode would occupy.
                If B_Create_Barcode = False Then 'Neu khong tao bar-code thi cung khong cho hien thi so chu ki so vao Ten doanh nghiep va Dia chi
                    View_HoaDon_10.TEN_CONGTY.WidthF = View_HoaDon_10.XrLine5.LeftF - View_HoaDon_10.TEN_CONGTY.LeftF + 3
                    View_HoaDon_10.DIACHI_CONGTY.WidthF = View_HoaDon_10.XrLine5.LeftF - View_HoaDon_10.DIACHI_CONGTY.LeftF
                    View_HoaDon_10.TEL_CONGTY.WidthF = View_HoaDon_10.XrLine5.LeftF - View_HoaDon_10.TEL_CONGTY.LeftF
                    View_HoaDon_10.TEN_NH_CONGTY.WidthF = View_HoaDon_10.XrLine5.LeftF - View_HoaDon_10.TEN_NH_CONGTY.LeftF
                Else
                    View_HoaDon_10.XrBarCode1.Text = KyHieu_NoiDung
                End If
                View_HoaDon_10.XrBarCode1.Visible = B_Create_Barcode
                ' Each hidden total row adds 24 to BLieu_Gach. The sum is only tested for being
                ' above zero, which triggers the footer layout recalculation below.
                If Flags_Boloc = 0 Then 'Khong hien thi giam gia
                    View_HoaDon_10.XrRow_TienGiamGia.Visible = False
                    BLieu_Gach += 24
                End If
                If Co_PhiDVu = 0 Then
                    View_HoaDon_10.XrRow_TienDichVu.Visible = False
                    BLieu_Gach += 24
                End If
                ' Form "2" without a printed discount also hides the goods-total row.
                If Mau_Full_HD = "2" And Flags_Boloc = 0 Then
                    View_HoaDon_10.XrRow_TienHang.Visible = False
                    BLieu_Gach += 24
                End If

                ' The non-VAT row is shared by KCT and KKKNT, so it hides only when neither
                ' appeared.
                If Is_HaveLStart = 0 And Is_HaveLStartKKKNT = 0 Then
                    View_HoaDon_10.XrRow_TienKhongVAT.Visible = False
                    BLieu_Gach += 24
                End If
                If Is_HaveLStart0 = 0 Then
                    View_HoaDon_10.XrRow_VAT0.Visible = False
                    BLieu_Gach += 24
                End If
                If Is_HaveLStart5 = 0 Then
                    View_HoaDon_10.XrRow_VAT5.Visible = False
                    BLieu_Gach += 24
                End If
                If Is_HaveLStart10 = 0 Then
                    View_HoaDon_10.XrRow_VAT10.Visible = False
                    BLieu_Gach += 24
                End If
                If Is_HaveLStartKhac = 0 Then
                    View_HoaDon_10.XrRow_VATKhac.Visible = False
                    BLieu_Gach += 24
                End If
                ' The combined-tax row is useful only with two or more tax kinds; zero or one kind
                ' hides it.
                If Dem_LoaiThue_Total <= 1 Then
                    View_HoaDon_10.XrRow_TongThue.Visible = False
                    BLieu_Gach += 24
                End If
                ' The words table is moved directly under the totals table, and the footer height
                ' is recomputed from both. Without a related-invoice or cancellation caption, the
                ' caption's height is also subtracted.
                If BLieu_Gach > 0 Then
                    View_HoaDon_10.XrTable_TienBangChu.TopF = View_HoaDon_10.XrTable_TongTien.TopF + View_HoaDon_10.XrTable_TongTien.HeightF
                    View_HoaDon_10.GroupFooter1.HeightF = View_HoaDon_10.XrTable_TongTien.HeightF + View_HoaDon_10.XrTable_TienBangChu.HeightF

                    If Not Trim(View_HoaDon_10.Lbl_Title_ThayTheHD.Text) = "" Then
                        View_HoaDon_10.GroupFooter1.HeightF = View_HoaDon_10.XrTable_TongTien.HeightF + View_HoaDon_10.XrTable_TienBangChu.HeightF 'Trường hợp thay thế hóa đơn
                    Else

                        View_HoaDon_10.GroupFooter1.HeightF = View_HoaDon_10.XrTable_TongTien.HeightF + View_HoaDon_10.XrTable_TienBangChu.HeightF - View_HoaDon_10.Lbl_Title_ThayTheHD.HeightF
                    End If
                End If
                'Chu ky so
                View_HoaDon_10.Txt_Sign_CQT.Text = ""
                Dim Index_MAU As Integer = 0
                Dim Index_KyHieu As Integer = 0
                Dim B_Empty_Sign As Boolean = False
                Dim Ngay_KYSO As String = ""
                ' Signature labels are shown only when Is_ChuKySo_HopLe is True. The seller and
                ' buyer images and texts are hidden first and turned back on only when a
                ' SignatureProperty in DSCKS parses.
                If Is_ChuKySo_HopLe = True Then
                    View_HoaDon_10.Txt_Sign.Visible = False
                    View_HoaDon_10.Img_Sign.Visible = False
                    View_HoaDon_10.Txt_Sign_KH.Visible = False
                    View_HoaDon_10.Img_Sign_KH.Visible = False
                    Try

                        Result_TTB_Chung = XmlDoc.DocumentElement.Item("DSCKS")
                        Result_TTB_Chung = Result_TTB_Chung.Item("NBan")
                        Result = Result_TTB_Chung.GetElementsByTagName("SignatureProperty")
                        For Each row As XmlNode In Result

                            Try
                                STKNHang = "Ký bởi : " & View_HoaDon_10.TEN_CONGTY.Text & vbCrLf
                                ' SigningTime "2023-05-07T14:30:15" becomes "2023-05-07 14:30:15".
                                ' With GIOKY 0 it is shown as "07/05/2023 14:30:15", taking the
                                ' last nine characters as the time; otherwise only "07/05/2023" is
                                ' shown.
                                Ngay_KYSO = Trim(row("SigningTime").InnerText)
                                Ngay_KYSO = Replace(Ngay_KYSO, "T", " ")
                                If GIOKY = 0 Then
                                    Ngay_KYSO = DateAndTime.Day(CDate(Ngay_KYSO)).ToString("00") & "/" & Month(CDate(Ngay_KYSO)).ToString("00") & "/" & Year(CDate(Ngay_KYSO)).ToString("0000") & Microsoft.VisualBasic.Right(Ngay_KYSO, 9)
                                Else
                                    Ngay_KYSO = DateAndTime.Day(CDate(Ngay_KYSO)).ToString("00") & "/" & Month(CDate(Ngay_KYSO)).ToString("00") & "/" & Year(CDate(Ngay_KYSO)).ToString("0000")
                                End If
                                STKNHang += ("Ký ngày : " & Ngay_KYSO)
                                View_HoaDon_10.Txt_Sign.Text = STKNHang
                                View_HoaDon_10.Txt_Sign.Visible = True
                                View_HoaDon_10.Img_Sign.Visible = True
                                Only_Display = True
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try
                    'Nguoi mua hang
                    Try

                        Result_TTB_Chung = XmlDoc.DocumentElement.Item("DSCKS")
                        Result_TTB_Chung = Result_TTB_Chung.Item("NMua")
                        Result = Result_TTB_Chung.GetElementsByTagName("SignatureProperty")
                        For Each row As XmlNode In Result

                            Try
                                ' The buyer signature says it was signed by the buyer company
                                ' name, which may have been blanked above when it duplicated the
                                ' buyer's personal name.
                                STKNHang = "Ký bởi : " & View_HoaDon_10.TEN_KHACHHANG.Text & vbCrLf
                                Ngay_KYSO = Trim(row("SigningTime").InnerText)
                                Ngay_KYSO = Replace(Ngay_KYSO, "T", " ")
                                If GIOKY = 0 Then
                                    Ngay_KYSO = DateAndTime.Day(CDate(Ngay_KYSO)).ToString("00") & "/" & Month(CDate(Ngay_KYSO)).ToString("00") & "/" & Year(CDate(Ngay_KYSO)).ToString("0000") & Microsoft.VisualBasic.Right(Ngay_KYSO, 9)
                                Else
                                    Ngay_KYSO = DateAndTime.Day(CDate(Ngay_KYSO)).ToString("00") & "/" & Month(CDate(Ngay_KYSO)).ToString("00") & "/" & Year(CDate(Ngay_KYSO)).ToString("0000")
                                End If
                                STKNHang += ("Ký ngày : " & Ngay_KYSO)
                                View_HoaDon_10.Txt_Sign_KH.Text = STKNHang
                                Only_Display = True
                                View_HoaDon_10.Txt_Sign_KH.Visible = True
                                View_HoaDon_10.Img_Sign_KH.Visible = True
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try
                    'Co quan thue
                    Try

                        Result_TTB_Chung = XmlDoc.DocumentElement.Item("DSCKS")
                        Result_TTB_Chung = Result_TTB_Chung.Item("CQT")
                        Result = Result_TTB_Chung.GetElementsByTagName("SignatureProperty")
                        For Each row As XmlNode In Result
                            Try

                                ' The tax-authority date is written first. The certificate section
                                ' below runs later and puts the signer line in front of it, so the
                                ' order of these two blocks matters.
                                Ngay_KYSO = Trim(row("SigningTime").InnerText)
                                Ngay_KYSO = Replace(Ngay_KYSO, "T", " ")
                                If GIOKY = 0 Then
                                    Ngay_KYSO = DateAndTime.Day(CDate(Ngay_KYSO)).ToString("00") & "/" & Month(CDate(Ngay_KYSO)).ToString("00") & "/" & Year(CDate(Ngay_KYSO)).ToString("0000") & Microsoft.VisualBasic.Right(Ngay_KYSO, 9)
                                Else
                                    Ngay_KYSO = DateAndTime.Day(CDate(Ngay_KYSO)).ToString("00") & "/" & Month(CDate(Ngay_KYSO)).ToString("00") & "/" & Year(CDate(Ngay_KYSO)).ToString("0000")
                                End If
                                View_HoaDon_10.Txt_Sign_CQT.Text = "Ký ngày : " & Ngay_KYSO
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try
                    Try

                        Result_TTB_Chung = XmlDoc.DocumentElement.Item("DSCKS")
                        Result_TTB_Chung = Result_TTB_Chung.Item("NBan")
                        ' The certificate text of each X509Data is copied into a hidden-key label;
                        ' with several entries, the last one wins.
                        Result = Result_TTB_Chung.GetElementsByTagName("X509Data")
                        For Each row As XmlNode In Result
                            Try
                                View_HoaDon_10.Lbl_Key_CKSo_CTy.Text = Trim(row("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                    Try

                        Result_TTB_Chung = XmlDoc.DocumentElement.Item("DSCKS")
                        Result_TTB_Chung = Result_TTB_Chung.Item("NMua")
                        Result = Result_TTB_Chung.GetElementsByTagName("X509Data")
                        For Each row As XmlNode In Result
                            Try
                                View_HoaDon_10.Lbl_Key_CKSo_KH.Text = Trim(row("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                    'Hien thi so serial key
                    Try

                        Result_TTB_Chung = XmlDoc.DocumentElement.Item("DSCKS")
                        Result_TTB_Chung = Result_TTB_Chung.Item("CQT")
                        Result = Result_TTB_Chung.GetElementsByTagName("X509Data")
                        Dim Index_Ky_CQT As Integer
                        For Each row As XmlNode In Result
                            Try
                                ' The signer is taken from the subject's CN part. "CN=ABC, O=XYZ"
                                ' becomes "ABC, O=XYZ" after the prefix and then "ABC" once cut at
                                ' the first comma.
                                STKNHang = UCase(Trim(row("X509SubjectName").InnerText))
                                Index_Ky_CQT = InStr(STKNHang, "CN=")
                                If Not Index_Ky_CQT = 0 Then
                                    STKNHang = Mid(STKNHang, Index_Ky_CQT + 3)
                                End If
                                Index_Ky_CQT = InStr(STKNHang, ",")
                                If Not Index_Ky_CQT = 0 Then
                                    STKNHang = Microsoft.VisualBasic.Left(STKNHang, Index_Ky_CQT - 1)
                                End If
                                STKNHang = "Ký bởi : " & STKNHang & vbCrLf
                                ' The signer line is put in front of the date text already
                                ' written, giving "Ký bởi : ABC" and "Ký ngày : ..." on two lines.
                                View_HoaDon_10.Txt_Sign_CQT.Text = STKNHang & View_HoaDon_10.Txt_Sign_CQT.Text
                                View_HoaDon_10.Lbl_Key_CKSo_CQT.Text = Trim(row("X509Certificate").InnerText)
                                View_HoaDon_10.Txt_Sign_CQT.Visible = True
                                View_HoaDon_10.Img_Sign_CQT.Visible = True
                                View_HoaDon_10.Lbl_Title_Sign_CQT.Visible = True
                                View_HoaDon_10.Lbl_Title_CQT.Visible = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                End If

                'Thong tin thue GTGT
                Dim Mang_TSuat As String
                Dim Mang_TienChietKhau As Double
                Dim Tong_Thue_v2 As Double = 0
                Dim STKNHang_Tmp As String = ""
                Mang_TSuat = ""
                Tong_ChietKhau_v2 = 0
                Mang_TienChietKhau = 0
                Try
                    Try
                        ' Goods lines are searched anywhere in the document. Result keeps this
                        ' list afterwards, so the filler-row count below is based on all HHDVu
                        ' elements, including any line skipped for matching the reduction
                        ' sentence.
                        Result = XmlDoc.GetElementsByTagName("HHDVu")
                        For Each row As Object In Result
                            ' The empty Then branch skips a line whose name equals the reduction
                            ' sentence; every other line becomes one table row.
                            If Trim(UCase(View_HoaDon_10.Lbl_Giam20_HKD.Text)) = Trim(UCase(Trim(row("THHDVu").InnerText))) Then
                            Else
                                Dr = Tbl_HangHoa.NewRow()
                                Try
                                    Dr("STT") = Trim(row("STT").InnerText)
                                Catch ex As Exception
                                    Dr("STT") = ""
                                End Try
                                Try
                                    Dr("COL_MA_VT") = Convert_XMLData_Text(Trim(row("MHHDVu").InnerText))
                                Catch ex As Exception
                                    Dr("COL_MA_VT") = ""
                                End Try
                                Dr("COL_TEN_VT") = Convert_XMLData_Text(Trim(row("THHDVu").InnerText))
                                Try
                                    Dr("COL_DV_TINH") = Convert_XMLData_Text(Trim(row("DVTinh").InnerText))
                                Catch ex As Exception
                                    Dr("COL_DV_TINH") = ""
                                End Try

                                STKNHang = "0"
                                ' A missing DGia counts as "0". A zero price prints blank unless
                                ' TIEN_TINHCHAT2 is 1 and TChat is "2"; AndAlso binds tighter than
                                ' OrElse here.
                                If row("DGia") IsNot Nothing Then STKNHang = Trim(row("DGia").InnerText)
                                If Not STKNHang = "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(row("TChat").InnerText) = "2" Then
                                    STKNHang = Replace(STKNHang, ".", ",")
                                    Dr("COL_DON_GIA") = FormatNumber(Double.Parse(STKNHang), FGia)
                                Else
                                    Dr("COL_DON_GIA") = ""
                                End If
                                STKNHang = "0"
                                If row("SLuong") IsNot Nothing Then STKNHang = Trim(row("SLuong").InnerText)
                                If Not STKNHang = "0" Then
                                    STKNHang = Replace(STKNHang, ".", ",")
                                    Dr("COL_SO_LUONG") = FormatNumber(Double.Parse(STKNHang), FLuong)
                                Else
                                    Dr("COL_SO_LUONG") = ""
                                End If
                                ' The line amount is reset for each line, so a blank amount gives
                                ' zero tax and a blank total with VAT.
                                Tong_ChietKhau_v2 = 0
                                STKNHang = "0"
                                If row("ThTien") IsNot Nothing Then STKNHang = Trim(row("ThTien").InnerText)
                                If Not STKNHang = "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(row("TChat").InnerText) = "2" Then
                                    STKNHang = Replace(STKNHang, ".", ",")
                                    Dr("COL_THANH_TIEN") = FormatNumber(Double.Parse(STKNHang), FTien)
                                    ' The formatted amount is converted back into a Double, so the
                                    ' tax below uses the amount already rounded to FTien decimals.
                                    Tong_ChietKhau_v2 = FormatNumber(Double.Parse(STKNHang), FTien)
                                Else
                                    Dr("COL_THANH_TIEN") = ""
                                End If
                                Try
                                    STKNHang = Trim(row("STCKhau").InnerText)
                                    If Not STKNHang = "0" Then
                                        STKNHang = Replace(STKNHang, ".", ",")
                                        Dr("COL_TIEN_GG") = FormatNumber(Double.Parse(STKNHang), FTien)
                                    Else
                                        Dr("COL_TIEN_GG") = ""
                                    End If
                                Catch ex As Exception
                                    Dr("COL_TIEN_GG") = ""
                                End Try
                                Mang_TSuat = ""
                                Mang_TienChietKhau = 0
                                Try
                                    ' The raw rate is shown, then "KHAC:" and "%" are stripped.
                                    ' "10%" leaves 10, so an amount of 1000000 gives a tax of
                                    ' 100000 and a total with VAT of 1100000. KCT and KKKNT get no
                                    ' tax, and other non-numeric text ends in the Catch, which
                                    ' blanks both tax cells.
                                    Mang_TSuat = Trim(row("TSuat").InnerText)
                                    Dr("COL_THUE_SUAT") = Mang_TSuat
                                    Mang_TSuat = Replace(Mang_TSuat, "KHAC:", "")
                                    Mang_TSuat = Replace(Mang_TSuat, "%", "")
                                    If Mang_TSuat = "KCT" Or Mang_TSuat = "KKKNT" Then
                                        Dr("COL_TIEN_THUE") = ""
                                    Else
                                        Mang_TienChietKhau = Tong_ChietKhau_v2 * Double.Parse(Replace(Mang_TSuat, ".", ",")) / 100

                                        If Not Mang_TienChietKhau = 0 Then
                                            Dr("COL_TIEN_THUE") = FormatNumber(Mang_TienChietKhau, FTien)
                                        Else
                                            Dr("COL_TIEN_THUE") = ""
                                        End If
                                    End If

                                    ' STKNHang_Tmp keeps the stripped rate of the last line that
                                    ' got this far, and Tong_Thue_v2 adds up the per-line taxes.
                                    ' Both are used only when the file has no tax summary.
                                    STKNHang_Tmp = Mang_TSuat
                                    Tong_Thue_v2 += Mang_TienChietKhau
                                Catch ex As Exception
                                    Dr("COL_THUE_SUAT") = ""
                                    Dr("COL_TIEN_THUE") = ""
                                End Try
                                If Not Tong_ChietKhau_v2 + Mang_TienChietKhau = 0 Then
                                    Dr("COL_THANHTIEN_VAT") = FormatNumber(Tong_ChietKhau_v2 + Mang_TienChietKhau, FTien)
                                Else
                                    Dr("COL_THANHTIEN_VAT") = ""
                                End If

                                ' For TChat "5", chassis, engine and plate numbers are taken from
                                ' the TTruong and DLieu pairs under TTHHDTrung. Unknown keys are
                                ' ignored.
                                If row("TChat") IsNot Nothing AndAlso Trim(row("TChat").InnerText) = "5" Then
                                    Try
                                        For Each row_Tmp As Object In row("TTHHDTrung").ChildNodes
                                            Try
                                                STKNHang = Trim(row_Tmp("TTruong").InnerText)

                                                If Trim(STKNHang) = "SKhung" Then
                                                    Dr("COL_SKHUNG") = Trim(row_Tmp("DLieu").InnerText)
                                                ElseIf Trim(STKNHang) = "SMay" Then
                                                    Dr("COL_SMAY") = Trim(row_Tmp("DLieu").InnerText)
                                                ElseIf Trim(STKNHang) = "BKSPTVChuyen" Then
                                                    Dr("COL_BIEN_KS") = Trim(row_Tmp("DLieu").InnerText)
                                                End If
                                            Catch ex As Exception

                                            End Try
                                        Next
                                    Catch ex As Exception

                                    End Try
                                End If
                                Tbl_HangHoa.Rows.Add(Dr)
                            End If
                        Next
                    Catch ex As Exception
                        ' The rethrow sends any goods-line failure to the "HH" message, which
                        ' stops the method before anything is rendered.
                        Throw
                    End Try
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ.HH" & vbCrLf & ex.ToString, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                    Exit Sub
                End Try
                ' For form "1" with no LTSuat summary, one tax row is rebuilt from the goods
                ' lines, using the last line's rate. A 5 or 10 rate shows the summed per-line tax,
                ' and KCT or 0 only makes the row visible again.
                If Dem_LoaiThue_Total = 0 And Not STKNHang_Tmp = "" And Mau_Full_HD = "1" Then
                    If Is_HaveLStart = 0 And STKNHang_Tmp = "KCT" Then
                        View_HoaDon_10.XrRow_TienKhongVAT.Visible = True
                        BLieu_Gach -= 24
                    End If
                    If Is_HaveLStart0 = 0 And STKNHang_Tmp = "0" Then
                        View_HoaDon_10.XrRow_VAT0.Visible = True
                        BLieu_Gach -= 24
                    End If
                    If Is_HaveLStart5 = 0 And STKNHang_Tmp = "5" Then
                        View_HoaDon_10.XrRow_VAT5.Visible = True
                        View_HoaDon_10.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(Tong_Thue_v2), FTien)
                        BLieu_Gach -= 24
                        Is_HaveLStart5 = 1
                    End If
                    If Is_HaveLStart10 = 0 And STKNHang_Tmp = "10" Then
                        View_HoaDon_10.XrRow_VAT10.Visible = True
                        View_HoaDon_10.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(Tong_Thue_v2), FTien)
                        Is_HaveLStart10 = 1
                        BLieu_Gach -= 24
                    End If

                    If BLieu_Gach > 0 Then
                        View_HoaDon_10.XrTable_TienBangChu.TopF = View_HoaDon_10.XrTable_TongTien.TopF + View_HoaDon_10.XrTable_TongTien.HeightF
                        View_HoaDon_10.GroupFooter1.HeightF = View_HoaDon_10.XrTable_TongTien.HeightF + View_HoaDon_10.XrTable_TienBangChu.HeightF
                    End If
                End If

                ' The table is padded to a minimum of 10 rows, 6 for form "1", 4 when there are no
                ' goods elements, and 4 minus the number of tax kinds when there are two or more.
                ' For example, form "1" with 3 items adds 3 blank rows.
                Dim FixRows As Integer = 10
                'Fix Rows 6 rows
                If Mau_Full_HD = "1" Then
                    FixRows = 6
                End If
                If Result.Count = 0 Then
                    FixRows = 4
                End If
                If Dem_LoaiThue_Total > 1 And Result.Count > 0 Then
                    FixRows = 4 - Dem_LoaiThue_Total
                End If
                ' Filler rows are added only when BO_DONGTRANG is 0. Every column is set to empty
                ' text so the blank rows print without values.
                If Result.Count < FixRows And BO_DONGTRANG = 0 Then
                    For Dem_Du As Integer = 1 To FixRows - Result.Count
                        Dr = Tbl_HangHoa.NewRow()
                        Dr("STT") = ""
                        Dr("COL_KHOHANG") = ""
                        Dr("COL_MA_VT") = ""
                        Dr("COL_TEN_VT") = ""
                        Dr("COL_DV_TINH") = ""
                        Dr("COL_DON_GIA") = ""
                        Dr("COL_SO_LUONG") = ""
                        Dr("COL_THANH_TIEN") = ""
                        Dr("COL_TIEN_GG") = ""
                        Dr("COL_THUE_SUAT") = ""
                        Dr("COL_TIEN_THUE") = ""
                        Dr("COL_THANHTIEN_VAT") = ""
                        Tbl_HangHoa.Rows.Add(Dr)
                    Next
                End If
            Catch ex As Exception
                MsgBox("Hóa đơn điện tử không hợp lệ.HH1" & vbCrLf & ex.ToString, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
                Exit Sub
            End Try

            If B_Create_Barcode = True Then
                ' The QR image receives the printed total text and the XML path; it is created
                ' only when the MA_QRCODE extra field was present.
                Create_Img_QRCode(10, View_HoaDon_10.Txt_Tong_Cong_TT.Text, File_XML)
            End If

            View_HoaDon_10.ThamSo(File_XML, Pin)

            ' The table is bound only after all rows exist, and DataMember must match the typed
            ' table's name for the detail band to find it.
            Me.View_HoaDon_10.DataSource = Tbl_HangHoa
            Me.View_HoaDon_10.DataMember = "DM_HANGHOA"

            Me.View_HoaDon_10.ShowPreviewMarginLines = True
            Me.View_HoaDon_10.GroupHeader2.RepeatEveryPage = True
            View_HoaDon_10.Txt_Tongtrang.Visible = True
            View_HoaDon_10.Lbl_SoTrang.Visible = True
            ' An unnumbered invoice (number 0) with at least one visible signature gets the sample
            ' watermark; otherwise the watermark stays as set above.
            If Val(View_HoaDon_10.So_HoaDon.Text) = 0 And Only_Display = True Then
                Me.View_HoaDon_10.Watermark.Text = "HÓA ĐƠN MẪU"
                Me.View_HoaDon_10.Watermark.TextTransparency = 100
                Me.View_HoaDon_10.Watermark.Font = New Font("TAHOMA", 36)
            ElseIf Val(View_HoaDon_10.So_HoaDon.Text) = 0 Or Not Only_Display = True Then

            End If
            ' Pin 3 marks unnumbered invoices as samples of Loai_HoaDon. Pin 1 or 11 adds the
            ' converted-from-electronic caption, the converter signature labels and today's date,
            ' and moves the date label to 37.
            If Pin = 3 Then
                If Val(View_HoaDon_10.So_HoaDon.Text) = 0 Then
                    Me.View_HoaDon_10.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon
                End If
            ElseIf Pin = 1 Or Pin = 11 Then
                View_HoaDon_10.LBL_LIENHOADON.Text = "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                View_HoaDon_10.LBL_LIENHOADON.Visible = True
                View_HoaDon_10.NGAY_HOADON.TopF = 37
                View_HoaDon_10.Lbl_NguoiChuyenDoi.Visible = True
                View_HoaDon_10.Lbl_Ky_NguoiChuyenDoi.Visible = True
                View_HoaDon_10.Lbl_NgayChuyenDoi.Visible = True
                View_HoaDon_10.Lbl_NgayChuyenDoi.Text = "Ngày " & DateAndTime.Day(CDate(Now.ToString)).ToString("00") & " tháng " & Month(CDate(Now.ToString)).ToString("00") & " năm " & Year(CDate(Now.ToString)).ToString("0000")
            End If
            ' Attaching the report's printing system to PrintControl1 makes the preview show the
            ' document generated next.
            PrintControl1.PrintingSystem = View_HoaDon_10.PrintingSystem

            View_HoaDon_10.CreateDocument()
            ' When Is_Hien_NgatTrang is set, the first render is discarded, the totals footer is
            ' forced onto a new page, and the report is rendered again. The flag is then cleared
            ' so only this call is affected.
            If Is_Hien_NgatTrang = True Then
                View_HoaDon_10.ClosePreview()
                Is_Hien_NgatTrang = False
                View_HoaDon_10.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
                View_HoaDon_10.CreateDocument()
            End If
            ' The PDF sits beside the source file: "HD01.XML" becomes "HD01.PDF". Replace compares
            ' case-sensitively here, so only the upper-case ".XML" and ".ACP" endings are removed.
            Dim FilePDF As String = Replace(File_XML, ".XML", "")
            FilePDF = Replace(FilePDF, ".ACP", "")
            FilePDF += ".PDF"

            ' Pin 0 and 2 replace any existing PDF, and export errors are ignored. Pin 1 and 4
            ' print to TenMayIn. Other values only show the preview.
            If Pin = 2 Or Pin = 0 Then
                Try
                    If Not Dir$(FilePDF, Microsoft.VisualBasic.FileAttribute.Normal) = "" Then
                        Kill(FilePDF)
                    End If
                    Me.View_HoaDon_10.ExportToPdf(FilePDF)
                Catch ex As Exception

                End Try
            ElseIf Pin = 1 Then
                Me.View_HoaDon_10.Print(TenMayIn)
            ElseIf Pin = 4 Then
                Me.View_HoaDon_10.Print(TenMayIn)

            End If

            ' The local references are dropped here; the report still holds the table as its data
            ' source.
            Tbl_HangHoa = Nothing
            Dr = Nothing

        Catch ex As Exception
            ' Any error not caught by an inner block, including rendering, binding or the Pin 1/11
            ' date step, ends here with the "ALL" message and the exception text.
            MsgBox("Hóa đơn điện tử không hợp lệ.ALL" & vbCrLf & ex.ToString, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, TieuDe_ElroRexPro)
            Exit Sub
        End Try
    End Sub
End Class
