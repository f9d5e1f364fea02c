' Reads one electronic invoice XML file into the View_HoaDon_4 report, then previews it and
' exports or prints it. Hien_Hoadon_4 walks the document in a fixed order: header, issuer and
' buyer blocks, cancellation and related-invoice data, the TTin key/value list, tax-rate and total
' summaries, fees, signatures, and last the HHDVu goods lines, which become rows of a DM_HANGHOA
' table bound as the report data. As it goes it builds a BarCode string, hides unused summary rows
' and adds up their height, and writes module-level fields such as Mau_Full_HD, KyHieu_Full_HD,
' FTien and Tigia_VND. Pin chooses the labels and the output.
Imports DorbeRix.Module1


Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Pin drives several branches further down. With 1 or 11, NGAY_HOADON keeps its position and
    ''' the conversion labels are shown. With 3, a zero invoice number gets a sample watermark. With
    ''' 0 or 2, a PDF is written next to the XML. With 1 or 4, the report is printed to TenMayIn.
    ''' When a required block is rejected, a message is shown and control jumps to ThoatCmd, so
    ''' nothing is previewed or written.
    ''' </summary>
    Private Sub Hien_Hoadon_4(ByVal File_XML As String, ByVal Pin As Integer)
        ' BarCode collects pieces of the form "-KEY:value" in document order. It becomes the
        ' barcode text only when TTin carries a MA_QRCODE entry, which is what sets Is_Ma_QRCode.
        ' Is_DaKySo turns True once any seller or buyer signing time has been formatted.
        Dim BarCode As String = ""
        Dim Is_Ma_QRCode As Boolean = False
        Dim Is_DaKySo As Boolean = False
        Dim a As String
        Dim dt_Row As DataRow
        Dim Ky_Hieu_HoaDon_Goc As String = ""
        ' N_Lap_ThayThe is reused. It first holds the invoice's own NLap date. In the
        ' related-invoice block it is overwritten with that invoice's date, already reformatted as
        ' dd/MM/yyyy.
        Dim N_Lap_ThayThe As String = ""

        Try
            BarCode = ""
            Is_Ma_QRCode = False
            a = ""
            Is_DaKySo = False
            Dim dt As DataTable
            ' The typed DM_HANGHOA table holds one row per goods line that is kept, plus any blank
            ' filler rows. At the end it is bound as the report DataSource, with DataMember
            ' "DM_HANGHOA". Its column names must match the typed table, or the Item assignments
            ' throw.
            dt = New DataSet_HoaDon.DM_HANGHOADataTable
            dt.Clear()

            ' A value of -1 stands for "not given", and only a CHIETKHAU_TINHCHAT3 entry in TTin
            ' replaces it. While the value is 0 or less, the discount total goes into its own row.
            ' When it is exactly 1, the discount is added back into the goods total.
            Dim CHIETKHAU_TINHCHAT3 As Integer = -1
            ' Both totals stay 0 when their XML value is the text "0" or when the element is
            ' missing. Tong_Tien_HangHoa comes from TgTCThue and Tong_Dieu_Chinh from TTCKTMai.
            ' They are combined only for the CHIETKHAU_TINHCHAT3 = 1 case.
            Dim Tong_Dieu_Chinh As Double = 0
            Dim Tong_Tien_HangHoa As Double = 0
            Dim xmlDoc As System.Xml.XmlDocument
            Dim nodeList As System.Xml.XmlNodeList
            Dim MyXML As System.Xml.XmlElement

            Try
                xmlDoc = New System.Xml.XmlDocument()
                ' Load throws on a missing or malformed file. The throw is caught by the outer
                ' handler, which shows the generic invalid-invoice message and jumps to ThoatCmd.
                xmlDoc.Load(File_XML)
                Dim nsMgr = New System.Xml.XmlNamespaceManager(xmlDoc.NameTable)
                nsMgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                Dim Namespace_URI As String = xmlDoc.DocumentElement.NamespaceURI


                N_Lap_ThayThe = ""
                Ky_Hieu_HoaDon_Goc = ""
                Dim STK_NHang As String = ""
                Dim HTTToan As String = ""
                Dim LyDo_Cancel As String = ""
                'Người bán
                Try
                    ' Indexing DocumentElement by name returns its first child element called
                    ' DLHDon, or Nothing. With Nothing, GetElementsByTagName throws, and the catch
                    ' below rejects the invoice. GetElementsByTagName searches every descendant,
                    ' so when several NBan elements exist, the last one's values win.
                    MyXML = xmlDoc.DocumentElement("DLHDon")
                    nodeList = MyXML.GetElementsByTagName("NBan")

                    For Each nod As Object In nodeList
                        ' Ten, MST and DChi are required. When one is missing, nod(...) is
                        ' Nothing, InnerText throws, and the whole invoice is rejected. SDThoai
                        ' and the bank fields each sit in their own Try, so they are optional.
                        View_HoaDon_4.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(nod("Ten").InnerText))
                        View_HoaDon_4.MST_CONGTY.Text = Trim(nod("MST").InnerText)
                        ' MST_Ban keeps the seller tax code for other members. The same MST text,
                        ' through MST_CONGTY, later names the folder that holds the logo and
                        ' watermark files.
                        MST_Ban = Trim(nod("MST").InnerText)
                        BarCode = BarCode & "MSTBAN:" & Trim(nod("MST").InnerText)
                        View_HoaDon_4.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(nod("DChi").InnerText))

                        Try
                            View_HoaDon_4.TEL_CONGTY.Text = Trim(nod("SDThoai").InnerText)
                        Catch ex As Exception

                        End Try


                        Try
                            ' The bank line is written only when STKNHang is non-empty, as
                            ' "account - bank name". When TNHang is missing, the concatenation
                            ' throws inside this Try and TEN_NH_CONGTY keeps its previous text.
                            ' The TTin entries NBan_STKNHang and SOTK_NGANHANG_2, read later, can
                            ' replace or extend this line.
                            STK_NHang = Trim(nod("STKNHang").InnerText)
                            If Trim(STK_NHang) <> "" Then
                                View_HoaDon_4.TEN_NH_CONGTY.Text = STK_NHang & " - " & Convert_XMLData_Text(Trim(nod("TNHang").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                    Next

                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo ThoatCmd
                End Try

                Try
                    MyXML = xmlDoc.DocumentElement("DLHDon")
                    nodeList = MyXML.GetElementsByTagName("TTChung")

                    For Each nod As Object In nodeList
                        ' Mau_Full_HD feeds many later branches. With "1", the report keeps its
                        ' designed English title, the VAT total and the goods and VAT amounts in
                        ' the barcode are used, and 6 filler rows apply. Any other value sets
                        ' "(INVOICE)". With "2", the goods-total row can also be hidden.
                        Mau_Full_HD = Trim(nod("KHMSHDon").InnerText)
                        'Tên phiếu xuất kho
                        If Mau_Full_HD = "1" Then

                        Else
                            View_HoaDon_4.TEN_HOADON_E.Text = "(INVOICE)"
                        End If
                        View_HoaDon_4.TEN_HOADON.Text = UCase(Convert_XMLData_Text(Trim(nod("THDon").InnerText)))

                        ' For every Pin except 1 and 11, the date label is moved up to the same
                        ' top as the invoice number.
                        If Pin = 1 Or Pin = 11 Then
                            'NĐ 123
                        Else
                            View_HoaDon_4.NGAY_HOADON.TopF = View_HoaDon_4.So_HoaDon.TopF
                        End If

                        ' The KIHEU piece joins the form value and the symbol with no separator.
                        ' For example, Mau_Full_HD "1" and KyHieu_Full_HD "C23TAA" give
                        ' "-KIHEU:1C23TAA".
                        KyHieu_Full_HD = Trim(nod("KHHDon").InnerText)
                        BarCode = BarCode & "-KIHEU:" & Mau_Full_HD & KyHieu_Full_HD
                        View_HoaDon_4.KyHieu_HoaDon.Text = KyHieu_Full_HD

                        View_HoaDon_4.Mau_HoaDon.Text = Mau_Full_HD


                        'Số hóa đơn

                        View_HoaDon_4.So_HoaDon.Text = Trim(nod("SHDon").InnerText)
                        ' So_HD keeps the number exactly as written in the XML, before the zero
                        ' padding below.
                        So_HD = View_HoaDon_4.So_HoaDon.Text
                        ' Val reads the leading number, and ToString("00000000") pads it to eight
                        ' digits. For example, "123" becomes "00000123", while with
                        ' KhongHien_So_0000 set it stays "123". Text that is not a number gives 0,
                        ' and a zero number is treated as a sample invoice when the report is
                        ' finalized.
                        If KhongHien_So_0000 = False Then
                            View_HoaDon_4.So_HoaDon.Text = Val(View_HoaDon_4.So_HoaDon.Text).ToString("00000000")
                        Else
                            View_HoaDon_4.So_HoaDon.Text = Val(View_HoaDon_4.So_HoaDon.Text)
                        End If
                        BarCode = BarCode & "-SO:" & View_HoaDon_4.So_HoaDon.Text


                        'Ngày tháng năm
                        N_Lap_ThayThe = Trim(nod("NLap").InnerText)
                        ' The NLap text is turned into a Date by the VB Day, Month and Year
                        ' functions. For example, "2023-05-08" becomes "08/05/2023" for
                        ' TenNghiQuyet_GiamThue_HKD and the barcode, and "Ngày (date) 08 tháng
                        ' (month) 05 năm (year) 2023" on the report. A date that cannot be parsed
                        ' throws, and the invoice is rejected.
                        TenNghiQuyet_GiamThue_HKD(DateAndTime.Day(N_Lap_ThayThe).ToString("00") & "/" & Month(N_Lap_ThayThe).ToString("00") & "/" & Year(N_Lap_ThayThe).ToString("0000"))

                        View_HoaDon_4.NGAY_HOADON.Text = "Ngày (date) " & DateAndTime.Day(N_Lap_ThayThe).ToString("00") & " tháng (month) " & Month(N_Lap_ThayThe).ToString("00") & " năm (year) " & Year(N_Lap_ThayThe).ToString("0000")
                        BarCode = BarCode & "-NGAY:" & DateAndTime.Day(N_Lap_ThayThe).ToString("00") & "/" & Month(N_Lap_ThayThe).ToString("00") & "/" & Year(N_Lap_ThayThe).ToString("0000")

                        'Đơn vị tiền tệ
                        Try
                            View_HoaDon_4.Txt_DV_TIENTE.Text = Trim(nod("DVTTe").InnerText)
                            ' Tigia_VND is reset on every call. Because of that, a non-VND invoice
                            ' without a readable TGia keeps 0 here, and the conversion row is
                            ' later hidden. FTien at this point still holds the value it had
                            ' before TTin is read, so the rate is formatted again after TTin.
                            Tigia_VND = 0
                            If View_HoaDon_4.Txt_DV_TIENTE.Text <> "VND" Then
                                Try
                                    a = Trim(nod("TGia").InnerText)

                                    ' Each decimal point is turned into a comma before
                                    ' Double.Parse, which uses the current culture. The XML's
                                    ' point-decimal text then reads correctly where the comma is
                                    ' the decimal separator: for example, "24500.5" becomes
                                    ' "24500,5", which is 24500.5. The same swap is used for every
                                    ' amount in this method.
                                    a = Replace(a, ".", ",")
                                    Tigia_VND = Double.Parse(a)
                                    View_HoaDon_4.Txt_TyGia.Text = FormatNumber(Double.Parse(a), FTien) & " VND/" & View_HoaDon_4.Txt_DV_TIENTE.Text

                                Catch ex As Exception

                                End Try

                            End If

                        Catch ex As Exception

                        End Try

                        'Hình thức thanh toán
                        Try
                            HTTToan = Trim(nod("HTTToan").InnerText)
                            ' Payment codes map to fixed labels: 1 cash, 2 transfer, 3 cash or
                            ' transfer, 4 offset against debts, 9 other. Any other code is shown
                            ' as written. A later TTin HTTToan entry replaces the label
                            ' completely.
                            If Trim(HTTToan) = "1" Then
                                View_HoaDon_4.Txt_HT_THANHTOAN.Text = "Tiền mặt"
                            ElseIf Trim(HTTToan) = "2" Then
                                View_HoaDon_4.Txt_HT_THANHTOAN.Text = "Chuyển khoản"
                            ElseIf Trim(HTTToan) = "3" Then
                                View_HoaDon_4.Txt_HT_THANHTOAN.Text = "Tiền mặt/Chuyển khoản"
                            ElseIf Trim(HTTToan) = "4" Then
                                View_HoaDon_4.Txt_HT_THANHTOAN.Text = "Đối trừ công nợ"
                            ElseIf Trim(HTTToan) = "9" Then
                                View_HoaDon_4.Txt_HT_THANHTOAN.Text = "Khác"
                            Else
                                View_HoaDon_4.Txt_HT_THANHTOAN.Text = HTTToan
                            End If


                        Catch ex As Exception

                        End Try

                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo ThoatCmd
                End Try

                ' A symbol starting with "C" shows the tax-authority code row even when MCCQT is
                ' missing or blank. In that case the label has no code after it.
                If Strings.Left(KyHieu_Full_HD, 1) = "C" Then
                    Dim MST_Mau As String = ""
                    View_HoaDon_4.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế (Tax authority code): "
                    View_HoaDon_4.Txt_Ma_Hoadon.Visible = True

                    Try
                        ' MCCQT is looked up as a direct child of the root, not inside DLHDon.
                        MyXML = xmlDoc.DocumentElement("MCCQT")

                        MST_Mau = MyXML.InnerText

                        If Trim(MST_Mau) <> "" Then
                            View_HoaDon_4.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế (Tax authority code): " & MST_Mau
                            View_HoaDon_4.Txt_Ma_Hoadon.Visible = True
                        End If

                    Catch ex As Exception

                    End Try

                End If

                Try
                    ' HUY_HOADON78 is searched anywhere in the document. A non-empty LYDO_HUY
                    ' shows both diagonal lines at the height of GroupHeader2, sets a watermark
                    ' text, shows the reason in Lbl_Title_ThayTheHD and calls Hien_BienBan(100).
                    ' The related-invoice block runs afterwards and can overwrite that title.
                    nodeList = xmlDoc.GetElementsByTagName("HUY_HOADON78")
                    For Each nod As Object In nodeList
                        LyDo_Cancel = Trim(nod("LYDO_HUY").InnerText)
                        If Trim(LyDo_Cancel) <> "" Then
                            View_HoaDon_4.Gach_Cheo1.Visible = True
                            View_HoaDon_4.Gach_Cheo2.Visible = True

                            View_HoaDon_4.Gach_Cheo1.HeightF = View_HoaDon_4.GroupHeader2.HeightF
                            View_HoaDon_4.Gach_Cheo2.HeightF = View_HoaDon_4.GroupHeader2.HeightF

                            ' InStr returns a 1-based position, or 0 when the text is absent. A
                            ' reason that contains "bị thay thế" therefore gets the "replaced"
                            ' watermark, and every other non-empty reason gets the "cancelled"
                            ' one.
                            If InStr(LyDo_Cancel, "bị thay thế") <> 0 Then
                                View_HoaDon_4.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                            Else
                                View_HoaDon_4.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"

                            End If
                            View_HoaDon_4.Watermark.TextTransparency = 100
                            View_HoaDon_4.Watermark.Font = New Drawing.Font("TAHOMA", 36)


                            View_HoaDon_4.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(LyDo_Cancel)
                            View_HoaDon_4.Lbl_Title_ThayTheHD.Visible = True


                            Main_Hoadon.Rib_XemBienBan.Visible = True
                            Main_Hoadon.Hien_BienBan(100)

                        End If

                    Next

                Catch ex As Exception

                End Try

                'Người mua
                Try
                    MyXML = xmlDoc.DocumentElement("DLHDon")
                    nodeList = MyXML.GetElementsByTagName("NMua")

                    For Each nod As Object In nodeList

                        Try
                            ' When HVTNMHang is missing, this Try blanks the field instead of
                            ' rejecting the invoice. Only an NMua element with no usable node at
                            ' all reaches the catch below.
                            View_HoaDon_4.TEN_NGUOIMUA.Text = Convert_XMLData_Text(Trim(nod("HVTNMHang").InnerText))
                        Catch ex As Exception
                            View_HoaDon_4.TEN_NGUOIMUA.Text = ""
                        End Try


                        Dim TEN_KH As String = ""
                        Dim Dem_Ten As Integer = 0

                        Try

                            TEN_KH = Convert_XMLData_Text(Trim(nod("Ten").InnerText))
                            Dem_Ten = Len(TEN_KH)

                            ' A name of 60 or more characters gets 4 units of right padding, since
                            ' PaddingInfo takes left, right, top, bottom. An address of 90 or more
                            ' characters gets 10 in the same way.
                            If Dem_Ten >= 60 Then
                                View_HoaDon_4.TEN_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 4, 1, 1)
                            End If
                            View_HoaDon_4.TEN_KHACHHANG.Text = TEN_KH

                        Catch ex As Exception
                            View_HoaDon_4.TEN_KHACHHANG.Text = ""
                        End Try


                        ' MST_Mua is module-level. It is reset before the read, so a missing buyer
                        ' MST leaves it empty rather than holding the previous invoice's value.
                        MST_Mua = ""
                        Try
                            MST_Mua = Trim(nod("MST").InnerText)
                        Catch ex As Exception

                        End Try
                        View_HoaDon_4.MST_KHACHHANG.Text = MST_Mua

                        ' When the company name equals the buyer's personal name, ignoring case
                        ' and surrounding spaces, and there is no buyer MST, the company field is
                        ' cleared. For example, both "ABC" with an empty MST leaves only
                        ' TEN_NGUOIMUA filled.
                        If UCase(Trim(View_HoaDon_4.TEN_KHACHHANG.Text)) = UCase(Trim(View_HoaDon_4.TEN_NGUOIMUA.Text)) And Trim(View_HoaDon_4.MST_KHACHHANG.Text) = "" Then
                            View_HoaDon_4.TEN_KHACHHANG.Text = ""
                        End If
                        ' The MSTMUA piece is added even when empty, giving "-MSTMUA:" with
                        ' nothing after it.
                        BarCode = BarCode & "-MSTMUA:" & View_HoaDon_4.MST_KHACHHANG.Text


                        Try
                            TEN_KH = Convert_XMLData_Text(Trim(nod("DChi").InnerText))
                            Dem_Ten = Len(TEN_KH)
                            If Dem_Ten >= 90 Then
                                View_HoaDon_4.DIACHI_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 10, 1, 1)
                            End If

                            View_HoaDon_4.DIACHI_KHACHHANG.Text = TEN_KH
                        Catch ex As Exception
                            View_HoaDon_4.DIACHI_KHACHHANG.Text = ""
                        End Try


                        Try
                            View_HoaDon_4.TEL_KHACHHANG.Text = Trim(nod("SDThoai").InnerText)
                        Catch ex As Exception
                            View_HoaDon_4.TEL_KHACHHANG.Text = ""
                        End Try

                        Try
                            STK_NHang = Trim(nod("STKNHang").InnerText)
                            If Trim(STK_NHang) <> "" Then
                                View_HoaDon_4.TEN_NH_KHACHHANG.Text = STK_NHang & " - " & Convert_XMLData_Text(Trim(nod("TNHang").InnerText))
                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            ' When MDVQHNSach is non-empty, the field and its two labels are
                            ' shown. When it is empty or missing, TEN_NGUOIMUA is stretched to end
                            ' at XrLine5.LeftF instead, in both the Else branch and the catch.
                            a = Trim(nod("MDVQHNSach").InnerText)

                            If Trim(a) <> "" Then
                                View_HoaDon_4.Txt_MDVQHNSach.Text = Trim(nod("MDVQHNSach").InnerText)
                                View_HoaDon_4.Txt_MDVQHNSach.Visible = True
                                View_HoaDon_4.Lbl_MDVQHNSach_Eng.Visible = True
                                View_HoaDon_4.Lbl_MDVQHNSach.Visible = True
                            Else
                                View_HoaDon_4.TEN_NGUOIMUA.WidthF = View_HoaDon_4.XrLine5.LeftF - View_HoaDon_4.TEN_NGUOIMUA.LeftF
                            End If

                        Catch ex As Exception
                            View_HoaDon_4.TEN_NGUOIMUA.WidthF = View_HoaDon_4.XrLine5.LeftF - View_HoaDon_4.TEN_NGUOIMUA.LeftF
                        End Try


                        Try
                            a = Trim(nod("CCCDan").InnerText)

                            If Trim(a) <> "" Then
                                View_HoaDon_4.Txt_CCCD.Text = Trim(nod("CCCDan").InnerText)
                                View_HoaDon_4.Lbl_CCCD.Visible = True
                                View_HoaDon_4.Lbl_CCCD_Eng.Visible = True

                                View_HoaDon_4.Txt_CCCD.Visible = True
                            Else
                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            ' SHChieu is read after CCCDan and writes the same Txt_CCCD. If both
                            ' are non-empty, SHChieu is the one printed.
                            a = Trim(nod("SHChieu").InnerText)

                            If Trim(a) <> "" Then
                                View_HoaDon_4.Txt_CCCD.Text = Trim(nod("SHChieu").InnerText)
                                View_HoaDon_4.Lbl_CCCD.Visible = True
                                View_HoaDon_4.Lbl_CCCD_Eng.Visible = True
                                View_HoaDon_4.Txt_CCCD.Visible = True
                            End If

                        Catch ex As Exception

                        End Try
                        ' When neither identity number was filled in, the buyer bank field is
                        ' stretched to XrLine5 to use the free space.
                        If Trim(View_HoaDon_4.Txt_CCCD.Text) = "" Then
                            View_HoaDon_4.TEN_NH_KHACHHANG.WidthF = View_HoaDon_4.XrLine5.LeftF - View_HoaDon_4.TEN_NH_KHACHHANG.LeftF
                        End If

                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo ThoatCmd
                End Try

                'Thông tin hóa đơn liên quan đến hóa đơn điều chỉnh, thay thế
                Try
                    ' TTHDLQuan failures never reject the invoice. A node with a missing element
                    ' is skipped by the inner catch, and a missing DLHDon is absorbed by the outer
                    ' one.
                    MyXML = xmlDoc.DocumentElement("DLHDon")
                    nodeList = MyXML.GetElementsByTagName("TTHDLQuan")

                    For Each nod As Object In nodeList
                        Try
                            ' NLHDCLQuan"> 2023-05-08</
                            ' SHDCLQuan">886</

                            N_Lap_ThayThe = Trim(nod("NLHDCLQuan").InnerText)
                            ' For example, the related date "2023-05-08" becomes "08/05/2023".
                            ' TenNghiQuyet_GiamThue_HKD is then called again, so the related date
                            ' is the one last passed to it.
                            N_Lap_ThayThe = DateAndTime.Day(N_Lap_ThayThe).ToString("00") & "/" & Month(N_Lap_ThayThe).ToString("00") & "/" & Year(N_Lap_ThayThe).ToString("0000")

                            TenNghiQuyet_GiamThue_HKD(N_Lap_ThayThe)

                            Dim So_HD_Lien_Quan As String = ""
                            If KhongHien_So_0000 = False Then
                                ' The related number is padded the same way as the invoice's own
                                ' number, "886" becoming "00000886" unless KhongHien_So_0000 is
                                ' set.
                                So_HD_Lien_Quan = Val(Trim(nod("SHDCLQuan").InnerText)).ToString("00000000")
                            Else
                                So_HD_Lien_Quan = Val(Trim(nod("SHDCLQuan").InnerText))
                            End If

                            ' TCHDon is compared with the number 2 through VB conversion, so the
                            ' text "2" matches. It sets Is_DieuChinhHD to 2 and uses the
                            ' adjustment title. Every other value, "1" included, sets 1 and uses
                            ' the replacement title. A non-numeric TCHDon throws and skips this
                            ' node.
                            If Trim(nod("TCHDon").InnerText) = 2 Then
                                Is_DieuChinhHD = 2
                                View_HoaDon_4.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " & Trim(nod("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(nod("KHHDCLQuan").InnerText) & ", số hóa đơn " & So_HD_Lien_Quan & ", ngày " & N_Lap_ThayThe & "")

                            Else
                                Is_DieuChinhHD = 1
                                View_HoaDon_4.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " & Trim(nod("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(nod("KHHDCLQuan").InnerText) & ", số hóa đơn " & So_HD_Lien_Quan & ", ngày " & N_Lap_ThayThe & "")

                            End If

                            View_HoaDon_4.Lbl_Title_ThayTheHD.Visible = True
                            ' The minutes button is shown, and Hien_BienBan is called with 200, a
                            ' different value from the cancellation path. Is_DieuChinhHD = 2 later
                            ' lets zero VAT amounts print as "0".
                            If Is_DieuChinhHD >= 1 Then
                                Main_Hoadon.Rib_XemBienBan.Visible = True
                                Main_Hoadon.Hien_BienBan(200)
                            End If

                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception
                End Try


                ' The local image folder is built from the seller MST, the form value and the
                ' symbol, with "/" turned into "_". For example, the symbol "AB/23E" gives
                ' ...\HOADON_DIENTU\1\AB_23E\Logo.png under the application folder.
                Dim ThuMuc_BaoCao As String = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\"
                LogoPath = ThuMuc_BaoCao & View_HoaDon_4.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"
                Water_Mark = ThuMuc_BaoCao & View_HoaDon_4.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"
                Dim Rs_Online As Boolean = False
                Dim Is_PHI_Tcong As Integer = 0
                Dim Is_THUE_KHAC As Integer = 0
                Dim Is_PHI_KHAC As Integer = 0
                ' Both paths must pass Nam_Trong_ThuMuc against ThuMuc_BaoCao. Only then is the
                ' folder created and are the FTP downloads below attempted.
                Dim DuongDan_TrongThuMuc As Boolean = Nam_Trong_ThuMuc(LogoPath, ThuMuc_BaoCao) And Nam_Trong_ThuMuc(Water_Mark, ThuMuc_BaoCao)

                If DuongDan_TrongThuMuc Then
                    Create_Dir(LogoPath)
                End If
                ' The online paths and the four QR bank fields are cleared before TTin is read.
                ' Values from the previous invoice therefore cannot carry over into this one.
                Path_FTP_Online = ""
                LogoPath_Online = ""
                WATER_MARK_Online = ""

                BankCode = ""
                BankName = ""
                AccountNumber = ""
                AccountName = ""

                'Lấy thông tin ngân hàng - Tk ngân hàng
                Try
                    MyXML = xmlDoc.DocumentElement("DLHDon")
                    nodeList = MyXML.GetElementsByTagName("TTin")

                    ' Each TTin node pairs a TTruong key with a DLieu value, and every If below
                    ' tests the key. Unknown keys are ignored, and a repeated key overwrites,
                    ' except SOTK_NGANHANG_2, which appends. LOGO, WATER_MARK and PATH have no Try
                    ' of their own. A node without TTruong therefore ends the whole loop, and the
                    ' catch clears the watermark image.
                    For Each nod As Object In nodeList
                        Dim TruongThongTin As String = ""
                        TruongThongTin = Trim(nod("TTruong").InnerText)
                        'LOGO
                        If Trim(TruongThongTin) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(nod("DLieu").InnerText))
                            If Trim(LogoPath_Online) <> "" Then
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                End If
                            End If
                        End If

                        'WATER_MARK
                        TruongThongTin = Trim(nod("TTruong").InnerText)
                        If Trim(TruongThongTin) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(nod("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                End If
                            End If
                        End If

                        'PATH
                        TruongThongTin = Trim(nod("TTruong").InnerText)
                        If Trim(TruongThongTin) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(nod("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If
                            End If
                        End If

                        'FONT_KOREA
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "FONT_KOREA" Then
                                Font_KOREA = Trim(nod("DLieu").InnerText)
                                ' Only a FONT_KOREA value of exactly 1 switches the goods-name
                                ' column to a wider Unicode font at size 10. Val turns any other
                                ' text into a different number or 0.
                                If Val(Font_KOREA) = 1 Then
                                    View_HoaDon_4.XrTab_TenHangHoa.Font = New Drawing.Font("Arial Unicode MS", 10)
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        'MA_TRA_CUU
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "MA_TRA_CUU" Then
                                View_HoaDon_4.Txt_Ma_TraCuu.Text = Trim(nod("DLieu").InnerText)
                                View_HoaDon_4.Lbl_TraCuu.Visible = True
                                View_HoaDon_4.Txt_Ma_TraCuu.Visible = True
                            End If
                        Catch ex As Exception
                        End Try

                        'MA_QRCODE
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "MA_QRCODE" Then
                                ' The presence of MA_QRCODE alone enables the QR code, and its
                                ' DLieu is ignored. The flag later decides between placing BarCode
                                ' on the report and widening the issuer fields.
                                Is_Ma_QRCode = True
                            End If
                        Catch ex As Exception

                        End Try

                        'TK_QRCODE
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "TK_QRCODE" Then
                                AccountNumber = Trim(nod("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        'NH_QRCODE
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "NH_QRCODE" Then
                                BankCode = Trim(nod("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        'NH_NAME_QRCODE
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "NH_NAME_QRCODE" Then
                                BankName = Trim(nod("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        'TEN_TK_QRCODE
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "TEN_TK_QRCODE" Then
                                AccountName = Trim(nod("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        'GIAM_VAT - Co KCT
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "GIAM_VAT" Then
                                ' GIAM_VAT only sets the suffix " x 70%", which is later appended
                                ' to the 5% and 10% rate labels. This method never clears
                                ' Giam_Vat_Uudai.
                                Giam_Vat_Uudai = " x 70%"
                            End If
                        Catch ex As Exception

                        End Try

                        'BO_DONGTRANG
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "BO_DONGTRANG" Then
                                ' Val turns non-numeric text into 0. Any non-zero BO_DONGTRANG
                                ' turns off the blank filler rows. TIEN_TINHCHAT2 = 1 lets zero
                                ' prices and amounts print for TChat "2" lines. GIOKY = 0 keeps
                                ' the time in signing dates.
                                BO_DONGTRANG = Val(Trim(nod("DLieu").InnerText))

                            End If
                        Catch ex As Exception

                        End Try

                        'TIEN_TINHCHAT2
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "TIEN_TINHCHAT2" Then
                                TIEN_TINHCHAT2 = Val(Trim(nod("DLieu").InnerText))

                            End If
                        Catch ex As Exception

                        End Try
                        'GIOKY
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "GIOKY" Then
                                GIOKY = Val(Trim(nod("DLieu").InnerText))

                            End If
                        Catch ex As Exception

                        End Try
                        'PHI_DICHVU
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "PHI_DICHVU" Then
                                ' Any of the three fee keys sets Is_PHI_Tcong, which keeps the
                                ' service-fee row visible. An empty English title moves the main
                                ' title right by that label's width plus 10. An empty rate moves
                                ' both titles right by 30. Lbl_Title_PhiDVu's text is later
                                ' matched against LPhi names.
                                Is_PHI_Tcong = 1
                                View_HoaDon_4.Lbl_Title_PhiDVu.Text = Trim(nod("DLieu").InnerText)
                            End If

                            'PHI_DICHVU_E
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "PHI_DICHVU_E" Then
                                Is_PHI_Tcong = 1
                                If Trim(nod("DLieu").InnerText) = "" Then
                                    View_HoaDon_4.Lbl_Title_PhiDVu.LeftF += View_HoaDon_4.Lbl_Title_PhiDVu_E.WidthF + 10
                                End If
                                View_HoaDon_4.Lbl_Title_PhiDVu_E.Text = Trim(nod("DLieu").InnerText)
                            End If

                            'TLPHI_DICHVU
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "TLPHI_DICHVU" Then
                                Is_PHI_Tcong = 1
                                View_HoaDon_4.Txt_Tile_PhiDVu.Text = Trim(nod("DLieu").InnerText)
                                If Trim(View_HoaDon_4.Txt_Tile_PhiDVu.Text) = "" Then
                                    View_HoaDon_4.Lbl_Title_PhiDVu.LeftF += 30
                                    View_HoaDon_4.Lbl_Title_PhiDVu_E.LeftF += 30
                                End If

                            End If
                        Catch ex As Exception

                        End Try

                        'PHI_KHAC
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "PHI_KHAC" Then
                                ' Each of PHI_KHAC and THUE_KHAC sets its own flag, and the flag
                                ' keeps its row visible. Txt_PhiKhac can still be replaced by a
                                ' matching LPhi amount.
                                Is_PHI_KHAC = 1
                                View_HoaDon_4.Txt_PhiKhac.Text = Trim(nod("DLieu").InnerText)
                            End If


                            'THUE_KHAC
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "THUE_KHAC" Then
                                Is_THUE_KHAC = 1
                                View_HoaDon_4.Txt_ThueKhac.Text = Trim(nod("DLieu").InnerText)

                            End If


                        Catch ex As Exception

                        End Try
                        'Chi tiết thông tin Giảm NQ15-20 HKD/CNKD
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "GIAM_NQ15_20" Then
                                ' The total labels move to the left edge, the reduction sentence
                                ' is built from DLieu and Ten_GiamThue20, and the total row grows
                                ' to 40. The same sentence is later compared with every goods
                                ' name, so a goods line carrying that text is not added as a row.
                                View_HoaDon_4.Lbl_Tong_Tien_TT.LeftF = 0
                                View_HoaDon_4.Lbl_Tong_Tien_TT_E.LeftF = View_HoaDon_4.Lbl_Tong_Tien_TT.WidthF + 2
                                View_HoaDon_4.Lbl_Giam20_HKD.Text = "Đã giảm " & Trim(nod("DLieu").InnerText) & " đồng tương ứng 20% mức tỷ lệ % để tính thuế giá trị gia tăng theo Nghị quyết số " & Ten_GiamThue20 & ""

                                View_HoaDon_4.Lbl_Giam20_HKD.Visible = True
                                View_HoaDon_4.XrRow_TongCong.HeightF = 40
                            End If
                        Catch ex As Exception

                        End Try
                        'FGIA
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "FGIA" Then
                                ' FGia, FLuong and FTien are the digit counts passed to
                                ' FormatNumber for prices, quantities and money. Only formatting
                                ' done after this loop uses the new values.
                                FGia = Trim(nod("DLieu").InnerText)
                            End If

                            'FLUONG
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "FLUONG" Then
                                FLuong = Trim(nod("DLieu").InnerText)
                            End If


                            'FTIEN
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "FTIEN" Then
                                FTien = Trim(nod("DLieu").InnerText)
                            End If


                        Catch ex As Exception

                        End Try

                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            'DVTTE
                            If Trim(TruongThongTin) = "DVTTe" Then
                                ' DVTTe in TTin overrides the currency read from TTChung.
                                ' Tigia_VND is not recalculated from it.
                                View_HoaDon_4.Txt_DV_TIENTE.Text = Trim(nod("DLieu").InnerText)
                            End If

                        Catch ex As Exception
                        End Try
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            'HTTToan
                            If Trim(TruongThongTin) = "HTTToan" Then
                                View_HoaDon_4.Txt_HT_THANHTOAN.Text = Trim(nod("DLieu").InnerText)
                            End If

                        Catch ex As Exception
                        End Try
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            'NBan_STKNHang
                            If Trim(TruongThongTin) = "NBan_STKNHang" Then
                                ' NBan_STKNHang replaces the seller bank line built from NBan.
                                ' Because it runs first, SOTK_NGANHANG_2 then appends to the
                                ' replaced text.
                                View_HoaDon_4.TEN_NH_CONGTY.Text = Trim(nod("DLieu").InnerText)
                            End If

                        Catch ex As Exception
                        End Try
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            'NMua_STKNHang - Vô tình phát hiện
                            If Trim(TruongThongTin) = "NMua_STKNHang" Then
                                View_HoaDon_4.TEN_NH_KHACHHANG.Text = Trim(nod("DLieu").InnerText)
                            End If

                        Catch ex As Exception
                        End Try
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            'NMua_DChi
                            If Trim(TruongThongTin) = "NMua_DChi" Then
                                a = Convert_XMLData_Text(Trim(nod("DLieu").InnerText))
                                ' An NMua_DChi value of 97 to 100 characters also gets extra
                                ' right padding. Any length replaces the DChi address read
                                ' earlier.
                                If Len(a) >= 97 And Len(a) <= 100 Then
                                    View_HoaDon_4.DIACHI_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 10, 1, 1)
                                    View_HoaDon_4.DIACHI_KHACHHANG.Text = a
                                Else
                                    View_HoaDon_4.DIACHI_KHACHHANG.Text = a
                                End If

                            End If

                        Catch ex As Exception
                        End Try

                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            'CHIETKHAU_TINHCHAT3
                            If Trim(TruongThongTin) = "CHIETKHAU_TINHCHAT3" Then

                                ' Val gives 0 for non-numeric text, which keeps the separate
                                ' discount row just as the -1 default does.
                                CHIETKHAU_TINHCHAT3 = Val(Trim(nod("DLieu").InnerText))

                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "SOTK_NGANHANG_2" Then
                                ' A second seller account becomes the whole bank line when none
                                ' exists yet. Otherwise the field is made multiline and the
                                ' account is added after a CR LF.
                                If Trim(View_HoaDon_4.TEN_NH_CONGTY.Text) = "" Then
                                    View_HoaDon_4.TEN_NH_CONGTY.Text = Trim(nod("DLieu").InnerText)

                                Else
                                    View_HoaDon_4.TEN_NH_CONGTY.Multiline = True

                                    View_HoaDon_4.TEN_NH_CONGTY.Text = View_HoaDon_4.TEN_NH_CONGTY.Text & vbCr & vbLf & Trim(nod("DLieu").InnerText)

                                End If

                            End If

                        Catch ex As Exception
                        End Try

                        'TENNGUOI_MUABAN
                        Try
                            TruongThongTin = Trim(nod("TTruong").InnerText)
                            If Trim(TruongThongTin) = "TENNGUOI_MUABAN" Then
                                ' Only the value "1" relabels both signature titles. Any other
                                ' value leaves the designed titles.
                                If Trim(nod("DLieu").InnerText) = "1" Then
                                    View_HoaDon_4.Lbl_Title_NguoiBan.Text = "NGƯỜI BÁN HÀNG"
                                    View_HoaDon_4.Lbl_NguoiMua.Text = "NGƯỜI MUA HÀNG"
                                End If
                            End If

                        Catch ex As Exception
                        End Try

                    Next

                    If DuongDan_TrongThuMuc And Dir(LogoPath) = "" And Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And LogoPath_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()

                        Try
                            For i As Integer = 1 To 5
                                Rs_Online = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Rs_Online = True Then Exit For
                            Next
                            Rs_Online = False
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default
                    End If
                    ' The logo is hidden first and shown only when TTin named a logo and the local
                    ' file exists after the download step. A local Logo.png is never shown for an
                    ' invoice without a LOGO entry.
                    View_HoaDon_4.Img_Logo.Visible = False

                    Try
                        If Trim(LogoPath_Online) <> "" Then
                            If Dir(LogoPath) <> "" Then
                                View_HoaDon_4.Img_Logo.Image = Drawing.Image.FromFile(LogoPath)
                                View_HoaDon_4.Img_Logo.Visible = True
                            Else
                                MsgBox("Hóa đơn điện tử không tải được Logo.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                            End If
                        End If
                    Catch ex As Exception

                    End Try


                    ' The watermark uses the same five download conditions and retries as the
                    ' logo, with its own local path and online path.
                    If DuongDan_TrongThuMuc And Dir(Water_Mark) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()

                        Try
                            For i As Integer = 1 To 5
                                Rs_Online = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Rs_Online = True Then Exit For
                            Next
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default
                    End If

                    ' With a WATER_MARK entry and a local file, the image is drawn zoomed with
                    ' ImageTransparency 0, and File_Anh_Nen keeps its path. Without a WATER_MARK
                    ' entry, any image is removed. Any failure in the TTin section also removes
                    ' it.
                    If Trim(WATER_MARK_Online) <> "" Then
                        If Dir(Water_Mark) <> "" Then
                            File_Anh_Nen = Water_Mark
                            View_HoaDon_4.Watermark.Image = Drawing.Image.FromFile(Water_Mark)

                            View_HoaDon_4.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom

                            View_HoaDon_4.Watermark.ImageTransparency = 0
                        Else
                            MsgBox("Hóa đơn điện tử không tải được hoa văn nền.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                        End If
                    Else
                        View_HoaDon_4.Watermark.Image = Nothing
                    End If


                Catch ex As Exception
                    View_HoaDon_4.Watermark.Image = Nothing

                End Try

                ' Each Is_ flag is 0 or 1 and keeps one summary row visible. Co_DuLieu_Thue counts
                ' the LTSuat entries that matched a known rate. So_Dong_Trong adds 24 for each
                ' summary row that gets hidden.
                Dim Is_Tien_KhongVAT As Integer = 0
                Dim Is_Tien_VAT0 As Integer = 0
                Dim Is_Tien_VAT5 As Integer = 0
                Dim Is_Tien_VAT10 As Integer = 0
                Dim Tien_VATKhac As Integer = 0
                Dim Tien_ChietKhau As Integer = 0
                Dim Is_Tien_KKKNT As Integer = 0

                Dim Co_DuLieu_Thue As Integer = 0

                Dim So_Dong_Trong As Integer = 0

                'Table Tong cộng
                Try
                    MyXML = xmlDoc.DocumentElement("DLHDon")
                    nodeList = MyXML.GetElementsByTagName("LTSuat")

                    For Each nod As Object In nodeList
                        'TSuat
                        a = Trim(nod("TSuat").InnerText)
                        ' KCT and KKKNT share Txt_KhongVAT and one row, and KKKNT also relabels
                        ' the row. Only the exact text "0" counts as zero: KKKNT then shows "\",
                        ' while "0.00" is still parsed and printed formatted. A missing TThue
                        ' throws and ends the LTSuat loop.
                        If Trim(a) = "KCT" Then
                            'TThue
                            a = Trim(nod("TThue").InnerText)
                            a = Replace(a, ".", ",")
                            If a <> "0" Then
                                View_HoaDon_4.Txt_KhongVAT.Text = FormatNumber(Double.Parse(a), FTien)
                            End If
                            Is_Tien_KhongVAT = 1
                            Co_DuLieu_Thue += 1
                        End If

                        'TSuat
                        a = Trim(nod("TSuat").InnerText)
                        If Trim(a) = "KKKNT" Then
                            View_HoaDon_4.Lbl_Title_KhongVAT.Text = "Không kê khai, tính nộp thuế GTGT (KKKNT)"
                            'TThue
                            a = Trim(nod("TThue").InnerText)
                            a = Replace(a, ".", ",")
                            If a <> "0" Then
                                View_HoaDon_4.Txt_KhongVAT.Text = FormatNumber(Double.Parse(a), FTien)
                            Else
                                View_HoaDon_4.Txt_KhongVAT.Text = "\"
                            End If
                            Is_Tien_KKKNT = 1
                            Co_DuLieu_Thue += 1
                        End If

                        a = Trim(nod("TSuat").InnerText)
                        ' A 0% entry shows its amount only when non-zero. The row itself stays
                        ' visible either way because the flag is set.
                        If Trim(a) = "0%" Then
                            a = Trim(nod("TThue").InnerText)
                            a = Replace(a, ".", ",")

                            If a <> "0" Then
                                View_HoaDon_4.Txt_Tong_VAT0.Text = FormatNumber(Double.Parse(a), FTien)
                            End If
                            Is_Tien_VAT0 = 1
                            Co_DuLieu_Thue += 1
                        End If

                        a = Trim(nod("TSuat").InnerText)
                        ' A zero 5% amount prints "0" only for an adjustment invoice, where
                        ' Is_DieuChinhHD is 2. Otherwise the designed text stays. The " x 70%"
                        ' suffix is appended to the label text as it stands.
                        If Trim(a) = "5%" Then
                            a = Trim(nod("TThue").InnerText)
                            a = Replace(a, ".", ",")
                            If a <> "0" Then
                                View_HoaDon_4.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(a), FTien)
                            Else
                                If Is_DieuChinhHD = 2 Then
                                    View_HoaDon_4.Txt_Tong_VAT5.Text = "0"

                                End If
                            End If

                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_4.Lbl_Tong_VAT5.Text = View_HoaDon_4.Lbl_Tong_VAT5.Text & Giam_Vat_Uudai
                            End If

                            Is_Tien_VAT5 = 1
                            Co_DuLieu_Thue += 1
                        End If

                        ' The 10% row follows the same zero and suffix rules as the 5% row.
                        If Trim(a) = "10%" Then
                            a = Trim(nod("TThue").InnerText)
                            a = Replace(a, ".", ",")
                            If a <> "0" Then
                                View_HoaDon_4.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(a), FTien)
                            Else
                                If Is_DieuChinhHD = 2 Then
                                    View_HoaDon_4.Txt_Tong_VAT10.Text = "0"

                                End If

                            End If

                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_4.Lbl_Tong_VAT10.Text = View_HoaDon_4.Lbl_Tong_VAT10.Text & Giam_Vat_Uudai
                            End If

                            Is_Tien_VAT10 = 1
                            Co_DuLieu_Thue += 1
                        End If

                        ' An 8% entry writes into the 10% text box and relabels that row "8%", so
                        ' the two rates share one row. If both appear, the later LTSuat entry's
                        ' amount is the one shown.
                        If Trim(a) = "8%" Then

                            a = Trim(nod("TThue").InnerText)
                            a = Replace(a, ".", ",")
                            If a <> "0" Then
                                View_HoaDon_4.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(a), FTien)
                            Else
                                If Is_DieuChinhHD = 2 Then
                                    View_HoaDon_4.Txt_Tong_VAT10.Text = "0"
                                End If

                            End If

                            View_HoaDon_4.Lbl_Tong_VAT10.Text = "8%"
                            Is_Tien_VAT10 = 1
                            Co_DuLieu_Thue += 1
                        End If
                        ' A rate starting with "KHAC:" puts the whole rate text, for example
                        ' "KHAC:3.5%", into the other-rate label, and its amount into
                        ' Txt_Tong_VATKhac.
                        If Strings.Left(Trim(a), 5) = "KHAC:" Then
                            View_HoaDon_4.Lbl_Tong_VAT_Khac.Text = Trim(a)
                            'TThue
                            a = Trim(nod("TThue").InnerText)

                            a = Replace(a, ".", ",")
                            If a <> "0" Then
                                View_HoaDon_4.Txt_Tong_VATKhac.Text = FormatNumber(Double.Parse(a), FTien)
                            End If

                            Tien_VATKhac = 1
                            Co_DuLieu_Thue += 1
                        End If

                    Next
                Catch ex As Exception
                End Try


                'Xây dựng các con số
                '<TgTCThue>1950000</
                '<TgTThue>0</
                '<TgTTTBSo>195000092577544889</

                Try
                    MyXML = xmlDoc.DocumentElement("DLHDon")
                    nodeList = MyXML.GetElementsByTagName("TToan")

                    For Each nod As Object In nodeList
                        ' TgTCThue fills the goods total and Tong_Tien_HangHoa. A zero or missing
                        ' value leaves both untouched, with Tong_Tien_HangHoa at 0.
                        Try

                            'Thành tiền
                            a = Trim(nod("TgTCThue").InnerText)
                            a = Replace(a, ".", ",")
                            If a <> "0" Then
                                Tong_Tien_HangHoa = Double.Parse(a)
                                View_HoaDon_4.Txt_Tong_TienHang.Text = FormatNumber(Double.Parse(a), FTien)
                            End If
                        Catch ex As Exception

                        End Try


                        If Mau_Full_HD = "1" Then
                            ' The VAT total is read only for form "1". A zero prints "0" only on
                            ' adjustment invoices.
                            Try
                                ' Tổng tiền thuế
                                a = Trim(nod("TgTThue").InnerText)
                                a = Replace(a, ".", ",")

                                If a <> "0" Then
                                    View_HoaDon_4.Txt_Tong_VAT.Text = FormatNumber(Double.Parse(a), FTien)

                                Else
                                    If Is_DieuChinhHD = 2 Then
                                        View_HoaDon_4.Txt_Tong_VAT.Text = "0"
                                    End If
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' Tổng tiền thanh toán
                        a = Trim(nod("TgTTTBSo").InnerText)
                        ' TgTTTBSo has no Try of its own. If it is missing, the exception skips
                        ' the exchange rate, the amount in words and the discount for this node,
                        ' and the TToan catch absorbs it.
                        a = Replace(a, ".", ",")
                        If a <> "0" Then
                            View_HoaDon_4.Txt_Tong_Cong_TT.Text = FormatNumber(Double.Parse(a), FTien)

                        Else
                            View_HoaDon_4.Txt_Tong_Cong_TT.Text = "0"
                        End If
                        ' For a non-VND invoice, the rate is formatted with FTien, or with 0
                        ' digits when it is whole: 24500 gives "24,500 VND/USD". The converted
                        ' total is amount × rate with no decimals, so 100 × 24500 gives "2,450,000
                        ' VND".
                        If Tigia_VND <> 0 Then
                            If a <> "0" Then
                                View_HoaDon_4.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), FTien) & " VND/" & View_HoaDon_4.Txt_DV_TIENTE.Text
                                Try
                                    If Tigia_VND = Math.Round(Tigia_VND, 0) Then
                                        View_HoaDon_4.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), 0) & " VND/" & View_HoaDon_4.Txt_DV_TIENTE.Text

                                    End If
                                Catch ex As Exception

                                End Try

                                View_HoaDon_4.Txt_Quydoi.Text = FormatNumber(Double.Parse(a) * Tigia_VND, 0) & " VND"

                            Else

                                View_HoaDon_4.Txt_Quydoi.Text = ""
                            End If

                            View_HoaDon_4.XrRow_QuyDoi.Visible = True

                        Else
                            ' With no exchange rate, the amount-in-words table loses 45 units of
                            ' height (three 15-unit lines) and the conversion row is hidden. This
                            ' happens once per TToan node.
                            View_HoaDon_4.XrTable_TienBangChu.HeightF -= 15 * 3
                            View_HoaDon_4.XrRow_QuyDoi.Visible = False

                        End If
                        ' When the total is "0" and TgTTTBChu is empty, the amount in words is set
                        ' to "Không đồng." (zero dong) so the line is not left blank.
                        View_HoaDon_4.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(nod("TgTTTBChu").InnerText))
                        If View_HoaDon_4.Txt_Tong_Cong_TT.Text = "0" And Trim(View_HoaDon_4.ThanhTien_Text.Text) = "" Then
                            View_HoaDon_4.ThanhTien_Text.Text = "Không đồng."
                        End If

                        Try
                            a = Trim(nod("TTCKTMai").InnerText)
                            ' The discount total is shown in its own row only while
                            ' CHIETKHAU_TINHCHAT3 is 0 or less. It starts at -1 and only a
                            ' CHIETKHAU_TINHCHAT3 entry in TTin can change it.
                            If (a <> "0") Then
                                a = Replace(a, ".", ",")
                                Tong_Dieu_Chinh = Double.Parse(a)
                                If CHIETKHAU_TINHCHAT3 <= 0 Then
                                    View_HoaDon_4.Txt_Tien_GiamGia.Text = FormatNumber(Double.Parse(a), FTien)
                                    Tien_ChietKhau = 1
                                End If

                            End If

                        Catch ex As Exception
                        End Try
                    Next

                    ' With CHIETKHAU_TINHCHAT3 = 1, the printed goods total is TgTCThue plus
                    ' TTCKTMai. For example, 900,000 + 100,000 prints 1,000,000, and no separate
                    ' discount row is filled.
                    If CHIETKHAU_TINHCHAT3 = 1 Then
                        View_HoaDon_4.Txt_Tong_TienHang.Text = FormatNumber(Tong_Tien_HangHoa + Tong_Dieu_Chinh, FTien)
                    End If


                Catch ex As Exception

                End Try


                'Phí + Lệ phí

                Try
                    MyXML = xmlDoc.DocumentElement("DLHDon")
                    nodeList = MyXML.GetElementsByTagName("LPhi")
                    For Each nod As Object In nodeList
                        Try
                            a = Trim(nod("TLPhi").InnerText)
                            ' An LPhi entry whose TLPhi equals the service-fee title, ignoring
                            ' case, supplies Txt_TienDichvu. A zero TPhi leaves the designed text.
                            If UCase(a) = UCase(View_HoaDon_4.Lbl_Title_PhiDVu.Text) Then

                                a = Trim(nod("TPhi").InnerText)
                                a = Replace(a, ".", ",")
                                If a <> "0" Then
                                    View_HoaDon_4.Txt_TienDichvu.Text = FormatNumber(Double.Parse(a), FTien)
                                End If
                            End If
                            If UCase(a) = UCase(View_HoaDon_4.LbL_TenPhi_Khac.Text) Then


                                a = Trim(nod("TPhi").InnerText)

                                a = Replace(a, ".", ",")
                                If a <> "0" Then
                                    View_HoaDon_4.Txt_PhiKhac.Text = FormatNumber(Double.Parse(a), FTien)
                                End If
                            End If


                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception

                End Try


                If Mau_Full_HD = "1" Then
                    ' Amounts are added as their formatted report text, and a total showing "\"
                    ' adds an empty value. A form-"1" result looks like
                    ' "MSTBAN:<mst>-KIHEU:<form><symbol>-SO:00000123-NGAY:08/05/2023-MSTMUA:<mst>-TIENHANG:<amount>-VAT:<amount>-THANHTOAN:<amount>".
                    BarCode = BarCode & "-TIENHANG:" & IIf(View_HoaDon_4.Txt_Tong_TienHang.Text <> "\", View_HoaDon_4.Txt_Tong_TienHang.Text, "")
                    BarCode = BarCode & "-VAT:" & IIf(View_HoaDon_4.Txt_Tong_VAT.Text <> "\", View_HoaDon_4.Txt_Tong_VAT.Text, "")
                End If
                BarCode = BarCode & "-THANHTOAN:" & IIf(View_HoaDon_4.Txt_Tong_Cong_TT.Text <> "\", View_HoaDon_4.Txt_Tong_Cong_TT.Text, "")
                ' Without a QR code, the issuer fields are widened to end at XrLine5. For address,
                ' phone and bank, the width is measured from the left of the matching buyer field.
                ' With a QR code, BarCode becomes the barcode text instead.
                If Is_Ma_QRCode = False Then
                    View_HoaDon_4.TEN_CONGTY.WidthF = View_HoaDon_4.XrLine5.LeftF - View_HoaDon_4.TEN_CONGTY.LeftF
                    View_HoaDon_4.DIACHI_CONGTY.WidthF = View_HoaDon_4.XrLine5.LeftF - View_HoaDon_4.DIACHI_KHACHHANG.LeftF
                    View_HoaDon_4.TEL_CONGTY.WidthF = View_HoaDon_4.XrLine5.LeftF - View_HoaDon_4.TEL_KHACHHANG.LeftF

                    View_HoaDon_4.TEN_NH_CONGTY.WidthF = View_HoaDon_4.XrLine5.LeftF - View_HoaDon_4.TEN_NH_KHACHHANG.LeftF

                Else
                    View_HoaDon_4.XrBarCode1.Text = BarCode
                End If

                View_HoaDon_4.XrBarCode1.Visible = Is_Ma_QRCode
                ' Each summary row with nothing to show is hidden and adds 24 to So_Dong_Trong.
                ' For example, an invoice with one 10% rate, no discount, no fees and no other tax
                ' hides eight rows, giving 192.
                If Tien_ChietKhau = 0 Then
                    View_HoaDon_4.XrRow_TienGiamGia.Visible = False
                    So_Dong_Trong += 24
                End If

                ' Form "2" with no discount also hides the goods-total row, leaving only the
                ' payable total among the amount rows.
                If Mau_Full_HD = "2" And Tien_ChietKhau = 0 Then
                    View_HoaDon_4.XrRow_TienHang.Visible = False
                    So_Dong_Trong += 24
                End If

                If Is_PHI_Tcong = 0 Then
                    View_HoaDon_4.XrRow_TienDichVu.Visible = False
                    So_Dong_Trong += 24
                End If
                If Is_PHI_KHAC = 0 Then
                    View_HoaDon_4.XrRow_PhiKhac.Visible = False
                    So_Dong_Trong += 24
                End If

                If Is_THUE_KHAC = 0 Then
                    View_HoaDon_4.XrRow_ThueKhac.Visible = False
                    So_Dong_Trong += 24
                End If

                If Is_Tien_KhongVAT = 0 And Is_Tien_KKKNT = 0 Then
                    View_HoaDon_4.XrRow_TienKhongVAT.Visible = False
                    So_Dong_Trong += 24
                End If
                If Is_Tien_VAT0 = 0 Then
                    View_HoaDon_4.XrRow_VAT0.Visible = False
                    So_Dong_Trong += 24
                End If
                If Is_Tien_VAT5 = 0 Then
                    View_HoaDon_4.XrRow_VAT5.Visible = False
                    So_Dong_Trong += 24
                End If
                If Is_Tien_VAT10 = 0 Then
                    View_HoaDon_4.XrRow_VAT10.Visible = False
                    So_Dong_Trong += 24
                End If

                If Tien_VATKhac = 0 Then
                    View_HoaDon_4.XrRow_VATKhac.Visible = False
                    So_Dong_Trong += 24
                End If
                ' The tax-total row appears only when two or more LTSuat rates matched. With a
                ' single rate, its own row already carries the amount.
                If Co_DuLieu_Thue <= 1 Then
                    View_HoaDon_4.XrRow_TongThue.Visible = False
                    So_Dong_Trong += 24
                End If

                ' When any row was hidden, the amount-in-words table is moved directly under the
                ' totals table, and the footer shrinks to the two tables. It also loses the
                ' replacement-title height when that title is empty, because the second assignment
                ' overwrites the first.
                If So_Dong_Trong > 0 Then
                    View_HoaDon_4.XrTable_TienBangChu.TopF = View_HoaDon_4.XrTable_TongTien.TopF + View_HoaDon_4.XrTable_TongTien.HeightF
                    View_HoaDon_4.GroupFooter1.HeightF = View_HoaDon_4.XrTable_TongTien.HeightF + View_HoaDon_4.XrTable_TienBangChu.HeightF

                    If Trim(View_HoaDon_4.Lbl_Title_ThayTheHD.Text) <> "" Then
                        View_HoaDon_4.GroupFooter1.HeightF = View_HoaDon_4.XrTable_TongTien.HeightF + View_HoaDon_4.XrTable_TienBangChu.HeightF
                    Else
                        View_HoaDon_4.GroupFooter1.HeightF = View_HoaDon_4.XrTable_TongTien.HeightF + View_HoaDon_4.XrTable_TienBangChu.HeightF - View_HoaDon_4.Lbl_Title_ThayTheHD.HeightF
                    End If


                End If
                ' The tax-authority text is cleared here because the certificate step below
                ' prefixes "Ký bởi : name" to whatever date line it finds.
                View_HoaDon_4.Txt_Sign_CQT.Text = ""
                Dim SoDong_NguoiBan As Integer = 0
                Dim SoDong_NguoiMua As Integer = 0

                'Kiểm tra hóa đơn đã ký số hay chưa?
                Dim GIO_KY As String = ""

                ' Signature blocks are read only when Is_ChuKySo_HopLe is True. Seller and buyer
                ' signature controls are hidden first, and they reappear only for a
                ' SignatureProperty whose SigningTime formats without error.
                If Is_ChuKySo_HopLe = True Then
                    View_HoaDon_4.Txt_Sign.Visible = False
                    View_HoaDon_4.Img_Sign.Visible = False

                    View_HoaDon_4.Txt_Sign_KH.Visible = False
                    View_HoaDon_4.Img_Sign_KH.Visible = False


                    Try
                        ' The chained indexers return Nothing when DSCKS or NBan is absent. The
                        ' exception this causes is absorbed, so an unsigned seller block shows
                        ' nothing.
                        MyXML = xmlDoc.DocumentElement("DSCKS")("NBan")
                        nodeList = MyXML.GetElementsByTagName("SignatureProperty")

                        For Each nod As System.Xml.XmlNode In nodeList
                            Try
                                a = "Ký bởi : " & View_HoaDon_4.TEN_CONGTY.Text & vbCr & vbLf
                                ' The "T" is replaced with a space so the VB date functions can
                                ' parse the value. For example, "2023-05-08T10:15:30" becomes
                                ' "08/05/2023 10:15:30" when GIOKY is 0, since Right(…, 9) keeps "
                                ' 10:15:30". Any other GIOKY gives "08/05/2023".
                                GIO_KY = Replace(Trim(nod("SigningTime").InnerText), "T", " ")

                                If GIOKY = 0 Then
                                    GIO_KY = DateAndTime.Day(GIO_KY).ToString("00") & "/" & Month(GIO_KY).ToString("00") & "/" & Year(GIO_KY).ToString("0000") & Strings.Right(GIO_KY, 9)
                                Else
                                    GIO_KY = DateAndTime.Day(GIO_KY).ToString("00") & "/" & Month(GIO_KY).ToString("00") & "/" & Year(GIO_KY).ToString("0000")

                                End If

                                a = a & "Ký ngày : " & GIO_KY
                                View_HoaDon_4.Txt_Sign.Text = a
                                View_HoaDon_4.Txt_Sign.Visible = True
                                View_HoaDon_4.Img_Sign.Visible = True
                                Is_DaKySo = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try


                    Try
                        MyXML = xmlDoc.DocumentElement("DSCKS")("NMua")
                        nodeList = MyXML.GetElementsByTagName("SignatureProperty")

                        For Each nod As System.Xml.XmlNode In nodeList
                            Try
                                ' The buyer line uses TEN_KHACHHANG as it stands after the earlier
                                ' clearing rule, not the raw XML name.
                                a = "Ký bởi : " & View_HoaDon_4.TEN_KHACHHANG.Text & vbCr & vbLf
                                GIO_KY = Replace(Trim(nod("SigningTime").InnerText), "T", " ")

                                If GIOKY = 0 Then
                                    GIO_KY = DateAndTime.Day(GIO_KY).ToString("00") & "/" & Month(GIO_KY).ToString("00") & "/" & Year(GIO_KY).ToString("0000") & Strings.Right(GIO_KY, 9)
                                Else
                                    GIO_KY = DateAndTime.Day(GIO_KY).ToString("00") & "/" & Month(GIO_KY).ToString("00") & "/" & Year(GIO_KY).ToString("0000")

                                End If

                                a = a & "Ký ngày : " & GIO_KY
                                View_HoaDon_4.Txt_Sign_KH.Text = a
                                Is_DaKySo = True

                                View_HoaDon_4.Txt_Sign_KH.Visible = True
                                View_HoaDon_4.Img_Sign_KH.Visible = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try


                    Try
                        MyXML = xmlDoc.DocumentElement("DSCKS")("CQT")
                        nodeList = MyXML.GetElementsByTagName("SignatureProperty")

                        For Each nod As System.Xml.XmlNode In nodeList

                            Try
                                GIO_KY = Replace(Trim(nod("SigningTime").InnerText), "T", " ")

                                If GIOKY = 0 Then
                                    GIO_KY = DateAndTime.Day(GIO_KY).ToString("00") & "/" & Month(GIO_KY).ToString("00") & "/" & Year(GIO_KY).ToString("0000") & Strings.Right(GIO_KY, 9)
                                Else
                                    GIO_KY = DateAndTime.Day(GIO_KY).ToString("00") & "/" & Month(GIO_KY).ToString("00") & "/" & Year(GIO_KY).ToString("0000")

                                End If

                                ' Only the date is written here. Because the X509Data step runs
                                ' afterwards, the final text reads "Ký bởi : name", a line break,
                                ' then "Ký ngày : date".
                                View_HoaDon_4.Txt_Sign_CQT.Text = "Ký ngày : " & GIO_KY
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    'NBan signatureValue
                    Try
                        MyXML = xmlDoc.DocumentElement("DSCKS")("NBan")
                        nodeList = MyXML.GetElementsByTagName("X509Data")

                        For Each nod As System.Xml.XmlNode In nodeList
                            Try
                                ' The certificate text of the last X509Data under the seller block
                                ' is placed in a label. The buyer and tax-authority blocks do the
                                ' same for their own labels.
                                View_HoaDon_4.Lbl_Key_CKSo_CTy.Text = Trim(nod("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    'NMua signatureValue
                    Try
                        MyXML = xmlDoc.DocumentElement("DSCKS")("NMua")
                        nodeList = MyXML.GetElementsByTagName("X509Data")

                        For Each nod As System.Xml.XmlNode In nodeList
                            Try
                                View_HoaDon_4.Lbl_Key_CKSo_KH.Text = Trim(nod("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        MyXML = xmlDoc.DocumentElement("DSCKS")("CQT")
                        nodeList = MyXML.GetElementsByTagName("X509Data")

                        For Each nod As System.Xml.XmlNode In nodeList
                            Try
                                'X509SubjectName

                                a = UCase(Trim(nod("X509SubjectName").InnerText))
                                ' The signer name is the text after "CN=", up to the next comma.
                                ' For example, "C=VN, O=X, CN=ABC, E=" becomes "ABC". Without
                                ' "CN=", the subject is cut at its first comma.
                                Dim VT_CN As Integer = 0
                                'C=VN, O=Tong cuc thue, 2.5.4.83=0100231370-998, L=Ha Noi, CN=Tong cuc thue, E=
                                VT_CN = InStr(a, "CN=")
                                If VT_CN <> 0 Then
                                    a = Mid(a, VT_CN + 3)
                                End If
                                VT_CN = InStr(a, ",")
                                If VT_CN <> 0 Then
                                    a = Strings.Left(a, VT_CN - 1)
                                End If
                                a = "Ký bởi : " & a & vbCr & vbLf

                                View_HoaDon_4.Txt_Sign_CQT.Text = a & View_HoaDon_4.Txt_Sign_CQT.Text
                                View_HoaDon_4.Lbl_Key_CKSo_CQT.Text = Trim(nod("X509Certificate").InnerText)
                                View_HoaDon_4.Txt_Sign_CQT.Visible = True
                                View_HoaDon_4.Img_Sign_CQT.Visible = True
                                View_HoaDon_4.Lbl_Title_Sign_CQT.Visible = True
                                View_HoaDon_4.Lbl_Title_CQT.Visible = True
                                View_HoaDon_4.Lbl_Title_CQT_E.Visible = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                End If

                ' GiaTri_Loai ends up holding the last goods line's rate with "KHAC:" and "%"
                ' removed. GiaTri_TThue sums the tax computed for every line of every rate. Both
                ' are used only by the fallback that resets the VAT rows.
                Dim Thue_Suat As String = ""
                Dim GiaTri_Loai As String = ""
                Dim GiaTri_Thue As Double = 0
                Dim GiaTri_TThue As Double = 0

                Try

                    'Lấy dữ liệu hàng hóa
                    Try
                        ' HHDVu is searched in the whole document, not only under DLHDon. nodeList
                        ' keeps this list afterwards, so its Count sizes the filler rows.
                        nodeList = xmlDoc.GetElementsByTagName("HHDVu")

                        For Each nod As Object In nodeList
                            Select Case Trim(UCase(View_HoaDon_4.Lbl_Giam20_HKD.Text))
                                ' A goods line whose trimmed, upper-cased THHDVu equals the
                                ' reduction sentence is skipped, and no row is made. If both texts
                                ' are empty, the line is skipped too.
                                Case Trim(UCase(Trim(UCase(nod("THHDVu").InnerText))))
                                Case Else

                                    dt_Row = dt.NewRow
                                    Try
                                        dt_Row.Item("STT") = Trim(nod("STT").InnerText)
                                    Catch ex As Exception
                                        dt_Row.Item("STT") = ""
                                    End Try

                                    Try
                                        dt_Row.Item("COL_MA_VT") = Convert_XMLData_Text(Trim(nod("MHHDVu").InnerText))
                                    Catch ex As Exception
                                        dt_Row.Item("COL_MA_VT") = ""
                                    End Try
                                    ' THHDVu has no Try. A line without it ends the goods loop
                                    ' silently, and rows already added stay in the table.
                                    dt_Row.Item("COL_TEN_VT") = Convert_XMLData_Text(Trim(nod("THHDVu").InnerText))

                                    Try
                                        dt_Row.Item("COL_DV_TINH") = Convert_XMLData_Text(Trim(nod("DVTinh").InnerText))
                                    Catch ex As Exception
                                        dt_Row.Item("COL_DV_TINH") = ""
                                    End Try

                                    Try
                                        a = Trim(nod("DGia").InnerText)
                                    Catch ex As Exception
                                        a = "0"
                                    End Try


                                    ' AndAlso binds tighter than OrElse, so this is the same test as
                                    ' the bracketed one at 1436. A zero price is still printed when
                                    ' TIEN_TINHCHAT2 is 1 and the line's TChat is "2".
                                    If (a <> "0") OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(nod("TChat").InnerText) = "2" Then

                                        ' A price of exactly "0" prints empty unless the
                                        ' TIEN_TINHCHAT2 rule applies. A missing DGia counts as
                                        ' "0".
                                        a = Replace(a, ".", ",")
                                        dt_Row.Item("COL_DON_GIA") = FormatNumber(Double.Parse(a), FGia)

                                    Else
                                        dt_Row.Item("COL_DON_GIA") = ""
                                    End If


                                    Try
                                        a = Trim(nod("SLuong").InnerText)
                                    Catch ex As Exception
                                        a = "0"
                                    End Try
                                    ' A zero or missing quantity prints empty. Otherwise it is
                                    ' formatted with FLuong digits.
                                    If a <> "0" Then
                                        a = Replace(a, ".", ",")
                                        dt_Row.Item("COL_SO_LUONG") = FormatNumber(Double.Parse(a), FLuong)

                                    Else
                                        dt_Row.Item("COL_SO_LUONG") = ""
                                    End If
                                    Dim ThanhTien As Double = 0
                                    ThanhTien = 0
                                    Try
                                        a = Trim(nod("ThTien").InnerText)
                                    Catch ex As Exception
                                        a = "0"
                                    End Try

                                    If (a <> "0") OrElse (TIEN_TINHCHAT2 = 1 AndAlso Trim(nod("TChat").InnerText) = "2") Then
                                        a = Replace(a, ".", ",")
                                        dt_Row.Item("COL_THANH_TIEN") = FormatNumber(Double.Parse(a), FTien)
                                        ' ThanhTien is read back from the formatted text, so the
                                        ' tax below uses the amount rounded to FTien digits. It
                                        ' stays 0 when the amount prints empty.
                                        ThanhTien = CDbl(FormatNumber(Double.Parse(a), FTien))
                                    Else
                                        dt_Row.Item("COL_THANH_TIEN") = ""
                                    End If


                                    Try
                                        ' A per-line discount prints only when STCKhau is present
                                        ' and not "0".
                                        a = Trim(nod("STCKhau").InnerText)
                                        If a <> "0" Then
                                            a = Replace(a, ".", ",")
                                            dt_Row.Item("COL_TIEN_GG") = FormatNumber(Double.Parse(a), FTien)
                                        Else
                                            dt_Row.Item("COL_TIEN_GG") = ""
                                        End If
                                    Catch ex As Exception
                                        dt_Row.Item("COL_TIEN_GG") = ""
                                    End Try


                                    Thue_Suat = ""
                                    GiaTri_Thue = 0
                                    Try
                                        ' The raw rate is printed, then stripped to a number. For
                                        ' example, "10%" becomes 10, and the tax on 1,000,000 is
                                        ' 100,000, shown as COL_TIEN_THUE. "KHAC:3.5%" becomes
                                        ' "3,5" before parsing. KCT and KKKNT add no tax. A
                                        ' missing TSuat blanks both columns.
                                        Thue_Suat = Trim(nod("TSuat").InnerText)
                                        dt_Row.Item("COL_THUE_SUAT") = Thue_Suat

                                        Thue_Suat = Replace(Thue_Suat, "KHAC:", "")

                                        Thue_Suat = Replace(Thue_Suat, "%", "")
                                        If Thue_Suat = "KCT" Or Thue_Suat = "KKKNT" Then
                                            dt_Row.Item("COL_TIEN_THUE") = ""
                                        Else
                                            GiaTri_Thue = ThanhTien * Double.Parse(Replace(Thue_Suat, ".", ",")) / 100
                                            If GiaTri_Thue <> 0 Then
                                                dt_Row.Item("COL_TIEN_THUE") = FormatNumber(GiaTri_Thue, FTien)
                                            Else
                                                dt_Row.Item("COL_TIEN_THUE") = ""
                                            End If

                                        End If
                                        GiaTri_Loai = Thue_Suat

                                        GiaTri_TThue = GiaTri_TThue + GiaTri_Thue
                                    Catch ex As Exception
                                        dt_Row.Item("COL_THUE_SUAT") = ""
                                        dt_Row.Item("COL_TIEN_THUE") = ""
                                    End Try

                                    ' The line total with VAT is ThanhTien plus the computed tax,
                                    ' 1,100,000 in the 10% example. It is left empty when the sum
                                    ' is 0.
                                    If ThanhTien + GiaTri_Thue <> 0 Then
                                        dt_Row.Item("COL_THANHTIEN_VAT") = FormatNumber(ThanhTien + GiaTri_Thue, FTien)
                                    Else
                                        dt_Row.Item("COL_THANHTIEN_VAT") = ""
                                    End If

                                    dt.Rows.Add(dt_Row)

                            End Select

                        Next
                    Catch ex As Exception

                    End Try


                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo ThoatCmd
                End Try
                'Reset VAT
                If Co_DuLieu_Thue = 0 And GiaTri_Loai <> "" And Mau_Full_HD = "1" Then
                    ' This fallback runs only for form "1" when LTSuat gave no rates but the goods
                    ' lines did. It shows the row for the last line's rate. The 5% and 10% rows
                    ' are filled with the summed line tax, and each row shown takes 24 back from
                    ' So_Dong_Trong.
                    If Is_Tien_KhongVAT = 0 And GiaTri_Loai = "KCT" Then
                        View_HoaDon_4.XrRow_TienKhongVAT.Visible = True
                        So_Dong_Trong -= 24
                    End If
                    If Is_Tien_VAT0 = 0 And GiaTri_Loai = "0" Then
                        View_HoaDon_4.XrRow_VAT0.Visible = True
                        So_Dong_Trong -= 24
                    End If
                    If Is_Tien_VAT5 = 0 And GiaTri_Loai = "5" Then
                        View_HoaDon_4.XrRow_VAT5.Visible = True
                        View_HoaDon_4.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(GiaTri_TThue), FTien)
                        So_Dong_Trong -= 24
                        Is_Tien_VAT5 = 1
                    End If

                    If Is_Tien_VAT10 = 0 And GiaTri_Loai = "10" Then
                        View_HoaDon_4.XrRow_VAT10.Visible = True
                        View_HoaDon_4.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(GiaTri_TThue), FTien)
                        Is_Tien_VAT10 = 1
                        So_Dong_Trong -= 24
                    End If

                    ' The same repositioning as before is repeated after the fallback, so the
                    ' layout matches the rows now visible. The footer height here does not
                    ' subtract the replacement-title height.
                    If So_Dong_Trong > 0 Then
                        View_HoaDon_4.XrTable_TienBangChu.TopF = View_HoaDon_4.XrTable_TongTien.TopF + View_HoaDon_4.XrTable_TongTien.HeightF
                        View_HoaDon_4.GroupFooter1.HeightF = View_HoaDon_4.XrTable_TongTien.HeightF + View_HoaDon_4.XrTable_TienBangChu.HeightF

                    End If
                End If

                ' Filler rows pad short invoices. The target is 10, or 6 for form "1", or 4 when
                ' there are no goods lines. When more than one rate is listed, it is 4 minus that
                ' count. For example, form "1" with 3 lines gets 3 blank rows, and two rates give
                ' a target of 2.
                Dim Dong_TrangCho As Integer = 10
                If Mau_Full_HD = "1" Then
                    Dong_TrangCho = 6
                End If

                If nodeList.Count = 0 Then
                    Dong_TrangCho = 4
                End If
                If Co_DuLieu_Thue > 1 And nodeList.Count > 0 Then
                    Dong_TrangCho = 4 - Co_DuLieu_Thue
                End If


                ' Filler rows are added only while BO_DONGTRANG is 0. Every column, COL_KHOHANG
                ' included, is set to empty text so the report prints an empty line.
                If nodeList.Count < Dong_TrangCho And BO_DONGTRANG = 0 Then
                    For i As Integer = 1 To Dong_TrangCho - nodeList.Count
                        dt_Row = dt.NewRow

                        dt_Row.Item("STT") = ""
                        dt_Row.Item("COL_KHOHANG") = ""
                        dt_Row.Item("COL_MA_VT") = ""
                        dt_Row.Item("COL_TEN_VT") = ""
                        dt_Row.Item("COL_DV_TINH") = ""
                        dt_Row.Item("COL_DON_GIA") = ""
                        dt_Row.Item("COL_SO_LUONG") = ""
                        dt_Row.Item("COL_THANH_TIEN") = ""
                        dt_Row.Item("COL_TIEN_GG") = ""
                        dt_Row.Item("COL_THUE_SUAT") = ""
                        dt_Row.Item("COL_TIEN_THUE") = ""
                        dt_Row.Item("COL_THANHTIEN_VAT") = ""

                        dt.Rows.Add(dt_Row)

                    Next
                End If

            Catch ex As Exception
                MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                GoTo ThoatCmd
            End Try

            'Chèn mã QRCode
            If Is_Ma_QRCode = True Then
                ' The QR image is made only when TTin had MA_QRCODE. It receives the printed
                ' payable total and the source file path.
                Create_Img_QRCode(4, View_HoaDon_4.Txt_Tong_Cong_TT.Text, File_XML)
            End If


            ' ThamSo runs before the data is bound. GroupHeader2 repeats on every page, so the
            ' invoice header prints above the goods on each page.
            View_HoaDon_4.ThamSo(File_XML, Pin)
            View_HoaDon_4.DataSource = dt
            View_HoaDon_4.DataMember = "DM_HANGHOA"
            View_HoaDon_4.ShowPreviewMarginLines = True
            View_HoaDon_4.GroupHeader2.RepeatEveryPage = True

            View_HoaDon_4.Txt_Tongtrang.Visible = True
            View_HoaDon_4.Lbl_SoTrang.Visible = True
            ' A signed invoice whose number reads as 0 is marked with a sample watermark. For Pin
            ' 3, the invoice type is then appended to that text.
            If Val(View_HoaDon_4.So_HoaDon.Text) = 0 And Is_DaKySo = True Then
                View_HoaDon_4.Watermark.Text = "HÓA ĐƠN MẪU"
                View_HoaDon_4.Watermark.TextTransparency = 100
                View_HoaDon_4.Watermark.Font = New Drawing.Font("TAHOMA", 36)
            End If

            'Nếu là sao y chuyển đổi
            If Pin = 3 Then
                If Val(View_HoaDon_4.So_HoaDon.Text) = 0 Then
                    View_HoaDon_4.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon

                End If
            ElseIf Pin = 1 Or Pin = 11 Then
                ' For Pin 1 or 11, the conversion notes and signer labels are shown, dated today.
                ' The date goes through Now.ToString() and back through the VB date functions.
                View_HoaDon_4.LBL_HD_ChuyenDoi.Text = "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                View_HoaDon_4.LBL_HD_ChuyenDoi.Visible = True
                View_HoaDon_4.Lbl_NguoiChuyenDoi.Visible = True
                View_HoaDon_4.Lbl_NguoiChuyenDoi_E.Visible = True
                View_HoaDon_4.Lbl_Ky_NguoiChuyenDoi.Visible = True
                View_HoaDon_4.Lbl_NgayChuyenDoi.Visible = True
                View_HoaDon_4.Lbl_NgayChuyenDoi.Text = "Ngày " & DateAndTime.Day(Now.ToString()).ToString("00") & " tháng " & Month(Now.ToString()).ToString("00") & " năm " & Year(Now.ToString()).ToString("0000")

            End If

            ' CreateDocument builds the pages shown in PrintControl1. When Is_Hien_NgatTrang is
            ' set, the preview is closed, the totals footer is forced onto a new page and the
            ' pages are built again. The flag is cleared so this happens once per request.
            PrintControl1.PrintingSystem = View_HoaDon_4.PrintingSystem
            View_HoaDon_4.CreateDocument()

            If Is_Hien_NgatTrang = True Then
                View_HoaDon_4.ClosePreview()
                Is_Hien_NgatTrang = False
                View_HoaDon_4.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand

                View_HoaDon_4.CreateDocument()
            End If

            ' The PDF name drops ".XML" and ".ACP", case-sensitive, and appends ".PDF". For
            ' example, "C:\HD\0001.XML" gives "C:\HD\0001.PDF". Any existing file is deleted
            ' first, and export errors are absorbed.
            Dim File_PDF As String = Replace(File_XML, ".XML", "")
            File_PDF = Replace(File_PDF, ".ACP", "")
            File_PDF = File_PDF & ".PDF"
            If Pin = 2 Or Pin = 0 Then
                Try
                    If Dir(File_PDF) <> "" Then Kill(File_PDF)
                    View_HoaDon_4.ExportToPdf(File_PDF)
                Catch ex As Exception

                End Try

            ElseIf Pin = 1 Then
                ' Pins 1 and 4 print directly to the printer named in TenMayIn, with no PDF
                ' written.
                View_HoaDon_4.Print(TenMayIn)
            ElseIf Pin = 4 Then
                View_HoaDon_4.Print(TenMayIn)

            End If

' Every rejected invoice jumps here, so it skips the QR code, binding, preview and output. Only
' the two references are released.
ThoatCmd:
            dt = Nothing
            dt_Row = Nothing

        Catch ex As Exception
            ' This catch handles errors that none of the inner handlers absorb, such as one in
            ' binding or in building the report pages, and shows the generic invalid-invoice
            ' message.
            MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try

    End Sub
End Class
