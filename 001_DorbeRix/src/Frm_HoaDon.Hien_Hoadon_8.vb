' Reads one electronic invoice XML file into the View_HoaDon_8 report, then previews, exports or
' prints it depending on Pin. Sections are read in a fixed order: seller, general data,
' cancellation, buyer, related invoice, TTin extension fields, tax rates, totals, fees,
' signatures, then item lines. The item lines go into a DM_HANGHOA table that becomes the report's
' data source. TTin must run before totals and items because it sets the number formats, flags and
' layout switches they use. Form-level fields such as Mau_Full_HD, FTien, Tigia_VND and the FTP
' and QR values are shared with other code. An invalid section shows a message and jumps to
' Thoat_Ham without rendering.
Imports System.Xml
Imports DevExpress.XtraPrinting

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    'FULL  : MẪU 1,TCHDon 0 file xml hoặc acp
    Private Sub Hien_Hoadon_8(ByVal File_XML As String, Pin As Integer)
        ' Pin selects the output. Modes 0 and 2 export a PDF next to the XML, and 1 and 4 print to
        ' TenMayIn. Modes 1 and 11 also mark the copy as converted from an electronic invoice, and
        ' 3 labels an unnumbered invoice as a sample. Any exception that escapes the inner
        ' handlers ends here with a generic invalid-invoice message, and nothing is rendered.
        Try
            Dim My_doc As XmlDocument
            Dim My_root As XmlElement
            Dim OtherNode As XmlNodeList
            Dim NewRow As DataRow
            Dim Tam_Gia As String
            Dim NgayBienBan_TTHDon As String
            Dim TX, TX1, DiaChi_Mua As String
            Dim Is_hasQRCode, Is_Sign_KH, Is_Sign_CQT, w As Boolean
            Dim I, I1, I2, I3 As Integer
            Dim Deploy_DichVu, Thue_Khac, Is_GiamGia, Thue_GTGT, Dem_ThueSuat, So_Dong_Min As Integer
            Dim Is_VAT0, Thue_VAT0, Is_VAT_So_Khac, Is_VAT10, Is_VAT_Khac, Is_VAT_KKNT As Integer
            Dim ItemOK As Integer
            Dim Tien_TruocChietKhau, Tongtiencothue As Double

            ' NgayBienBan_TTHDon is not a date. It collects labelled invoice facts joined by
            ' dashes: seller tax code, form and symbol, number, date, buyer tax code and amounts.
            ' It becomes the QR barcode text when a MA_QRCODE field is present.
            NgayBienBan_TTHDon = ""
            Is_hasQRCode = False
            Tam_Gia = ""
            Is_Sign_KH = False
            Dim Datatable_Parent As DataTable
            ' A typed table from DataSet_HoaDon supplies the column names that item and blank rows
            ' write to. Its name must match the DataMember set before rendering.
            Datatable_Parent = New DataSet_HoaDon.DM_HANGHOADataTable
            Datatable_Parent.Clear()
            Deploy_DichVu = -1
            Tien_TruocChietKhau = 0
            Tongtiencothue = 0
            Try
                My_doc = New XmlDocument()
                ' With no resolver, Load does not fetch external DTDs or entities that the file
                ' refers to; only the file itself is read.
                My_doc.XmlResolver = Nothing
                My_doc.Load(File_XML)

                Dim nsmgr As New XmlNamespaceManager(My_doc.NameTable)
                nsmgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")

                Dim NameSpace_VSS As String = My_doc.DocumentElement.NamespaceURI

                Dim Ten_Nguoi_Mua_HB As String = ""
                Dim Ma_Dvi_XNK_MHang As String = ""

                '----- node thông tin người bán
                Try
                    ' Every section follows one pattern. Item finds the named child of the root,
                    ' and the late-bound Nod_Tmp(name) picks a child of the current node. A
                    ' missing element yields Nothing, so reading its InnerText throws. Required
                    ' fields are left to throw into the section catch, which reports the invoice
                    ' as invalid. Optional fields get their own Try, so a missing one only leaves
                    ' its label as designed.
                    My_root = My_doc.DocumentElement.Item("DLHDon")
                    OtherNode = My_root.GetElementsByTagName("NBan")
                    For Each Nod_Tmp As Object In OtherNode
                        ' Only the first NBan node is used, because of the Exit For at the end of
                        ' the loop. Ten, MST and DChi are required here; the phone and bank
                        ' account are optional.
                        View_HoaDon_8.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(Nod_Tmp("Ten").InnerText))
                        View_HoaDon_8.MST_CONGTY.Text = Trim(Nod_Tmp("MST").InnerText)
                        ' MST_Ban keeps the seller tax code in a form-level field, outside this
                        ' method's locals.
                        MST_Ban = Trim(Nod_Tmp("MST").InnerText)
                        NgayBienBan_TTHDon &= "MSTBAN:" & Trim(Nod_Tmp("MST").InnerText)
                        View_HoaDon_8.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(Nod_Tmp("DChi").InnerText))
                        Try
                            View_HoaDon_8.TEL_CONGTY.Text = Trim(Nod_Tmp("SDThoai").InnerText)
                        Catch ex As Exception
                        End Try

                        ''--Thông tin ngân hàng của công ty
                        Try
                            Tam_Gia = Trim(Nod_Tmp("STKNHang").InnerText)
                            If Trim(Tam_Gia) <> "" Then
                                ' The bank line is printed as the account number, a dash, then the
                                ' bank name. A blank STKNHang leaves the field as designed. A
                                ' missing TNHang after a non-blank account throws before the
                                ' assignment, which also leaves the field untouched.
                                View_HoaDon_8.TEN_NH_CONGTY.Text = Tam_Gia & " - " & Convert_XMLData_Text(Trim(Nod_Tmp("TNHang").InnerText))
                            End If
                        Catch ex As Exception
                        End Try
                        Exit For
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ham
                End Try


                '-----------------------------------------------------------------
                '---- lấy thông tin hóa đơn
                '-----------------------------------------------------------------
                Try
                    My_root = My_doc.DocumentElement.Item("DLHDon")
                    OtherNode = My_root.GetElementsByTagName("TTChung")
                    For Each Nod_Tmp As Object In OtherNode
                        ' Mau_Full_HD and KyHieu_Full_HD are form-level fields, and later steps
                        ' branch on them. Form "1" adds goods and VAT totals to the QR text and
                        ' uses six blank rows; form "2" can hide the goods and zero-rate rows.
                        ' Both values also build the folder path for the cached logo and watermark
                        ' images.
                        Mau_Full_HD = Trim(Nod_Tmp("KHMSHDon").InnerText)

                        ' Any form other than "1" also shows the English title "(INVOICE)".
                        If Mau_Full_HD <> "1" Then
                            View_HoaDon_8.TEN_HOADON_E.Text = "(INVOICE)"
                        End If

                        View_HoaDon_8.TEN_HOADON.Text = UCase(Convert_XMLData_Text(Trim(Nod_Tmp("THDon").InnerText)))

                        ' Except in the converted-copy modes 1 and 11, the date label is lifted to
                        ' the same top position as the invoice number label.
                        If Pin <> 1 And Pin <> 11 Then
                            View_HoaDon_8.NGAY_HOADON.TopF = View_HoaDon_8.So_HoaDon.TopF
                        End If

                        KyHieu_Full_HD = Trim(Nod_Tmp("KHHDon").InnerText)

                        NgayBienBan_TTHDon &= "-KIHEU:" & Mau_Full_HD & KyHieu_Full_HD

                        View_HoaDon_8.KyHieu_HoaDon.Text = KyHieu_Full_HD
                        View_HoaDon_8.Mau_HoaDon.Text = Mau_Full_HD

                        Tam_Gia = Trim(Nod_Tmp("SHDon").InnerText)
                        So_HD = Tam_Gia
                        '### Số hóa đơn
                        If KhongHien_So_0000 = False Then
                            ' Val reads the leading number, so SHDon "123" prints as "00000123"
                            ' here and as "123" when KhongHien_So_0000 is set. The displayed text,
                            ' not the raw value, goes into the QR string.
                            View_HoaDon_8.So_HoaDon.Text = Val(Tam_Gia).ToString("00000000")
                        Else
                            View_HoaDon_8.So_HoaDon.Text = Val(Tam_Gia)
                        End If
                        NgayBienBan_TTHDon &= "-SO:" & View_HoaDon_8.So_HoaDon.Text

                        Tam_Gia = Trim(Nod_Tmp("NLap").InnerText)

                        ' NLap is turned into a date by VB's implicit string conversion and then
                        ' rebuilt as dd/MM/yyyy. That one day, month and year feed
                        ' TenNghiQuyet_GiamThue_HKD, the printed date line and the QR string. A
                        ' value that cannot be read as a date throws, and the whole section is
                        ' reported as invalid.
                        TenNghiQuyet_GiamThue_HKD(DateAndTime.Day(Tam_Gia).ToString("00") & "/" & Month(Tam_Gia).ToString("00") & "/" & Year(Tam_Gia).ToString("0000"))
                        View_HoaDon_8.NGAY_HOADON.Text = "Ngày (date) " & DateAndTime.Day(Tam_Gia).ToString("00") & " tháng (month) " & Month(Tam_Gia).ToString("00") & " năm (year) " & Year(Tam_Gia).ToString("0000")
                        NgayBienBan_TTHDon &= "-NGAY:" & DateAndTime.Day(Tam_Gia).ToString("00") & "/" & Month(Tam_Gia).ToString("00") & "/" & Year(Tam_Gia).ToString("0000")

                        Try
                            View_HoaDon_8.Txt_DV_TIENTE.Text = Trim(Nod_Tmp("DVTTe").InnerText)
                            ' Tigia_VND is reset for every invoice. It stays 0 unless the currency
                            ' is not VND and TGia parses. The totals step treats 0 as meaning no
                            ' conversion row.
                            Tigia_VND = 0
                            If View_HoaDon_8.Txt_DV_TIENTE.Text <> "VND" Then
                                Try
                                    Tam_Gia = Trim(Nod_Tmp("TGia").InnerText)
                                    ' The dot is turned into a comma before Double.Parse, so
                                    ' parsing relies on a culture whose decimal separator is a
                                    ' comma; a rate of 23500.5 becomes "23500,5". FTien still
                                    ' holds its earlier value here, because TTin has not been read
                                    ' yet. The totals step formats the rate again afterwards.
                                    Tam_Gia = Replace(Tam_Gia, ".", ",")
                                    Tigia_VND = Double.Parse(Tam_Gia)
                                    View_HoaDon_8.Txt_TyGia.Text = FormatNumber(Double.Parse(Tam_Gia), FTien) & " VND/" & View_HoaDon_8.Txt_DV_TIENTE.Text
                                Catch ex As Exception

                                End Try
                            End If

                        Catch ex As Exception
                        End Try
                        Try
                            'Hình thức thanh toán
                            Tam_Gia = Trim(Nod_Tmp("HTTToan").InnerText)

                            ' HTTToan codes 1, 2, 3, 4 and 9 map to fixed labels, and any other
                            ' value is printed as given. A TTin field named HTTToan, read later,
                            ' overrides this text.
                            If Trim(Tam_Gia) = "1" Then
                                View_HoaDon_8.Txt_HT_THANHTOAN.Text = "Tiền mặt"
                            ElseIf Trim(Tam_Gia) = "2" Then
                                View_HoaDon_8.Txt_HT_THANHTOAN.Text = "Chuyển khoản"
                            ElseIf Trim(Tam_Gia) = "3" Then
                                View_HoaDon_8.Txt_HT_THANHTOAN.Text = "Tiền mặt/Chuyển khoản"
                            ElseIf Trim(Tam_Gia) = "4" Then
                                View_HoaDon_8.Txt_HT_THANHTOAN.Text = "Đối trừ công nợ"
                            ElseIf Trim(Tam_Gia) = "9" Then
                                View_HoaDon_8.Txt_HT_THANHTOAN.Text = "Khác"
                            Else
                                View_HoaDon_8.Txt_HT_THANHTOAN.Text = Tam_Gia
                            End If

                        Catch ex As Exception
                        End Try

                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ham
                End Try


                ' A symbol starting with C gets the tax authority code line even when MCCQT is
                ' missing or blank; in that case only the label wording is printed.
                If Microsoft.VisualBasic.Left(KyHieu_Full_HD, 1) = "C" Then
                    Tam_Gia = ""
                    View_HoaDon_8.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế (Tax authority code): "
                    View_HoaDon_8.Txt_Ma_Hoadon.Visible = True
                    Try
                        My_root = My_doc.DocumentElement.Item("MCCQT")
                        Tam_Gia = My_root.InnerText
                        If Trim(Tam_Gia) <> "" Then
                            View_HoaDon_8.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế (Tax authority code): " & Tam_Gia
                            View_HoaDon_8.Txt_Ma_Hoadon.Visible = True
                        End If
                    Catch ex As Exception
                    End Try
                End If


                Try
                    ' The cancellation block is searched in the whole document, not only under
                    ' DLHDon. A non-blank LYDO_HUY crosses out the header with two lines sized to
                    ' the header band. The watermark says replaced if the reason contains "bị thay
                    ' thế", otherwise cancelled. The reason is shown as the title line, and the
                    ' main form's minutes view is enabled with code 100.
                    OtherNode = My_doc.GetElementsByTagName("HUY_HOADON78")
                    For Each Nod_Tmp As Object In OtherNode
                        Tam_Gia = Trim(Nod_Tmp("LYDO_HUY").InnerText)

                        If Trim(Tam_Gia) <> "" Then
                            View_HoaDon_8.Gach_Cheo1.Visible = True
                            View_HoaDon_8.Gach_Cheo2.Visible = True

                            View_HoaDon_8.Gach_Cheo1.HeightF = View_HoaDon_8.GroupHeader2.HeightF
                            View_HoaDon_8.Gach_Cheo2.HeightF = View_HoaDon_8.GroupHeader2.HeightF


                            If InStr(Tam_Gia, "bị thay thế") <> 0 Then
                                View_HoaDon_8.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                            Else
                                View_HoaDon_8.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"
                            End If
                            View_HoaDon_8.Watermark.TextTransparency = 100
                            View_HoaDon_8.Watermark.Font = New Font("TAHOMA", 36)
                            View_HoaDon_8.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(Tam_Gia)
                            View_HoaDon_8.Lbl_Title_ThayTheHD.Visible = True
                            Main_Hoadon.Rib_XemBienBan.Visible = True
                            Main_Hoadon.Hien_BienBan(100)
                        End If

                    Next
                Catch ex As Exception
                End Try

                '-----------------------------------------------------------------
                '---- lấy thông tin người mua hàng
                '-----------------------------------------------------------------
                Try
                    My_root = My_doc.DocumentElement.Item("DLHDon")
                    OtherNode = My_root.GetElementsByTagName("NMua")
                    ' Only the first NMua node is read, because of the Exit For at the end. The
                    ' buyer's personal name and company name are both optional; either one missing
                    ' leaves an empty field instead of failing the section.
                    For Each Nod_Tmp As Object In OtherNode
                        Try
                            View_HoaDon_8.TEN_NGUOIMUA.Text = Convert_XMLData_Text(Trim(Nod_Tmp("HVTNMHang").InnerText))

                        Catch ex As Exception
                            View_HoaDon_8.TEN_NGUOIMUA.Text = ""
                        End Try

                        '---- Lay Ten nguời mua
                        TX = ""
                        I = 0
                        Try
                            TX = Convert_XMLData_Text(Trim(Nod_Tmp("Ten").InnerText))
                            I = Len(TX)
                            ' Names of 60 characters or more get 4 units of top padding, and
                            ' addresses of 90 or more get 10 further down. Shorter text keeps the
                            ' designer padding.
                            If I >= 60 Then
                                View_HoaDon_8.TEN_KHACHHANG.Padding = New PaddingInfo(1, 4, 1, 1)
                            End If
                            View_HoaDon_8.TEN_KHACHHANG.Text = TX
                        Catch ex As Exception
                            View_HoaDon_8.TEN_KHACHHANG.Text = ""
                        End Try
                        MST_Mua = ""
                        Try
                            MST_Mua = Trim(Nod_Tmp("MST").InnerText)
                        Catch ex As Exception

                        End Try

                        View_HoaDon_8.MST_KHACHHANG.Text = MST_Mua
                        ' The company line is cleared when three things hold: the company name
                        ' equals the personal name, case is ignored, and there is no buyer tax
                        ' code. This way a private buyer is not printed twice. The buyer tax code
                        ' goes into the QR string whether it is empty or not.
                        If UCase(View_HoaDon_8.TEN_KHACHHANG.Text) = UCase(View_HoaDon_8.TEN_NGUOIMUA.Text) And View_HoaDon_8.MST_KHACHHANG.Text = "" Then
                            View_HoaDon_8.TEN_KHACHHANG.Text = ""
                        End If
                        NgayBienBan_TTHDon &= "-MSTMUA:" & View_HoaDon_8.MST_KHACHHANG.Text

                        Try
                            TX = Convert_XMLData_Text(Trim(Nod_Tmp("DChi").InnerText))
                            I = Len(TX)
                            If I >= 90 Then
                                View_HoaDon_8.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 10, 1, 1)
                            End If
                            View_HoaDon_8.DIACHI_KHACHHANG.Text = TX
                        Catch ex As Exception
                            View_HoaDon_8.DIACHI_KHACHHANG.Text = ""
                        End Try
                        Try
                            View_HoaDon_8.TEL_KHACHHANG.Text = Trim(Nod_Tmp("SDThoai").InnerText)
                        Catch ex As Exception
                            View_HoaDon_8.TEL_KHACHHANG.Text = ""
                        End Try

                        ''--Thông tin ngân hàng của người mua hàng
                        Try
                            Tam_Gia = Trim(Nod_Tmp("STKNHang").InnerText)
                            If Trim(Tam_Gia) <> "" Then
                                View_HoaDon_8.TEN_NH_KHACHHANG.Text = Tam_Gia & " - " & Convert_XMLData_Text(Trim(Nod_Tmp("TNHang").InnerText))

                            End If
                        Catch ex As Exception
                        End Try

                        Try
                            ' MDVQHNSach, CCCDan and SHChieu each reveal their own labels only
                            ' when non-blank. CCCDan and SHChieu share one text field, so when
                            ' both are present the passport number, read second, is what shows.
                            Tam_Gia = Trim(Nod_Tmp("MDVQHNSach").InnerText)
                            If Trim(Tam_Gia) <> "" Then
                                View_HoaDon_8.Txt_MDVQHNSach.Text = Trim(Nod_Tmp("MDVQHNSach").InnerText)
                                View_HoaDon_8.Txt_MDVQHNSach.Visible = True
                                View_HoaDon_8.Lbl_MDVQHNSach.Visible = True
                                View_HoaDon_8.Lbl_MDVQHNSach_Eng.Visible = True
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("CCCDan").InnerText)
                            If Trim(Tam_Gia) <> "" Then
                                View_HoaDon_8.Txt_CCCD.Text = Trim(Nod_Tmp("CCCDan").InnerText)
                                View_HoaDon_8.Lbl_CCCD.Visible = True
                                View_HoaDon_8.Lbl_CCCD_Eng.Visible = True
                                View_HoaDon_8.Txt_CCCD.Visible = True
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("SHChieu").InnerText)
                            If Trim(Tam_Gia) <> "" Then
                                View_HoaDon_8.Txt_CCCD.Text = Trim(Nod_Tmp("SHChieu").InnerText)
                                View_HoaDon_8.Lbl_CCCD.Visible = True
                                View_HoaDon_8.Lbl_CCCD_Eng.Visible = True
                                View_HoaDon_8.Txt_CCCD.Visible = True
                            End If

                        Catch ex As Exception
                        End Try

                        ''--Thông tin ngân hàng của người mua hàng
                        If Trim(View_HoaDon_8.Txt_CCCD.Text) = "" Then
                            ' With no identity number shown, the buyer bank field is stretched to
                            ' XrLine5 and takes the space the identity column would use.
                            View_HoaDon_8.TEN_NH_KHACHHANG.WidthF = View_HoaDon_8.XrLine5.LeftF - View_HoaDon_8.TEN_NH_KHACHHANG.LeftF
                        End If
                        Exit For
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ham
                End Try


                '-- Hóa đơn liên quan
                '------------------------------
                Try
                    My_root = My_doc.DocumentElement.Item("DLHDon")
                    OtherNode = My_root.GetElementsByTagName("TTHDLQuan")
                    For Each Nod_Tmp As Object In OtherNode
                        Try
                            ' Each related-invoice node rebuilds its date as dd/MM/yyyy and pads
                            ' its number the same way as the invoice's own number. TCHDon 2 is
                            ' taken as an adjustment and any other value as a replacement. The
                            ' title names the related form, symbol, number and date, and the
                            ' minutes view is enabled with code 200. If there are several nodes,
                            ' the last one wins. A node with a missing field is skipped silently.
                            Tam_Gia = Trim(Nod_Tmp("NLHDCLQuan").InnerText)
                            Tam_Gia = DateAndTime.Day(Tam_Gia).ToString("00") & "/" & Month(Tam_Gia).ToString("00") & "/" & Year(Tam_Gia).ToString("0000")

                            ' This call follows the one made with the invoice's own date, so for
                            ' adjusting or replacing invoices the related invoice's date is the
                            ' last one passed.
                            TenNghiQuyet_GiamThue_HKD(Tam_Gia)

                            TX1 = ""
                            If KhongHien_So_0000 = False Then
                                TX1 = Val(Trim(Nod_Tmp("SHDCLQuan").InnerText)).ToString("00000000")
                            Else
                                TX1 = Val(Trim(Nod_Tmp("SHDCLQuan").InnerText))
                            End If

                            If Trim(Nod_Tmp("TCHDon").InnerText) = 2 Then
                                Is_DieuChinhHD = 2
                                View_HoaDon_8.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " & Trim(Nod_Tmp("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(Nod_Tmp("KHHDCLQuan").InnerText) & ", số hóa đơn " & TX1 & ", ngày " & Tam_Gia & "")
                            Else
                                Is_DieuChinhHD = 1
                                View_HoaDon_8.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " & Trim(Nod_Tmp("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(Nod_Tmp("KHHDCLQuan").InnerText) & ", số hóa đơn " & TX1 & ", ngày " & Tam_Gia & "")
                            End If

                            View_HoaDon_8.Lbl_Title_ThayTheHD.Visible = True

                            If Is_DieuChinhHD >= 1 Then
                                Main_Hoadon.Rib_XemBienBan.Visible = True
                                Main_Hoadon.Hien_BienBan(200)
                            End If

                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception
                End Try
                ' Images are cached per seller, form and symbol under the application folder. For
                ' example, symbol "AB/12" on form 1 gives ...\SO_BAOCAO_DIENTU\<seller tax
                ' code>\HOADON_DIENTU\1\AB_12\Logo.png. Slashes in the symbol become underscores
                ' so the symbol stays one folder name. The seller tax code is taken from the label
                ' filled earlier, so the seller section must run first.
                LogoPath = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_8.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_8.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"
                Dim Thu_Muc_Goc As String = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\"
                ' Both paths must pass Nam_Trong_ThuMuc against the report root. If either fails,
                ' the folder is not created and neither image is downloaded or loaded from disk.
                ' Only the not-loaded messages can then appear.
                Dim Duong_Dan_HopLe As Boolean = Nam_Trong_ThuMuc(LogoPath, Thu_Muc_Goc) And Nam_Trong_ThuMuc(Water_Mark, Thu_Muc_Goc)

                ' These counters act as presence flags for the fee rows: I2 for service fee
                ' fields, I3 for other fees and Thue_Khac for other tax. Each stays 0 unless a
                ' matching TTin field appears, and 0 later hides its row.
                w = False
                I2 = 0
                Thue_Khac = 0
                I3 = 0
                If Duong_Dan_HopLe Then Create_Dir(LogoPath)
                ' The FTP and QR payment fields are form-level. They are cleared here so that
                ' values from a previously shown invoice do not carry over when this one lacks
                ' them.
                Path_FTP_Online = ""
                LogoPath_Online = ""
                WATER_MARK_Online = ""
                BankCode = ""
                AccountNumber = ""
                AccountName = ""
                BankName = ""
                '----------------------------------------
                '-- node thông tin truong - Logo - Water Mask - them 30/09/2020
                Try
                    My_root = My_doc.DocumentElement.Item("DLHDon")
                    OtherNode = My_root.GetElementsByTagName("TTin")

                    ' Each TTin node pairs a TTruong name with a DLieu value. Every node is tested
                    ' against all known names, and a later node with the same name overwrites an
                    ' earlier one. The LOGO, WATER_MARK and PATH tests sit outside any inner Try.
                    ' A node without TTruong therefore ends the loop, and the closing catch clears
                    ' the watermark image.
                    For Each Nod_Tmp As Object In OtherNode
                        Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)

                        If Trim(Tam_Gia) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(Nod_Tmp("DLieu").InnerText))
                            If Trim(LogoPath_Online) <> "" Then
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                End If
                                If Not LogoPath_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then LogoPath_Online = ""

                            End If
                        End If

                        Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)

                        If Trim(Tam_Gia) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(Nod_Tmp("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                ' WATER_MARK goes through the same giaimaBase64 step, the same
                                ' server prefix and the same server-prefix check as LOGO.
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                End If
                                If Not WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then WATER_MARK_Online = ""

                            End If
                        End If
                        Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)

                        If Trim(Tam_Gia) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(Nod_Tmp("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                ' PATH is converted and prefixed the same way but is not checked
                                ' against the server prefix. It is only stored in Path_FTP_Online.
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If

                            End If
                        End If
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "FONT_KOREA" Then
                                Font_KOREA = Trim(Nod_Tmp("DLieu").InnerText)
                                ' FONT_KOREA 1 switches the item name column to Arial Unicode MS
                                ' at size 10. The raw value is also kept in the form-level
                                ' Font_KOREA field.
                                If Val(Font_KOREA) = 1 Then
                                    View_HoaDon_8.XrTab_TenHangHoa.Font = New System.Drawing.Font("Arial Unicode MS", 10)
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "MA_TRA_CUU" Then
                                View_HoaDon_8.Txt_Ma_TraCuu.Text = Trim(Nod_Tmp("DLieu").InnerText)
                                View_HoaDon_8.Lbl_TraCuu.Visible = True
                                View_HoaDon_8.Txt_Ma_TraCuu.Visible = True
                            End If
                        Catch ex As Exception
                        End Try

                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            ' Only the presence of MA_QRCODE matters; its DLieu is not read. The
                            ' flag decides whether the barcode is shown and whether the QR image
                            ' is created after rendering.
                            If Trim(Tam_Gia) = "MA_QRCODE" Then
                                Is_hasQRCode = True
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "TK_QRCODE" Then
                                ' The account number, bank code, bank name and account name go
                                ' into the form-level fields cleared above, for use outside this
                                ' method.
                                AccountNumber = Trim(Nod_Tmp("DLieu").InnerText)
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "NH_QRCODE" Then
                                BankCode = Trim(Nod_Tmp("DLieu").InnerText)
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "NH_NAME_QRCODE" Then
                                BankName = Trim(Nod_Tmp("DLieu").InnerText)
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "TEN_TK_QRCODE" Then
                                AccountName = Trim(Nod_Tmp("DLieu").InnerText)
                            End If
                        Catch ex As Exception
                        End Try

                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "GIAM_VAT" Then
                                ' GIAM_VAT appends " x 70%" to the VAT amount printed for 5, 8 and
                                ' 10 percent rates. Its DLieu is not read.
                                Giam_Vat_Uudai = " x 70%"
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "BO_DONGTRANG" Then
                                ' A non-zero BO_DONGTRANG turns off padding the item table with
                                ' blank rows.
                                BO_DONGTRANG = Val(Trim(Nod_Tmp("DLieu").InnerText))
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "TIEN_TINHCHAT2" Then
                                TIEN_TINHCHAT2 = Val(Trim(Nod_Tmp("DLieu").InnerText))
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "GIOKY" Then
                                ' GIOKY 0 prints signing dates with the time of day; any other
                                ' value prints the date only.
                                GIOKY = Val(Trim(Nod_Tmp("DLieu").InnerText))
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "PHI_DICHVU" Then
                                ' Any of the three service fee fields marks the service fee row as
                                ' present. The fee amount itself comes from LPhi later, matched
                                ' against the title set here.
                                I2 = 1
                                View_HoaDon_8.Lbl_Title_PhiDVu.Text = Trim(Nod_Tmp("DLieu").InnerText)
                            End If

                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "PHI_DICHVU_E" Then
                                I2 = 1
                                View_HoaDon_8.Lbl_Title_PhiDVu_E.Text = Trim(Nod_Tmp("DLieu").InnerText)
                            End If

                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "TLPHI_DICHVU" Then
                                I2 = 1
                                View_HoaDon_8.Txt_Tile_PhiDVu.Text = Trim(Nod_Tmp("DLieu").InnerText)
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "PHI_KHAC" Then
                                I3 = 1
                                View_HoaDon_8.Txt_PhiKhac.Text = Trim(Nod_Tmp("DLieu").InnerText)
                            End If

                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "THUE_KHAC" Then
                                Thue_Khac = 1
                                View_HoaDon_8.Txt_ThueKhac.Text = Trim(Nod_Tmp("DLieu").InnerText)
                            End If

                        Catch ex As Exception
                        End Try

                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "GIAM_NQ15_20" Then
                                ' GIAM_NQ15_20 does several things. It moves the total label to
                                ' the left edge and raises the total row to 40. It shows a
                                ' reduction note with the amount from DLieu and the name held in
                                ' Ten_GiamThue20. The note text is used again later to drop the
                                ' matching item line from the table.
                                View_HoaDon_8.Lbl_Tong_Tien_TT.LeftF = 0
                                View_HoaDon_8.Lbl_Tong_Tien_TT_E.LeftF = View_HoaDon_8.Lbl_Tong_Tien_TT.WidthF + 2
                                View_HoaDon_8.Lbl_Giam20_HKD.Text = "Đã giảm " & Trim(Nod_Tmp("DLieu").InnerText) & " đồng tương ứng 20% mức tỷ lệ % để tính thuế giá trị gia tăng theo Nghị quyết số " & Ten_GiamThue20

                                View_HoaDon_8.Lbl_Giam20_HKD.Visible = True
                                View_HoaDon_8.XrRow_TongCong.HeightF = 40

                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)

                            If Trim(Tam_Gia) = "FGIA" Then
                                ' FGia, FLuong and FTien are the decimal digit counts given to
                                ' FormatNumber for unit prices, quantities and amounts. They are
                                ' read here so the totals and item lines below use the invoice's
                                ' own formats.
                                FGia = Trim(Nod_Tmp("DLieu").InnerText)
                            End If

                            '-- Format so luong
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)

                            If Trim(Tam_Gia) = "FLUONG" Then
                                FLuong = Trim(Nod_Tmp("DLieu").InnerText)
                            End If
                            '-- Format thanh tien
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)

                            If Trim(Tam_Gia) = "FTIEN" Then
                                FTien = Trim(Nod_Tmp("DLieu").InnerText)
                            End If

                        Catch ex As Exception
                        End Try
                        '--------
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)

                            If Trim(Tam_Gia) = "DVTTe" Then
                                ' These fields override values taken earlier from the standard
                                ' sections, because TTin is read after them.
                                View_HoaDon_8.Txt_DV_TIENTE.Text = Trim(Nod_Tmp("DLieu").InnerText)
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "HTTToan" Then
                                View_HoaDon_8.Txt_HT_THANHTOAN.Text = Trim(Nod_Tmp("DLieu").InnerText)
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "NBan_STKNHang" Then
                                View_HoaDon_8.TEN_NH_CONGTY.Text = Trim(Nod_Tmp("DLieu").InnerText)
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "NMua_STKNHang" Then
                                View_HoaDon_8.TEN_NH_KHACHHANG.Text = Trim(Nod_Tmp("DLieu").InnerText)
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)

                            If Trim(Tam_Gia) = "NMua_DChi" Then
                                DiaChi_Mua = Convert_XMLData_Text(Trim(Nod_Tmp("DLieu").InnerText))

                                ' A buyer address from TTin replaces the NMua address. Here, only
                                ' lengths from 96 to 100 get the extra top padding.
                                If Len(DiaChi_Mua) >= 96 And Len(DiaChi_Mua) <= 100 Then
                                    View_HoaDon_8.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 10, 1, 1)
                                End If
                                View_HoaDon_8.DIACHI_KHACHHANG.Text = DiaChi_Mua

                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "CHIETKHAU_TINHCHAT3" Then
                                ' CHIETKHAU_TINHCHAT3 sets Deploy_DichVu, which starts at -1. A
                                ' value of 0 or less shows the discount row; exactly 1 adds the
                                ' discount back into the goods total instead.
                                Deploy_DichVu = Val(Trim(Nod_Tmp("DLieu").InnerText))
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)

                            If Trim(Tam_Gia) = "SOTK_NGANHANG_2" Then
                                ' A second seller bank account fills an empty bank field. If the
                                ' field already has text, the account is added on a new line and
                                ' the field becomes multiline.
                                If Trim(View_HoaDon_8.TEN_NH_CONGTY.Text) = "" Then
                                    View_HoaDon_8.TEN_NH_CONGTY.Text = Trim(Nod_Tmp("DLieu").InnerText)
                                Else
                                    View_HoaDon_8.TEN_NH_CONGTY.Multiline = True
                                    View_HoaDon_8.TEN_NH_CONGTY.Text &= vbNewLine & Trim(Nod_Tmp("DLieu").InnerText)
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTruong").InnerText)
                            If Trim(Tam_Gia) = "TENNGUOI_MUABAN" Then
                                ' TENNGUOI_MUABAN 1 switches the signature titles to the seller
                                ' and buyer wording. Other values leave the designer titles.
                                If Trim(Nod_Tmp("DLieu").InnerText) = "1" Then
                                    View_HoaDon_8.Lbl_Title_NguoiBan.Text = "NGƯỜI BÁN HÀNG"
                                    View_HoaDon_8.Lbl_NguoiMua.Text = "NGƯỜI MUA HÀNG"
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                    Next


                    'Load Logo
                    If Duong_Dan_HopLe AndAlso Dir(LogoPath, FileAttribute.Normal) = "" And Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" Then
                        ' The logo is downloaded only when four things hold: the paths passed the
                        ' check, no cached file exists, an online path survived the server check,
                        ' and an FTP login is set. DoEvents lets the wait cursor appear before the
                        ' blocking transfer. Up to five attempts are made, and the loop stops at
                        ' the first success.
                        Cursor = Cursors.WaitCursor
                        Application.DoEvents()
                        Try
                            For Lan_Tai As Integer = 1 To 5
                                w = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If w = True Then Exit For
                            Next
                            w = False
                        Catch ex As Exception
                        End Try
                        Cursor = Cursors.Default

                    End If

                    ' The logo stays hidden unless an online logo was named and the cached file is
                    ' present, whether downloaded now or earlier. A named logo that is not on disk
                    ' shows a message instead, and rendering continues.
                    View_HoaDon_8.Img_Logo.Visible = False
                    Try
                        If Trim(LogoPath_Online) <> "" Then
                            If Duong_Dan_HopLe AndAlso Dir(LogoPath, FileAttribute.Normal) <> "" Then
                                View_HoaDon_8.Img_Logo.Image = Image.FromFile(LogoPath)
                                View_HoaDon_8.Img_Logo.Visible = True
                            Else
                                MsgBox("Hóa đơn điện tử không tải được Logo.", MsgBoxStyle.Information, TieuDe_ElroRexPro)

                            End If
                        End If
                    Catch ex As Exception
                    End Try
                    '#### WATER_MASK
                    If Duong_Dan_HopLe AndAlso Dir(Water_Mark, FileAttribute.Normal) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" Then
                        Cursor = Cursors.WaitCursor
                        Application.DoEvents()
                        Try
                            For Lan_Tai As Integer = 1 To 5
                                w = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If w = True Then Exit For
                            Next
                        Catch ex As Exception
                        End Try
                        Cursor = Cursors.Default
                    End If
                    ' The watermark image follows the same rule, and its local path is also stored
                    ' in File_Anh_Nen. With no WATER_MARK field, any image is cleared. Zoom mode
                    ' with transparency 0 draws the image opaque and scaled to fit.
                    If Trim(WATER_MARK_Online) <> "" Then
                        If Duong_Dan_HopLe AndAlso Dir(Water_Mark, FileAttribute.Normal) <> "" Then
                            File_Anh_Nen = Water_Mark
                            View_HoaDon_8.Watermark.Image = Image.FromFile(Water_Mark)
                            View_HoaDon_8.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                            View_HoaDon_8.Watermark.ImageTransparency = 0
                        Else
                            MsgBox("Hóa đơn điện tử không tải được hoa văn nền.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                        End If
                    Else
                        View_HoaDon_8.Watermark.Image = Nothing
                    End If
                Catch ex As Exception
                    View_HoaDon_8.Watermark.Image = Nothing
                End Try
                '-----------------------------------------
                If View_HoaDon_8.Txt_Tile_PhiDVu.Text = "" And I2 = 1 Then
                    ' This runs when service fee titles exist but no rate text was given. The
                    ' English title is right-aligned to the end of the empty rate box plus 10
                    ' units, and the Vietnamese title sits directly to its left.
                    View_HoaDon_8.Lbl_Title_PhiDVu_E.LeftF = View_HoaDon_8.Txt_Tile_PhiDVu.LeftF + View_HoaDon_8.Txt_Tile_PhiDVu.WidthF - View_HoaDon_8.Lbl_Title_PhiDVu_E.WidthF + 10
                    View_HoaDon_8.Lbl_Title_PhiDVu.LeftF = View_HoaDon_8.Lbl_Title_PhiDVu_E.LeftF - View_HoaDon_8.Lbl_Title_PhiDVu.WidthF
                End If
                '----------------------------------------------------------------------------------------------------
                Is_VAT0 = 0
                ' Each flag records that a tax category appeared in the LTSuat summary, and
                ' Dem_ThueSuat counts the matched entries. Thue_GTGT collects the heights of rows
                ' hidden further down.
                Thue_VAT0 = 0
                Is_VAT_So_Khac = 0
                Is_VAT10 = 0
                Is_VAT_Khac = 0
                Is_GiamGia = 0
                Is_VAT_KKNT = 0
                Dem_ThueSuat = 0
                Thue_GTGT = 0
                Try
                    '--------------------Thuế GTGT 
                    My_root = My_doc.DocumentElement.Item("DLHDon")
                    ' Each LTSuat entry writes its rate to Txt_Tile_VAT and its tax amount to
                    ' Txt_Tien_VAT. With several rates, the last entry is what the totals area
                    ' shows, and Dem_ThueSuat reduces the blank rows added later. KKKNT with a
                    ' zero amount prints a backslash, which the QR string later leaves out.
                    OtherNode = My_root.GetElementsByTagName("LTSuat")
                    For Each Nod_Tmp As Object In OtherNode
                        Tam_Gia = Trim(Nod_Tmp("TSuat").InnerText)
                        View_HoaDon_8.Txt_Tile_VAT.Text = Tam_Gia
                        If Trim(Tam_Gia) = "KCT" Then
                            Tam_Gia = Trim(Nod_Tmp("TThue").InnerText)
                            Tam_Gia = Replace(Tam_Gia, ".", ",")
                            If Tam_Gia <> "0" Then View_HoaDon_8.Txt_Tien_VAT.Text = FormatNumber(Double.Parse(Tam_Gia), FTien)
                            Is_VAT0 = 1
                            Dem_ThueSuat = Dem_ThueSuat + 1
                        End If

                        Tam_Gia = Trim(Nod_Tmp("TSuat").InnerText)
                        If Trim(Tam_Gia) = "KKKNT" Then
                            Tam_Gia = Trim(Nod_Tmp("TThue").InnerText)
                            Tam_Gia = Replace(Tam_Gia, ".", ",")
                            If Tam_Gia <> "0" Then
                                View_HoaDon_8.Txt_Tien_VAT.Text = FormatNumber(Double.Parse(Tam_Gia), FTien)
                            Else
                                View_HoaDon_8.Txt_Tien_VAT.Text = "\"
                            End If
                            Is_VAT_KKNT = 1
                            Dem_ThueSuat = Dem_ThueSuat + 1
                        End If

                        '*** Lưu ý thuế KHÁC bắt đầu là :"KHAC: Nếu < 10 ký tự đầu là KHAC: " thì đó là thuế khác

                        Tam_Gia = Trim(Nod_Tmp("TSuat").InnerText)
                        If Trim(Tam_Gia) = "0%" Then
                            Tam_Gia = Trim(Nod_Tmp("TThue").InnerText)
                            Tam_Gia = Replace(Tam_Gia, ".", ",")
                            If Tam_Gia <> "0" Then
                                View_HoaDon_8.Txt_Tien_VAT.Text = FormatNumber(Double.Parse(Tam_Gia), FTien)
                            End If

                            Thue_VAT0 = 1
                            Dem_ThueSuat = Dem_ThueSuat + 1
                        End If


                        Tam_Gia = Trim(Nod_Tmp("TSuat").InnerText)
                        ' For 5, 8 and 10 percent, a zero amount clears the field before any
                        ' GIAM_VAT suffix is added. A zero amount with the suffix therefore prints
                        ' just " x 70%".
                        If Trim(Tam_Gia) = "5%" Or Trim(Tam_Gia) = "10%" Or Trim(Tam_Gia) = "8%" Then
                            Tam_Gia = Trim(Nod_Tmp("TThue").InnerText)
                            Tam_Gia = Replace(Tam_Gia, ".", ",")
                            If Tam_Gia <> "0" Then
                                View_HoaDon_8.Txt_Tien_VAT.Text = FormatNumber(Double.Parse(Tam_Gia), FTien)
                            Else
                                View_HoaDon_8.Txt_Tien_VAT.Text = ""
                            End If
                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_8.Txt_Tien_VAT.Text &= Giam_Vat_Uudai
                            End If
                            Is_VAT_So_Khac = 1
                            Dem_ThueSuat = Dem_ThueSuat + 1
                        End If

                        ' A rate beginning with KHAC: counts as another rate category. The full
                        ' text, such as KHAC:5.26%, is still what the rate field shows.
                        If Microsoft.VisualBasic.Left(Trim(Tam_Gia), 5) = "KHAC:" Then
                            Tam_Gia = Trim(Nod_Tmp("TThue").InnerText)
                            Tam_Gia = Replace(Tam_Gia, ".", ",")
                            If Tam_Gia <> "0" Then
                                View_HoaDon_8.Txt_Tien_VAT.Text = FormatNumber(Double.Parse(Tam_Gia), FTien)
                            End If

                            Is_VAT_Khac = 1
                            Dem_ThueSuat = Dem_ThueSuat + 1
                        End If

                    Next
                Catch ex As Exception
                End Try

                Try
                    My_root = My_doc.DocumentElement.Item("DLHDon")
                    OtherNode = My_root.GetElementsByTagName("TToan")

                    For Each Nod_Tmp As Object In OtherNode
                        Try
                            ' TgTCThue is the amount before tax, and a missing value is tolerated.
                            ' A missing TgTTTBSo or TgTTTBChu throws and silently ends this block,
                            ' leaving the later totals unfilled.
                            Tam_Gia = Trim(Nod_Tmp("TgTCThue").InnerText)
                            Tam_Gia = Replace(Tam_Gia, ".", ",")
                            If Tam_Gia <> "0" Then
                                Tongtiencothue = Double.Parse(Tam_Gia)
                                View_HoaDon_8.Txt_Tong_TienHang.Text = FormatNumber(Double.Parse(Tam_Gia), FTien)
                            End If
                        Catch ex As Exception
                        End Try
                        Tam_Gia = Trim(Nod_Tmp("TgTTTBSo").InnerText)
                        Tam_Gia = Replace(Tam_Gia, ".", ",")
                        If Tam_Gia <> "0" Then
                            View_HoaDon_8.Txt_Tong_Cong_TT.Text = FormatNumber(Double.Parse(Tam_Gia), FTien)
                        End If
                        ' When a conversion rate exists, the total is converted to VND. A total of
                        ' 100 at rate 23500 shows 2350000 VND, formatted with no decimals. A
                        ' whole-number rate is also shown without decimals. Without a rate, the
                        ' conversion row is hidden and the amount-in-words table shrinks by 45 to
                        ' close the gap.
                        If Tigia_VND <> 0 Then
                            If Tam_Gia <> "0" Then

                                View_HoaDon_8.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), FTien) & " VND/" & View_HoaDon_8.Txt_DV_TIENTE.Text
                                Try
                                    If Tigia_VND = Math.Round(Tigia_VND, 0) Then
                                        View_HoaDon_8.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), 0) & " VND/" & View_HoaDon_8.Txt_DV_TIENTE.Text
                                    End If
                                Catch ex As Exception
                                End Try
                                View_HoaDon_8.Txt_Quydoi.Text = FormatNumber(Double.Parse(Tam_Gia) * Tigia_VND, 0) & " VND"
                            Else
                                View_HoaDon_8.Txt_Quydoi.Text = ""
                            End If
                            View_HoaDon_8.XrRow_QuyDoi.Visible = True
                        Else
                            View_HoaDon_8.XrTable_TienBangChu.HeightF -= 45
                            View_HoaDon_8.XrRow_QuyDoi.Visible = False
                        End If

                        View_HoaDon_8.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(Nod_Tmp("TgTTTBChu").InnerText))

                        Try
                            Tam_Gia = Trim(Nod_Tmp("TTCKTMai").InnerText)
                            If Tam_Gia <> "0" Then
                                Tam_Gia = Replace(Tam_Gia, ".", ",")
                                Tien_TruocChietKhau = Double.Parse(Tam_Gia)

                                ' A discount gets its own row only when Deploy_DichVu is 0 or
                                ' less; Is_GiamGia then keeps that row visible.
                                If Deploy_DichVu <= 0 Then
                                    View_HoaDon_8.Txt_Tien_GiamGia.Text = FormatNumber(Double.Parse(Tam_Gia), FTien)
                                    Is_GiamGia = 1
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                    Next
                    '### Hiện chi tiết tiền chiết khấu
                    If Deploy_DichVu = 1 Then
                        ' With Deploy_DichVu 1, the goods total includes the discount again. For
                        ' example, 900,000 before tax plus a 100,000 discount shows 1,000,000.
                        View_HoaDon_8.Txt_Tong_TienHang.Text = FormatNumber(Tongtiencothue + Tien_TruocChietKhau, FTien)
                    End If


                Catch ex As Exception
                End Try
                '-----------------------------------------------------------------
                '----------------------------------------------------------
                Try
                    My_root = My_doc.DocumentElement.Item("DLHDon")
                    OtherNode = My_root.GetElementsByTagName("LPhi")

                    For Each Nod_Tmp As Object In OtherNode
                        Try
                            Tam_Gia = Trim(Nod_Tmp("TLPhi").InnerText)
                            ' A fee line fills the service fee amount only when its TLPhi matches
                            ' the service fee title from TTin, ignoring case. With several
                            ' matches, the last non-zero one stays.
                            If UCase(Tam_Gia) = UCase(View_HoaDon_8.Lbl_Title_PhiDVu.Text) Then
                                Tam_Gia = Trim(Nod_Tmp("TPhi").InnerText)
                                Tam_Gia = Replace(Tam_Gia, ".", ",")
                                If Tam_Gia <> "0" Then
                                    View_HoaDon_8.Txt_TienDichvu.Text = FormatNumber(Double.Parse(Tam_Gia), FTien)
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                    Next
                Catch ex As Exception
                End Try

                ' Only form 1 adds the goods total and VAT to the QR text, while the total payable
                ' is always added. A backslash in any of these fields is added as an empty value.
                If Mau_Full_HD = "1" Then

                    NgayBienBan_TTHDon += "-TIENHANG:" & IIf(View_HoaDon_8.Txt_Tong_TienHang.Text <> "\", View_HoaDon_8.Txt_Tong_TienHang.Text, "")

                    NgayBienBan_TTHDon += "-VAT:" & IIf(View_HoaDon_8.Txt_Tien_VAT.Text <> "\", View_HoaDon_8.Txt_Tien_VAT.Text, "")

                End If
                NgayBienBan_TTHDon += "-THANHTOAN:" & IIf(View_HoaDon_8.Txt_Tong_Cong_TT.Text <> "\", View_HoaDon_8.Txt_Tong_Cong_TT.Text, "")


                ' Without a QR code, the seller fields are widened to XrLine5, taking the space
                ' the code would occupy, and the barcode is hidden. With one, the collected string
                ' becomes the barcode text, for example
                ' MSTBAN:<seller>-KIHEU:1<symbol>-SO:00000123-NGAY:dd/MM/yyyy-MSTMUA:<buyer>-TIENHANG:...-VAT:...-THANHTOAN:....
                If Is_hasQRCode = False Then
                    View_HoaDon_8.TEN_CONGTY.WidthF = View_HoaDon_8.XrLine5.LeftF - View_HoaDon_8.TEN_CONGTY.LeftF
                    View_HoaDon_8.DIACHI_CONGTY.WidthF = View_HoaDon_8.XrLine5.LeftF - View_HoaDon_8.DIACHI_KHACHHANG.LeftF

                    View_HoaDon_8.TEL_CONGTY.WidthF = View_HoaDon_8.XrLine5.LeftF - View_HoaDon_8.TEL_KHACHHANG.LeftF
                    View_HoaDon_8.TEN_NH_CONGTY.WidthF = View_HoaDon_8.XrLine5.LeftF - View_HoaDon_8.TEN_NH_KHACHHANG.LeftF

                Else
                    View_HoaDon_8.XrBarCode1.Text = NgayBienBan_TTHDon
                End If
                View_HoaDon_8.XrBarCode1.Visible = Is_hasQRCode

                ' Each hidden row adds its height to Thue_GTGT: 24 each, or 48 for the two rows
                ' dropped together on form 2 with no discount. Below, only whether the sum is
                ' above zero is used.
                If Is_GiamGia = 0 Then
                    View_HoaDon_8.XrRow_TienGiamGia.Visible = False
                    Thue_GTGT = Thue_GTGT + 24
                End If
                If Mau_Full_HD = "2" And Is_GiamGia = 0 Then
                    View_HoaDon_8.XrRow_TienHang.Visible = False
                    View_HoaDon_8.XrRow_VAT0.Visible = False
                    View_HoaDon_8.Lbl_Tong_Tien_TT_E.Text = "(Total Amount):"
                    Thue_GTGT = Thue_GTGT + 48
                End If

                If I2 = 0 Then
                    View_HoaDon_8.XrRow_TienDichVu.Visible = False
                    Thue_GTGT = Thue_GTGT + 24
                End If
                If I3 = 0 Then
                    View_HoaDon_8.XrRow_PhiKhac.Visible = False
                    Thue_GTGT = Thue_GTGT + 24
                End If
                If Thue_Khac = 0 Then
                    View_HoaDon_8.XrRow_ThueKhac.Visible = False
                    Thue_GTGT = Thue_GTGT + 24
                End If


                ' Once any row is hidden, the amount-in-words table moves up against the totals
                ' table and the footer is resized to fit both tables. When there is no replacement
                ' or adjustment title, the title label's height is also taken off.
                If Thue_GTGT > 0 Then
                    View_HoaDon_8.XrTable_TienBangChu.TopF = View_HoaDon_8.XrTable_TongTien.TopF + View_HoaDon_8.XrTable_TongTien.HeightF
                    View_HoaDon_8.GroupFooter1.HeightF = View_HoaDon_8.XrTable_TongTien.HeightF + View_HoaDon_8.XrTable_TienBangChu.HeightF
                    If Trim(View_HoaDon_8.Lbl_Title_ThayTheHD.Text) <> "" Then
                        View_HoaDon_8.GroupFooter1.HeightF = View_HoaDon_8.XrTable_TongTien.HeightF + View_HoaDon_8.XrTable_TienBangChu.HeightF
                    Else
                        View_HoaDon_8.GroupFooter1.HeightF = View_HoaDon_8.XrTable_TongTien.HeightF + View_HoaDon_8.XrTable_TienBangChu.HeightF - View_HoaDon_8.Lbl_Title_ThayTheHD.HeightF
                    End If
                End If

                ' Signature details are filled only when Is_ChuKySo_HopLe is true. The seller and
                ' buyer signature boxes are hidden first and shown again only when a
                ' SignatureProperty is found.
                View_HoaDon_8.Txt_Sign_CQT.Text = ""
                I1 = 0
                Dim I_K As Integer = 0
                Is_Sign_CQT = False
                Dim Str_SigningTime As String = ""


                '----------------------------------------
                '-- node chứa chữ ký số đã ký trong file XML
                If Is_ChuKySo_HopLe = True Then
                    View_HoaDon_8.Txt_Sign.Visible = False
                    View_HoaDon_8.Img_Sign.Visible = False
                    View_HoaDon_8.Txt_Sign_KH.Visible = False
                    View_HoaDon_8.Img_Sign_KH.Visible = False
                    Try
                        '############DSCKS#########################
                        My_root = My_doc.DocumentElement.Item("DSCKS").Item("NBan")
                        ' Each SignatureProperty under DSCKS/NBan gives a signing time shaped like
                        ' yyyy-MM-ddThh:mm:ss. The T becomes a space and the date is rebuilt as
                        ' dd/MM/yyyy. When GIOKY is 0, the last nine characters (a space and
                        ' hh:mm:ss) are appended. The signer shown is the seller name from the
                        ' header, not the certificate.
                        OtherNode = My_root.GetElementsByTagName("SignatureProperty")
                        For Each Child_node As XmlNode In OtherNode
                            Try
                                Tam_Gia = "Ký bởi : " & View_HoaDon_8.TEN_CONGTY.Text & vbNewLine
                                Str_SigningTime = Replace(Trim(Child_node.Item("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    Str_SigningTime = DateAndTime.Day(Str_SigningTime).ToString("00") & "/" & Month(Str_SigningTime).ToString("00") & "/" & Year(Str_SigningTime).ToString("0000") & Microsoft.VisualBasic.Right(Str_SigningTime, 9)
                                Else
                                    Str_SigningTime = DateAndTime.Day(Str_SigningTime).ToString("00") & "/" & Month(Str_SigningTime).ToString("00") & "/" & Year(Str_SigningTime).ToString("0000")
                                End If
                                Tam_Gia = Tam_Gia & "Ký ngày : " & Str_SigningTime
                                View_HoaDon_8.Txt_Sign.Text = Tam_Gia
                                View_HoaDon_8.Txt_Sign.Visible = True
                                View_HoaDon_8.Img_Sign.Visible = True
                                ' Either a seller or a buyer signature sets Is_Sign_KH. That flag
                                ' later decides whether an unnumbered invoice gets the sample
                                ' watermark.
                                Is_Sign_KH = True
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try


                    Try
                        '############DSCKS#########################
                        My_root = My_doc.DocumentElement.Item("DSCKS").Item("NMua")
                        OtherNode = My_root.GetElementsByTagName("SignatureProperty")
                        For Each Child_node As XmlNode In OtherNode
                            Try
                                Tam_Gia = "Ký bởi : " & View_HoaDon_8.TEN_KHACHHANG.Text & vbNewLine
                                Str_SigningTime = Replace(Trim(Child_node.Item("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    Str_SigningTime = DateAndTime.Day(Str_SigningTime).ToString("00") & "/" & Month(Str_SigningTime).ToString("00") & "/" & Year(Str_SigningTime).ToString("0000") & Microsoft.VisualBasic.Right(Str_SigningTime, 9)
                                Else
                                    Str_SigningTime = DateAndTime.Day(Str_SigningTime).ToString("00") & "/" & Month(Str_SigningTime).ToString("00") & "/" & Year(Str_SigningTime).ToString("0000")
                                End If
                                Tam_Gia = Tam_Gia & "Ký ngày : " & Str_SigningTime
                                View_HoaDon_8.Txt_Sign_KH.Text = Tam_Gia
                                Is_Sign_KH = True
                                View_HoaDon_8.Txt_Sign_KH.Visible = True
                                View_HoaDon_8.Img_Sign_KH.Visible = True
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try

                    '############DSCKS#########################
                    Try
                        ' The tax authority signing date is written first, and the signer name is
                        ' put in front of it when the certificate is read below. This relies on
                        ' the SignatureProperty loop running before the X509Data loop.
                        My_root = My_doc.DocumentElement.Item("DSCKS").Item("CQT")
                        OtherNode = My_root.GetElementsByTagName("SignatureProperty")
                        For Each Child_node As XmlNode In OtherNode
                            Try
                                Str_SigningTime = Replace(Trim(Child_node.Item("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    Str_SigningTime = DateAndTime.Day(Str_SigningTime).ToString("00") & "/" & Month(Str_SigningTime).ToString("00") & "/" & Year(Str_SigningTime).ToString("0000") & Microsoft.VisualBasic.Right(Str_SigningTime, 9)
                                Else
                                    Str_SigningTime = DateAndTime.Day(Str_SigningTime).ToString("00") & "/" & Month(Str_SigningTime).ToString("00") & "/" & Year(Str_SigningTime).ToString("0000")
                                End If
                                View_HoaDon_8.Txt_Sign_CQT.Text = "Ký ngày : " & Str_SigningTime
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try

                    '#### Key Nguoi ban
                    Try
                        My_root = My_doc.DocumentElement.Item("DSCKS").Item("NBan")
                        ' Getthe cerificate.
                        OtherNode = My_root.GetElementsByTagName("X509Data")
                        For Each Child_node As XmlNode In OtherNode
                            Try
                                ' The certificate text is copied as-is into a label; if there are
                                ' several X509Data nodes, the last one wins.
                                View_HoaDon_8.Lbl_Key_CKSo_CTy.Text = Trim(Child_node("X509Certificate").InnerText)
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try
                    '#### Key Nguoi mua
                    Try
                        My_root = My_doc.DocumentElement.Item("DSCKS").Item("NMua")
                        ' Getthe cerificate.
                        OtherNode = My_root.GetElementsByTagName("X509Data")
                        For Each Child_node As XmlNode In OtherNode
                            Try
                                View_HoaDon_8.Lbl_Key_CKSo_KH.Text = Trim(Child_node("X509Certificate").InnerText)

                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try
                    '#### Key CQT
                    Try
                        My_root = My_doc.DocumentElement.Item("DSCKS").Item("CQT")
                        ' Getthe cerificate.
                        OtherNode = My_root.GetElementsByTagName("X509Data")
                        For Each Child_node As XmlNode In OtherNode
                            Try
                                ' The signer name is the CN part of the uppercased subject. From
                                ' CN=ABC TAX, O=XYZ, the text after CN= is cut at the first comma,
                                ' giving ABC TAX. A subject without CN= keeps its text up to the
                                ' first comma. Reaching this point makes every tax authority
                                ' signature label visible.
                                Tam_Gia = UCase(Trim(Child_node("X509SubjectName").InnerText))
                                ItemOK = InStr(Tam_Gia, "CN=")
                                If ItemOK <> 0 Then
                                    Tam_Gia = Mid(Tam_Gia, ItemOK + 3)
                                End If
                                ItemOK = InStr(Tam_Gia, ",")
                                If ItemOK <> 0 Then
                                    Tam_Gia = Microsoft.VisualBasic.Left(Tam_Gia, ItemOK - 1)
                                End If
                                Tam_Gia = "Ký bởi : " & Tam_Gia & vbNewLine
                                View_HoaDon_8.Txt_Sign_CQT.Text = Tam_Gia & View_HoaDon_8.Txt_Sign_CQT.Text
                                View_HoaDon_8.Lbl_Key_CKSo_CQT.Text = Trim(Child_node("X509Certificate").InnerText)
                                View_HoaDon_8.Txt_Sign_CQT.Visible = True
                                View_HoaDon_8.Img_Sign_CQT.Visible = True
                                View_HoaDon_8.Lbl_Title_Sign_CQT.Visible = True
                                View_HoaDon_8.Lbl_Title_CQT.Visible = True
                                View_HoaDon_8.Lbl_Title_CQT_E.Visible = True
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try
                End If
                '-----------------------------------------------------------------------------------
                Dim Tien_Thue As String = ""
                Dim Thanh_Tien As Double = 0
                Dim Thue_Xuat As Double = 0
                Dim Tien_VND As Double = 0
                Dim Dvtinh As String = ""
                Try
                    Try
                        '-----Chi tiết hàng hóa
                        OtherNode = My_doc.GetElementsByTagName("HHDVu")
                        ' Every HHDVu in the document becomes one row. A line whose name equals
                        ' the reduction note label, ignoring case, is skipped because the note
                        ' already covers it. That skipped line still counts in OtherNode.Count,
                        ' which is used for the blank rows.
                        For Each Nod_Tmp As Object In OtherNode
                            If Trim(UCase(View_HoaDon_8.Lbl_Giam20_HKD.Text)) = Trim(UCase(Trim(Nod_Tmp("THHDVu").InnerText))) Then Continue For

                            NewRow = Datatable_Parent.NewRow()
                            Try
                                NewRow("STT") = Trim((Nod_Tmp("STT").InnerText))
                            Catch ex As Exception
                                NewRow("STT") = ""
                            End Try
                            Try
                                NewRow("COL_MA_VT") = Convert_XMLData_Text(Trim((Nod_Tmp("MHHDVu").InnerText)))
                            Catch ex As Exception
                                NewRow("COL_MA_VT") = ""
                            End Try
                            ' THHDVu is required: a missing name throws, is rethrown, and the
                            ' invoice is reported as invalid.
                            NewRow("COL_TEN_VT") = Convert_XMLData_Text(Trim((Nod_Tmp("THHDVu").InnerText)))

                            Try
                                NewRow("COL_DV_TINH") = Convert_XMLData_Text(Trim((Nod_Tmp("DVTinh").InnerText)))
                            Catch ex As Exception
                                NewRow("COL_DV_TINH") = ""
                            End Try

                            '-- Đơn giá
                            Try
                                Tam_Gia = Trim(Nod_Tmp("DGia").InnerText)
                            Catch ex As Exception
                                Tam_Gia = "0"
                            End Try
                            ' OrElse reads TChat only when DGia is "0" and TIEN_TINHCHAT2 is
                            ' 1. Such a line without TChat throws, and the invoice is reported
                            ' as invalid.
                            If Tam_Gia <> "0" OrElse (TIEN_TINHCHAT2 = 1 AndAlso Trim(Nod_Tmp("TChat").InnerText) = "2") Then
                                Tam_Gia = Replace(Tam_Gia, ".", ",")
                                NewRow("COL_DON_GIA") = FormatNumber(Double.Parse(Tam_Gia), FGia)
                            Else
                                NewRow("COL_DON_GIA") = ""
                            End If

                            '-- Số lượng
                            Try
                                Tam_Gia = Trim(Nod_Tmp("SLuong").InnerText)
                            Catch ex As Exception
                                Tam_Gia = "0"
                            End Try
                            If Tam_Gia <> "0" Then
                                Tam_Gia = Replace(Tam_Gia, ".", ",")
                                NewRow("COL_SO_LUONG") = FormatNumber(Double.Parse(Tam_Gia), FLuong)
                            Else
                                NewRow("COL_SO_LUONG") = ""
                            End If

                            '-- Thanh tien
                            Thanh_Tien = 0
                            Try
                                Tam_Gia = Trim(Nod_Tmp("ThTien").InnerText)
                            Catch ex As Exception
                                Tam_Gia = "0"
                            End Try
                            If Tam_Gia <> "0" OrElse (TIEN_TINHCHAT2 = 1 AndAlso Trim(Nod_Tmp("TChat").InnerText) = "2") Then
                                Tam_Gia = Replace(Tam_Gia, ".", ",")
                                NewRow("COL_THANH_TIEN") = FormatNumber(Double.Parse(Tam_Gia), FTien)
                                ' Thanh_Tien takes the formatted string back as a Double. The tax
                                ' below is therefore computed on the amount rounded to FTien
                                ' digits, and Thanh_Tien stays 0 when the amount cell is empty.
                                Thanh_Tien = FormatNumber(Double.Parse(Tam_Gia), FTien)
                            Else
                                NewRow("COL_THANH_TIEN") = ""
                            End If
                            '-- Tiền chiết khấu
                            Try
                                Tam_Gia = Trim(Nod_Tmp("STCKhau").InnerText)
                                If Tam_Gia <> "0" Then
                                    Tam_Gia = Replace(Tam_Gia, ".", ",")
                                    NewRow("COL_TIEN_GG") = FormatNumber(Double.Parse(Tam_Gia), FTien)
                                Else
                                    NewRow("COL_TIEN_GG") = ""
                                End If
                            Catch ex As Exception
                                NewRow("COL_TIEN_GG") = ""
                            End Try

                            '-- VAT
                            Tien_Thue = ""
                            Thue_Xuat = 0
                            Try
                                ' The rate text is shown as given, then KHAC: and % are stripped
                                ' to get a number. For example, 10% gives 10, so an amount of
                                ' 1,000,000 yields a tax of 100,000 and a total with tax of
                                ' 1,100,000. KCT and KKKNT leave the tax cell empty. Text that is
                                ' still not a number throws, and both the rate and tax cells are
                                ' cleared.
                                Tien_Thue = Trim(Nod_Tmp("TSuat").InnerText)
                                NewRow("COL_THUE_SUAT") = Tien_Thue

                                Tien_Thue = Replace(Tien_Thue, "KHAC:", "")
                                Tien_Thue = Replace(Tien_Thue, "%", "")
                                '-- Tính thuế 
                                If Tien_Thue = "KCT" Or Tien_Thue = "KKKNT" Then
                                    NewRow("COL_TIEN_THUE") = ""
                                Else
                                    Thue_Xuat = Thanh_Tien * Double.Parse(Replace(Tien_Thue, ".", ",")) / 100
                                    If Thue_Xuat <> 0 Then
                                        NewRow("COL_TIEN_THUE") = FormatNumber(Thue_Xuat, FTien)
                                    Else
                                        NewRow("COL_TIEN_THUE") = ""
                                    End If
                                End If
                                ' Dvtinh keeps the last stripped rate. If no LTSuat entry matched
                                ' but items carried a rate on form 1, the footer is repositioned
                                ' the same way as for hidden rows.
                                Dvtinh = Tien_Thue
                                Tien_VND = Tien_VND + Thue_Xuat
                            Catch ex As Exception
                                NewRow("COL_THUE_SUAT") = ""
                                NewRow("COL_TIEN_THUE") = ""
                            End Try
                            '-- Thành tiền + thuế
                            If Thanh_Tien + Thue_Xuat <> 0 Then
                                NewRow("COL_THANHTIEN_VAT") = FormatNumber(Thanh_Tien + Thue_Xuat, FTien)
                            Else
                                NewRow("COL_THANHTIEN_VAT") = ""
                            End If
                            Datatable_Parent.Rows.Add(NewRow) ' add new row  
                        Next
                    Catch ex As Exception
                        ' Rethrowing sends any item failure to the outer catch, which shows the
                        ' invalid-invoice message and skips rendering.
                        Throw
                    End Try

                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ham
                End Try

                If Dem_ThueSuat = 0 And Dvtinh <> "" And Mau_Full_HD = "1" Then
                    If Thue_GTGT > 0 Then
                        View_HoaDon_8.XrTable_TienBangChu.TopF = View_HoaDon_8.XrTable_TongTien.TopF + View_HoaDon_8.XrTable_TongTien.HeightF
                        View_HoaDon_8.GroupFooter1.HeightF = View_HoaDon_8.XrTable_TongTien.HeightF + View_HoaDon_8.XrTable_TienBangChu.HeightF
                    End If
                End If

                '-- Dòng trống
                So_Dong_Min = 10
                ' Blank rows pad short invoices up to a minimum: 10 by default, 6 on form 1, 4
                ' with no items, or 4 minus the rate count when several rates are listed. Form 1
                ' with two items and one rate adds four blank rows. Two rates and one item give a
                ' minimum of 2, so one row is added.
                If Mau_Full_HD = "1" Then So_Dong_Min = 6
                If OtherNode.Count = 0 Then So_Dong_Min = 4
                If Dem_ThueSuat > 1 And OtherNode.Count > 0 Then So_Dong_Min = 4 - Dem_ThueSuat
                If OtherNode.Count < So_Dong_Min And BO_DONGTRANG = 0 Then
                    For I_Dong As Integer = 1 To So_Dong_Min - OtherNode.Count
                        NewRow = Datatable_Parent.NewRow()
                        NewRow("STT") = ""
                        NewRow("COL_KHOHANG") = ""
                        NewRow("COL_MA_VT") = ""
                        NewRow("COL_TEN_VT") = ""
                        NewRow("COL_DV_TINH") = ""
                        NewRow("COL_DON_GIA") = ""
                        NewRow("COL_SO_LUONG") = ""
                        NewRow("COL_THANH_TIEN") = ""
                        NewRow("COL_TIEN_GG") = ""
                        NewRow("COL_THUE_SUAT") = ""
                        NewRow("COL_TIEN_THUE") = ""
                        NewRow("COL_THANHTIEN_VAT") = ""
                        Datatable_Parent.Rows.Add(NewRow)
                    Next
                End If
            Catch ex As Exception
                MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                GoTo Thoat_Ham
            End Try
            ' The QR image is built after all fields are known, from the printed total payable and
            ' the source file path.
            If Is_hasQRCode = True Then Create_Img_QRCode("8", View_HoaDon_8.Txt_Tong_Cong_TT.Text, File_XML)
            ' ThamSo receives the same file and mode before the data source is bound and the
            ' document is built.
            View_HoaDon_8.ThamSo(File_XML, Pin)

            ' gán dữ liệu cho báo cáo
            View_HoaDon_8.DataSource = Datatable_Parent
            View_HoaDon_8.DataMember = "DM_HANGHOA"
            '------

            View_HoaDon_8.ShowPreviewMarginLines = True
            ' The header band repeats on every page, so multi-page invoices keep the seller and
            ' buyer details. The page total and page number labels are turned on.
            View_HoaDon_8.GroupHeader2.RepeatEveryPage = True
            View_HoaDon_8.Txt_Tongtrang.Visible = True
            View_HoaDon_8.Lbl_SoTrang.Visible = True

            ' An invoice whose printed number evaluates to 0 and that carries a seller or buyer
            ' signature gets the sample watermark text.
            If Val(View_HoaDon_8.So_HoaDon.Text) = 0 And Is_Sign_KH = True Then
                View_HoaDon_8.Watermark.Text = "HÓA ĐƠN MẪU"
                View_HoaDon_8.Watermark.TextTransparency = 100
                View_HoaDon_8.Watermark.Font = New Font("TAHOMA", 36)
            ElseIf Val(View_HoaDon_8.So_HoaDon.Text) = 0 Or Is_Sign_KH = False Then

            End If
            '------------
            If Pin = 3 Then
                ' Mode 3 adds Loai_HoaDon to the sample watermark of an unnumbered invoice,
                ' whether it is signed or not.
                If Val(View_HoaDon_8.So_HoaDon.Text) = 0 Then
                    View_HoaDon_8.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon
                End If
            ElseIf Pin = 1 Or Pin = 11 Then
                ' Modes 1 and 11 show the converted-copy note and the converter signature labels,
                ' with today's date as the conversion date.
                View_HoaDon_8.LBL_HD_ChuyenDoi.Text = "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                View_HoaDon_8.LBL_HD_ChuyenDoi.Visible = True
                View_HoaDon_8.Lbl_NguoiChuyenDoi.Visible = True
                View_HoaDon_8.Lbl_NguoiChuyenDoi_E.Visible = True
                View_HoaDon_8.Lbl_Ky_NguoiChuyenDoi.Visible = True
                View_HoaDon_8.Lbl_NgayChuyenDoi.Visible = True
                View_HoaDon_8.Lbl_NgayChuyenDoi.Text = "Ngày " & DateAndTime.Day(Now.ToString).ToString("00") & " tháng " & Month(Now.ToString).ToString("00") & " năm " & Year(Now.ToString).ToString("0000")

            End If
            ' The report is bound to the form's print control and built once. When
            ' Is_Hien_NgatTrang is set, the report is rebuilt with a page break before the footer
            ' group, and the flag is cleared so the rebuild happens once per request.
            PrintControl1.PrintingSystem = View_HoaDon_8.PrintingSystem
            View_HoaDon_8.CreateDocument()
            If Is_Hien_NgatTrang = True Then
                View_HoaDon_8.ClosePreview()
                Is_Hien_NgatTrang = False
                View_HoaDon_8.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
                View_HoaDon_8.CreateDocument()
            End If


            ' The PDF name comes from removing the upper-case .XML or .ACP from the path and
            ' appending .PDF, so HD1.XML becomes HD1.PDF. Replace is case-sensitive here, so
            ' hd1.xml becomes hd1.xml.PDF.
            Tam_Gia = Replace(File_XML, ".XML", "")
            Tam_Gia = Replace(Tam_Gia, ".ACP", "")

            Tam_Gia &= ".PDF"

            ' Modes 0 and 2 delete any existing PDF and export a new one, ignoring failures. Modes
            ' 1 and 4 print to TenMayIn without exporting. Modes 3 and 11 do neither here.
            If Pin = 2 Or Pin = 0 Then 'Preview Hoadon & Thaythe
                Try
                    If Dir(Tam_Gia, FileAttribute.Normal) <> "" Then Kill(Tam_Gia)
                    View_HoaDon_8.ExportToPdf(Tam_Gia)
                Catch ex As Exception
                End Try
            ElseIf Pin = 1 Then 'print no preview
                View_HoaDon_8.Print(TenMayIn)
            ElseIf Pin = 4 Then
                View_HoaDon_8.Print(TenMayIn)
            End If

' Every invalid-invoice path jumps here, past rendering. Only the local table and row references
' are released.
Thoat_Ham:
            Datatable_Parent = Nothing
            NewRow = Nothing

        Catch ex As Exception
            MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try

    End Sub


End Class
