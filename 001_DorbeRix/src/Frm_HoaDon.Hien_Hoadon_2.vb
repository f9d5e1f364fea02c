' Renders one electronic invoice XML file into the View_HoaDon_2 report, then exports it to PDF,
' prints it or only shows it in the preview, depending on Pin. Hien_Hoadon_2 reads the DLHDon
' sections in a fixed order: NBan, TTChung, NMua, TTHDLQuan, the TTin key/value list, LTSuat,
' TToan, the DSCKS signatures and finally HHDVu, whose rows fill a DM_HANGHOA table that becomes
' the report's data source. The TTin pass has to come before LTSuat, TToan, DSCKS and HHDVu
' because it sets the form-level format and option fields those sections read (FTien, FGia,
' FLuong, GIOKY, TIEN_TINHCHAT2, BO_DONGTRANG, Giam_Vat_Uudai). Values go straight into report
' controls and into shared fields of the form, while ds_number gathers the QR text piece by piece
' as sections are read. A failure in a required section shows a message and jumps to the nhan
' label, which skips layout, binding and output.
Imports System.Xml
Imports DevExpress.XtraPrinting
Imports System.IO
Imports System.Data.SqlClient
Imports System.Math
Imports QRCodeLib
Imports System.Text
Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' File_XML is the invoice file to load. Pin picks the final step: 0 or 2 export a PDF next to
    ''' the file, 1 and 4 print to TenMayIn, and 3 and 11 only change labels or the watermark.
    ''' Failures in NBan, TTChung, NMua or HHDVu show a message and jump to nhan. The other sections
    ''' swallow their own errors and leave the affected controls unchanged. Nothing is returned:
    ''' results land in View_HoaDon_2 controls and in form-level fields.
    ''' </summary>
    Private Sub Hien_Hoadon_2(ByVal File_XML As String, ByVal Pin As Integer)
        ' ds_number gathers the text later shown in the QR barcode. Each section appends a
        ' "KEY:value" piece in reading order: "MSTBAN:", then "-KIHEU:", "-SO:", "-NGAY:",
        ' "-MSTMUA:", the optional totals and "-THANHTOAN:".
        Dim ds_number As String = ""
        Dim iQRCode As Boolean = False
        ' k holds the InStr positions used when the CN value is cut out of X509SubjectName.
        Dim k As Integer 'Dung trong vong lap read XML
        ' Has_Sign becomes True once an NBan or NMua signature time has been read. Together with
        ' an invoice number of 0, it selects the watermark text near the end.
        Dim Has_Sign As Boolean = False 'Kiem tra da ky hay chua
        ' -1 means no CHIETKHAU_TINHCHAT3 entry was found in TTin. Any value above 0 stops the
        ' TTCKTMai amount from being shown.
        Dim TinhchatChietkhau As Integer = -1
        Dim Tien_DC_GiamGia As Double = 0
        Dim Ngay_HoaDon As String
        Dim TuNgay As String = ""
        Dim STK_CONGTY As String
        Dim STK_KHACHHANG As String
        Dim MSDVQHS As String
        Dim CCCD As String
        Dim Chuoi_ChuKy As String
        Dim newrow As DataRow

        Try
            ' Both the HHDVu rows and the blank filler rows go into this table. At the end it
            ' becomes the report's DataSource, with DataMember "DM_HANGHOA".
            Dim dt As New DataSet_HoaDon.DM_HANGHOADataTable
            dt.Clear()

            ' Set to 1 only when a TTCKTMai amount is shown. While it stays 0, XrRow_TienGiamGia
            ' is hidden.
            Dim Tien_DC_KhuyenMai As Integer = 0
            Dim Tong_ThanhTien_Truoc_CK As Double = 0

            Dim doc As XmlDocument = New XmlDocument()
            ' With no resolver, Load does not fetch any external DTD or entity the file refers to,
            ' so only the file's own content is parsed.
            doc.XmlResolver = Nothing
            ' A missing or malformed file throws here and reaches the outermost Catch, which shows
            ' the generic invalid-invoice message.
            doc.Load(File_XML)

            'Define nameSpace 
            Dim manager As XmlNamespaceManager = _
                New XmlNamespaceManager(doc.NameTable)
            manager.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")

            Dim eNameSpace As XmlElement
            Dim iNameSpace As String = doc.DocumentElement.NamespaceURI
            Dim nodelist As XmlNodeList
            Dim root As XmlElement
            Dim iValue As String = ""

            'Nguoi ban
            Dim iTen_NguoiBan As String = ""
            Try
                ' The element indexer returns the first direct child named DLHDon, or Nothing.
                ' With Nothing, the next call throws and this section's Catch reports the invoice
                ' as invalid.
                root = doc.DocumentElement("DLHDon")
                nodelist = root.GetElementsByTagName("NBan")

                ' Members are reached through late binding on Object. obj("Ten") yields Nothing
                ' for a missing child, so reading InnerText throws. Ten, MST and DChi are
                ' therefore required, while SDThoai and the bank fields sit in their own Try
                ' blocks. If there are several NBan elements, the last one wins.
                For Each obj As Object In nodelist
                    View_HoaDon_2.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(obj("Ten").InnerText))
                    View_HoaDon_2.MST_CONGTY.Text = Convert_XMLData_Text(Trim(obj("MST").InnerText))
                    ' MST_Ban keeps the raw MST text for the rest of the form, and the same text
                    ' starts the QR string.
                    MST_Ban = Trim(obj("MST").InnerText) : ds_number &= "MSTBAN:" & Trim(obj("MST").InnerText)

                    View_HoaDon_2.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(obj("DChi").InnerText))
                    Try : View_HoaDon_2.TEL_CONGTY.Text = Trim(obj("SDThoai").InnerText) : Catch ex As Exception : End Try

                    ' A missing STKNHang or TNHang, or a blank account, leaves TEN_NH_CONGTY
                    ' untouched. The line is filled only when both are present, as "account -
                    ' TNHang".
                    Try : STK_CONGTY = Trim(obj("STKNHang").InnerText)

                        If Trim(STK_CONGTY) <> "" Then
                            View_HoaDon_2.TEN_NH_CONGTY.Text = STK_CONGTY & " - " & Convert_XMLData_Text(Trim(obj("TNHang").InnerText))
                        End If
                    Catch ex As Exception

                    End Try
                Next
            Catch ex As Exception
                MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", vbInformation, TieuDe_ElroRexPro)
                GoTo nhan
            End Try
            'Thong tin chung
            Try
                root = doc.DocumentElement("DLHDon")
                nodelist = root.GetElementsByTagName("TTChung")
                For Each obj As Object In nodelist
                    View_HoaDon_2.TEN_HOADON.Text = UCase(Convert_XMLData_Text(Trim(obj("THDon").InnerText)))
                    ' Mau_Full_HD and KyHieu_Full_HD are form-level fields. Later they build the
                    ' folder for the logo and watermark files, decide whether TgTCThue is read,
                    ' and set the number of filler rows.
                    Mau_Full_HD = Trim(obj("KHMSHDon").InnerText)
                    KyHieu_Full_HD = Trim(obj("KHHDon").InnerText)
                    ds_number &= "-KIHEU:" & Mau_Full_HD & KyHieu_Full_HD

                    View_HoaDon_2.Mau_HoaDon.Text = Mau_Full_HD : View_HoaDon_2.KyHieu_HoaDon.Text = KyHieu_Full_HD

                    So_HD = Trim(obj("SHDon").InnerText)

                    ' Val reads the leading number and the format pads it to eight digits, so
                    ' "123" prints as "00000123". With KhongHien_So_0000 set, it prints as "123".
                    If KhongHien_So_0000 = False Then
                        View_HoaDon_2.So_HoaDon.Text = Val(So_HD).ToString("00000000")
                    Else
                        View_HoaDon_2.So_HoaDon.Text = Val(So_HD)
                    End If

                    ' The QR piece takes the displayed number, so it follows the same padding
                    ' choice.
                    ds_number &= "-SO:" & View_HoaDon_2.So_HoaDon.Text


                    Ngay_HoaDon = Trim(obj("NLap").InnerText)
                    ' NLap is turned into a date by the Day, Month and Year functions, so a
                    ' yyyy-MM-dd value becomes dd/MM/yyyy. An unreadable date throws and the whole
                    ' TTChung section is reported as invalid.
                    TuNgay = DateAndTime.Day(Ngay_HoaDon).ToString("00") & "/" & Month(Ngay_HoaDon).ToString("00") & "/" & Year(Ngay_HoaDon).ToString("0000")

                    ' TenNghiQuyet_GiamThue_HKD receives the dd/MM/yyyy text. It is called again
                    ' with the TTHDLQuan date when that section exists.
                    TenNghiQuyet_GiamThue_HKD(TuNgay)

                    View_HoaDon_2.NGAY_HOADON.Text = "Ngày " & DateAndTime.Day(Ngay_HoaDon).ToString("00") & " tháng " & Month(Ngay_HoaDon).ToString("00") & " năm " & Year(Ngay_HoaDon).ToString("0000")
                    ds_number &= "-NGAY:" & DateAndTime.Day(Ngay_HoaDon).ToString("00") & "/" & Month(Ngay_HoaDon).ToString("00") & "/" & Year(Ngay_HoaDon).ToString("0000")

                    Try
                        View_HoaDon_2.Txt_DV_TIENTE.Text = Trim(obj("DVTTe").InnerText)

                        'Ti gia
                        Tigia_VND = 0
                        ' Any DVTTe other than "VND" takes TGia as the rate. The dot becomes a
                        ' comma before Double.Parse, which reads the number in the current
                        ' culture. Txt_TyGia is written again in the TToan section with the FTien
                        ' in force at that point.
                        If View_HoaDon_2.Txt_DV_TIENTE.Text <> "VND" Then 'tigia
                            Try
                                Dim StigiaVND As String = Trim(obj("TGia").InnerText)
                                StigiaVND = Replace(StigiaVND, ".", ",")
                                Tigia_VND = Double.Parse(StigiaVND)
                                View_HoaDon_2.Txt_TyGia.Text = FormatNumber(Double.Parse(StigiaVND), FTien) & " VND/" & View_HoaDon_2.Txt_DV_TIENTE.Text
                            Catch ex As Exception
                            End Try
                        End If
                        'Hinh thuc thanh toan
                    Catch ex As Exception
                    End Try

                    ' Codes 1, 2, 3, 4 and 9 map to fixed labels, and any other text is shown as
                    ' given. A TTin entry keyed HTTToan later replaces this label.
                    Try
                        Dim HTTToan As String = Trim(obj("HTTToan").InnerText)
                        If Trim(HTTToan) = "1" Then
                            View_HoaDon_2.Txt_HT_THANHTOAN.Text = "Tiền mặt"
                        ElseIf Trim(HTTToan) = "2" Then
                            View_HoaDon_2.Txt_HT_THANHTOAN.Text = "Chuyển khoản"
                        ElseIf Trim(HTTToan) = "3" Then
                            View_HoaDon_2.Txt_HT_THANHTOAN.Text = "Tiền mặt/Chuyển khoản"
                        ElseIf Trim(HTTToan) = "4" Then
                            View_HoaDon_2.Txt_HT_THANHTOAN.Text = "Đối trừ công nợ"
                        ElseIf Trim(HTTToan) = "9" Then
                            View_HoaDon_2.Txt_HT_THANHTOAN.Text = "Khác"
                        Else
                            View_HoaDon_2.Txt_HT_THANHTOAN.Text = HTTToan
                        End If
                    Catch ex As Exception

                    End Try

                Next
            Catch ex As Exception
                MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", vbInformation, TieuDe_ElroRexPro)
                GoTo nhan
            End Try

            ' Only a KyHieu_Full_HD starting with "C" shows Txt_Ma_Hoadon. The label prefix
            ' appears even when MCCQT is missing or blank, and the code is appended only when it
            ' is present.
            If Microsoft.VisualBasic.Left(KyHieu_Full_HD, 1) = "C" Then
                View_HoaDon_2.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: " : View_HoaDon_2.Txt_Ma_Hoadon.Visible = True
                iValue = ""
                Try
                    ' MCCQT is looked up as a direct child of the document element, not inside
                    ' DLHDon.
                    eNameSpace = doc.DocumentElement("MCCQT")
                    iValue = eNameSpace.InnerText
                    If Trim(iValue) <> "" Then
                        View_HoaDon_2.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: " & iValue
                    End If
                Catch ex As Exception
                End Try
            End If

            'hoá đơn bị thay thế hoặc hủy
            Try
                ' GetElementsByTagName on the whole document finds HUY_HOADON78 at any depth. A
                ' non-blank LYDO_HUY crosses out the header with two diagonal lines and sets the
                ' watermark text. Which text is used depends on whether InStr finds the tested
                ' phrase in LYDO_HUY.
                nodelist = doc.GetElementsByTagName("HUY_HOADON78")
                For Each obj As Object In nodelist
                    iValue = Trim(obj("LYDO_HUY").InnerText)
                    If Trim(iValue) <> "" Then
                        View_HoaDon_2.Gach_Cheo1.Visible = True : View_HoaDon_2.Gach_Cheo2.Visible = True
                        ' Both diagonal lines take the height of GroupHeader2, so they span the
                        ' whole header band.
                        View_HoaDon_2.Gach_Cheo1.HeightF = View_HoaDon_2.GroupHeader2.HeightF
                        View_HoaDon_2.Gach_Cheo2.HeightF = View_HoaDon_2.GroupHeader2.HeightF
                        If InStr(iValue, "bị thay thế") <> 0 Then
                            View_HoaDon_2.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                        Else
                            View_HoaDon_2.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"
                        End If
                        View_HoaDon_2.Watermark.TextTransparency = 100
                        View_HoaDon_2.Watermark.Font = New System.Drawing.Font("TAHOMA", 36)
                        View_HoaDon_2.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(iValue)
                        View_HoaDon_2.Lbl_Title_ThayTheHD.Visible = True

                        ' Main_Hoadon gets Rib_XemBienBan shown, and Hien_BienBan is called with
                        ' 100. The TTHDLQuan section below calls it with 200.
                        Main_Hoadon.Rib_XemBienBan.Visible = True

                        Main_Hoadon.Hien_BienBan(100)
                    End If
                Next
            Catch ex As Exception

            End Try


            'Thong tin nhan hanh
            Try
                root = doc.DocumentElement("DLHDon")
                nodelist = root.GetElementsByTagName("NMua")
                For Each obj As Object In nodelist
                    Try
                        ' Each NMua field falls back to "" when it is missing. Only a failure
                        ' outside these inner blocks, such as DLHDon being absent, reaches this
                        ' section's invalid-invoice message.
                        View_HoaDon_2.TEN_NGUOIMUA.Text = Convert_XMLData_Text(Trim(obj("HVTNMHang").InnerText))
                    Catch ex As Exception
                        View_HoaDon_2.TEN_NGUOIMUA.Text = ""
                    End Try

                    Dim sTencty As String = "" : Dim len_ As Integer = 0
                    Try
                        sTencty = Convert_XMLData_Text(Trim(obj("Ten").InnerText))
                        len_ = Len(sTencty)
                        ' Names of 65 characters or more get a right padding of 4 (PaddingInfo
                        ' takes left, right, top, bottom). Shorter names keep the control's
                        ' padding.
                        If len_ >= 65 Then
                            View_HoaDon_2.TEN_KHACHHANG.Padding = New PaddingInfo(1, 4, 1, 1)
                        End If
                        View_HoaDon_2.TEN_KHACHHANG.Text = sTencty
                    Catch ex As Exception
                        View_HoaDon_2.TEN_KHACHHANG.Text = ""
                    End Try
                    MST_Mua = ""
                    Try
                        MST_Mua = Trim(obj("MST").InnerText)
                    Catch ex As Exception

                    End Try
                    View_HoaDon_2.MST_KHACHHANG.Text = MST_Mua

                    ' If the Ten text equals the HVTNMHang text, ignoring case, and MST is empty,
                    ' TEN_KHACHHANG is cleared. This keeps the same name from printing on two
                    ' lines.
                    If UCase(View_HoaDon_2.TEN_KHACHHANG.Text) = UCase(View_HoaDon_2.TEN_NGUOIMUA.Text) And View_HoaDon_2.MST_KHACHHANG.Text = "" Then View_HoaDon_2.TEN_KHACHHANG.Text = ""

                    ' The MSTMUA piece of the QR text may be empty.
                    ds_number &= "-MSTMUA:" & View_HoaDon_2.MST_KHACHHANG.Text

                    Try
                        sTencty = Convert_XMLData_Text(Trim(obj("DChi").InnerText))
                        len_ = Len(sTencty)
                        ' Addresses of 95 characters or more get a right padding of 10.
                        If len_ >= 95 Then
                            View_HoaDon_2.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 10, 1, 1)
                        End If
                        View_HoaDon_2.DIACHI_KHACHHANG.Text = sTencty
                    Catch ex As Exception
                        View_HoaDon_2.DIACHI_KHACHHANG.Text = ""
                    End Try


                    Try
                        View_HoaDon_2.TEL_KHACHHANG.Text = Trim(obj("SDThoai").InnerText)
                    Catch ex As Exception
                        View_HoaDon_2.TEL_KHACHHANG.Text = ""
                    End Try


                    ' Same rule as TEN_NH_CONGTY: the line is filled only when STKNHang and TNHang
                    ' are both present and the account is not blank.
                    Try
                        STK_KHACHHANG = Trim(obj("STKNHang").InnerText)

                        If Trim(STK_KHACHHANG) <> "" Then
                            View_HoaDon_2.TEN_NH_KHACHHANG.Text = STK_KHACHHANG & " - " & Convert_XMLData_Text(Trim(obj("TNHang").InnerText))
                        End If

                    Catch ex As Exception

                    End Try


                    ' A non-blank MDVQHNSach shows its label and value. Otherwise, or when it is
                    ' missing, TEN_NGUOIMUA widens up to XrLine5 and takes the space those
                    ' controls would use.
                    Try
                        MSDVQHS = Trim(obj("MDVQHNSach").InnerText)
                        If MSDVQHS <> "" Then
                            View_HoaDon_2.Txt_MDVQHNSach.Text = Trim(obj("MDVQHNSach").InnerText)
                            View_HoaDon_2.Txt_MDVQHNSach.Visible = True : View_HoaDon_2.Lbl_MDVQHNSach.Visible = True
                        Else 'Neu khong co ma quan he, tinh don vi ben duoi
                            View_HoaDon_2.TEN_NGUOIMUA.WidthF = View_HoaDon_2.XrLine5.LeftF - View_HoaDon_2.TEN_NGUOIMUA.LeftF
                        End If
                    Catch ex As Exception
                        View_HoaDon_2.TEN_NGUOIMUA.WidthF = View_HoaDon_2.XrLine5.LeftF - View_HoaDon_2.TEN_NGUOIMUA.LeftF
                    End Try


                    ' CCCDan is read first and SHChieu second, so when both are present Txt_CCCD
                    ' shows SHChieu. A blank or missing CCCDan sets TEN_NH_KHACHHANG to a fixed
                    ' width of 650.
                    Try
                        CCCD = Trim(obj("CCCDan").InnerText)

                        If Trim(CCCD) <> "" Then
                            View_HoaDon_2.Txt_CCCD.Text = Trim(obj("CCCDan").InnerText)
                            View_HoaDon_2.Lbl_CCCD.Visible = True : View_HoaDon_2.Txt_CCCD.Visible = True

                        Else
                            View_HoaDon_2.TEN_NH_KHACHHANG.WidthF = 650
                        End If
                    Catch ex As Exception
                        View_HoaDon_2.TEN_NH_KHACHHANG.WidthF = 650
                    End Try


                    Try
                        CCCD = Trim(obj("SHChieu").InnerText)

                        If Trim(CCCD) <> "" Then

                            View_HoaDon_2.Txt_CCCD.Text = Trim(obj("SHChieu").InnerText)
                            View_HoaDon_2.Lbl_CCCD.Visible = True : View_HoaDon_2.Txt_CCCD.Visible = True

                        End If
                    Catch ex As Exception
                    End Try

                    ' Whatever width was set above, a blank Txt_CCCD finally stretches
                    ' TEN_NH_KHACHHANG up to XrLine5.
                    If Trim(View_HoaDon_2.Txt_CCCD.Text) = "" Then View_HoaDon_2.TEN_NH_KHACHHANG.WidthF = View_HoaDon_2.XrLine5.LeftF - View_HoaDon_2.TEN_NH_KHACHHANG.LeftF
                Next
            Catch ex As Exception
                MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua.", vbInformation, TieuDe_ElroRexPro)
                GoTo nhan
            End Try

            'Hoa don lien quan
            Try
                root = doc.DocumentElement("DLHDon")
                nodelist = root.GetElementsByTagName("TTHDLQuan")
                For Each obj As Object In nodelist
                    ' TTHDLQuan is optional. Any missing child or unreadable date here ends the
                    ' section silently, and Lbl_Title_ThayTheHD then gets no title from it.
                    Ngay_HoaDon = Trim(obj("NLHDCLQuan").InnerText)

                    Ngay_HoaDon = DateAndTime.Day(Ngay_HoaDon).ToString("00") & "/" & Month(Ngay_HoaDon).ToString("00") & "/" & Year(Ngay_HoaDon).ToString("0000")

                    TenNghiQuyet_GiamThue_HKD(Ngay_HoaDon)

                    Dim Sohieudieuchinh As String = ""

                    ' The related number follows the same eight-digit padding rule as the invoice
                    ' number.
                    If KhongHien_So_0000 = False Then
                        Sohieudieuchinh = Val(Trim(obj("SHDCLQuan").InnerText)).ToString("00000000")
                    Else
                        Sohieudieuchinh = Val(Trim(obj("SHDCLQuan").InnerText))
                    End If


                    ' A TCHDon of 2 sets Is_DieuChinhHD to 2 and picks the first title text, while
                    ' any other number sets 1 and picks the second. Is_DieuChinhHD = 2 later makes
                    ' zero amounts in the 5%, 8% and 10% rows print as "0" instead of blank. A
                    ' non-numeric TCHDon throws and skips the section.
                    If CDbl(Trim(obj("TCHDon").InnerText)) = 2 Then
                        Is_DieuChinhHD = 2
                        View_HoaDon_2.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " & Trim(obj("KHMSHDCLQuan").InnerText) _
                                                                          & ", ký hiệu " & Trim(obj("KHHDCLQuan").InnerText) _
                                                                          & ", số hóa đơn " & Sohieudieuchinh _
                                                                          & ", ngày " & Ngay_HoaDon & "")
                    Else
                        Is_DieuChinhHD = 1
                        View_HoaDon_2.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " & Trim(obj("KHMSHDCLQuan").InnerText) _
                                                                         & ", ký hiệu " & Trim(obj("KHHDCLQuan").InnerText) _
                                                                         & ", số hóa đơn " & Sohieudieuchinh _
                                                                         & ", ngày " & Ngay_HoaDon & "")
                    End If

                    View_HoaDon_2.Lbl_Title_ThayTheHD.Visible = True

                    ' Is_DieuChinhHD is always 1 or 2 here. So for each TTHDLQuan element,
                    ' Rib_XemBienBan is shown and Hien_BienBan(200) is called.
                    If Is_DieuChinhHD >= 1 Then

                        Main_Hoadon.Rib_XemBienBan.Visible = True
                        Main_Hoadon.Hien_BienBan(200)
                    End If

                Next
            Catch ex As Exception

            End Try

            ' The image files live under Rep_Form\SO_BAOCAO_DIENTU, then the MST_CONGTY text,
            ' HOADON_DIENTU, Mau_Full_HD and the symbol. A "/" in the symbol becomes "_" so the
            ' symbol stays one folder name; for example "A/B" gives the folder "A_B".
            LogoPath = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_2.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"
            Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_2.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"
            Dim Tai_anh As Boolean = False
            Dim ThuMuc_HoaDon As String = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\"
            ' AndAlso skips the second check when the first one fails. The result gates folder
            ' creation, both downloads and loading either image from disk.
            Dim Duongdan_HopLe As Boolean = Nam_Trong_ThuMuc(LogoPath, ThuMuc_HoaDon) AndAlso Nam_Trong_ThuMuc(Water_Mark, ThuMuc_HoaDon)

            If Duongdan_HopLe Then Create_Dir(LogoPath)

            ' These form-level values are cleared on every call, so an invoice without TTin
            ' entries does not reuse the logo, watermark, path or QR bank data of an earlier call.
            Path_FTP_Online = "" : LogoPath_Online = "" : WATER_MARK_Online = ""
            BankCode = "" : AccountNumber = "" : AccountName = "" : BankName = ""
            Try
                root = doc.DocumentElement("DLHDon")
                nodelist = root.GetElementsByTagName("TTin")
                ' Each TTin carries a key in TTruong and a value in DLieu, and a key that appears
                ' twice keeps its last value. Most key tests sit in their own Try, so a missing
                ' DLieu skips only that key. The LOGO, WATER_MARK and PATH tests have no Try of
                ' their own. A TTin without TTruong, or one of these keys without DLieu, therefore
                ' ends the whole loop and reaches the Catch that clears the watermark image.
                For Each obj As Object In nodelist

                    iValue = Trim(obj("TTruong").InnerText)

                    If Trim(iValue) = "LOGO" Then
                        LogoPath_Online = Convert_XMLData_Text(Trim(obj("DLieu").InnerText))
                        If Trim(LogoPath_Online) <> "" Then
                            LogoPath_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                            If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then

                                LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                            End If

                        End If
                    End If



                    iValue = Trim(obj("TTruong").InnerText)
                    ' Same decoding and prefix rule as LOGO, applied to the watermark image path.
                    If Trim(iValue) = "WATER_MARK" Then

                        WATER_MARK_Online = Convert_XMLData_Text(Trim(obj("DLieu").InnerText))
                        If Trim(WATER_MARK_Online) <> "" Then
                            WATER_MARK_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                            If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then

                                WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                            End If

                        End If
                    End If

                    iValue = Trim(obj("TTruong").InnerText)
                    ' Same decoding and prefix rule. Path_FTP_Online is only stored here and is
                    ' not read again in this method.
                    If Trim(iValue) = "PATH" Then
                        Path_FTP_Online = Convert_XMLData_Text(Trim(obj("DLieu").InnerText))
                        If Trim(Path_FTP_Online) <> "" Then
                            Path_FTP_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                            If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then

                                Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                            End If

                        End If
                    End If

                    Try
                        iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "FONT_KOREA" Then
                            Font_KOREA = Trim(obj("DLieu").InnerText)
                            ' A Val of 1 switches XrTab_TenHangHoa to Arial Unicode MS at size 10.
                            ' Any other value keeps the report's font.
                            If Val(Font_KOREA) = 1 Then View_HoaDon_2.XrTab_TenHangHoa.Font = New System.Drawing.Font("Arial Unicode MS", 10)
                        End If
                    Catch ex As Exception

                    End Try

                    Try : iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "MA_TRA_CUU" Then
                            View_HoaDon_2.Txt_Ma_TraCuu.Text = Trim(obj("DLieu").InnerText)
                            View_HoaDon_2.Lbl_TraCuu.Visible = True : View_HoaDon_2.Txt_Ma_TraCuu.Visible = True
                        End If
                    Catch ex As Exception

                    End Try

                    Try : iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "MA_QRCODE" Then
                            ' Only the presence of this key matters; DLieu is not read. iQRCode
                            ' later chooses between showing the barcode and widening the NBan
                            ' fields.
                            iQRCode = True
                        End If
                    Catch ex As Exception

                    End Try

                    Try
                        iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "TK_QRCODE" Then
                            ' The four QR bank values are reset at the start of this section and
                            ' only stored here. This method does not read them again.
                            AccountNumber = Trim(obj("DLieu").InnerText)
                        End If
                    Catch ex As Exception
                    End Try
                    Try
                        iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "NH_QRCODE" Then
                            BankCode = Trim(obj("DLieu").InnerText)
                        End If
                    Catch ex As Exception
                    End Try
                    Try
                        iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "NH_NAME_QRCODE" Then
                            BankName = Trim(obj("DLieu").InnerText)
                        End If
                    Catch ex As Exception
                    End Try
                    Try
                        iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "TEN_TK_QRCODE" Then
                            AccountName = Trim(obj("DLieu").InnerText)
                        End If
                    Catch ex As Exception
                    End Try

                    Try : iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "GIAM_VAT" Then
                            ' Giam_Vat_Uudai is appended to the 5%, 8% and 10% row labels in the
                            ' LTSuat section. This method sets it only when the key appears and
                            ' never clears it.
                            Giam_Vat_Uudai = " x 70%"
                        End If
                    Catch ex As Exception

                    End Try

                    Try : iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "BO_DONGTRANG" Then
                            ' A non-zero BO_DONGTRANG turns off the blank filler rows added after
                            ' the HHDVu rows.
                            BO_DONGTRANG = Val(Trim(obj("DLieu").InnerText))
                        End If
                    Catch ex As Exception

                    End Try

                    Try
                        iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "TIEN_TINHCHAT2" Then
                            ' TIEN_TINHCHAT2 = 1 lets an HHDVu row with TChat "2" show a zero DGia
                            ' or ThTien as a formatted number instead of a blank cell.
                            TIEN_TINHCHAT2 = Val(Trim(obj("DLieu").InnerText))
                        End If
                    Catch ex As Exception

                    End Try

                    Try
                        iValue = Trim(obj("TTruong").InnerText)

                        If Trim(iValue) = "TIEN_TINHCHAT2" Then
                            TIEN_TINHCHAT2 = Val(Trim(obj("DLieu").InnerText))
                        End If
                    Catch ex As Exception

                    End Try


                    Try : iValue = Trim(obj("TTruong").InnerText)

                        If Trim(iValue) = "GIOKY" Then
                            ' GIOKY = 0 keeps the time in each signature date shown below. Any
                            ' other value prints the date alone.
                            GIOKY = Val(Trim(obj("DLieu").InnerText))

                        End If
                    Catch ex As Exception

                    End Try


                    ' FGia, FLuong and FTien are the decimal-place counts passed to FormatNumber
                    ' for DGia, SLuong and money amounts. They are set here, before LTSuat, TToan
                    ' and HHDVu use them.
                    Try : iValue = Trim(obj("TTruong").InnerText)

                        If Trim(iValue) = "FGIA" Then
                            FGia = Trim(obj("DLieu").InnerText)
                        End If

                        iValue = Trim(obj("TTruong").InnerText)

                        If Trim(iValue) = "FLUONG" Then
                            FLuong = Trim(obj("DLieu").InnerText)
                        End If

                        iValue = Trim(obj("TTruong").InnerText)

                        If Trim(iValue) = "FTIEN" Then
                            FTien = Trim(obj("DLieu").InnerText)
                        End If
                    Catch ex As Exception

                    End Try


                    'Thong tin hoa don
                    Try : iValue = Trim(obj("TTruong").InnerText)
                        ' These keys override labels already filled from TTChung, NBan and NMua,
                        ' because this loop runs after those sections.
                        If Trim(iValue) = "DVTTe" Then
                            View_HoaDon_2.Txt_DV_TIENTE.Text = Trim(obj("DLieu").InnerText)
                        End If
                    Catch ex As Exception

                    End Try
                    Try : iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "HTTToan" Then
                            View_HoaDon_2.Txt_HT_THANHTOAN.Text = Trim(obj("DLieu").InnerText)
                        End If
                    Catch ex As Exception

                    End Try
                    Try : iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "NBan_STKNHang" Then
                            View_HoaDon_2.TEN_NH_CONGTY.Text = Trim(obj("DLieu").InnerText)
                        End If
                    Catch ex As Exception

                    End Try
                    Try : iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "NMua_STKNHang" Then
                            View_HoaDon_2.TEN_NH_KHACHHANG.Text = Trim(obj("DLieu").InnerText)
                        End If
                    Catch ex As Exception

                    End Try

                    Try
                        iValue = Trim(obj("TTruong").InnerText)

                        ' iTen_NguoiBan serves here only as a holder for the NMua_DChi text.
                        If Trim(iValue) = "NMua_DChi" Then
                            iTen_NguoiBan = Convert_XMLData_Text(Trim(obj("DLieu").InnerText))
                            ' Texts of 100 to 104 characters also get extra right padding. Any
                            ' length replaces the NMua DChi address with this value.
                            If Len(iTen_NguoiBan) >= 100 And Len(iTen_NguoiBan) <= 104 Then
                                View_HoaDon_2.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 10, 1, 1)
                            End If
                            View_HoaDon_2.DIACHI_KHACHHANG.Text = iTen_NguoiBan

                        End If
                    Catch ex As Exception

                    End Try


                    Try : iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "CHIETKHAU_TINHCHAT3" Then

                            ' The value is read with Val. A value of 0, or no entry at all (-1),
                            ' lets TTCKTMai be shown; any positive value keeps it hidden.
                            TinhchatChietkhau = Val(Trim(obj("DLieu").InnerText))
                        End If
                    Catch ex As Exception

                    End Try

                    Try : iValue = Trim(obj("TTruong").InnerText)
                        If Trim(iValue) = "SOTK_NGANHANG_2" Then
                            ' SOTK_NGANHANG_2 fills TEN_NH_CONGTY when that line is still blank.
                            ' Otherwise it is appended on a new line, with Multiline turned on.
                            If Trim(View_HoaDon_2.TEN_NH_CONGTY.Text) = "" Then
                                View_HoaDon_2.TEN_NH_CONGTY.Text = Trim(obj("DLieu").InnerText)

                            Else

                                View_HoaDon_2.TEN_NH_CONGTY.Multiline = True
                                View_HoaDon_2.TEN_NH_CONGTY.Text = View_HoaDon_2.TEN_NH_CONGTY.Text & vbCrLf & Trim(obj("DLieu").InnerText)
                            End If
                        End If
                    Catch ex As Exception

                    End Try
                    Try : iValue = Trim(obj("TTruong").InnerText)

                        If Trim(iValue) = "TENNGUOI_MUABAN" Then

                            ' Only the value "1" replaces the two title labels; anything else
                            ' keeps the report's titles.
                            If Trim(obj("DLieu").InnerText) = "1" Then

                                View_HoaDon_2.Lbl_Title_NguoiBan.Text = "ĐƠN VỊ BÁN HÀNG"

                                View_HoaDon_2.Lbl_NguoiMua.Text = "ĐƠN VỊ MUA HÀNG"
                            End If
                        End If
                    Catch ex As Exception

                    End Try

                Next

                ' Downloads only when both paths passed the folder check, no cached file exists,
                ' the XML names a logo on the configured FTP server and an FTP login is set. It makes up to five attempts and
                ' stops at the first success. DoEvents lets the wait cursor appear before the
                ' download calls.
                If Duongdan_HopLe AndAlso Dir(LogoPath, FileAttribute.Normal) = "" And Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And LogoPath_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                    Me.Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    Try

                        For i As Integer = 1 To 5
                            Tai_anh = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                            If Tai_anh Then
                                Exit For
                            End If
                        Next
                        Tai_anh = False
                    Catch ex As Exception
                    End Try
                    Me.Cursor = Cursors.Default
                End If
                ' The logo stays hidden unless the XML names one and the file exists in the
                ' folder. When a logo is named but no file exists after the download attempts, a
                ' message is shown.
                View_HoaDon_2.Img_Logo.Visible = False
                Try
                    If Trim(LogoPath_Online) <> "" Then
                        If Duongdan_HopLe AndAlso Dir(LogoPath, FileAttribute.Normal) <> "" Then
                            ' Image.FromFile keeps the file open for as long as the image is in
                            ' use.
                            View_HoaDon_2.Img_Logo.Image = Image.FromFile(LogoPath)
                            View_HoaDon_2.Img_Logo.Visible = True

                        Else
                            MsgBox("Hóa đơn điện tử không tải được Logo.", vbInformation, TieuDe_ElroRexPro)
                        End If
                    End If
                Catch ex As Exception

                End Try

                'Them xu ly lay thong tin hoa van nen
                If Duongdan_HopLe AndAlso Dir(Water_Mark, FileAttribute.Normal) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                    Me.Cursor = Cursors.WaitCursor
                    Application.DoEvents()
                    Try

                        For i As Integer = 1 To 5
                            Tai_anh = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)

                            If Tai_anh Then
                                Exit For
                            End If
                        Next
                    Catch ex As Exception
                    End Try
                    Me.Cursor = Cursors.Default
                End If
                If Trim(WATER_MARK_Online) <> "" Then
                    ' When the watermark file exists, it is stored in File_Anh_Nen and drawn
                    ' zoomed across the page with no transparency. Without a WATER_MARK entry, any
                    ' image left from before is removed.
                    If Duongdan_HopLe AndAlso Dir(Water_Mark, FileAttribute.Normal) <> "" Then
                        File_Anh_Nen = Water_Mark
                        View_HoaDon_2.Watermark.Image = Image.FromFile(Water_Mark)
                        View_HoaDon_2.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                        View_HoaDon_2.Watermark.ImageTransparency = 0
                    Else
                        MsgBox("Hóa đơn điện tử không tải được hoa văn nền.", vbInformation, TieuDe_ElroRexPro)
                    End If
                Else
                    View_HoaDon_2.Watermark.Image = Nothing
                End If


            Catch ex As Exception
                ' Any failure in the TTin section lands here, including LOGO, WATER_MARK or PATH
                ' without DLieu. The loop ends early and the watermark image is dropped, but the
                ' invoice still renders.
                View_HoaDon_2.Watermark.Image = Nothing
            End Try

            'Khai bao bien
            Dim GtriGiam_HangKM As Integer = 0

            ' Each O_ flag becomes 1 when LTSuat holds the matching TSuat, and a flag still at 0
            ' hides its row in XrTable_TongTien. O_So_PhanTu counts the matched LTSuat entries and
            ' later reduces the number of filler rows.
            Dim O_KO_CO_VAT As Integer = 0 ' 1. Hàng hoá, dịch vụ không chịu thuế GTGT
            Dim O_VAT0 As Integer = 0 ' 2. Hàng hoá, dịch vụ chịu thuế GTGT 0%
            Dim O_VAT5 As Integer = 0 ' 3. Hàng hoá, dịch vụ chịu thuế GTGT 5%
            Dim O_VAT10 As Integer = 0 ' 4. Hàng hoá, dịch vụ chịu thuế GTGT 10%
            Dim O_VAT_KKKNT As Integer = 0
            Dim O_VAT8 As Integer = 0
            Dim O_So_PhanTu As Integer = 0 'Dem so phan tu trong cac table 40A, 40B,40C,40D
            Try
                root = doc.DocumentElement("DLHDon")
                nodelist = root.GetElementsByTagName("LTSuat")
                For Each obj As Object In nodelist
                    ' TSuat is compared as exact text after trimming, against "KCT", "KKKNT",
                    ' "0%", "5%", "10%" and "8%". Any other rate, such as a KHAC: value, matches
                    ' no branch and is not counted.
                    iValue = Trim(obj("TSuat").InnerText)
                    If Trim(iValue) = "KCT" Then  '1. "
                        iValue = Trim(obj("ThTien").InnerText)
                        iValue = Replace(iValue, ".", ",")
                        ' The zero test compares text, so only an exact "0" is skipped. A value
                        ' like "0.00" would be parsed and printed as a formatted zero.
                        If iValue <> "0" Then
                            View_HoaDon_2.Txt_Tong_Tien_KCT.Text = FormatNumber(Double.Parse(iValue), FTien)
                            View_HoaDon_2.Txt_Tong_Tien_Sau_KCT.Text = FormatNumber(Double.Parse(iValue), FTien)
                        End If
                        iValue = Trim(obj("TThue").InnerText)
                        iValue = Replace(iValue, ".", ",")
                        If iValue <> "0" Then
                            View_HoaDon_2.Txt_Tong_VAT_KCT.Text = FormatNumber(Double.Parse(iValue), FTien)
                            View_HoaDon_2.Txt_Tong_Tien_Sau_KCT.Text = FormatNumber(Double.Parse(iValue), FTien)
                        End If
                        O_KO_CO_VAT = 1
                        O_So_PhanTu += 1
                    End If

                    iValue = Trim(obj("TSuat").InnerText)  '1. "
                    If Trim(iValue) = "KKKNT" Then
                        iValue = Trim(obj("ThTien").InnerText)
                        iValue = Replace(iValue, ".", ",")
                        If iValue <> "0" Then
                            View_HoaDon_2.Txt_Tong_Truoc_VAT_KKKNT.Text = FormatNumber(Double.Parse(iValue), FTien)
                            View_HoaDon_2.Txt_Tong_Sau_VAT_KKKNT.Text = FormatNumber(Double.Parse(iValue), FTien)
                        End If
                        iValue = Trim(obj("TThue").InnerText)
                        iValue = Replace(iValue, ".", ",")
                        If iValue <> "0" Then
                            View_HoaDon_2.Txt_Tong_VAT_KKKNT.Text = FormatNumber(Double.Parse(iValue), FTien)
                            View_HoaDon_2.Txt_Tong_Sau_VAT_KKKNT.Text = FormatNumber(Double.Parse(iValue), FTien)
                        End If
                        O_VAT_KKKNT = 1
                        O_So_PhanTu += 1
                    End If

                    iValue = Trim(obj("TSuat").InnerText) '"2. 0%"
                    If Trim(iValue) = "0%" Then
                        iValue = Trim(obj("ThTien").InnerText)
                        iValue = Replace(iValue, ".", ",")
                        If iValue <> "0" Then
                            View_HoaDon_2.Txt_Tong_Truoc_VAT0.Text = FormatNumber(Double.Parse(iValue), FTien)
                            View_HoaDon_2.Txt_Tong_Sau_VAT0.Text = FormatNumber(Double.Parse(iValue), FTien)
                            View_HoaDon_2.Txt_Tong_VAT0.Text = "0"
                        End If

                        O_So_PhanTu += 1
                        O_VAT0 = 1
                    End If

                    iValue = Trim(obj("TSuat").InnerText) '"3. 5%"
                    ' For each of these rate groups the after-VAT cell holds ThTien plus TThue;
                    ' ThTien "1000000" and TThue "50000" give 1050000 before FTien formatting.
                    ' When both are zero, the cells stay blank, or show "0" when Is_DieuChinhHD is
                    ' 2.
                    If Trim(iValue) = "5%" Then
                        iValue = Trim(obj("ThTien").InnerText)
                        iValue = Replace(iValue, ".", ",")
                        Dim Total_tienVAT As Double = 0
                        If iValue <> "0" Then
                            Total_tienVAT = Double.Parse(iValue)
                            View_HoaDon_2.Txt_Tong_Truoc_VAT5.Text = FormatNumber(Double.Parse(iValue), FTien)
                        Else
                            If Is_DieuChinhHD = 2 Then View_HoaDon_2.Txt_Tong_Truoc_VAT5.Text = "0"
                        End If
                        iValue = Trim(obj("TThue").InnerText)

                        iValue = Replace(iValue, ".", ",")

                        If iValue <> "0" Then

                            Total_tienVAT = Total_tienVAT + Double.Parse(iValue)
                            View_HoaDon_2.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(iValue), FTien)
                        Else
                            If Is_DieuChinhHD = 2 Then View_HoaDon_2.Txt_Tong_VAT5.Text = "0"
                        End If
                        ' In a single-line If, the Else part is itself an If, so "0" is written
                        ' only when the sum is zero and Is_DieuChinhHD is 2.
                        If Total_tienVAT <> 0 Then View_HoaDon_2.Txt_Tong_Sau_VAT5.Text = FormatNumber(Total_tienVAT, FTien) Else If Is_DieuChinhHD = 2 Then View_HoaDon_2.Txt_Tong_Sau_VAT5.Text = "0"

                        If Trim(Giam_Vat_Uudai) <> "" Then View_HoaDon_2.Lbl_Tong_VAT5.Text &= Giam_Vat_Uudai

                        O_So_PhanTu += 1
                        O_VAT5 = 1
                    End If

                    iValue = Trim(obj("TSuat").InnerText) '"4. 10%"
                    If Trim(iValue) = "10%" Then
                        iValue = Trim(obj("ThTien").InnerText)
                        iValue = Replace(iValue, ".", ",")
                        Dim Total_tienVAT As Double = 0
                        If iValue <> "0" Then
                            Total_tienVAT = Double.Parse(iValue)
                            View_HoaDon_2.Txt_Tong_Truoc_VAT10.Text = FormatNumber(Double.Parse(iValue), FTien)
                        Else
                            If Is_DieuChinhHD = 2 Then View_HoaDon_2.Txt_Tong_Truoc_VAT10.Text = "0"
                        End If
                        iValue = Trim(obj("TThue").InnerText)
                        iValue = Replace(iValue, ".", ",")
                        If iValue <> "0" Then
                            Total_tienVAT = Total_tienVAT + Double.Parse(iValue)
                            View_HoaDon_2.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(iValue), FTien)
                        Else
                            If Is_DieuChinhHD = 2 Then View_HoaDon_2.Txt_Tong_VAT10.Text = "0"
                        End If

                        If Total_tienVAT <> 0 Then View_HoaDon_2.Txt_Tong_Sau_VAT10.Text = FormatNumber(Total_tienVAT, FTien) Else If Is_DieuChinhHD = 2 Then View_HoaDon_2.Txt_Tong_Sau_VAT10.Text = "0"

                        If Trim(Giam_Vat_Uudai) <> "" Then View_HoaDon_2.Lbl_Tong_VAT10.Text &= Giam_Vat_Uudai

                        O_VAT10 = 1 '3. VAT 10%
                        O_So_PhanTu += 1
                    End If

                    iValue = Trim(obj("TSuat").InnerText) '"4. VAT-8%"
                    If Trim(iValue) = "8%" Then
                        iValue = Trim(obj("ThTien").InnerText)
                        iValue = Replace(iValue, ".", ",")
                        Dim Total_tienVAT As Double = 0
                        If iValue <> "0" Then
                            Total_tienVAT = Double.Parse(iValue)
                            View_HoaDon_2.Txt_Tong_Truoc_VAT8.Text = FormatNumber(Double.Parse(iValue), FTien)
                        Else
                            If Is_DieuChinhHD = 2 Then View_HoaDon_2.Txt_Tong_Truoc_VAT8.Text = "0"
                        End If
                        iValue = Trim(obj("TThue").InnerText)
                        iValue = Replace(iValue, ".", ",")
                        If iValue <> "0" Then
                            Total_tienVAT = Total_tienVAT + Double.Parse(iValue)
                            View_HoaDon_2.Txt_Tong_VAT8.Text = FormatNumber(Double.Parse(iValue), FTien)
                        Else
                            If Is_DieuChinhHD = 2 Then View_HoaDon_2.Txt_Tong_VAT8.Text = "0"
                        End If

                        If Total_tienVAT <> 0 Then View_HoaDon_2.Txt_Tong_Sau_VAT_8.Text = FormatNumber(Total_tienVAT, FTien) Else If Is_DieuChinhHD = 2 Then View_HoaDon_2.Txt_Tong_Sau_VAT_8.Text = "0"

                        If Trim(Giam_Vat_Uudai) <> "" Then View_HoaDon_2.Lbl_Tong_VAT8.Text &= Giam_Vat_Uudai

                        O_So_PhanTu += 1
                        O_VAT8 = 1 '3. VAT 8%
                        ' Unlike the other groups, a present 8% group also adds 24.
                        ' GtriGiam_HangKM is only tested for being above 0, so an 8% group alone
                        ' is enough to move XrTable_TienBangChu.
                        GtriGiam_HangKM = GtriGiam_HangKM + 24
                    End If

                Next
            Catch ex As Exception

            End Try

            ' Each absent group hides its row and adds 24 to GtriGiam_HangKM. For example, an
            ' invoice whose only group is 10% hides five rows and reaches 120.
            If O_KO_CO_VAT = 0 Then
                View_HoaDon_2.XrRow_TienKhongVAT.Visible = False
                GtriGiam_HangKM = GtriGiam_HangKM + 24
            End If
            If O_VAT0 = 0 Then
                View_HoaDon_2.XrRow_VAT0.Visible = False
                GtriGiam_HangKM = GtriGiam_HangKM + 24

            End If
            If O_VAT5 = 0 Then
                View_HoaDon_2.XrRow_VAT5.Visible = False
                GtriGiam_HangKM = GtriGiam_HangKM + 24

            End If
            If O_VAT10 = 0 Then
                View_HoaDon_2.XrRow_VAT10.Visible = False
                GtriGiam_HangKM = GtriGiam_HangKM + 24

            End If
            If O_VAT_KKKNT = 0 Then
                View_HoaDon_2.XrRow_VAT_KKKNT.Visible = False
                GtriGiam_HangKM = GtriGiam_HangKM + 24

            End If
            Try

                If O_VAT8 = 0 Then
                    View_HoaDon_2.XrRow_VAT8.Visible = False
                    GtriGiam_HangKM = GtriGiam_HangKM + 24

                End If
            Catch ex As Exception

            End Try


            'Thong tin tong tien
            'Tinh tong thanh tien truoc va sau chiet khau
            Try
                root = doc.DocumentElement("DLHDon")
                nodelist = root.GetElementsByTagName("TToan")
                For Each obj As Object In nodelist


                    ' TgTCThue and TgTThue are read only when Mau_Full_HD is "1". Otherwise
                    ' Txt_Tong_TienHang and Txt_Tong_VAT keep the report's own text.
                    If Mau_Full_HD = "1" Then
                        Try
                            iValue = Trim(obj("TgTCThue").InnerText)
                            iValue = Replace(iValue, ".", ",")
                            If iValue <> "0" Then
                                Tong_ThanhTien_Truoc_CK = Double.Parse(iValue)
                                View_HoaDon_2.Txt_Tong_TienHang.Text = FormatNumber(Double.Parse(iValue), FTien)
                            End If


                            iValue = Trim(obj("TgTThue").InnerText)
                            iValue = Replace(iValue, ".", ",")
                            If iValue <> "0" Then
                                View_HoaDon_2.Txt_Tong_VAT.Text = FormatNumber(Double.Parse(iValue), FTien)

                            Else
                                View_HoaDon_2.Txt_Tong_VAT.Text = "0"
                            End If
                        Catch ex As Exception

                        End Try
                    End If


                    ' TgTTTBSo has no inner Try. A missing total ends the TToan section, which
                    ' skips the TgTTTBChu text, the VND conversion and TTCKTMai.
                    iValue = Trim(obj("TgTTTBSo").InnerText)
                    iValue = Replace(iValue, ".", ",")
                    If iValue <> "0" Then
                        View_HoaDon_2.Txt_Tong_Cong_TT.Text = FormatNumber(Double.Parse(iValue), FTien)
                    Else
                        View_HoaDon_2.Txt_Tong_Cong_TT.Text = "0"
                    End If

                    ' With a rate set, a whole-number rate prints with no decimals, and Txt_Quydoi
                    ' shows the total times the rate at 0 decimals; a total of 100.5 at 23000
                    ' gives 2311500. Without a rate, XrRow_QuyDoi is hidden and
                    ' XrTable_TienBangChu shrinks by 45.
                    If Tigia_VND <> 0 Then
                        If iValue <> "0" Then  'VND
                            View_HoaDon_2.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), FTien) & " VND/" & View_HoaDon_2.Txt_DV_TIENTE.Text
                            Try
                                If Tigia_VND = Round(Tigia_VND, 0) Then
                                    View_HoaDon_2.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), 0) & " VND/" & View_HoaDon_2.Txt_DV_TIENTE.Text
                                End If
                            Catch ex As Exception

                            End Try

                            View_HoaDon_2.Txt_Quydoi.Text = FormatNumber(Double.Parse(iValue) * Tigia_VND, 0) & " VND"
                        Else
                            View_HoaDon_2.Txt_Quydoi.Text = ""
                        End If
                        View_HoaDon_2.XrRow_QuyDoi.Visible = True
                    Else

                        View_HoaDon_2.XrTable_TienBangChu.HeightF -= 45

                        View_HoaDon_2.XrRow_QuyDoi.Visible = False
                    End If

                    View_HoaDon_2.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(obj("TgTTTBChu").InnerText))
                    ' A total of "0" with no TgTTTBChu text gets a fixed text instead of an empty
                    ' line.
                    If View_HoaDon_2.Txt_Tong_Cong_TT.Text = "0" And Trim(View_HoaDon_2.ThanhTien_Text.Text) = "" Then View_HoaDon_2.ThanhTien_Text.Text = "Không đồng."
                    Try
                        iValue = Trim(obj("TTCKTMai").InnerText)
                        ' This test uses the raw text, before the dot is replaced, so only an
                        ' exact "0" counts as no amount. Both cells show the same amount, and
                        ' Tien_DC_KhuyenMai keeps XrRow_TienGiamGia visible.
                        If iValue <> "0" And TinhchatChietkhau <= 0 Then
                            iValue = Replace(iValue, ".", ",")
                            Tien_DC_GiamGia = Double.Parse(iValue)
                            If TinhchatChietkhau <= 0 Then
                                View_HoaDon_2.Txt_Tien_GiamGia.Text = FormatNumber(Double.Parse(iValue), FTien)
                                View_HoaDon_2.Txt_Tien_GiamGia_Truoc.Text = FormatNumber(Double.Parse(iValue), FTien)
                                Tien_DC_KhuyenMai = 1
                            End If


                        End If

                    Catch ex As Exception

                    End Try
                Next
            Catch ex As Exception

            End Try

            ' For Mau_Full_HD "1", the QR text gains the displayed TgTCThue and TgTThue totals.
            ' Every invoice then appends the displayed TgTTTBSo total.
            If Mau_Full_HD = "1" Then ds_number &= "-TIENHANG:" & IIf(View_HoaDon_2.Txt_Tong_TienHang.Text <> "\", View_HoaDon_2.Txt_Tong_TienHang.Text, "") & "-VAT:" & IIf(View_HoaDon_2.Txt_Tong_VAT.Text <> "\", View_HoaDon_2.Txt_Tong_VAT.Text, "")

            ds_number &= "-THANHTOAN:" & IIf(View_HoaDon_2.Txt_Tong_Cong_TT.Text <> "\", View_HoaDon_2.Txt_Tong_Cong_TT.Text, "")

            ' Without a MA_QRCODE entry, the barcode is hidden and the NBan fields widen up to
            ' XrLine5, starting from the left edge of the matching NMua fields. With the entry,
            ' the barcode carries ds_number.
            If iQRCode = False Then
                View_HoaDon_2.TEN_CONGTY.WidthF = View_HoaDon_2.XrLine5.LeftF - View_HoaDon_2.TEN_KHACHHANG.LeftF
                View_HoaDon_2.DIACHI_CONGTY.WidthF = View_HoaDon_2.XrLine5.LeftF - View_HoaDon_2.DIACHI_KHACHHANG.LeftF
                View_HoaDon_2.TEL_CONGTY.WidthF = View_HoaDon_2.XrLine5.LeftF - View_HoaDon_2.TEL_KHACHHANG.LeftF
                View_HoaDon_2.TEN_NH_CONGTY.WidthF = View_HoaDon_2.XrLine5.LeftF - View_HoaDon_2.TEN_NH_KHACHHANG.LeftF
            Else
                View_HoaDon_2.XrBarCode1.Text = ds_number
            End If

            View_HoaDon_2.XrBarCode1.Visible = iQRCode

            ' XrRow_TienGiamGia is shown only when a TTCKTMai amount was set and Mau_Full_HD is
            ' not "2".
            If Tien_DC_KhuyenMai = 0 Or Mau_Full_HD = "2" Then
                View_HoaDon_2.XrRow_TienGiamGia.Visible = False
                GtriGiam_HangKM = GtriGiam_HangKM + 24

            End If
            'Tinh vi tri cua tong cong voi VAT de tu dong giam chieu dai
            If Val(GtriGiam_HangKM) > 0 Then
                ' When a row was hidden or an 8% group exists, XrTable_TienBangChu moves directly
                ' under XrTable_TongTien and GroupFooter1 shrinks to fit both tables. When
                ' Lbl_Title_ThayTheHD is blank, the footer also drops that label's height.
                View_HoaDon_2.XrTable_TienBangChu.TopF = View_HoaDon_2.XrTable_TongTien.TopF + View_HoaDon_2.XrTable_TongTien.HeightF
                If Trim(View_HoaDon_2.Lbl_Title_ThayTheHD.Text) <> "" Then
                    View_HoaDon_2.GroupFooter1.HeightF = View_HoaDon_2.XrTable_TongTien.HeightF + View_HoaDon_2.XrTable_TienBangChu.HeightF
                Else
                    View_HoaDon_2.GroupFooter1.HeightF = View_HoaDon_2.XrTable_TongTien.HeightF + View_HoaDon_2.XrTable_TienBangChu.HeightF - View_HoaDon_2.Lbl_Title_ThayTheHD.HeightF
                End If

            End If

            'Chu ki cua cong ty phat hanh hoa don
            View_HoaDon_2.Txt_Sign_CQT.Text = ""
            ' Without Is_ChuKySo_HopLe, no DSCKS data is read and the signature controls keep the
            ' report's own visibility. With it, each box starts hidden and appears only once its
            ' SignatureProperty has been read.
            Dim Thoi_diem_ky As String = ""
            If Is_ChuKySo_HopLe Then
                View_HoaDon_2.Txt_Sign.Visible = False : View_HoaDon_2.Img_Sign.Visible = False
                View_HoaDon_2.Txt_Sign_KH.Visible = False : View_HoaDon_2.Img_Sign_KH.Visible = False


                ' The two indexers are direct-child lookups. A missing DSCKS or NBan gives
                ' Nothing, and the Catch skips the NBan signature.
                Try : nodelist = doc.DocumentElement("DSCKS")("NBan").GetElementsByTagName("SignatureProperty")
                    For Each objNode As XmlNode In nodelist

                        'Lay thoi gian ky
                        'Lay Nguoi ky
                        Try

                            ' The signer shown is the TEN_CONGTY text already on the report, not a
                            ' name taken from the certificate.
                            Chuoi_ChuKy = "Ký bởi : " & View_HoaDon_2.TEN_CONGTY.Text & vbCrLf
                            Thoi_diem_ky = Trim(objNode("SigningTime").InnerText)
                            ' "yyyy-MM-ddThh:mm:ss" becomes "yyyy-MM-dd hh:mm:ss". With GIOKY 0,
                            ' the last nine characters, " hh:mm:ss", follow the dd/MM/yyyy date. A
                            ' longer suffix on SigningTime changes which nine characters are
                            ' taken.
                            Thoi_diem_ky = Replace(Thoi_diem_ky, "T", " ")

                            If GIOKY = 0 Then
                                Thoi_diem_ky = DateAndTime.Day(Thoi_diem_ky).ToString("00") & "/" & Month(Thoi_diem_ky).ToString("00") & "/" & Year(Thoi_diem_ky).ToString("0000") & Microsoft.VisualBasic.Right(Thoi_diem_ky, 9)
                            Else
                                Thoi_diem_ky = DateAndTime.Day(Thoi_diem_ky).ToString("00") & "/" & Month(Thoi_diem_ky).ToString("00") & "/" & Year(Thoi_diem_ky).ToString("0000")
                            End If

                            Chuoi_ChuKy = Chuoi_ChuKy & "Ký ngày : " & Thoi_diem_ky
                            View_HoaDon_2.Txt_Sign.Text = Chuoi_ChuKy : View_HoaDon_2.Txt_Sign.Visible = True : View_HoaDon_2.Img_Sign.Visible = True
                            Has_Sign = True 'Da ky tren hoa don

                        Catch ex As Exception

                        End Try

                    Next
                Catch ex As Exception

                End Try

                'Nguoi mua
                Try : nodelist = doc.DocumentElement("DSCKS")("NMua").GetElementsByTagName("SignatureProperty")
                    ' Same steps for the NMua signature. The signer shown is the TEN_KHACHHANG
                    ' text, which can be blank after the name check in the NMua section.
                    For Each objNode_KhanhHang As XmlNode In nodelist

                        'Lay thoi gian ky
                        'Lay Nguoi ky
                        Try

                            Chuoi_ChuKy = "Ký bởi : " & View_HoaDon_2.TEN_KHACHHANG.Text & vbCrLf
                            Thoi_diem_ky = Trim(objNode_KhanhHang("SigningTime").InnerText)
                            Thoi_diem_ky = Replace(Thoi_diem_ky, "T", " ")

                            If GIOKY = 0 Then
                                Thoi_diem_ky = DateAndTime.Day(Thoi_diem_ky).ToString("00") & "/" & Month(Thoi_diem_ky).ToString("00") & "/" & Year(Thoi_diem_ky).ToString("0000") & Microsoft.VisualBasic.Right(Thoi_diem_ky, 9)
                            Else
                                Thoi_diem_ky = DateAndTime.Day(Thoi_diem_ky).ToString("00") & "/" & Month(Thoi_diem_ky).ToString("00") & "/" & Year(Thoi_diem_ky).ToString("0000")
                            End If

                            Chuoi_ChuKy = Chuoi_ChuKy & "Ký ngày : " & Thoi_diem_ky
                            View_HoaDon_2.Txt_Sign_KH.Text = Chuoi_ChuKy
                            Has_Sign = True
                            View_HoaDon_2.Txt_Sign_KH.Visible = True : View_HoaDon_2.Img_Sign_KH.Visible = True

                        Catch ex As Exception

                        End Try

                    Next
                Catch ex As Exception

                End Try


                'Chu ky cua Bo Tai Chinh
                Try : nodelist = doc.DocumentElement("DSCKS")("CQT").GetElementsByTagName("SignatureProperty")

                    ' Only the date line is written here. The CQT X509Data block below puts the
                    ' signer line in front of it.
                    For Each objNode As XmlNode In nodelist

                        'Lay thoi gian ky
                        'Lay Nguoi ky

                        Try

                            Thoi_diem_ky = Trim(objNode("SigningTime").InnerText)
                            Thoi_diem_ky = Replace(Thoi_diem_ky, "T", " ")
                            If GIOKY = 0 Then
                                Thoi_diem_ky = DateAndTime.Day(Thoi_diem_ky).ToString("00") & "/" & Month(Thoi_diem_ky).ToString("00") & "/" & Year(Thoi_diem_ky).ToString("0000") & Microsoft.VisualBasic.Right(Thoi_diem_ky, 9)
                            Else
                                Thoi_diem_ky = DateAndTime.Day(Thoi_diem_ky).ToString("00") & "/" & Month(Thoi_diem_ky).ToString("00") & "/" & Year(Thoi_diem_ky).ToString("0000")
                            End If

                            View_HoaDon_2.Txt_Sign_CQT.Text = "Ký ngày : " & Thoi_diem_ky

                        Catch ex As Exception
                        End Try
                    Next

                Catch ex As Exception

                End Try
                ' The last X509Data under NBan leaves its certificate text in Lbl_Key_CKSo_CTy.
                ' The NMua block does the same for Lbl_Key_CKSo_KH.
                Try : nodelist = doc.DocumentElement("DSCKS")("NBan").GetElementsByTagName("X509Data")
                    For Each objNode As XmlNode In nodelist
                        Try : View_HoaDon_2.Lbl_Key_CKSo_CTy.Text = Trim(objNode("X509Certificate").InnerText) : Catch ex As Exception : End Try
                    Next
                Catch ex As Exception

                End Try
                Try : nodelist = doc.DocumentElement("DSCKS")("NMua").GetElementsByTagName("X509Data")
                    For Each objNode As XmlNode In nodelist
                        Try : View_HoaDon_2.Lbl_Key_CKSo_KH.Text = Trim(objNode("X509Certificate").InnerText) : Catch ex As Exception : End Try
                    Next
                Catch ex As Exception

                End Try
                Try : nodelist = doc.DocumentElement("DSCKS")("CQT").GetElementsByTagName("X509Data")
                    For Each objNode As XmlNode In nodelist
                        Try
                            ' The signer is taken from the CN part of the upper-cased subject, so
                            ' "CN=ABC, O=XYZ" gives "ABC". Without "CN=", everything before the
                            ' first comma is used.
                            iValue = UCase(Trim(objNode("X509SubjectName").InnerText))
                            k = InStr(iValue, "CN=")
                            If k <> 0 Then iValue = Mid(iValue, k + 3)
                            k = InStr(iValue, ",")
                            If k <> 0 Then iValue = Microsoft.VisualBasic.Left(iValue, k - 1)
                            iValue = "Ký bởi : " & iValue & vbCrLf
                            View_HoaDon_2.Txt_Sign_CQT.Text = iValue & View_HoaDon_2.Txt_Sign_CQT.Text
                            View_HoaDon_2.Lbl_Key_CKSo_CQT.Text = Trim(objNode("X509Certificate").InnerText)
                            View_HoaDon_2.Txt_Sign_CQT.Visible = True : View_HoaDon_2.Img_Sign_CQT.Visible = True
                            View_HoaDon_2.Lbl_Title_Sign_CQT.Visible = True : View_HoaDon_2.Lbl_Title_CQT.Visible = True
                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception

                End Try
            End If

            'Thong tin san pham
            Dim iTEN_DVTINH As String = "" : Dim Tong_ThanhTien As Double = 0 : Dim Tien_VAT As Double = 0
            Try
                Try
                    ' HHDVu is searched across the whole document. The same nodelist is read again
                    ' after the loop to count rows for the filler step.
                    nodelist = doc.GetElementsByTagName("HHDVu")
                    For Each obj As Object In nodelist
                        newrow = dt.NewRow
                        Try : newrow("STT") = Trim(obj("STT").InnerText) : Catch ex As Exception : newrow("STT") = "" : End Try
                        Try : newrow("COL_MA_VT") = Convert_XMLData_Text(Trim(obj("MHHDVu").InnerText)) : Catch ex As Exception : newrow("COL_MA_VT") = "" : End Try
                        ' THHDVu has no fallback. An item without it throws, and the invoice is
                        ' reported as not valid.
                        newrow("COL_TEN_VT") = Convert_XMLData_Text(Trim(obj("THHDVu").InnerText))
                        Try : newrow("COL_DV_TINH") = Convert_XMLData_Text(Trim(obj("DVTinh").InnerText)) : Catch ex As Exception : newrow("COL_DV_TINH") = "" : End Try
                        Dim sDonGia As String = "0"
                        Try : sDonGia = Trim(obj("DGia").InnerText) : Catch ex As Exception : sDonGia = "0" : End Try
                        ' AndAlso binds tighter than OrElse, so a price prints when it is not "0",
                        ' or when TIEN_TINHCHAT2 is 1 and TChat is "2". TChat is read only for a
                        ' "0" price when TIEN_TINHCHAT2 is 1. Such an item without TChat throws,
                        ' and the invoice is reported as not valid.
                        If sDonGia <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(obj("TChat").InnerText) = "2" Then
                            sDonGia = Replace(sDonGia, ".", ",")
                            newrow("COL_DON_GIA") = FormatNumber(Double.Parse(sDonGia), FGia)
                        Else
                            newrow("COL_DON_GIA") = ""
                        End If

                        Dim sSoLuong As String = "0"
                        Try : sSoLuong = Trim(obj("SLuong").InnerText) : Catch ex As Exception : sSoLuong = "0" : End Try
                        If sSoLuong <> "0" Then
                            sSoLuong = Replace(sSoLuong, ".", ",")
                            newrow("COL_SO_LUONG") = FormatNumber(Double.Parse(sSoLuong), FLuong)
                        Else
                            newrow("COL_SO_LUONG") = ""
                        End If

                        Tong_ThanhTien = 0
                        Dim sThanhTien As String = "0"
                        Try : sThanhTien = Trim(obj("ThTien").InnerText) : Catch ex As Exception : sThanhTien = "0" : End Try
                        ' Same precedence as the DGia test. For a blank ThTien, Tong_ThanhTien
                        ' stays 0, so the VAT and total-with-VAT cells also come out blank.
                        If sThanhTien <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(obj("TChat").InnerText) = "2" Then
                            sThanhTien = Replace(sThanhTien, ".", ",")
                            newrow("COL_THANH_TIEN") = FormatNumber(Double.Parse(sThanhTien), FTien)
                            ' The VAT and total columns use this formatted amount converted back
                            ' to Double, so they carry the FTien rounding.
                            Tong_ThanhTien = FormatNumber(Double.Parse(sThanhTien), FTien)

                        Else
                            newrow("COL_THANH_TIEN") = ""
                        End If

                        Try
                            Dim sTCKhau As String = Trim(obj("STCKhau").InnerText)
                            If sTCKhau <> "0" Then
                                sTCKhau = Replace(sTCKhau, ".", ",")
                                newrow("COL_TIEN_GG") = FormatNumber(Double.Parse(sTCKhau), FTien)
                            Else
                                newrow("COL_TIEN_GG") = ""
                            End If
                        Catch ex As Exception
                            newrow("COL_TIEN_GG") = ""
                        End Try


                        iTEN_DVTINH = "" : Tien_VAT = 0
                        Try
                            ' "KHAC:5.26%" becomes "5,26" before parsing. An amount of 1000 at
                            ' "10%" gives Tien_VAT 100 and a total of 1100. A rate that fails to
                            ' parse clears both VAT cells and leaves Tien_VAT at 0, so the total
                            ' equals the amount.
                            iTEN_DVTINH = Trim(obj("TSuat").InnerText)
                            newrow("COL_THUE_SUAT") = iTEN_DVTINH
                            iTEN_DVTINH = Replace(iTEN_DVTINH, "KHAC:", "")
                            iTEN_DVTINH = Replace(iTEN_DVTINH, "%", "")
                            iTEN_DVTINH = Replace(iTEN_DVTINH, ".", ",")
                            If iTEN_DVTINH = "KCT" Or iTEN_DVTINH = "KKKNT" Then
                                newrow("COL_TIEN_THUE") = ""
                            Else

                                Tien_VAT = Tong_ThanhTien * Double.Parse(iTEN_DVTINH) / 100
                                If Tien_VAT <> 0 Then
                                    newrow("COL_TIEN_THUE") = FormatNumber(Tien_VAT, FTien)
                                Else
                                    newrow("COL_TIEN_THUE") = ""
                                End If

                            End If
                        Catch ex As Exception
                            newrow("COL_THUE_SUAT") = ""
                            newrow("COL_TIEN_THUE") = ""
                        End Try
                        If Tong_ThanhTien + Tien_VAT <> 0 Then
                            newrow("COL_THANHTIEN_VAT") = FormatNumber(Tong_ThanhTien + Tien_VAT, FTien)
                        Else
                            newrow("COL_THANHTIEN_VAT") = ""
                        End If
                        dt.Rows.Add(newrow)

                    Next
                Catch ex As Exception
                    ' The rethrow hands any HHDVu error to the outer Catch, which reports the
                    ' invoice as invalid and skips to nhan.
                    Throw
                End Try

            Catch ex As Exception
                MsgBox("Hóa đơn điện tử không hợp lệ.", vbInformation, TieuDe_ElroRexPro)
                GoTo nhan

            End Try


            'Thong tin them dong trong hoa don
            Dim iSohang_KhungChuaHoadon As Integer = 10
            ' The filler target is 10 by default and 6 for Mau_Full_HD "1". It is 4 when there are
            ' no HHDVu rows and more than one rate group, and 4 minus the group count when there
            ' are rows and more than one group. For example, 3 rows and one group with Mau_Full_HD
            ' "2" give 7 blank rows, while 3 rows with two groups give a target of 2 and no
            ' filler.
            If Mau_Full_HD = "1" Then  '(Truong hop hoa don 3 lien) 
                iSohang_KhungChuaHoadon = 6
            End If

            If nodelist.Count = 0 And O_So_PhanTu > 1 Then   'Truong hop 2 hang thue suat
                iSohang_KhungChuaHoadon = 4
            End If
            If O_So_PhanTu > 1 And nodelist.Count > 0 Then  'Truong hop 2 hang thue suat
                iSohang_KhungChuaHoadon = 4 - O_So_PhanTu
            End If
            If nodelist.Count < iSohang_KhungChuaHoadon And BO_DONGTRANG = 0 Then
                ' Every column of a filler row is set to "", so the row prints empty cells.
                For vdr = 1 To iSohang_KhungChuaHoadon - nodelist.Count
                    newrow = dt.NewRow
                    newrow("STT") = ""

                    newrow("COL_KHOHANG") = ""
                    newrow("COL_MA_VT") = ""
                    newrow("COL_TEN_VT") = ""
                    newrow("COL_DV_TINH") = ""
                    newrow("COL_DON_GIA") = ""
                    newrow("COL_SO_LUONG") = ""
                    newrow("COL_THANH_TIEN") = ""
                    newrow("COL_TIEN_GG") = ""

                    newrow("COL_THUE_SUAT") = ""
                    newrow("COL_TIEN_THUE") = ""
                    newrow("COL_THANHTIEN_VAT") = ""
                    dt.Rows.Add(newrow)
                Next
            End If

            'Thong tin the hien
            If iQRCode Then Create_Img_QRCode(2, View_HoaDon_2.Txt_Tong_Cong_TT.Text, File_XML)
            ' ThamSo receives the same file and Pin. The QR image made just before uses the final
            ' Txt_Tong_Cong_TT text.
            View_HoaDon_2.ThamSo(File_XML, Pin)

            View_HoaDon_2.DataSource = dt
            View_HoaDon_2.DataMember = "DM_HANGHOA"
            View_HoaDon_2.ShowPreviewMarginLines = True
            ' GroupHeader2 prints again on every page of a multi-page invoice.
            View_HoaDon_2.GroupHeader2.RepeatEveryPage = True
            View_HoaDon_2.Txt_Tongtrang.Visible = True
            View_HoaDon_2.Lbl_SoTrang.Visible = True
            'Không có số hóa đơn thì ghi là mẫu
            If Val(View_HoaDon_2.So_HoaDon.Text) = 0 And Has_Sign Then

                ' This text applies to a signed invoice whose number is 0. Pin 3 also sets a text
                ' with Loai_HoaDon for a number of 0, signed or not.
                View_HoaDon_2.Watermark.Text = "HÓA ĐƠN MẪU"
                View_HoaDon_2.Watermark.TextTransparency = 100
                View_HoaDon_2.Watermark.Font = New System.Drawing.Font("TAHOMA", 36)
            End If


            If Pin = 3 Then
                If Val(View_HoaDon_2.So_HoaDon.Text) = 0 Then
                    View_HoaDon_2.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon
                End If
            ElseIf Pin = 1 Or Pin = 11 Then
                ' Pin 1 and 11 show LBL_LIENHOADON and the Lbl_NguoiChuyenDoi,
                ' Lbl_Ky_NguoiChuyenDoi and Lbl_NgayChuyenDoi labels, and move NGAY_HOADON to a
                ' top of 37. Lbl_NgayChuyenDoi gets the day, month and year of Now.
                View_HoaDon_2.LBL_LIENHOADON.Text = "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                View_HoaDon_2.LBL_LIENHOADON.Visible = True

                View_HoaDon_2.NGAY_HOADON.TopF = 37
                View_HoaDon_2.Lbl_NguoiChuyenDoi.Visible = True
                View_HoaDon_2.Lbl_Ky_NguoiChuyenDoi.Visible = True
                View_HoaDon_2.Lbl_NgayChuyenDoi.Visible = True
                View_HoaDon_2.Lbl_NgayChuyenDoi.Text = "Ngày " & DateAndTime.Day(Now.ToString).ToString("00") & " tháng " & Month(Now.ToString).ToString("00") & " năm " & Year(Now.ToString).ToString("0000")
            End If

            ' PrintControl1 shows the report's PrintingSystem, so CreateDocument fills the preview
            ' on this form.
            PrintControl1.PrintingSystem = View_HoaDon_2.PrintingSystem 'For Show the Printing
            View_HoaDon_2.CreateDocument()

            ' Is_Hien_NgatTrang forces GroupFooter1 onto a new page. The preview is closed, the
            ' flag is cleared so the next call runs normally, and the document is rebuilt with the
            ' page break.
            If Is_Hien_NgatTrang = True Then 'In so bao cao
                View_HoaDon_2.ClosePreview()
                Is_Hien_NgatTrang = False
                View_HoaDon_2.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
                View_HoaDon_2.CreateDocument()
            End If


            ' Replace is case-sensitive here, so only upper-case ".XML" and ".ACP" are removed,
            ' wherever they occur. "HD01.XML" gives "HD01.PDF", while "hd01.xml" gives
            ' "hd01.xml.PDF".
            Dim iDuongdan_PDF As String = Replace(File_XML, ".XML", "")
            iDuongdan_PDF = Replace(iDuongdan_PDF, ".ACP", "")
            iDuongdan_PDF &= ".PDF"

            If Pin = 2 Or Pin = 0 Then 'Luu file PDF
                Try
                    ' Any existing PDF is deleted before the export. A failure to delete or to
                    ' export is swallowed without a message.
                    If Dir(iDuongdan_PDF, FileAttribute.Normal) <> "" Then
                        Kill(iDuongdan_PDF)
                    End If


                    View_HoaDon_2.ExportToPdf(iDuongdan_PDF)

                Catch ex As Exception

                End Try
            ElseIf Pin = 1 Then 'In

                ' Pin 1 and 4 print to TenMayIn after the document is created. Pin 3 and 11 stop
                ' after the preview.
                View_HoaDon_2.Print(TenMayIn)
            ElseIf Pin = 4 Then
                'Chuyen doi

                View_HoaDon_2.Print(TenMayIn)

            End If


' Every GoTo from a failed section lands here, skipping layout, binding and output. The table and
' row references are then dropped on both paths.
nhan:
            dt = Nothing : newrow = Nothing


        Catch ex As Exception
            ' Reached by errors outside the section blocks, such as a file that cannot be loaded.
            MsgBox("Hóa đơn điện tử không hợp lệ.", vbInformation, TieuDe_ElroRexPro)

        End Try

    End Sub
End Class
