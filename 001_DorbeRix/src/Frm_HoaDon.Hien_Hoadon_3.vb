Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing


Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Hien_Hoadon_3"
    ''' <summary>
    ''' Fills the View_HoaDon_3 report from one e-invoice XML file, then previews, prints or exports
    ''' it according to Pin. The file is read in a fixed order: seller, general data, tax authority
    ''' code, cancellation, buyer, related invoice, TTin settings, tax groups, totals, fees, row
    ''' hiding, signatures, item lines and blank padding. Later steps depend on values set by
    ''' earlier ones. Missing required seller, general or buyer data shows a message and returns
    ''' before anything is rendered. Most optional parts catch and ignore their own exceptions.
    ''' </summary>
    Private Sub Hien_Hoadon_3(ByVal File_XML As String, ByVal Pin As Integer)
        '0.Ky nho A
        '1.In nho A
        '2.Tao PDF
        '3.Xem truoc

        Try
            Dim CQT As String
            ' ThongTin collects "-"-separated tagged values while the XML is read, and becomes the
            ' barcode text when the file asks for a QR code. CQT is set to empty but is not read
            ' again below.
            Dim ThongTin As String = ""
            ' Only a TTin entry with TTruong "MA_QRCODE" sets this. It decides three things:
            ' whether the barcode gets the ThongTin text and is shown, whether the seller fields
            ' are widened into the barcode's space, and whether Create_Img_QRCode is called after
            ' the main block.
            Dim Is_Co_QR As Boolean = False
            Dim Ma_CQT As String = ""
            ' This becomes True only when a seller or buyer SignatureProperty parses. A tax
            ' authority signature never sets it. Together with an invoice number of 0, it turns on
            ' the sample watermark.
            Dim Flag_ChuKy_Dung As Boolean = False

            Dim Ngay As String

            ' TT_BAN is a typed table that receives one row per shown item line plus any blank
            ' padding rows. It becomes the report's DataSource, with DataMember "DM_HANGHOA", just
            ' before rendering.
            Dim TT_BAN As New DataSet_HoaDon.DM_HANGHOADataTable

            Dim Dong As DataRow

            TT_BAN.Clear()

            ' -1 means TTin gave no CHIETKHAU_TINHCHAT3 value.
            Dim dagiamgia As Integer = -1

            ' This holds the parsed TTCKTMai discount total. It only matters when
            ' CHIETKHAU_TINHCHAT3 is 1, when it is added back onto the goods total.
            Dim TongTienGiamGia As Double = 0
            ' This holds the parsed TgTCThue goods total. It stays 0 when that value is "0" or
            ' missing, so adding the discount back then shows the discount alone.
            Dim TongTienHang As Double = 0


            ' Any exception not caught further in shows the "HH1" message and returns. Nothing is
            ' bound, previewed, printed or exported in that case.
            Try

                Dim gt, NgayCT As String
                '-----------------
                Dim doc As Xml.XmlDocument
                doc = New Xml.XmlDocument
                ' With no resolver, DTDs and external entities are not fetched while loading.
                doc.XmlResolver = Nothing
                ' A file that is missing or not well-formed XML throws here and ends in the "HH1"
                ' message.
                doc.Load(File_XML)

                Dim nsmgr As Xml.XmlNamespaceManager
                nsmgr = New Xml.XmlNamespaceManager(doc.NameTable)
                nsmgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                Dim Namespace_Goc As String = doc.DocumentElement.NamespaceURI

                'Thong tin nguoi ban
                Dim xn As Xml.XmlElement
                Dim List As Xml.XmlNodeList

                ThongTin = ""
                CQT = ""
                Try
                    ' When DLHDon is absent, the indexer returns Nothing and GetElementsByTagName
                    ' throws. That lands in the seller catch, which shows a message and returns.
                    ' Each later section that reads DLHDon fails the same way into its own catch.
                    xn = doc.DocumentElement("DLHDon")
                    ' GetElementsByTagName matches descendants at any depth under DLHDon, not only
                    ' direct children.
                    List = xn.GetElementsByTagName("NBan")
                    For Each node In List
                        ' Required fields such as Ten, MST and DChi throw when missing, which ends
                        ' the method with the message below. Optional fields have their own Try.
                        View_HoaDon_3.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(node("Ten").InnerText))
                        View_HoaDon_3.MST_CONGTY.Text = Trim(node("MST").InnerText)
                        ' The seller tax code is also stored in the form-level MST_Ban, and it
                        ' becomes the first ThongTin segment, "MSTBAN:<code>".
                        MST_Ban = Trim(node("MST").InnerText)
                        ThongTin += "MSTBAN:" & Trim(node("MST").InnerText)

                        View_HoaDon_3.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(node("DChi").InnerText))

                        Try
                            View_HoaDon_3.TEL_CONGTY.Text = Trim(node("SDThoai").InnerText)
                        Catch ex As Exception

                        End Try

                        Try
                            ' The seller bank line is built as "account - bank name". If TNHang is
                            ' missing, the exception skips the whole line, even when an account
                            ' number exists. A blank STKNHang leaves the field as designed.
                            gt = Trim(node("STKNHang").InnerText)
                            If Trim(gt) <> "" Then
                                View_HoaDon_3.TEN_NH_CONGTY.Text = gt & " - " & Convert_XMLData_Text(Trim(node("TNHang").InnerText))
                            End If

                        Catch ex As Exception

                        End Try
                        Exit For
                    Next
                Catch ex As Exception
                    ' Returning here leaves the report unbound and unrendered.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try

                Try
                    xn = doc.DocumentElement("DLHDon")
                    ' Unlike NBan and NMua, this loop has no Exit For, so when several TTchung
                    ' nodes exist each one overwrites the fields.
                    List = xn.GetElementsByTagName("TTChung")
                    For Each node In List
                        View_HoaDon_3.TEN_HOADON.Text = UCase(Convert_XMLData_Text(Trim(node("THDon").InnerText)))
                        ' Mau_Full_HD and KyHieu_Full_HD are form-level fields. The code below
                        ' uses them for the template checks ("1" and "2"), the "C" symbol test and
                        ' the local logo and watermark folder paths.
                        Mau_Full_HD = Trim(node("KHMSHDon").InnerText)
                        KyHieu_Full_HD = Trim(node("KHHDon").InnerText)

                        ThongTin += "-KIHEU:" & Mau_Full_HD & KyHieu_Full_HD
                        View_HoaDon_3.KyHieu_HoaDon.Text = KyHieu_Full_HD
                        View_HoaDon_3.Mau_HoaDon.Text = Mau_Full_HD

                        gt = Trim(node("SHDon").InnerText)
                        ' So_HD keeps the raw SHDon text, before any padding or Val conversion.
                        So_HD = gt
                        If KhongHien_So_0000 = False Then
                            ' Pads the number to 8 digits, so "123" becomes "00000123". Val of
                            ' empty or non-numeric text is 0, which gives "00000000" and later
                            ' triggers the sample watermark.
                            View_HoaDon_3.So_HoaDon.Text = Val(gt).ToString("00000000")
                        Else
                            ' Val returns a Double, and assigning it to Text gives its plain
                            ' string form, so "00123" shows as "123". Text that is not numeric
                            ' shows as "0".
                            View_HoaDon_3.So_HoaDon.Text = Val(gt)
                        End If
                        ThongTin += "-SO:" & View_HoaDon_3.So_HoaDon.Text

                        ' NLap has no Try of its own. If it is missing or not a date, the
                        ' exception goes to the catch below, which shows the message with details
                        ' and returns.
                        NgayCT = Trim(node("NLap").InnerText)
                        ' Day, Month and Year convert the text to a Date using the current
                        ' culture.
                        TenNghiQuyet_GiamThue_HKD(DateAndTime.Day(NgayCT).ToString("00") & "/" & Month(NgayCT).ToString("00") & "/" & Year(NgayCT).ToString("0000"))

                        ' The printed date uses the words "Ngày … tháng … năm …". The same day,
                        ' month and year are also added to ThongTin as "-NGAY:dd/MM/yyyy".
                        View_HoaDon_3.NGAY_HOADON.Text = "Ngày " & DateAndTime.Day(NgayCT).ToString("00") & " tháng " & Month(NgayCT).ToString("00") & " năm " & Year(NgayCT).ToString("0000")
                        ThongTin += "-NGAY:" & DateAndTime.Day(NgayCT).ToString("00") & "/" & Month(NgayCT).ToString("00") & "/" & Year(NgayCT).ToString("0000")

                        Try
                            ' A TTin entry with TTruong "DVTTe" can overwrite this currency text
                            ' later.
                            View_HoaDon_3.Txt_DV_TIENTE.Text = Trim(node("DVTTe").InnerText)

                            '----------------------------

                            Tigia_VND = 0
                            ' Tigia_VND is reset to 0 above, so a non-VND invoice without a
                            ' readable TGia leaves the rate at 0, and the conversion row is hidden
                            ' later.
                            If View_HoaDon_3.Txt_DV_TIENTE.Text <> "VND" Then
                                Try
                                    gt = Trim(node("TGia").InnerText)
                                    ' Dots are turned into commas before Double.Parse, so parsing
                                    ' relies on the current culture using a comma as the decimal
                                    ' separator. Under a dot-decimal culture the comma counts as a
                                    ' group separator, and "12.5" would parse as 125.
                                    gt = Replace(gt, ".", ",")
                                    Tigia_VND = Double.Parse(gt)

                                    ' The rate is shown as "<rate> VND/<currency>" using the FTien
                                    ' digit count in effect at this point. The totals step formats
                                    ' the rate again after TTin may have changed FTien.
                                    View_HoaDon_3.Txt_TyGia.Text = FormatNumber(Double.Parse(gt), FTien) & " VND/" & View_HoaDon_3.Txt_DV_TIENTE.Text
                                Catch ex As Exception
                                End Try
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            ' HTTToan codes 1, 2, 3, 4 and 9 map to fixed labels, and any other
                            ' value is printed as it is. A TTin entry with TTruong "HTTToan"
                            ' replaces this text later.
                            gt = Trim(node("HTTToan").InnerText)
                            If Trim(gt) = "1" Then
                                View_HoaDon_3.Txt_HT_THANHTOAN.Text = "Tiền mặt"
                            ElseIf Trim(gt) = "2" Then
                                View_HoaDon_3.Txt_HT_THANHTOAN.Text = "Chuyển khoản"
                            ElseIf Trim(gt) = "3" Then
                                View_HoaDon_3.Txt_HT_THANHTOAN.Text = "Tiền mặt/Chuyển khoản"
                            ElseIf Trim(gt) = "4" Then
                                View_HoaDon_3.Txt_HT_THANHTOAN.Text = "Đối trừ công nợ"
                            ElseIf Trim(gt) = "9" Then
                                View_HoaDon_3.Txt_HT_THANHTOAN.Text = "Khác"
                            Else
                                View_HoaDon_3.Txt_HT_THANHTOAN.Text = gt
                            End If

                        Catch ex As Exception

                        End Try


                    Next
                Catch ex As Exception
                    ' This catch also covers a missing TTChung section and a bad NLap date, even
                    ' though the message text is the seller message.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán." & vbNewLine & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try

                ' Symbols starting with "C" carry a tax authority code. The label is shown even
                ' when MCCQT is missing or empty.
                If Strings.Left(KyHieu_Full_HD, 1) = "C" Then
                    Ma_CQT = ""
                    View_HoaDon_3.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: "
                    View_HoaDon_3.Txt_Ma_Hoadon.Visible = True

                    Try
                        ' MCCQT is looked up as a direct child of the root element, not inside
                        ' DLHDon.
                        xn = doc.DocumentElement("MCCQT")
                        Ma_CQT = xn.InnerText
                        If Trim(Ma_CQT) <> "" Then
                            View_HoaDon_3.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: " & Ma_CQT
                            View_HoaDon_3.Txt_Ma_Hoadon.Visible = True
                        End If
                    Catch ex As Exception

                    End Try

                End If


                'Hoa don bi huy
                Try
                    Dim Ly_do_xoa As String
                    ' Searched across the whole document, not only inside DLHDon.
                    List = doc.GetElementsByTagName("HUY_HOADON78")

                    For Each node In List

                        ' A HUY_HOADON78 node without LYDO_HUY throws out of this loop into the
                        ' silent catch, so any later cancellation nodes are not read.
                        Ly_do_xoa = Trim(node("LYDO_HUY").InnerText)
                        If Trim(Ly_do_xoa) <> "" Then

                            View_HoaDon_3.Gach_Cheo1.Visible = True
                            View_HoaDon_3.Gach_Cheo2.Visible = True

                            ' The two diagonal lines span the whole header to strike it through.
                            View_HoaDon_3.Gach_Cheo1.HeightF = View_HoaDon_3.GroupHeader2.HeightF
                            View_HoaDon_3.Gach_Cheo2.HeightF = View_HoaDon_3.GroupHeader2.HeightF

                            ' The watermark text depends on whether the reason mentions
                            ' replacement. Any other non-empty reason is shown as cancelled.
                            If InStr(Ly_do_xoa, "bị thay thế") <> 0 Then
                                View_HoaDon_3.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                            Else
                                View_HoaDon_3.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"
                            End If

                            View_HoaDon_3.Watermark.TextTransparency = 100
                            View_HoaDon_3.Watermark.Font = New Font("TAHOMA", 36)

                            ' The cancellation reason reuses the label that otherwise carries the
                            ' replacement or adjustment note. The related-invoice step below can
                            ' overwrite it.
                            View_HoaDon_3.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(Ly_do_xoa)
                            View_HoaDon_3.Lbl_Title_ThayTheHD.Visible = True
                            Main_Hoadon.Rib_XemBienBan.Visible = True
                            ' The cancellation path passes 100 to Hien_BienBan, and the
                            ' related-invoice path below passes 200.
                            Main_Hoadon.Hien_BienBan(100)

                        End If
                    Next


                Catch ex As Exception
                End Try


                'Thong tin nguoi mua
                Try
                    xn = doc.DocumentElement("DLHDon")
                    List = xn.GetElementsByTagName("NMua")
                    For Each node In List
                        Try
                            ' A missing HVTNMHang leaves the buyer's personal name empty rather
                            ' than failing the buyer section.
                            View_HoaDon_3.TEN_NGUOIMUA.Text = Convert_XMLData_Text(Trim(node("HVTNMHang").InnerText))

                        Catch ex As Exception
                            View_HoaDon_3.TEN_NGUOIMUA.Text = ""
                        End Try

                        Dim Ten_KH As String = ""
                        Dim Do_Dai_Ten As Integer = 0
                        Try

                            Ten_KH = Convert_XMLData_Text(Trim(node("Ten").InnerText))
                            Do_Dai_Ten = Len(Ten_KH)
                            ' Names of 63 characters or more get 8 extra top padding.
                            If Do_Dai_Ten >= 63 Then
                                View_HoaDon_3.TEN_KHACHHANG.Padding = New PaddingInfo(1, 8, 1, 1)
                            End If
                            ' The company name is assigned only after the padding decision. A
                            ' missing Ten clears the field through the catch, and the default
                            ' padding stays.
                            View_HoaDon_3.TEN_KHACHHANG.Text = Ten_KH

                        Catch ex As Exception
                            View_HoaDon_3.TEN_KHACHHANG.Text = ""
                        End Try

                        ' MST_Mua is reset first because it is a form-level field. A buyer without
                        ' MST then shows an empty tax code, and "-MSTMUA:" gets no value.
                        MST_Mua = ""
                        Try

                            MST_Mua = Trim(node("MST").InnerText)
                        Catch ex As Exception
                        End Try
                        View_HoaDon_3.MST_KHACHHANG.Text = MST_Mua

                        ' The company name is cleared when it equals the buyer's own name
                        ' (ignoring case) and there is no tax code, so the name does not print
                        ' twice.
                        If UCase(View_HoaDon_3.TEN_KHACHHANG.Text) = UCase(View_HoaDon_3.TEN_NGUOIMUA.Text) And View_HoaDon_3.MST_KHACHHANG.Text = "" Then
                            View_HoaDon_3.TEN_KHACHHANG.Text = ""
                        End If
                        ThongTin += "-MSTMUA:" & View_HoaDon_3.MST_KHACHHANG.Text

                        Dim Dia_Chi As String
                        Dim Do_Dai_DiaChi As Integer
                        Try

                            Dia_Chi = Convert_XMLData_Text(Trim(node("DChi").InnerText))
                            Do_Dai_DiaChi = Len(Dia_Chi)
                            ' Addresses of 95 characters or more get 16 extra top padding. A TTin
                            ' NMua_DChi value replaces this text and uses a threshold of 96.
                            If Do_Dai_DiaChi >= 95 Then
                                ' For example, an address of 100 characters gets top padding 16.
                                ' One of 80 characters keeps the designed padding.
                                View_HoaDon_3.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 16, 1, 1)
                            End If

                            View_HoaDon_3.DIACHI_KHACHHANG.Text = Dia_Chi

                        Catch ex As Exception
                            View_HoaDon_3.DIACHI_KHACHHANG.Text = ""

                        End Try

                        Try
                            View_HoaDon_3.TEL_KHACHHANG.Text = Trim(node("SDThoai").InnerText)
                        Catch ex As Exception
                            View_HoaDon_3.TEL_KHACHHANG.Text = ""
                        End Try

                        Try
                            gt = Trim(node("STKNHang").InnerText)
                            If Trim(gt) <> "" Then
                                View_HoaDon_3.TEN_NH_KHACHHANG.Text = gt & " - " & Convert_XMLData_Text(Trim(node("TNHang").InnerText))
                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Dim MDVQHNSach As String
                            ' When MDVQHNSach is present, both its label and value are shown. When
                            ' it is blank or missing, no code is shown and the buyer name is
                            ' stretched instead.
                            MDVQHNSach = Trim(node("MDVQHNSach").InnerText)
                            If Trim(MDVQHNSach) <> "" Then
                                View_HoaDon_3.Txt_MDVQHNSach.Text = Trim(node("MDVQHNSach").InnerText)
                                View_HoaDon_3.Txt_MDVQHNSach.Visible = True
                                View_HoaDon_3.Lbl_MDVQHNSach.Visible = True
                            Else
                                ' Without a budget unit code, the buyer name takes that field's
                                ' width up to XrLine5.
                                View_HoaDon_3.TEN_NGUOIMUA.WidthF = View_HoaDon_3.XrLine5.LeftF - View_HoaDon_3.TEN_NGUOIMUA.LeftF
                            End If
                        Catch ex As Exception
                            View_HoaDon_3.TEN_NGUOIMUA.WidthF = View_HoaDon_3.XrLine5.LeftF - View_HoaDon_3.TEN_NGUOIMUA.LeftF
                        End Try
                        'Ho chieu Can cuoc khach hang
                        Try
                            Dim CCCDan As String
                            CCCDan = Trim(node("CCCDan").InnerText)
                            If Trim(CCCDan) <> "" Then
                                View_HoaDon_3.Txt_CCCD.Text = Trim(node("CCCDan").InnerText)
                                View_HoaDon_3.Lbl_CCCD.Visible = True
                                View_HoaDon_3.Txt_CCCD.Visible = True
                            Else
                                ' This fixed width of 650 is a first fallback for the buyer bank
                                ' field when there is no ID number. The check after the passport
                                ' step replaces it whenever Txt_CCCD stays empty.
                                View_HoaDon_3.TEN_NH_KHACHHANG.WidthF = 650
                            End If
                        Catch ex As Exception
                            View_HoaDon_3.TEN_NH_KHACHHANG.WidthF = 650
                        End Try
                        Try
                            Dim SHChieu As String
                            SHChieu = Trim(node("SHChieu").InnerText)
                            If Trim(SHChieu) <> "" Then
                                ' A passport number overwrites an ID number read just above,
                                ' because both go into Txt_CCCD.
                                View_HoaDon_3.Txt_CCCD.Text = Trim(node("SHChieu").InnerText)
                                View_HoaDon_3.Lbl_CCCD.Visible = True
                                View_HoaDon_3.Txt_CCCD.Visible = True
                            End If
                        Catch ex As Exception
                        End Try
                        ' The 650 width set above is replaced here whenever neither an ID nor a
                        ' passport was shown.
                        If Trim(View_HoaDon_3.Txt_CCCD.Text) = "" Then
                            ' The buyer bank field stretches to the XrLine5 edge, as the buyer
                            ' name does when there is no budget unit code.
                            View_HoaDon_3.TEN_NH_KHACHHANG.WidthF = View_HoaDon_3.XrLine5.LeftF - View_HoaDon_3.TEN_NH_KHACHHANG.LeftF
                        End If
                        ' Only the first NMua is used. Likewise only the first NBan above, while
                        ' every TTChung node is applied and the last one wins.
                        Exit For
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua." & vbNewLine & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try


                '###########################################################################################################
                'Thay thế cho hóa đơn
                'Lấy Phần tử 2. Điều chỉnh cho hóa đơn
                Try
                    xn = doc.DocumentElement("DLHDon")
                    List = xn.GetElementsByTagName("TTHDLQuan")

                    For Each node In List
                        Try
                            ' Each TTHDLQuan node has its own Try. A missing or unreadable date,
                            ' number or type skips only that related invoice, and the label keeps
                            ' its earlier text.
                            Ngay = Trim(node("NLHDCLQuan").InnerText)

                            Ngay = DateAndTime.Day(Ngay).ToString("00") & "/" & Month(Ngay).ToString("00") & "/" & Year(Ngay).ToString("0000")

                            ' Called again with the related invoice's date, so that date is the
                            ' last one passed before layout continues.
                            TenNghiQuyet_GiamThue_HKD(Ngay)

                            Dim SOHD As String = ""
                            If KhongHien_So_0000 = False Then
                                ' The related invoice number follows the same KhongHien_So_0000
                                ' padding rule as the main number, so "45" becomes "00000045" when
                                ' padding is on.
                                SOHD = Val(Trim(node("SHDCLQuan").InnerText)).ToString("00000000")
                            Else
                                SOHD = Val(Trim(node("SHDCLQuan").InnerText))
                            End If

                            ' The string is compared with the number 2, so VB converts the text to
                            ' a number. Non-numeric text throws and the whole related-invoice note
                            ' is skipped. A value of 2 means adjustment, and any other number
                            ' means replacement.
                            If Trim(node("TCHDon").InnerText) = 2 Then
                                ' Is_DieuChinhHD is a form-level field. The tax group step reads
                                ' it: a value of 2 makes a zero 5%, 8% or 10% tax print as "0".
                                Is_DieuChinhHD = 2 'Đanh dấu điều chỉnh
                                View_HoaDon_3.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " & Trim(node("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(node("KHHDCLQuan").InnerText) & ", số hóa đơn " & SOHD & ", ngày " & Ngay & "")
                            Else
                                Is_DieuChinhHD = 1 'Đanh dấu thay thế
                                View_HoaDon_3.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " & Trim(node("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(node("KHHDCLQuan").InnerText) & ", số hóa đơn " & SOHD & ", ngày " & Ngay & "")
                            End If
                            View_HoaDon_3.Lbl_Title_ThayTheHD.Visible = True
                            If Is_DieuChinhHD >= 1 Then
                                Main_Hoadon.Rib_XemBienBan.Visible = True
                                ' The replacement or adjustment path passes 200 to Hien_BienBan
                                ' and shows the same ribbon item as the cancellation path.
                                Main_Hoadon.Hien_BienBan(200)
                            End If

                        Catch ex As Exception

                        End Try

                    Next

                Catch ex As Exception
                End Try

                ' A "/" in the symbol is replaced with "_" so it stays a single folder name.
                LogoPath = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_3.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"
                ' The watermark file sits next to Logo.png in the same folder. That folder is
                ' built from the program folder, then Rep_Form\SO_BAOCAO_DIENTU, the seller tax
                ' code, HOADON_DIENTU, the template and the symbol.
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_3.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"

                Dim Is_CoFile_Logo As Boolean = False
                ' PHI_DICHVU and TLPHI_DICHVU in TTin set this to 1. If it stays 0, the service
                ' fee row is hidden.
                Dim Is_Co_PhiDV As Integer = 0


                Dim Thu_Muc_BaoCao As String = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\"
                ' Seller tax code, template and symbol come from the file, so both paths are
                ' resolved and must stay inside the report folder. If either does not, no folder
                ' is created and nothing is downloaded.
                Dim Is_DuongDan_TrongThuMuc As Boolean = Nam_Trong_ThuMuc(LogoPath, Thu_Muc_BaoCao) AndAlso Nam_Trong_ThuMuc(Water_Mark, Thu_Muc_BaoCao)

                If Is_DuongDan_TrongThuMuc Then
                    ' Only the logo path is passed to Create_Dir. The watermark path shares the
                    ' same folder.
                    Create_Dir(LogoPath)
                End If

                ' These form-level values are cleared before the TTin loop. An invoice without
                ' these entries then does not keep an earlier invoice's logo, watermark, path or
                ' QR bank data.
                Path_FTP_Online = ""
                LogoPath_Online = ""
                WATER_MARK_Online = ""
                BankCode = ""
                AccountNumber = ""
                AccountName = ""
                BankName = ""

                '------THONG TIN VE CAU HINH HOA DON--------------
                Try
                    xn = doc.DocumentElement("DLHDon")
                    ' Each TTin node is a key and value pair: TTruong names the setting and DLieu
                    ' holds its value. When a key repeats, the later node wins, except for
                    ' TLPHI_DICHVU and SOTK_NGANHANG_2, which append.
                    List = xn.GetElementsByTagName("TTin")

                    For Each node In List
                        Dim giatri As String
                        ' The LOGO, WATER_MARK and PATH checks have no Try of their own. A node
                        ' without TTruong, or one of these keys without DLieu, throws out of the
                        ' whole loop. The catch at the end then clears the watermark image and
                        ' skips the logo and watermark steps.
                        giatri = Trim(node("TTruong").InnerText)
                        If Trim(giatri) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(node("DLieu").InnerText))

                            If Trim(LogoPath_Online) <> "" Then
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))

                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                End If

                            End If
                        End If

                        giatri = Trim(node("TTruong").InnerText)
                        If Trim(giatri) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(node("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))

                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                End If

                            End If
                        End If

                        giatri = Trim(node("TTruong").InnerText)
                        If Trim(giatri) = "PATH" Then
                            ' PATH is decoded and prefixed the same way as LOGO. Nothing further
                            ' in this method reads Path_FTP_Online.
                            Path_FTP_Online = Convert_XMLData_Text(Trim(node("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))

                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If
                            End If
                        End If

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "FONT_KOREA" Then
                                Font_KOREA = Trim(node("DLieu").InnerText)

                                ' Only a numeric value of 1 switches the item name column to the
                                ' wider-coverage font. Other values keep the designed font but are
                                ' still stored in Font_KOREA.
                                If Val(Font_KOREA) = 1 Then
                                    View_HoaDon_3.XrTab_TenHangHoa.Font = New Font("Arial Unicode MS", 10)
                                End If

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "MA_TRA_CUU" Then
                                ' The lookup code label and value are shown only when this key is
                                ' present. They stay hidden otherwise.
                                View_HoaDon_3.Txt_Ma_TraCuu.Text = Trim(node("DLieu").InnerText)
                                View_HoaDon_3.Lbl_TraCuu.Visible = True
                                View_HoaDon_3.Txt_Ma_TraCuu.Visible = True
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "MA_QRCODE" Then
                                'Kiem tra xem co ma QR code khong
                                Is_Co_QR = True
                            End If
                        Catch ex As Exception

                        End Try
                        'QR Code
                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "TK_QRCODE" Then
                                ' TK_QRCODE, NH_QRCODE, NH_NAME_QRCODE and TEN_TK_QRCODE only fill
                                ' the form-level AccountNumber, BankCode, BankName and AccountName
                                ' fields. Nothing further in this method reads them.
                                AccountNumber = Trim(node("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "NH_QRCODE" Then
                                BankCode = Trim(node("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "NH_NAME_QRCODE" Then
                                BankName = Trim(node("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "TEN_TK_QRCODE" Then
                                AccountName = Trim(node("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "GIAM_VAT" Then
                                ' Any GIAM_VAT entry adds " x 70%" to the 5% and 10% tax labels
                                ' when those groups are shown.
                                Giam_Vat_Uudai = " x 70%"
                            End If

                        Catch ex As Exception

                        End Try

                        'Bo dong trang
                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "BO_DONGTRANG" Then
                                ' Val turns non-numeric text into 0, which keeps the blank padding
                                ' rows on.
                                BO_DONGTRANG = Val(Trim(node("DLieu").InnerText))

                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "TIEN_TINHCHAT2" Then
                                ' TIEN_TINHCHAT2 = 1 shows price and amount even when they are "0"
                                ' on lines with TChat "2".
                                TIEN_TINHCHAT2 = Val(Trim(node("DLieu").InnerText))

                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "GIOKY" Then
                                ' A non-zero GIOKY shows only the date in the signature boxes.
                                GIOKY = Val(Trim(node("DLieu").InnerText))
                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "PHI_DICHVU" Then
                                ' The fee title comes from PHI_DICHVU, with TLPHI_DICHVU appended
                                ' after a space. For example, "Phí phục vụ" and "5%" give "Phí
                                ' phục vụ 5%". If TLPHI_DICHVU comes first in the file, PHI_DICHVU
                                ' then overwrites the combined text.
                                Is_Co_PhiDV = 1
                                View_HoaDon_3.Lbl_Title_PhiDVu.Text = Trim(node("DLieu").InnerText)
                            End If

                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "TLPHI_DICHVU" Then
                                Is_Co_PhiDV = 1
                                View_HoaDon_3.Lbl_Title_PhiDVu.Text = View_HoaDon_3.Lbl_Title_PhiDVu.Text & " " & Trim(node("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "GIAM_NQ15_20" Then
                                ' This row is made taller, and the total label moved to the left
                                ' edge, to fit the reduction text.
                                View_HoaDon_3.Lbl_Tong_Tien_TT.LeftF = 0
                                ' The reduction amount comes from DLieu, and the resolution name
                                ' comes from Ten_GiamThue20. The item loop later skips any line
                                ' whose name equals this text.
                                View_HoaDon_3.Lbl_Giam20_HKD.Text = "Đã giảm " & Trim(node("DLieu").InnerText) & " đồng tương ứng 20% mức tỷ lệ % để tính thuế giá trị gia tăng theo Nghị quyết số " & Ten_GiamThue20
                                View_HoaDon_3.Lbl_Giam20_HKD.Visible = True
                                View_HoaDon_3.XrRow_TongCong.HeightF = 40
                            End If

                        Catch ex As Exception

                        End Try
                        Try

                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "FGIA" Then
                                ' FGia, FLuong and FTien are the decimal digit counts passed to
                                ' FormatNumber for unit prices, quantities and amounts. Amounts
                                ' formatted before this loop used the earlier values.
                                FGia = Trim(node("DLieu").InnerText)
                            End If
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "FLUONG" Then
                                FLuong = Trim(node("DLieu").InnerText)
                            End If

                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "FTIEN" Then
                                FTien = Trim(node("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "DVTTe" Then
                                ' A DVTTe key here changes only the displayed currency text. The
                                ' rate read earlier from TGia stays as it was.
                                View_HoaDon_3.Txt_DV_TIENTE.Text = Trim(node("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "HTTToan" Then
                                View_HoaDon_3.Txt_HT_THANHTOAN.Text = Trim(node("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "NBan_STKNHang" Then
                                ' Unlike the "account - bank name" text built from NBan, these two
                                ' keys replace the whole bank field with the DLieu text.
                                View_HoaDon_3.TEN_NH_CONGTY.Text = Trim(node("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "NMua_STKNHang" Then
                                View_HoaDon_3.TEN_NH_KHACHHANG.Text = Trim(node("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "NMua_DChi" Then
                                Dim DiaChiKhach As String
                                Dim Do_Dai_DiaChi As Integer
                                DiaChiKhach = Convert_XMLData_Text(Trim(node("DLieu").InnerText))
                                Do_Dai_DiaChi = Len(DiaChiKhach)
                                If Do_Dai_DiaChi >= 96 Then
                                    ' The TTin address uses top padding 10 at 96 characters or
                                    ' more, where the NMua address used 16 at 95.
                                    View_HoaDon_3.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 10, 1, 1)
                                End If
                                View_HoaDon_3.DIACHI_KHACHHANG.Text = DiaChiKhach
                            End If
                        Catch ex As Exception

                        End Try


                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "CHIETKHAU_TINHCHAT3" Then
                                ' Val turns text that is not numeric into 0. The totals step then
                                ' shows the discount row and does not add the discount back onto
                                ' the goods total.
                                dagiamgia = Val(Trim(node("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "SOTK_NGANHANG_2" Then

                                ' A second seller account is added on a new line when the first is
                                ' already filled.
                                If Trim(View_HoaDon_3.TEN_NH_CONGTY.Text) = "" Then
                                    View_HoaDon_3.TEN_NH_CONGTY.Text = Trim(node("DLieu").InnerText)
                                Else
                                    View_HoaDon_3.TEN_NH_CONGTY.Multiline = True
                                    View_HoaDon_3.TEN_NH_CONGTY.Text = View_HoaDon_3.TEN_NH_CONGTY.Text & vbNewLine & Trim(node("DLieu").InnerText)
                                End If

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            giatri = Trim(node("TTruong").InnerText)
                            If Trim(giatri) = "TENNGUOI_MUABAN" Then
                                ' Only the value "1" changes both signature titles. Any other
                                ' value leaves the designed titles.
                                If Trim(node("DLieu").InnerText) = "1" Then
                                    View_HoaDon_3.Lbl_Title_NguoiBan.Text = "NGƯỜI BÁN HÀNG"
                                    View_HoaDon_3.Lbl_NguoiMua.Text = "NGƯỜI MUA HÀNG"
                                End If
                            End If

                        Catch ex As Exception

                        End Try

                    Next
                    If Is_DuongDan_TrongThuMuc And Dir(LogoPath, FileAttribute.Normal) = "" And Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And LogoPath_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                        ' The wait cursor and DoEvents let the form repaint before the blocking
                        ' FTP calls.
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()

                        Try
                            ' Up to 5 download attempts, stopping at the first one that succeeds.
                            For Pin_Down_File As Integer = 1 To 5
                                ' FTP_DowndloadFile gets the local target, the remote URL and the
                                ' FTP credentials, and its Boolean result stops the retries. An
                                ' exception ends all retries at once, through the catch.
                                Is_CoFile_Logo = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Is_CoFile_Logo = True Then
                                    Exit For
                                End If
                            Next
                            ' After the retry loop, Is_CoFile_Logo is set back to False.
                            Is_CoFile_Logo = False
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default
                    End If


                    ' The logo starts hidden and is shown only when TTin named a logo and a local
                    ' file exists at LogoPath, whether it was just downloaded or was already
                    ' there.
                    View_HoaDon_3.Img_Logo.Visible = False
                    Try
                        If Trim(LogoPath_Online) <> "" Then

                            ' An existing local logo is used even when no download happened.
                            ' Image.FromFile keeps the file open while the image is alive.
                            If Dir(LogoPath, FileAttribute.Normal) <> "" Then
                                View_HoaDon_3.Img_Logo.Image = System.Drawing.Image.FromFile(LogoPath)
                                View_HoaDon_3.Img_Logo.Visible = True

                            Else
                                ' This message appears when TTin named a logo but no local copy
                                ' exists, for example after all five download attempts failed or
                                ' the URL pointed at another host.
                                MsgBox("Hóa đơn điện tử không tải được Logo. Bạn kiểm tra lại.", MsgBoxStyle.Information, TieuDe_ElroRexPro)

                            End If

                        End If
                    Catch ex As Exception
                        ' If the local logo cannot be loaded as an image, no image is assigned and
                        ' the logo stays hidden.
                        View_HoaDon_3.Img_Logo.Image = Nothing
                    End Try

                    If Is_DuongDan_TrongThuMuc And Dir(Water_Mark, FileAttribute.Normal) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()

                        Try
                            For Pin_Down_File As Integer = 1 To 5
                                ' The watermark download uses the same conditions and the same
                                ' five attempts as the logo, writing to Water_Mark.
                                Is_CoFile_Logo = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Is_CoFile_Logo = True Then
                                    Exit For
                                End If
                            Next
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default

                    End If

                    ' The background image is used only when TTin named one. A missing local copy
                    ' shows a message and leaves no image.
                    If Trim(WATER_MARK_Online) <> "" Then

                        If Dir(Water_Mark, FileAttribute.Normal) <> "" Then
                            ' File_Anh_Nen keeps the local watermark path in a form-level field.
                            ' The image is zoomed to fit, with ImageTransparency 0.
                            File_Anh_Nen = Water_Mark
                            View_HoaDon_3.Watermark.Image = System.Drawing.Image.FromFile(Water_Mark)
                            View_HoaDon_3.Watermark.ImageViewMode = ImageViewMode.Zoom
                            View_HoaDon_3.Watermark.ImageTransparency = 0

                        Else
                            MsgBox("Hóa đơn điện tử không tải được hoa văn nền. Bạn kiểm tra lại.", MsgBoxStyle.Information, TieuDe_ElroRexPro)

                        End If
                    Else
                        View_HoaDon_3.Watermark.Image = Nothing

                    End If


                Catch ex As Exception
                    ' Any exception that escapes the TTin loop or the image steps leaves no
                    ' background image. Settings read from TTin before the failure stay in effect.
                    View_HoaDon_3.Watermark.Image = Nothing

                End Try

                ' Each So_Tra flag becomes 1 when its tax group appears in LTSuat. A row whose
                ' flag stays 0 is hidden later, and its 24 height is added to SoDong_BoTrong.
                Dim So_TraKCT As Integer = 0
                Dim So_Tra0 As Integer = 0
                Dim So_Tra5 As Integer = 0
                Dim So_Tra10 As Integer = 0
                Dim So_TraKhac As Integer = 0

                Dim Is_CoGiamGia As Integer = 0
                Dim So_TraKKKNT As Integer = 0

                ' So_DV_Thanhtoan counts matching LTSuat entries, not distinct rates, so two
                ' entries of the same rate count twice. The tax total row is kept only when it is
                ' above 1, and padding rows are reduced as it grows.
                Dim So_DV_Thanhtoan As Integer = 0

                Dim SoDong_BoTrong As Integer = 0


                Try
                    xn = doc.DocumentElement("DLHDon")
                    List = xn.GetElementsByTagName("LTSuat")
                    For Each node In List

                        ' Each LTSuat node is tested against every rate label in turn. A node
                        ' whose TSuat or TThue element is missing throws, and the silent catch
                        ' ends this loop.
                        gt = Trim(node("TSuat").InnerText)
                        If Trim(gt) = "KCT" Then
                            gt = Trim(node("TThue").InnerText)
                            If gt <> "0" Then
                                View_HoaDon_3.Txt_KhongVAT.Text = FormatNumber(Double.Parse(gt), FTien)
                            End If
                            So_TraKCT = 1

                            So_DV_Thanhtoan += 1
                        End If

                        gt = Trim(node("TSuat").InnerText)
                        If Trim(gt) = "KKKNT" Then
                            View_HoaDon_3.Lbl_Title_KhongVAT.Text = "Không kê khai, tính nộp thuế GTGT (KKKNT)"

                            gt = Trim(node("TThue").InnerText)
                            If gt <> "0" Then
                                View_HoaDon_3.Txt_KhongVAT.Text = FormatNumber(Double.Parse(gt), FTien)
                            Else
                                ' KKKNT with zero tax shows "\" in place of an amount. That
                                ' placeholder is dropped from the QR text.
                                View_HoaDon_3.Txt_KhongVAT.Text = "\"

                            End If
                            So_TraKKKNT = 1

                            So_DV_Thanhtoan += 1
                        End If

                        'Thue 0
                        gt = Trim(node("TSuat").InnerText)
                        ' A 0% group with zero tax still shows its row, with the designed amount
                        ' text. Only a non-zero TThue is written into the field.
                        If Trim(gt) = "0%" Then

                            gt = Trim(node("TThue").InnerText)
                            gt = Replace(gt, ".", ",")
                            If gt <> "0" Then
                                View_HoaDon_3.Txt_Tong_VAT0.Text = FormatNumber(Double.Parse(gt), FTien)
                            End If
                            So_Tra0 = 1

                            So_DV_Thanhtoan += 1
                        End If

                        'Thue 5
                        gt = Trim(node("TSuat").InnerText)
                        If Trim(gt) = "5%" Then

                            gt = Trim(node("TThue").InnerText)
                            gt = Replace(gt, ".", ",")
                            If gt <> "0" Then
                                View_HoaDon_3.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(gt), FTien)
                            Else
                                ' Only adjustment invoices (Is_DieuChinhHD 2) print an explicit
                                ' "0" for a zero tax. Otherwise the field keeps its designed text.
                                If Is_DieuChinhHD = 2 Then
                                    View_HoaDon_3.Txt_Tong_VAT5.Text = "0"
                                End If
                            End If

                            If Trim(Giam_Vat_Uudai) <> "" Then
                                ' The " x 70%" suffix is added to the label text each time a 5%
                                ' entry is seen.
                                View_HoaDon_3.Lbl_Tong_VAT5.Text = View_HoaDon_3.Lbl_Tong_VAT5.Text & Giam_Vat_Uudai
                            End If

                            So_Tra5 = 1

                            So_DV_Thanhtoan += 1
                        End If

                        'Thue 10

                        If Trim(gt) = "10%" Then

                            ' The 10% test above reuses gt without reading TSuat again. It still
                            ' holds TSuat unless the 5% branch matched, in which case it holds
                            ' that node's tax text and does not normally match.
                            gt = Trim(node("TThue").InnerText)
                            gt = Replace(gt, ".", ",")
                            If gt <> "0" Then
                                View_HoaDon_3.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(gt), FTien)
                            Else
                                If Is_DieuChinhHD = 2 Then
                                    View_HoaDon_3.Txt_Tong_VAT10.Text = "0"
                                End If
                            End If
                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_3.Lbl_Tong_VAT10.Text = View_HoaDon_3.Lbl_Tong_VAT10.Text & Giam_Vat_Uudai
                            End If

                            So_Tra10 = 1
                            So_DV_Thanhtoan += 1
                        End If
                        'Thue 8
                        If Trim(gt) = "8%" Then
                            gt = Trim(node("TThue").InnerText)
                            gt = Replace(gt, ".", ",")
                            If gt <> "0" Then
                                ' An 8% group reuses the 10% row, so the row's label is changed to
                                ' show 8%.
                                View_HoaDon_3.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(gt), FTien)
                            Else
                                If Is_DieuChinhHD = 2 Then
                                    View_HoaDon_3.Txt_Tong_VAT10.Text = "0"
                                End If
                            End If

                            ' An 8% group sets So_Tra10. If both 8% and 10% entries exist, they
                            ' share one row, and the later entry's amount and label stay.
                            View_HoaDon_3.Lbl_Tong_VAT10.Text = "Tiền thuế GTGT 8%"

                            So_Tra10 = 1
                            So_DV_Thanhtoan += 1
                        End If


                        'KHAC
                        If Strings.Left(Trim(gt), 5) = "KHAC:" Then

                            ' "KHAC:" groups carry a custom rate, such as "KHAC:3.5%". They all
                            ' share one row, so the last such entry's tax is shown.
                            gt = Trim(node("TThue").InnerText)
                            gt = Replace(gt, ".", ",")
                            If gt <> "0" Then
                                View_HoaDon_3.Txt_Tong_VATKhac.Text = FormatNumber(Double.Parse(gt), FTien)
                            End If
                            So_TraKhac = 1

                            So_DV_Thanhtoan += 1
                        End If

                    Next

                Catch ex As Exception

                End Try

                'Tong thanh tien
                Try

                    xn = doc.DocumentElement("DLHDon")
                    ' TToan normally appears once. If there are several, each one overwrites the
                    ' totals, so the last one wins.
                    List = xn.GetElementsByTagName("TToan")

                    For Each node In List
                        Try
                            gt = Trim(node("TgTCThue").InnerText)
                            gt = Replace(gt, ".", ",")
                            If gt <> "0" Then
                                ' A zero goods total leaves both TongTienHang and the field
                                ' unchanged. The field then keeps its designed text.
                                TongTienHang = Double.Parse(gt)
                                View_HoaDon_3.Txt_Tong_TienHang.Text = FormatNumber(Double.Parse(gt), FTien)
                            Else
                            End If

                        Catch ex As Exception

                        End Try

                        'Kiem tra Bien nhan
                        If Mau_Full_HD = "1" Then
                            Try
                                ' The VAT total is read only for template "1". Zero tax prints
                                ' "0". The same template later adds "-TIENHANG:" and "-VAT:" to
                                ' the barcode text.
                                gt = Trim(node("TgTThue").InnerText)
                                gt = Replace(gt, ".", ",")
                                If gt <> "0" Then
                                    View_HoaDon_3.Txt_Tong_VAT.Text = FormatNumber(Double.Parse(gt), FTien)
                                Else
                                    View_HoaDon_3.Txt_Tong_VAT.Text = "0"
                                End If

                            Catch ex As Exception

                            End Try

                        End If

                        ' TgTTTBSo has no Try of its own. If it is missing, the exception skips
                        ' the rate conversion, the amount in words and the discount for this
                        ' TToan, into the silent catch.
                        gt = Trim(node("TgTTTBSo").InnerText)
                        gt = Replace(gt, ".", ",")
                        If gt <> "0" Then
                            View_HoaDon_3.Txt_Tong_Cong_TT.Text = FormatNumber(Double.Parse(gt), FTien)
                        Else
                            View_HoaDon_3.Txt_Tong_Cong_TT.Text = "0"
                        End If

                        ' Converts the total to VND. For example, 1,000 at a rate of 25,000 gives
                        ' "25,000,000 VND".
                        If Tigia_VND <> 0 Then
                            If gt <> "0" Then
                                ' The rate is formatted again here with the FTien value that TTin
                                ' may have set, then again without decimals when it is a whole
                                ' number.
                                View_HoaDon_3.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), FTien) & " VND/" & View_HoaDon_3.Txt_DV_TIENTE.Text
                                Try
                                    ' A whole-number rate is printed without decimals, so 25000.0
                                    ' becomes "25,000".
                                    If Tigia_VND = Math.Round(Tigia_VND, 0) Then
                                        View_HoaDon_3.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), 0) & " VND/" & View_HoaDon_3.Txt_DV_TIENTE.Text
                                    End If
                                Catch ex As Exception
                                End Try
                                ' The converted total is the grand total times the rate, rounded
                                ' to whole VND. For example, 1,234.5 at 24,000 gives "29,628,000
                                ' VND".
                                View_HoaDon_3.Txt_Quydoi.Text = FormatNumber(Double.Parse(gt) * Tigia_VND, 0) & " VND"
                            Else
                                View_HoaDon_3.Txt_Quydoi.Text = ""
                            End If
                            View_HoaDon_3.XrRow_QuyDoi.Visible = True
                        Else
                            ' Without a rate the conversion row is hidden and the amount-in-words
                            ' table shrinks by its 45 height.
                            View_HoaDon_3.XrTable_TienBangChu.HeightF -= 45
                            ' The conversion row is hidden and the table shortened once per TToan
                            ' node, so with several TToan nodes the 45 is taken off more than
                            ' once.
                            View_HoaDon_3.XrRow_QuyDoi.Visible = False
                        End If

                        ' TgTTTBChu holds the grand total in words. It is passed through
                        ' Convert_XMLData_Text like the other free-text fields.
                        View_HoaDon_3.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(node("TgTTTBChu").InnerText))
                        ' A zero total with no amount in words is written out as zero dong.
                        If View_HoaDon_3.Txt_Tong_Cong_TT.Text = "0" And Trim(View_HoaDon_3.ThanhTien_Text.Text) = "" Then
                            View_HoaDon_3.ThanhTien_Text.Text = "Không đồng."
                        End If


                        'Tien chiet khau thuong mai
                        Try
                            gt = Trim(node("TTCKTMai").InnerText)
                            ' The discount row is shown only when CHIETKHAU_TINHCHAT3 was absent
                            ' (-1) or ≤ 0. dagiamgia comes from the TTin loop, so that loop must
                            ' run before this one.
                            If gt <> "0" Then
                                gt = Replace(gt, ".", ",")
                                TongTienGiamGia = Double.Parse(gt)
                                If dagiamgia <= 0 Then

                                    View_HoaDon_3.Txt_Tien_GiamGia.Text = FormatNumber(Double.Parse(gt), FTien)
                                    Is_CoGiamGia = 1
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                    Next

                    ' With CHIETKHAU_TINHCHAT3 equal to 1, the discount row stays hidden and the
                    ' goods total shows the amount before discount. For example, 900,000 plus a
                    ' 100,000 discount prints 1,000,000.
                    If dagiamgia = 1 Then
                        View_HoaDon_3.Txt_Tong_TienHang.Text = FormatNumber(TongTienHang + TongTienGiamGia, FTien)
                    End If



                Catch ex As Exception

                End Try


                'Phi Dich Vu
                Try
                    xn = doc.DocumentElement("DLHDon")
                    List = xn.GetElementsByTagName("LPhi")

                    ' Each fee line whose TLPhi name appears in the fee title writes its TPhi
                    ' amount, so the last matching line wins. A zero TPhi leaves the designed
                    ' text.
                    For Each node In List
                        Try

                            gt = Trim(node("TLPhi").InnerText)
                            ' Fee amounts are matched by their TLPhi name appearing in the fee
                            ' title built from PHI_DICHVU and TLPHI_DICHVU. An empty TLPhi matches
                            ' any title, because InStr with an empty search returns 1.
                            If InStr(UCase(View_HoaDon_3.Lbl_Title_PhiDVu.Text), UCase(gt)) <> 0 Then
                                gt = Trim(node("TPhi").InnerText)
                                gt = Replace(gt, ".", ",")

                                If gt <> "0" Then
                                    View_HoaDon_3.Txt_TienDichvu.Text = FormatNumber(Double.Parse(gt), FTien)
                                End If


                            End If

                        Catch ex As Exception

                        End Try

                    Next

                Catch ex As Exception

                End Try

                If Mau_Full_HD = "1" Then
                    ' ThongTin becomes the QR barcode text, so the order of the appends here and
                    ' above fixes its layout: MSTBAN, KIHEU, SO, NGAY, MSTMUA, then the amounts. A
                    ' "\" placeholder is written as empty.
                    ThongTin += "-TIENHANG:" & IIf(View_HoaDon_3.Txt_Tong_TienHang.Text <> "\", View_HoaDon_3.Txt_Tong_TienHang.Text, "")
                    ThongTin += "-VAT:" & IIf(View_HoaDon_3.Txt_Tong_VAT.Text <> "\", View_HoaDon_3.Txt_Tong_VAT.Text, "")
                End If
                ThongTin += "-THANHTOAN:" & IIf(View_HoaDon_3.Txt_Tong_Cong_TT.Text <> "\", View_HoaDon_3.Txt_Tong_Cong_TT.Text, "")
                If Is_Co_QR = False Then
                    ' Without a QR code, the seller name, address, phone and bank fields stretch
                    ' to the XrLine5 edge. The name gets 3 extra width.
                    View_HoaDon_3.TEN_CONGTY.WidthF = View_HoaDon_3.XrLine5.LeftF - View_HoaDon_3.TEN_CONGTY.LeftF + 3
                    View_HoaDon_3.DIACHI_CONGTY.WidthF = View_HoaDon_3.XrLine5.LeftF - View_HoaDon_3.DIACHI_CONGTY.LeftF
                    View_HoaDon_3.TEL_CONGTY.WidthF = View_HoaDon_3.XrLine5.LeftF - View_HoaDon_3.TEL_CONGTY.LeftF
                    View_HoaDon_3.TEN_NH_CONGTY.WidthF = View_HoaDon_3.XrLine5.LeftF - View_HoaDon_3.TEN_NH_CONGTY.LeftF
                Else
                    ' The barcode text is set only when TTin has MA_QRCODE. Without it, the seller
                    ' fields are widened into the space the barcode would use.
                    View_HoaDon_3.XrBarCode1.Text = ThongTin
                End If
                ' The barcode's visibility always follows Is_Co_QR, whatever its design-time
                ' setting was.
                View_HoaDon_3.XrBarCode1.Visible = Is_Co_QR

                If Is_CoGiamGia = 0 Then
                    View_HoaDon_3.XrRow_TienGiamGia.Visible = False
                    ' Every hidden totals row adds its height of 24. The sum only decides whether
                    ' the tables below are moved and the footer resized.
                    SoDong_BoTrong += 24
                End If

                If Is_Co_PhiDV = 0 Then
                    View_HoaDon_3.XrRow_TienDichVu.Visible = False
                    SoDong_BoTrong += 24
                End If

                ' Template "2" without a discount hides the goods total row as well.
                If Mau_Full_HD = "2" And Is_CoGiamGia = 0 Then
                    ' With template "2" and no discount row, the goods total row is hidden as
                    ' well. Template "1" keeps it.
                    View_HoaDon_3.XrRow_TienHang.Visible = False
                    SoDong_BoTrong += 24
                End If
                'Tien khong chiu thue

                If So_TraKCT = 0 And So_TraKKKNT = 0 Then
                    ' The non-taxable row is kept for either KCT or KKKNT, since both write into
                    ' Txt_KhongVAT.
                    View_HoaDon_3.XrRow_TienKhongVAT.Visible = False
                    SoDong_BoTrong += 24
                End If

                If So_Tra0 = 0 Then
                    View_HoaDon_3.XrRow_VAT0.Visible = False
                    SoDong_BoTrong += 24
                End If

                If So_Tra5 = 0 Then
                    View_HoaDon_3.XrRow_VAT5.Visible = False
                    SoDong_BoTrong += 24
                End If
                'Thue 10
                If So_Tra10 = 0 Then
                    View_HoaDon_3.XrRow_VAT10.Visible = False
                    SoDong_BoTrong += 24
                End If

                If So_TraKhac = 0 Then
                    View_HoaDon_3.XrRow_VATKhac.Visible = False
                    SoDong_BoTrong += 24
                End If

                ' The tax total row is kept only when there are two or more rate groups. Each
                ' hidden row adds its 24 height to SoDong_BoTrong.
                If So_DV_Thanhtoan <= 1 Then
                    View_HoaDon_3.XrRow_TongThue.Visible = False
                    SoDong_BoTrong += 24
                End If

                'Co dong bo

                If SoDong_BoTrong > 0 Then
                    ' Once any row is hidden, the amount-in-words table is moved up under the
                    ' totals, and the footer is resized to the two tables.
                    View_HoaDon_3.XrTable_TienBangChu.TopF = View_HoaDon_3.XrTable_TongTien.TopF + View_HoaDon_3.XrTable_TongTien.HeightF
                    View_HoaDon_3.GroupFooter1.HeightF = View_HoaDon_3.XrTable_TongTien.HeightF + View_HoaDon_3.XrTable_TienBangChu.HeightF

                    If Trim(View_HoaDon_3.Lbl_Title_ThayTheHD.Text) <> "" Then
                        ' When the note label has text, the footer fits the two tables exactly.
                        ' The next branch also takes away the label's height.
                        View_HoaDon_3.GroupFooter1.HeightF = View_HoaDon_3.XrTable_TongTien.HeightF + View_HoaDon_3.XrTable_TienBangChu.HeightF
                    Else
                        ' With no replacement or adjustment note, the footer also drops that
                        ' label's height.
                        View_HoaDon_3.GroupFooter1.HeightF = View_HoaDon_3.XrTable_TongTien.HeightF + View_HoaDon_3.XrTable_TienBangChu.HeightF - View_HoaDon_3.Lbl_Title_ThayTheHD.HeightF
                    End If

                End If

                ' Txt_Sign_CQT is cleared first, because the tax authority steps below build its
                ' text in two parts: first the date, then the signer name in front of it.
                View_HoaDon_3.Txt_Sign_CQT.Text = ""

                Dim SoLuuTru_Key As Integer = 0
                Dim SoLan_Ky_CTY As Integer = 0

                Dim IsKy_Dung As Boolean = False
                Dim Thoi_Gian_KyHD As String = ""
                Dim ThongTin_Ky As String

                ' Signature boxes start hidden and are shown only for the parts that parse.
                ' Flag_ChuKy_Dung is set only by seller or buyer signatures.
                If Is_ChuKySo_HopLe = True Then
                    ' The seller and buyer boxes are hidden first and shown only when one of their
                    ' SignatureProperty nodes parses, so an unsigned side shows no box.
                    View_HoaDon_3.Txt_Sign.Visible = False
                    View_HoaDon_3.Img_Sign.Visible = False

                    View_HoaDon_3.Txt_Sign_KH.Visible = False
                    View_HoaDon_3.Img_Sign_KH.Visible = False

                    Try

                        ' When DSCKS or its NBan child is missing, the indexer gives Nothing and
                        ' the lookup throws. The silent catch then leaves the seller box hidden.
                        xn = doc.DocumentElement("DSCKS")("NBan")

                        List = xn.GetElementsByTagName("SignatureProperty")
                        ' Each SignatureProperty overwrites the text, so the last one that parses
                        ' decides the signing time shown.
                        For Each node As Xml.XmlNode In List
                            Try
                                ThongTin_Ky = "Ký bởi : " & View_HoaDon_3.TEN_CONGTY.Text & vbNewLine

                                ' SigningTime has its "T" replaced by a space so that Day, Month
                                ' and Year can convert it. A value that does not convert throws,
                                ' and that node is skipped.
                                Thoi_Gian_KyHD = Replace(Trim(node("SigningTime").InnerText), "T", " ")

                                If GIOKY = 0 Then
                                    ' With GIOKY 0 the time is kept. After "T" becomes a space,
                                    ' the last 9 characters are " HH:mm:ss", so "…T14:05:09" gives
                                    ' " 14:05:09" after the date.
                                    Thoi_Gian_KyHD = DateAndTime.Day(Thoi_Gian_KyHD).ToString("00") & "/" & Month(Thoi_Gian_KyHD).ToString("00") & "/" & Year(Thoi_Gian_KyHD).ToString("0000") & Strings.Right(Thoi_Gian_KyHD, 9)
                                Else
                                    Thoi_Gian_KyHD = DateAndTime.Day(Thoi_Gian_KyHD).ToString("00") & "/" & Month(Thoi_Gian_KyHD).ToString("00") & "/" & Year(Thoi_Gian_KyHD).ToString("0000")
                                End If

                                ThongTin_Ky = ThongTin_Ky & "Ký ngày : " & Thoi_Gian_KyHD
                                View_HoaDon_3.Txt_Sign.Text = ThongTin_Ky

                                View_HoaDon_3.Txt_Sign.Visible = True
                                View_HoaDon_3.Img_Sign.Visible = True

                                Flag_ChuKy_Dung = True


                            Catch ex As Exception
                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                    Try

                        xn = doc.DocumentElement("DSCKS")("NMua")

                        List = xn.GetElementsByTagName("SignatureProperty")
                        For Each node As Xml.XmlNode In List
                            Try
                                ' The buyer box uses TEN_KHACHHANG. When that field was cleared
                                ' because it matched the buyer's personal name, the box shows "Ký
                                ' bởi : " with no name.
                                ThongTin_Ky = "Ký bởi : " & View_HoaDon_3.TEN_KHACHHANG.Text & vbNewLine

                                Thoi_Gian_KyHD = Replace(Trim(node("SigningTime").InnerText), "T", " ")

                                If GIOKY = 0 Then
                                    Thoi_Gian_KyHD = DateAndTime.Day(Thoi_Gian_KyHD).ToString("00") & "/" & Month(Thoi_Gian_KyHD).ToString("00") & "/" & Year(Thoi_Gian_KyHD).ToString("0000") & Strings.Right(Thoi_Gian_KyHD, 9)
                                Else
                                    Thoi_Gian_KyHD = DateAndTime.Day(Thoi_Gian_KyHD).ToString("00") & "/" & Month(Thoi_Gian_KyHD).ToString("00") & "/" & Year(Thoi_Gian_KyHD).ToString("0000")
                                End If

                                ThongTin_Ky = ThongTin_Ky & "Ký ngày : " & Thoi_Gian_KyHD
                                View_HoaDon_3.Txt_Sign_KH.Text = ThongTin_Ky
                                Flag_ChuKy_Dung = True

                                View_HoaDon_3.Txt_Sign_KH.Visible = True
                                View_HoaDon_3.Img_Sign_KH.Visible = True

                            Catch ex As Exception
                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        ' A missing CQT signature section throws here, and the tax authority text
                        ' stays empty. Its box, image and titles then stay in their designed
                        ' visibility.
                        xn = doc.DocumentElement("DSCKS")("CQT")

                        List = xn.GetElementsByTagName("SignatureProperty")

                        For Each node As Xml.XmlNode In List
                            Try
                                Thoi_Gian_KyHD = Replace(Trim(node("SigningTime").InnerText), "T", " ")

                                If GIOKY = 0 Then
                                    Thoi_Gian_KyHD = DateAndTime.Day(Thoi_Gian_KyHD).ToString("00") & "/" & Month(Thoi_Gian_KyHD).ToString("00") & "/" & Year(Thoi_Gian_KyHD).ToString("0000") & Strings.Right(Thoi_Gian_KyHD, 9)
                                Else
                                    Thoi_Gian_KyHD = DateAndTime.Day(Thoi_Gian_KyHD).ToString("00") & "/" & Month(Thoi_Gian_KyHD).ToString("00") & "/" & Year(Thoi_Gian_KyHD).ToString("0000")
                                End If
                                ' The CQT date is written first, and the subject name is put in
                                ' front of it in the X509Data block below.
                                View_HoaDon_3.Txt_Sign_CQT.Text = "Ký ngày : " & Thoi_Gian_KyHD

                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                    Try

                        xn = doc.DocumentElement("DSCKS")("NBan")

                        List = xn.GetElementsByTagName("X509Data")

                        For Each node As Xml.XmlNode In List
                            Try
                                ' Each X509Data overwrites the stored certificate text, so the
                                ' last one wins.
                                View_HoaDon_3.Lbl_Key_CKSo_CTy.Text = Trim(node("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try

                        Next

                    Catch ex As Exception

                    End Try

                    Try
                        xn = doc.DocumentElement("DSCKS")("NMua")

                        List = xn.GetElementsByTagName("X509Data")

                        For Each node As Xml.XmlNode In List
                            Try
                                View_HoaDon_3.Lbl_Key_CKSo_KH.Text = Trim(node("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try

                        Next


                    Catch ex As Exception

                    End Try

                    Try

                        xn = doc.DocumentElement("DSCKS")("CQT")

                        List = xn.GetElementsByTagName("X509Data")
                        Dim tl As Integer

                        For Each node As Xml.XmlNode In List
                            Try
                                ' Keeps only the CN value, in upper case. For example, "CN=X,O=Y"
                                ' becomes "X". If there is no "CN=", the text is cut at the first
                                ' comma instead.
                                ThongTin_Ky = UCase(Trim(node("X509SubjectName").InnerText))
                                tl = InStr(ThongTin_Ky, "CN=")
                                If tl <> 0 Then
                                    ThongTin_Ky = Mid(ThongTin_Ky, tl + 3)
                                End If
                                tl = InStr(ThongTin_Ky, ",")
                                If tl <> 0 Then
                                    ThongTin_Ky = Strings.Left(ThongTin_Ky, tl - 1)
                                End If
                                ThongTin_Ky = "Ký bởi : " & ThongTin_Ky & vbNewLine
                                ' The CN part is put in front of the signing date written earlier
                                ' from SignatureProperty. That date block must therefore run
                                ' before this one, or the date would be missing from the text.
                                View_HoaDon_3.Txt_Sign_CQT.Text = ThongTin_Ky & View_HoaDon_3.Txt_Sign_CQT.Text

                                ' The certificate text for the tax authority is stored the same
                                ' way as for the seller and buyer. The box, image and titles are
                                ' shown only after a subject name has been read.
                                View_HoaDon_3.Lbl_Key_CKSo_CQT.Text = Trim(node("X509Certificate").InnerText)

                                View_HoaDon_3.Txt_Sign_CQT.Visible = True
                                View_HoaDon_3.Img_Sign_CQT.Visible = True
                                View_HoaDon_3.Lbl_Title_Sign_CQT.Visible = True
                                View_HoaDon_3.Lbl_Title_CQT.Visible = True

                            Catch ex As Exception
                            End Try

                        Next

                    Catch ex As Exception

                    End Try

                End If

                Dim _Category As String
                ' These values add up across item lines: TongTienThue sums the line taxes.
                ' Thue_Max keeps the stripped rate of the last line that had a TSuat, not the
                ' highest rate.
                Dim Thue_xuat_txt As String = ""
                Dim GiaTri_ThanhTien As Double = 0
                Dim Thue_xuat As Double = 0
                Dim TongTienThue As Double = 0
                Dim Thue_Max As String = ""


                Try

                    Try
                        ' Item lines are searched across the whole document. List now holds these
                        ' HHDVu nodes, and the padding step below uses its count.
                        List = doc.GetElementsByTagName("HHDVu")
                        For Each node In List

                            ' Skips the item whose name matches the reduction text shown in the
                            ' totals, because that amount is already printed there. The match is
                            ' case-insensitive and trimmed. When the label is empty, an item with
                            ' an empty name is skipped too.
                            If Trim(UCase(View_HoaDon_3.Lbl_Giam20_HKD.Text)) = Trim(UCase(Trim(node("THHDVu").InnerText))) Then
                            Else

                                'Bat dau xu ly hang ban
                                Dong = TT_BAN.NewRow()

                                Try

                                    ' A line without STT gets an empty number rather than failing.
                                    Dong("STT") = Trim(node("STT").InnerText)
                                Catch ex As Exception
                                    Dong("STT") = ""
                                End Try

                                Try
                                    Dong("COL_MA_VT") = Convert_XMLData_Text(Trim(node("MHHDVu").InnerText))
                                Catch ex As Exception
                                    Dong("COL_MA_VT") = ""
                                End Try

                                ' THHDVu has no Try. A line without a name throws out of the loop
                                ' into the silent catch, and all later lines are left out.
                                Dong("COL_TEN_VT") = Convert_XMLData_Text(Trim(node("THHDVu").InnerText))

                                Try
                                    Dong("COL_DV_TINH") = Convert_XMLData_Text(Trim(node("DVTinh").InnerText))
                                Catch ex As Exception
                                    Dong("COL_DV_TINH") = ""
                                End Try

                                Try
                                    ' A missing unit price counts as "0". The price cell is then
                                    ' blank unless the TIEN_TINHCHAT2 rule applies.
                                    _Category = Trim(node("DGia").InnerText)
                                Catch ex As Exception
                                    _Category = "0"
                                End Try

                                ' AndAlso binds tighter than OrElse, so this reads as: price is not
                                ' "0", or (TIEN_TINHCHAT2 is 1 and TChat is "2"). TChat is read only
                                ' when the price is "0" and TIEN_TINHCHAT2 is 1.
                                If _Category <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(node("TChat").InnerText) = "2" Then
                                    _Category = Replace(_Category, ".", ",")
                                    ' A price that Double.Parse rejects throws out of the loop,
                                    ' and later lines are dropped. For example, "12,5,0" after the
                                    ' dot replacement would fail.
                                    Dong("COL_DON_GIA") = FormatNumber(Double.Parse(_Category), FGia)
                                Else
                                    Dong("COL_DON_GIA") = ""
                                End If
                                Try
                                    _Category = Trim(node("SLuong").InnerText)
                                Catch ex As Exception
                                    _Category = "0"
                                End Try

                                If _Category <> "0" Then
                                    _Category = Replace(_Category, ".", ",")
                                    Dong("COL_SO_LUONG") = FormatNumber(Double.Parse(_Category), FLuong)
                                Else
                                    ' A zero or missing quantity prints as a blank cell rather
                                    ' than "0".
                                    Dong("COL_SO_LUONG") = ""
                                End If
                                ' This is reset for every line, so a line whose amount is blank
                                ' adds no tax and no total from the previous line.
                                GiaTri_ThanhTien = 0
                                Try
                                    _Category = Trim(node("ThTien").InnerText)
                                Catch ex As Exception
                                    _Category = "0"
                                End Try
                                ' Uses the same precedence as the unit price test: the amount is
                                ' shown when it is non-zero, or when the TIEN_TINHCHAT2 flag is 1
                                ' and the line has TChat "2".
                                If _Category <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(node("TChat").InnerText) = "2" Then
                                    _Category = Replace(_Category, ".", ",")
                                    Dong("COL_THANH_TIEN") = FormatNumber(Double.Parse(_Category), FTien)
                                    ' The formatted amount string is converted back to Double for
                                    ' the line tax and total.
                                    GiaTri_ThanhTien = FormatNumber(Double.Parse(_Category), FTien)
                                Else
                                    Dong("COL_THANH_TIEN") = ""
                                End If
                                Try
                                    ' A missing discount, or a discount of "0", leaves the cell
                                    ' blank.
                                    _Category = Trim(node("STCKhau").InnerText)
                                    If _Category <> "0" Then
                                        _Category = Replace(_Category, ".", ",")
                                        Dong("COL_TIEN_GG") = FormatNumber(Double.Parse(_Category), FTien)
                                    Else
                                        Dong("COL_TIEN_GG") = ""
                                    End If

                                Catch ex As Exception
                                    Dong("COL_TIEN_GG") = ""
                                End Try

                                Thue_xuat_txt = ""
                                Thue_xuat = 0
                                Try
                                    'Kiem tra thue
                                    Thue_xuat_txt = Trim(node("TSuat").InnerText)
                                    ' The rate cell keeps the original text, such as "KHAC:3.5%".
                                    ' Only the copy used for the arithmetic is stripped down to
                                    ' "3,5".
                                    Dong("COL_THUE_SUAT") = Thue_xuat_txt
                                    Thue_xuat_txt = Replace(Thue_xuat_txt, "KHAC:", "")
                                    Thue_xuat_txt = Replace(Thue_xuat_txt, "%", "")
                                    Thue_xuat_txt = Replace(Thue_xuat_txt, ".", ",")


                                    ' Lines that are not taxable, KCT or KKKNT, get no tax cell.
                                    ' Their Thue_xuat stays 0, so the line total equals the
                                    ' amount.
                                    If Thue_xuat_txt = "KCT" Or Thue_xuat_txt = "KKKNT" Then
                                        Dong("COL_TIEN_THUE") = ""

                                    Else
                                        ' Line tax is amount × rate / 100 after the "KHAC:" and
                                        ' "%" parts are stripped. For example, 1,000,000 at "10%"
                                        ' gives 100,000. A non-numeric rate throws and blanks both
                                        ' tax cells.
                                        Thue_xuat = GiaTri_ThanhTien * Double.Parse(Thue_xuat_txt) / 100
                                        ' A zero tax, for example at a 0% rate, leaves the tax
                                        ' cell blank.
                                        If Thue_xuat <> 0 Then
                                            Dong("COL_TIEN_THUE") = FormatNumber((Thue_xuat), FTien)
                                        Else
                                            Dong("COL_TIEN_THUE") = ""
                                        End If
                                    End If


                                    'Bao cao bang ke
                                    Thue_Max = Thue_xuat_txt
                                    ' Thue_Max is set from every line that reaches this point,
                                    ' including KCT lines, so the fallback below can pick the
                                    ' non-taxable row.
                                    TongTienThue = TongTienThue + Thue_xuat

                                Catch ex As Exception
                                    Dong("COL_THUE_SUAT") = ""
                                    Dong("COL_TIEN_THUE") = ""
                                End Try
                                ' Line total including tax. It is left blank when the sum is zero.
                                If GiaTri_ThanhTien + Thue_xuat <> 0 Then
                                    ' The line total is the amount plus the line tax. For example,
                                    ' 1,000,000 at 10% gives 1,100,000.
                                    Dong("COL_THANHTIEN_VAT") = FormatNumber(GiaTri_ThanhTien + Thue_xuat, FTien)
                                Else
                                    Dong("COL_THANHTIEN_VAT") = ""
                                End If

                                ' Rows are added in file order, and the report prints them in that
                                ' order.
                                TT_BAN.Rows.Add(Dong)

                            End If

                        Next
                    Catch ex As Exception

                    End Try
                Catch ex As Exception

                    ' This message does not return, so the report is still rendered with the lines
                    ' read before the failure.
                    MsgBox("Hóa đơn điện tử không hợp lệ.HH" & vbNewLine & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                End Try

                'Tien khong chiu thue
                If So_DV_Thanhtoan = 0 And Thue_Max <> "" And Mau_Full_HD = "1" Then
                    ' This fallback runs for template "1" when LTSuat gave no groups but item
                    ' lines carried a rate. The rate of the last line picks the row to show. For
                    ' example, two 10% lines of 1,000,000 and 500,000 show a 10% tax of 150,000.
                    If So_TraKCT = 0 And Thue_Max = "KCT" Then
                        View_HoaDon_3.XrRow_TienKhongVAT.Visible = True
                        SoDong_BoTrong -= 24
                    End If
                    'Thue 0
                    If So_Tra0 = 0 And Thue_Max = "0" Then
                        ' Undoes the 24 counted when this row was hidden above.
                        View_HoaDon_3.XrRow_VAT0.Visible = True
                        ' The 0% row is shown again, with its designed amount text, since no
                        ' summed tax is written to it.
                        SoDong_BoTrong -= 24
                    End If
                    'Thue 5
                    If So_Tra5 = 0 And Thue_Max = "5" Then

                        View_HoaDon_3.XrRow_VAT5.Visible = True
                        View_HoaDon_3.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(TongTienThue), FTien)

                        SoDong_BoTrong -= 24

                        So_Tra5 = 1
                    End If
                    If So_Tra10 = 0 And Thue_Max = "10" Then
                        View_HoaDon_3.XrRow_VAT10.Visible = True
                        View_HoaDon_3.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(TongTienThue), FTien)

                        So_Tra10 = 1
                        SoDong_BoTrong -= 24

                    End If

                    ' The tables are moved and the footer resized again, because showing a row
                    ' again changes the totals table.
                    If SoDong_BoTrong > 0 Then
                        View_HoaDon_3.XrTable_TienBangChu.TopF = View_HoaDon_3.XrTable_TongTien.TopF + View_HoaDon_3.XrTable_TongTien.HeightF
                        View_HoaDon_3.GroupFooter1.HeightF = View_HoaDon_3.XrTable_TongTien.HeightF + View_HoaDon_3.XrTable_TienBangChu.HeightF
                    End If

                End If


                ' The minimum number of item rows is 10 by default, 6 for template "1", and 4 when
                ' there are no items.
                Dim So_Dong_Min As Integer = 10
                ' Template "1" needs fewer blank rows, 6, than the default of 10.
                If Mau_Full_HD = "1" Then
                    So_Dong_Min = 6
                End If

                ' List is the HHDVu node list from the item loop. Its count includes lines that
                ' were skipped as the reduction line, so padding counts XML lines, not rows added.
                If List.Count = 0 Then
                    ' An invoice with no item lines gets 4 blank rows, unless BO_DONGTRANG turns
                    ' padding off.
                    So_Dong_Min = 4
                End If


                If So_DV_Thanhtoan > 1 And List.Count > 0 Then
                    ' With several rate groups the totals table is taller, so fewer blank rows are
                    ' kept. For example, 3 groups leave 1 blank row, and 4 or more give a minimum
                    ' of zero or less, so no padding is added.
                    So_Dong_Min = 4 - So_DV_Thanhtoan
                End If

                ' Pads the item table with empty rows up to the minimum. For example, template "1"
                ' with 2 items adds 4 blank rows. A non-zero BO_DONGTRANG from TTin turns padding
                ' off.
                If List.Count < So_Dong_Min And BO_DONGTRANG = 0 Then
                    ' Each blank row sets every column, including COL_KHOHANG, which item rows
                    ' never set, to an empty string.
                    For h = 1 To (So_Dong_Min - List.Count)
                        Dong = TT_BAN.NewRow()
                        Dong("STT") = ""
                        Dong("COL_KHOHANG") = ""
                        Dong("COL_MA_VT") = ""
                        Dong("COL_TEN_VT") = ""
                        Dong("COL_DV_TINH") = ""
                        Dong("COL_DON_GIA") = ""
                        Dong("COL_SO_LUONG") = ""
                        Dong("COL_THANH_TIEN") = ""
                        Dong("COL_TIEN_GG") = ""
                        Dong("COL_THUE_SUAT") = ""
                        Dong("COL_TIEN_THUE") = ""
                        Dong("COL_THANHTIEN_VAT") = ""
                        TT_BAN.Rows.Add(Dong)
                    Next
                End If

            Catch ex As Exception
                ' This outer message covers failures outside the section catches, such as loading
                ' the file or reading the tax authority code.
                MsgBox("Hóa đơn điện tử không hợp lệ.HH1" & vbNewLine & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                Exit Sub
            End Try

            If Is_Co_QR = True Then
                ' Create_Img_QRCode is given 3, the displayed grand total text and the XML path.
                ' It is called only after every field, including that total, has been filled.
                Create_Img_QRCode(3, View_HoaDon_3.Txt_Tong_Cong_TT.Text, File_XML)
            End If

            ' ThamSo is given the XML path and the mode before the data is bound and the document
            ' is created.
            View_HoaDon_3.ThamSo(File_XML, Pin)

            ' Binding happens after all rows, including padding, are in TT_BAN, so the document
            ' built below includes them.
            View_HoaDon_3.DataSource = TT_BAN
            View_HoaDon_3.DataMember = "DM_HANGHOA"
            View_HoaDon_3.ShowPreviewMarginLines = True

            ' Repeats the header on every page of a multi-page invoice.
            View_HoaDon_3.GroupHeader2.RepeatEveryPage = True

            ' The page count and page number labels are always shown, whatever the mode.
            View_HoaDon_3.Txt_Tongtrang.Visible = True
            View_HoaDon_3.Lbl_SoTrang.Visible = True

            ' Number 0 with a parsed seller or buyer signature is treated as a sample invoice and
            ' marked with a watermark.
            If Val(View_HoaDon_3.So_HoaDon.Text) = 0 And Flag_ChuKy_Dung = True Then
                View_HoaDon_3.Watermark.Text = "HÓA ĐƠN MẪU"
                View_HoaDon_3.Watermark.TextTransparency = 100
                View_HoaDon_3.Watermark.Font = New Font("TAHOMA", 36)

            ElseIf Val(View_HoaDon_3.So_HoaDon.Text) = 0 Or Flag_ChuKy_Dung = False Then

            End If

            If Pin = 3 Then
                '3. Xem trước động
                If Val(View_HoaDon_3.So_HoaDon.Text) = 0 Then
                    ' In preview mode, a number of 0 gets the sample watermark with Loai_HoaDon
                    ' added, even without a signature. Its font and transparency are whatever an
                    ' earlier step set.
                    View_HoaDon_3.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon
                End If

            ElseIf (Pin = 1 Or Pin = 11) Then
                ' Modes 1 and 11 mark the copy as converted from the e-invoice, move the date
                ' label to top 37, and show the converter's name, signature and date labels.
                View_HoaDon_3.LBL_LIENHOADON.Text = "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                View_HoaDon_3.LBL_LIENHOADON.Visible = True
                View_HoaDon_3.NGAY_HOADON.TopF = 37
                View_HoaDon_3.Lbl_NguoiChuyenDoi.Visible = True
                View_HoaDon_3.Lbl_Ky_NguoiChuyenDoi.Visible = True
                View_HoaDon_3.Lbl_NgayChuyenDoi.Visible = True

                ' Today's date is formatted to text and converted back through Day, Month and
                ' Year, which relies on the current culture reading its own date format.
                View_HoaDon_3.Lbl_NgayChuyenDoi.Text = "Ngày " & DateAndTime.Day(Now.ToString).ToString("00") & " tháng " & Month(Now.ToString).ToString("00") & " năm " & Year(Now.ToString).ToString("0000")

            End If

            ' PrintControl1 is pointed at the report's printing system before CreateDocument, so
            ' the on-form preview shows the built pages.
            PrintControl1.PrintingSystem = View_HoaDon_3.PrintingSystem
            View_HoaDon_3.CreateDocument()

            ' The flag is cleared so the rebuild with the footer on its own page runs once per
            ' call.
            If Is_Hien_NgatTrang = True Then

                ' When Is_Hien_NgatTrang is set, the document is built again with a page break
                ' before the footer. The first build is discarded.
                View_HoaDon_3.ClosePreview()
                Is_Hien_NgatTrang = False
                View_HoaDon_3.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand

                View_HoaDon_3.CreateDocument()
            End If


            Dim thongso As String
            ' Replace is case-sensitive and acts on the whole path. For example, "A.XML" becomes
            ' "A.PDF", but "a.xml" becomes "a.xml.PDF".
            thongso = Replace(File_XML, ".XML", "")
            ' ".ACP" is stripped the same case-sensitive way as ".XML" before ".PDF" is added.
            thongso = Replace(thongso, ".ACP", "")
            thongso = thongso & ".PDF"

            ' Modes 0 and 2 export a PDF, 1 and 4 print, and 3 is preview. 1 and 11 also mark the
            ' copy as converted with today's date.
            If Pin = 2 Or Pin = 0 Then
                Try
                    ' Any existing PDF is deleted first so the export writes a fresh file.
                    If Not (Dir(thongso, FileAttribute.Normal) = "") Then
                        ' Kill is inside the same Try as the export. If the old PDF cannot be
                        ' deleted, the export is skipped without a message.
                        Kill(thongso)
                    End If

                    ' The PDF is written next to the XML file, using the name worked out above.
                    View_HoaDon_3.ExportToPdf(thongso)
                Catch ex As Exception
                End Try


            ElseIf Pin = 1 Then
                ' Modes 1 and 4 send the built document to the printer named in TenMayIn. Mode 11
                ' only marks the copy and prints nothing here.
                View_HoaDon_3.Print(TenMayIn)
            ElseIf Pin = 4 Then
                View_HoaDon_3.Print(TenMayIn)
            End If

            ' The local references are dropped, but the report keeps TT_BAN as its DataSource.
            TT_BAN = Nothing
            Dong = Nothing

        Catch ex As Exception
            ' This last catch covers the QR image, binding, rendering, printing and export steps,
            ' which have no catch of their own.
            MsgBox("Hóa đơn điện tử không hợp lệ.ALL" & vbNewLine & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try

    End Sub

#End Region
End Class
