Imports System.IO
Imports System.Text
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Xml
Imports System.Math
Imports DevExpress.XtraBars
Imports DorbeRix.Module1
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports VB = Microsoft.VisualBasic
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports QRCodeLib
Imports DevExpress.XtraPrinting
Imports System.Drawing

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub Hien_Hoadon_11(ByVal File_XML As String, ByVal Pin As Integer)
        Try
            ' Accumulates the text encoded into XrBarCode1: the seller tax code, template plus
            ' symbol, number, date, buyer tax code and totals are appended in that order as
            ' KEY:value pieces joined by '-'.
            Dim Noi_Dung_In = ""

            Dim Have_QRCode As Boolean = False
            Dim Chuoi As String = ""
            Dim Have_Sign As Boolean = False

            ' Detached typed table that receives one row per printed item line plus any blank
            ' padding rows; it becomes the report's DataSource once parsing is done.
            Dim dtXML As DataSet_HoaDon.DM_HANGHOADataTable

            dtXML = New DataSet_HoaDon.DM_HANGHOADataTable
            dtXML.Clear()
            ' Tien_GiamTru starts at -1 and only the CHIETKHAU_TINHCHAT3 extension overwrites it;
            ' a value of 1 later makes the goods total include the trade discount, and any
            ' positive value hides the separate discount amount.
            Dim Tien_GiamTru As Integer = -1
            ' These hold the parsed TTCKTMai and TgTCThue totals so that the goods total can be
            ' recomputed after the TToan pass.
            Dim TienGiamGia_Taingoai As Double = 0
            Dim TienHang_Taingoai As Double = 0
            Dim drHH11 As DataRow

            Dim xmlDocument11 As XmlDocument
            Try
                xmlDocument11 = New XmlDocument
                ' With no resolver, Load does not fetch external DTDs or entities referenced by
                ' the file, so only the file's own content is parsed.
                xmlDocument11.XmlResolver = Nothing
                xmlDocument11.Load(File_XML)
                'Kiểm tra Signature thì phải thêm xmlNamespace
                Dim xmlNamespace As New XmlNamespaceManager(xmlDocument11.NameTable)
                xmlNamespace.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")

                Dim defaultNamespace11 As String = xmlDocument11.DocumentElement.NamespaceURI
                Dim NodeList11 As XmlNodeList
                Dim Element11 As XmlElement
                Dim MaSo_Ban As String = ""

                Dim MST_Ban_XML As String = ""

                '**NBAN
                Try
                    ' XmlElement.Item returns the first child element named DLHDon, or Nothing
                    ' when there is none; the next call then throws, and the catch below reports
                    ' an invalid seller block and leaves without rendering.
                    Element11 = xmlDocument11.DocumentElement.Item("DLHDon")
                    NodeList11 = Element11.GetElementsByTagName("NBan")
                    ' GetElementsByTagName searches all descendants, but the Exit For at the end
                    ' of the body means only the first NBan element is used.
                    For Each ChildNode11 As Object In NodeList11

                        View_HoaDon_11.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(ChildNode11("Ten").InnerText))
                        View_HoaDon_11.MST_CONGTY.Text = Trim(ChildNode11("MST").InnerText)
                        ' MST_Ban is state held outside this method, so the seller tax code stays
                        ' available to other members after rendering.
                        MST_Ban = Trim(ChildNode11("MST").InnerText)
                        Noi_Dung_In = Noi_Dung_In & "MSTBAN:" & Trim(ChildNode11("MST").InnerText)
                        View_HoaDon_11.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(ChildNode11("DChi").InnerText))
                        ' Phone and bank data are optional: a missing child element makes the
                        ' indexer return Nothing and the InnerText access throws, which these
                        ' empty catches turn into 'leave the label as it is'.
                        Try
                            View_HoaDon_11.TEL_CONGTY.Text = Trim(ChildNode11("SDThoai").InnerText)
                        Catch ex As Exception

                        End Try

                        Try
                            ' The bank line is written only when an account number exists, as
                            ' 'account - bank name'; if TNHang is missing, the exception skips the
                            ' whole assignment.
                            Chuoi = Trim(ChildNode11("STKNHang").InnerText)
                            If Trim(Chuoi) <> "" Then
                                View_HoaDon_11.TEN_NH_CONGTY.Text = Chuoi & " - " & Convert_XMLData_Text(Trim(ChildNode11("TNHang").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        Exit For
                    Next
                Catch ex As Exception
                    ' Any failure in the seller block, including a missing DLHDon, stops here
                    ' before anything is bound or output.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try
                '**TTChung
                Try
                    Element11 = xmlDocument11.DocumentElement.Item("DLHDon")
                    NodeList11 = Element11.GetElementsByTagName("TTChung")
                    ' Unlike the seller loop there is no Exit For, so when several TTChung
                    ' elements exist the values of the last one win.
                    For Each ChildNode11 As Object In NodeList11

                        View_HoaDon_11.TEN_HOADON.Text = UCase(Convert_XMLData_Text(Trim(ChildNode11("THDon").InnerText)))
                        ' Mau_Full_HD and KyHieu_Full_HD are shared fields. Later code reads them
                        ' for the 'C' symbol check, the logo and watermark folder, the choice of
                        ' tax columns and the number of padding rows.
                        Mau_Full_HD = Trim(ChildNode11("KHMSHDon").InnerText)
                        KyHieu_Full_HD = Trim(ChildNode11("KHHDon").InnerText)
                        Noi_Dung_In = Noi_Dung_In & "-KIHEU:" & Mau_Full_HD & KyHieu_Full_HD
                        'gán số hóa đơn đã đăng ký vào feild
                        View_HoaDon_11.KyHieu_HoaDon.Text = KyHieu_Full_HD
                        View_HoaDon_11.Mau_HoaDon.Text = Mau_Full_HD
                        Chuoi = Trim(ChildNode11("SHDon").InnerText)
                        ' So_HD keeps the raw number text, while the label gets the form converted
                        ' by Val.
                        So_HD = Chuoi
                        ' Example: SHDon '123' prints as '00000123' when KhongHien_So_0000 is
                        ' False and as '123' otherwise; the QR text gets the same formatted value.
                        If KhongHien_So_0000 = False Then
                            View_HoaDon_11.So_HoaDon.Text = Val(Chuoi).ToString("00000000")
                        Else
                            View_HoaDon_11.So_HoaDon.Text = CStr(Val(Chuoi))
                        End If
                        Noi_Dung_In = Noi_Dung_In & "-SO:" & View_HoaDon_11.So_HoaDon.Text

                        'Ngày hóa đơn
                        Chuoi = Trim(ChildNode11("NLap").InnerText)
                        ' CDate parses the NLap text each time, and day, month and year are
                        ' zero-padded and joined as dd/MM/yyyy for TenNghiQuyet_GiamThue_HKD; the
                        ' label and the QR text reuse the same parts.
                        TenNghiQuyet_GiamThue_HKD(DateAndTime.Day(CDate(Chuoi)).ToString("00") & "/" & Month(CDate(Chuoi)).ToString("00") & "/" & Year(CDate(Chuoi)).ToString("0000"))
                        View_HoaDon_11.NGAY_HOADON.Text = "Ngày " & DateAndTime.Day(CDate(Chuoi)).ToString("00") & " tháng " & Month(CDate(Chuoi)).ToString("00") & " năm " & Year(CDate(Chuoi)).ToString("0000")
                        Noi_Dung_In = Noi_Dung_In & "-NGAY:" & DateAndTime.Day(CDate(Chuoi)).ToString("00") & "/" & Month(CDate(Chuoi)).ToString("00") & "/" & Year(CDate(Chuoi)).ToString("0000")

                        Try
                            View_HoaDon_11.Txt_DV_TIENTE.Text = Trim(ChildNode11("DVTTe").InnerText)

                            ' Tigia_VND is reset only once DVTTe has been read. It stays 0 for VND
                            ' invoices and when TGia is missing or cannot be parsed. A nonzero
                            ' rate later turns on the converted-amount row in the totals.
                            Tigia_VND = 0
                            If View_HoaDon_11.Txt_DV_TIENTE.Text <> "VND" Then
                                Try
                                    Chuoi = Trim(ChildNode11("TGia").InnerText)
                                    ' Double.Parse uses the current culture, so the dot in the XML
                                    ' number is swapped for a comma to match a culture whose
                                    ' decimal separator is a comma; the same swap comes before
                                    ' every amount parsed below.
                                    Chuoi = Replace(Chuoi, ".", ",")
                                    Tigia_VND = Double.Parse(Chuoi)

                                    ' FTien may still hold an earlier value here, because the
                                    ' FTIEN extension is read later; the TToan pass rewrites this
                                    ' text once the totals are known.
                                    View_HoaDon_11.Txt_TyGia.Text = FormatNumber(Double.Parse(Chuoi), FTien) & " VND/" & View_HoaDon_11.Txt_DV_TIENTE.Text
                                Catch ex As Exception

                                End Try
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("HTTToan").InnerText)

                            ' Payment codes map to fixed Vietnamese labels: 1 cash, 2 bank
                            ' transfer, 3 cash or transfer, 4 debt offset, 9 other. Any other
                            ' value, including free text, is printed as given.
                            If Trim(Chuoi) = "1" Then
                                View_HoaDon_11.Txt_HT_THANHTOAN.Text = "Tiền mặt"
                            ElseIf Trim(Chuoi) = "2" Then
                                View_HoaDon_11.Txt_HT_THANHTOAN.Text = "Chuyển khoản"
                            ElseIf Trim(Chuoi) = "3" Then
                                View_HoaDon_11.Txt_HT_THANHTOAN.Text = "Tiền mặt/Chuyển khoản"
                            ElseIf Trim(Chuoi) = "4" Then
                                View_HoaDon_11.Txt_HT_THANHTOAN.Text = "Đối trừ công nợ"

                            ElseIf Trim(Chuoi) = "9" Then
                                View_HoaDon_11.Txt_HT_THANHTOAN.Text = "Khác"
                            Else
                                View_HoaDon_11.Txt_HT_THANHTOAN.Text = Chuoi
                            End If

                        Catch ex As Exception

                        End Try

                    Next
                Catch ex As Exception
                    ' A failure in the general-data block shows the same seller message text plus
                    ' the exception details, and ends the call.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán." & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try

                ' Only symbols whose first character is 'C' show the tax-authority code line. The
                ' caption appears even when MCCQT is missing or empty, with no code after it.
                If VB.Left(KyHieu_Full_HD, 1) = "C" Then
                    Chuoi = ""
                    View_HoaDon_11.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: "
                    View_HoaDon_11.Txt_Ma_Hoadon.Visible = True
                    Try
                        Element11 = xmlDocument11.DocumentElement.Item("MCCQT")
                        Chuoi = Element11.InnerText
                        If Trim(Chuoi) <> "" Then
                            View_HoaDon_11.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: " & Chuoi
                            View_HoaDon_11.Txt_Ma_Hoadon.Visible = True
                        End If

                    Catch ex As Exception

                    End Try
                End If
                '
                Try
                    ' This is searched over the whole document rather than under DLHDon. Every
                    ' HUY_HOADON78 node with a non-empty LYDO_HUY marks the invoice as cancelled
                    ' or replaced.
                    NodeList11 = xmlDocument11.GetElementsByTagName("HUY_HOADON78")
                    For Each ChildNode11 As Object In NodeList11

                        Chuoi = Trim(ChildNode11("LYDO_HUY").InnerText)
                        If Trim(Chuoi) <> "" Then
                            'Thể hiện là hóa đơn bị hủy
                            View_HoaDon_11.Gach_Cheo1.Visible = True
                            View_HoaDon_11.Gach_Cheo2.Visible = True
                            ' The two diagonal strike lines are stretched to the height of
                            ' GroupHeader2 so that they cross the whole header band.
                            View_HoaDon_11.Gach_Cheo1.HeightF = View_HoaDon_11.GroupHeader2.HeightF
                            View_HoaDon_11.Gach_Cheo2.HeightF = View_HoaDon_11.GroupHeader2.HeightF
                            ' A reason containing 'bị thay thế' (replaced) selects the replaced
                            ' watermark text; any other reason gives the cancelled text.
                            If InStr(Chuoi, "bị thay thế") <> 0 Then
                                View_HoaDon_11.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                            Else
                                View_HoaDon_11.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"
                            End If

                            ' The watermark text and font are set here; the sample-invoice check
                            ' near the end may overwrite the text again.
                            View_HoaDon_11.Watermark.TextTransparency = 100
                            View_HoaDon_11.Watermark.Font = New Font("TAHOMA", 36)


                            ' The reason is shown in Lbl_Title_ThayTheHD, the same label the
                            ' related-invoice section writes to, so a TTHDLQuan node processed
                            ' afterwards replaces this text.
                            View_HoaDon_11.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(Chuoi)
                            View_HoaDon_11.Lbl_Title_ThayTheHD.Visible = True
                            ' Shows the minutes button and calls Hien_BienBan with 100 here; the
                            ' related-invoice section calls it with 200.
                            Main_Hoadon.Rib_XemBienBan.Visible = True
                            Main_Hoadon.Hien_BienBan(100)
                        End If
                    Next
                Catch ex As Exception

                End Try
                '***************NMUA
                Try
                    Element11 = xmlDocument11.DocumentElement.Item("DLHDon")
                    NodeList11 = Element11.GetElementsByTagName("NMua")
                    ' As with the seller, only the first NMua element is read. A missing DLHDon or
                    ' any uncaught error here ends the method with a buyer-data message.
                    For Each ChildNode11 As Object In NodeList11


                        Try

                            ' A missing buyer contact name leaves the label empty instead of
                            ' aborting.
                            View_HoaDon_11.TEN_NGUOIMUA.Text = Convert_XMLData_Text(Trim(ChildNode11("HVTNMHang").InnerText))
                        Catch ex As Exception
                            View_HoaDon_11.TEN_NGUOIMUA.Text = ""
                        End Try

                        Dim TEN_KHACH As String = ""
                        Dim LEN_DIACHI_KHACH As Integer = 0
                        Try

                            TEN_KHACH = Convert_XMLData_Text(Trim(ChildNode11("Ten").InnerText))
                            LEN_DIACHI_KHACH = Len(TEN_KHACH)
                            ' Names of 64 characters or more get a different padding so that long
                            ' company names fit the field; shorter names keep the designer
                            ' padding.
                            If LEN_DIACHI_KHACH >= 64 Then
                                View_HoaDon_11.TEN_KHACHHANG.Padding = New PaddingInfo(1, 4, 1, 1)
                            End If
                            View_HoaDon_11.TEN_KHACHHANG.Text = TEN_KHACH

                        Catch ex As Exception
                            View_HoaDon_11.TEN_KHACHHANG.Text = ""
                        End Try

                        ' MST_Mua is shared and reset for each invoice, so a missing MST element
                        ' gives an empty buyer tax code rather than the previous invoice's value.
                        MST_Mua = ""
                        Try

                            MST_Mua = Trim(ChildNode11("MST").InnerText)
                        Catch ex As Exception

                        End Try

                        View_HoaDon_11.MST_KHACHHANG.Text = MST_Mua

                        ' When the company name equals the buyer's personal name, ignoring case,
                        ' and there is no tax code, the company line is blanked so the same name
                        ' is not printed twice.
                        If UCase(View_HoaDon_11.TEN_KHACHHANG.Text) = UCase(View_HoaDon_11.TEN_NGUOIMUA.Text) And View_HoaDon_11.MST_KHACHHANG.Text = "" Then
                            View_HoaDon_11.TEN_KHACHHANG.Text = ""
                        End If
                        ' The buyer tax code goes into the QR text even when it is empty, giving
                        ' '-MSTMUA:' with nothing after it.
                        Noi_Dung_In = Noi_Dung_In & "-MSTMUA:" & View_HoaDon_11.MST_KHACHHANG.Text

                        Try
                            TEN_KHACH = Convert_XMLData_Text(Trim(ChildNode11("DChi").InnerText))
                            LEN_DIACHI_KHACH = Len(TEN_KHACH)
                            ' Addresses of 95 characters or more get extra padding; the NMua_DChi
                            ' extension applies its own threshold of 96 with a different padding.
                            If LEN_DIACHI_KHACH >= 95 Then
                                View_HoaDon_11.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 16, 1, 1)
                            End If

                            View_HoaDon_11.DIACHI_KHACHHANG.Text = TEN_KHACH
                        Catch ex As Exception
                            View_HoaDon_11.DIACHI_KHACHHANG.Text = ""
                        End Try

                        Try
                            View_HoaDon_11.TEL_KHACHHANG.Text = Trim(ChildNode11("SDThoai").InnerText)
                        Catch ex As Exception
                            View_HoaDon_11.TEL_KHACHHANG.Text = ""
                        End Try


                        Try
                            Chuoi = Trim(ChildNode11("STKNHang").InnerText)
                            If Trim(Chuoi) <> "" Then
                                View_HoaDon_11.TEN_NH_KHACHHANG.Text = Chuoi & " - " & Convert_XMLData_Text(Trim(ChildNode11("TNHang").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        'Mã đơn vị quan hệ NS
                        Try
                            ' A non-empty budget-unit code shows its label pair. Otherwise, or
                            ' when the element is missing, the buyer-name field is widened up to
                            ' XrLine5 to fill the freed space.
                            Chuoi = Trim(ChildNode11("MDVQHNSach").InnerText)
                            If Trim(Chuoi) <> "" Then
                                View_HoaDon_11.Txt_MDVQHNSach.Text = Trim(ChildNode11("MDVQHNSach").InnerText)
                                View_HoaDon_11.Txt_MDVQHNSach.Visible = True
                                View_HoaDon_11.Lbl_MDVQHNSach.Visible = True
                            Else
                                View_HoaDon_11.TEN_NGUOIMUA.WidthF = View_HoaDon_11.XrLine5.LeftF - View_HoaDon_11.TEN_NGUOIMUA.LeftF
                            End If

                        Catch ex As Exception
                            View_HoaDon_11.TEN_NGUOIMUA.WidthF = View_HoaDon_11.XrLine5.LeftF - View_HoaDon_11.TEN_NGUOIMUA.LeftF
                        End Try
                        Try
                            Chuoi = Trim(ChildNode11("CCCDan").InnerText)
                            ' CCCDan is shown first. When its trimmed length is not 12 and SHChieu
                            ' is non-empty, the passport number replaces it. Example: an
                            ' 8-character CCCDan with a passport present prints the passport,
                            ' while a 12-character one is kept.
                            If Trim(Chuoi) <> "" Then
                                View_HoaDon_11.Txt_CCCD.Text = Trim(ChildNode11("CCCDan").InnerText)
                                If Len(Trim(Chuoi)) <> 12 Then
                                    Chuoi = Trim(ChildNode11("SHChieu").InnerText)
                                    If Trim(Chuoi) <> "" Then
                                        View_HoaDon_11.Txt_CCCD.Text = Trim(ChildNode11("SHChieu").InnerText)
                                    End If
                                End If

                            End If
                        Catch ex As Exception

                        End Try

                        Exit For
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua." & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try

                '
                Try
                    Element11 = xmlDocument11.DocumentElement.Item("DLHDon")
                    NodeList11 = Element11.GetElementsByTagName("TTHDLQuan")
                    ' Each TTHDLQuan node describes a related earlier invoice; an error inside one
                    ' node skips only that node.
                    For Each ChildNode11 As Object In NodeList11

                        Try

                            Chuoi = Trim(ChildNode11("NLHDCLQuan").InnerText)
                            ' The related invoice's date is reformatted to dd/MM/yyyy, passed to
                            ' TenNghiQuyet_GiamThue_HKD and reused in the caption below.
                            Chuoi = DateAndTime.Day(CDate(Chuoi)).ToString("00") & "/" & Month(CDate(Chuoi)).ToString("00") & "/" & Year(CDate(Chuoi)).ToString("0000")
                            TenNghiQuyet_GiamThue_HKD(Chuoi)

                            'Chỗ này xử lý để chổ số điều chỉnh/thay thế =0000
                            Dim SO_HOADON_THAYTHE As String = ""
                            ' The related invoice number follows the same zero-padding rule as
                            ' this invoice's own number.
                            If KhongHien_So_0000 = False Then

                                SO_HOADON_THAYTHE = Val(Trim(ChildNode11("SHDCLQuan").InnerText)).ToString("00000000")
                            Else
                                SO_HOADON_THAYTHE = CStr(Val(Trim(ChildNode11("SHDCLQuan").InnerText)))
                            End If
                            ' TCHDon is compared with the number 2 through VB's implicit
                            ' conversion. '2' means an adjustment (Is_DieuChinhHD = 2); every
                            ' other numeric value is treated as a replacement (Is_DieuChinhHD =
                            ' 1). A non-numeric TCHDon throws and skips the node.
                            If Trim(ChildNode11("TCHDon").InnerText) = 2 Then
                                'Điều chỉnh cho hóa đơn số : 
                                Is_DieuChinhHD = 2
                                View_HoaDon_11.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " & Trim(ChildNode11("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(ChildNode11("KHHDCLQuan").InnerText) & ", số hóa đơn " & SO_HOADON_THAYTHE & ", ngày " & Chuoi & "")
                            Else
                                'Element theo đối tượng thay thế
                                Is_DieuChinhHD = 1
                                View_HoaDon_11.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " & Trim(ChildNode11("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(ChildNode11("KHHDCLQuan").InnerText) & ", số hóa đơn " & SO_HOADON_THAYTHE & ", ngày " & Chuoi & "")


                            End If
                            View_HoaDon_11.Lbl_Title_ThayTheHD.Visible = True
                            ' Is_DieuChinhHD is 1 or 2 by this point, so the minutes button
                            ' appears for every related-invoice node that gets this far.
                            If Is_DieuChinhHD >= 1 Then
                                Main_Hoadon.Rib_XemBienBan.Visible = True
                                Main_Hoadon.Hien_BienBan(200)
                            End If

                        Catch ex As Exception

                        End Try

                    Next
                Catch ex As Exception

                End Try

                '**Lay Logo From FTP
                LogoPath = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_11.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"
                ' The logo and the watermark share one folder under the app's Rep_Form tree:
                ' seller tax code, HOADON_DIENTU, template, then the symbol with '/' replaced by
                ' '_' so that it forms a single folder name. Example: symbol 'A/B' becomes folder
                ' 'A_B'.
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_11.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"


                Dim Download_OK As Boolean = False
                Dim Co_PhiDVu As Integer = 0
                Dim Thu_Muc_Goc As String = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\"
                ' Both paths must pass Nam_Trong_ThuMuc against the SO_BAOCAO_DIENTU root. If
                ' either check fails, no folder is created and no download is tried, but files
                ' already on disk are still loaded further down.
                Dim Duong_Dan_HopLe As Boolean = Nam_Trong_ThuMuc(LogoPath, Thu_Muc_Goc) And Nam_Trong_ThuMuc(Water_Mark, Thu_Muc_Goc)
                If Duong_Dan_HopLe Then
                    Create_Dir(LogoPath)
                End If
                ' These shared fields are cleared before the TTin scan so that values from an
                ' invoice rendered earlier do not carry over when an extension is absent.
                Path_FTP_Online = ""
                LogoPath_Online = ""
                WATER_MARK_Online = ""
                BankCode = ""
                AccountNumber = ""
                AccountName = ""
                BankName = ""
                Try
                    Element11 = xmlDocument11.DocumentElement.Item("DLHDon")
                    NodeList11 = Element11.GetElementsByTagName("TTin")

                    ' Each TTin node is a key/value pair: TTruong names the option and DLieu
                    ' carries its value. A node without TTruong throws out of the whole loop to
                    ' the outer catch, which clears the watermark image and skips the remaining
                    ' nodes and both downloads.
                    For Each ChildNode11 As Object In NodeList11

                        Chuoi = Trim(ChildNode11("TTruong").InnerText)
                        If Trim(Chuoi) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(ChildNode11("DLieu").InnerText))
                            If Trim(LogoPath_Online) <> "" Then
                                ' A non-empty value is passed through giaimaBase64, and the
                                ' resulting bytes are read as UTF-8 to get the remote path.
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))

                                'C1: kiểm tra xem trong chuỗi đường dẫn bắt đầu có chuỗi FTP://
                                'Nếu chưa có thì bổ xung vào
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                End If

                            End If

                        End If
                        Chuoi = Trim(ChildNode11("TTruong").InnerText)
                        If Trim(Chuoi) = "WATER_MARK" Then
                            ' The watermark value goes through the same decoding and prefixing as
                            ' the logo, giving the remote watermark location.
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(ChildNode11("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))

                                'C1: kiểm tra xem trong chuỗi đường dẫn bắt đầu có chuỗi FTP://
                                'Nếu chưa có thì bổ xung vào
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                End If

                            End If

                        End If


                        Chuoi = Trim(ChildNode11("TTruong").InnerText)
                        If Trim(Chuoi) = "PATH" Then
                            ' PATH follows the same steps and ends up in the shared
                            ' Path_FTP_Online field.
                            Path_FTP_Online = Convert_XMLData_Text(Trim(ChildNode11("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))

                                'C1: kiểm tra xem trong chuỗi đường dẫn bắt đầu có chuỗi FTP://
                                'Nếu chưa có thì bổ xung vào
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If

                            End If

                        End If

                        'Lấy font chữ riêng biệt nếu là tiếng khác
                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "FONT_KOREA" Then
                                Font_KOREA = Trim(ChildNode11("DLieu").InnerText)
                                ' A FONT_KOREA value of 1 switches the item-name cell to a wide
                                ' Unicode font at size 10; other values keep the designer font.
                                If Val(Font_KOREA) = 1 Then
                                    View_HoaDon_11.XrTab_TenHangHoa.Font = New Font("Arial Unicode MS", 10)
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        'Mã tra cứu
                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            ' A lookup code makes both its caption and its value visible.
                            If Trim(Chuoi) = "MA_TRA_CUU" Then
                                View_HoaDon_11.Txt_Ma_TraCuu.Text = Trim(ChildNode11("DLieu").InnerText)
                                View_HoaDon_11.Lbl_TraCuu.Visible = True
                                View_HoaDon_11.Txt_Ma_TraCuu.Visible = True

                            End If
                        Catch ex As Exception

                        End Try

                        'Loại QRCode
                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "MA_QRCODE" Then
                                ' Only the presence of the MA_QRCODE key matters; its value is
                                ' never read. It decides whether the barcode is shown and filled,
                                ' whether the seller fields are widened, and whether
                                ' Create_Img_QRCode runs at the end.
                                Have_QRCode = True
                            End If
                        Catch ex As Exception

                        End Try


                        'thêm chổ chuyển khoản QRCODE *****
                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "TK_QRCODE" Then

                                ' TK_QRCODE, NH_QRCODE, NH_NAME_QRCODE and TEN_TK_QRCODE fill the
                                ' shared AccountNumber, BankCode, BankName and AccountName fields,
                                ' which were cleared before this scan; this method does not read
                                ' them itself.
                                AccountNumber = Trim(ChildNode11("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "NH_QRCODE" Then

                                BankCode = Trim(ChildNode11("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "NH_NAME_QRCODE" Then

                                BankName = Trim(ChildNode11("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "TEN_TK_QRCODE" Then

                                AccountName = Trim(ChildNode11("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try

                        '
                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "GIAM_VAT" Then

                                ' GIAM_VAT only needs to be present. The LTSuat pass appends the
                                ' suffix ' x 70%' to the 5% and 10% tax captions, which is why
                                ' this scan has to run first.
                                Giam_Vat_Uudai = " x 70%"

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "BO_DONGTRANG" Then
                                ' A nonzero BO_DONGTRANG suppresses the blank padding rows that
                                ' are otherwise added after the item lines.
                                BO_DONGTRANG = Val(Trim(ChildNode11("DLieu").InnerText))

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "TIEN_TINHCHAT2" Then
                                ' With TIEN_TINHCHAT2 = 1, item lines whose TChat is '2' print a
                                ' zero unit price and a zero amount as formatted zeros instead of
                                ' blanks.
                                TIEN_TINHCHAT2 = Val(Trim(ChildNode11("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "GIOKY" Then
                                ' GIOKY = 0 keeps the time of day after each signing date; any
                                ' other value prints the date only.
                                GIOKY = Val(Trim(ChildNode11("DLieu").InnerText))

                            End If
                        Catch ex As Exception

                        End Try
                        '
                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "PHI_DICHVU" Then
                                ' Either PHI_DICHVU or TLPHI_DICHVU turns on the service-fee row.
                                ' The caption becomes the PHI_DICHVU text, and when TLPHI_DICHVU
                                ' follows, its text is appended after a space. The LPhi pass later
                                ' matches fee names against this caption.
                                Co_PhiDVu = 1
                                View_HoaDon_11.Lbl_Title_PhiDVu.Text = Trim(ChildNode11("DLieu").InnerText)
                            End If

                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "TLPHI_DICHVU" Then
                                Co_PhiDVu = 1
                                View_HoaDon_11.Lbl_Title_PhiDVu.Text = View_HoaDon_11.Lbl_Title_PhiDVu.Text & " " & Trim(ChildNode11("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "GIAM_NQ15_20" Then
                                ' The total label is moved to the left edge and the total row
                                ' grows to 40 so the reduction note fits. Later, item names are
                                ' compared with this note text, and a line that matches it is left
                                ' out of the item table.
                                View_HoaDon_11.Lbl_Tong_Tien_TT.LeftF = 0
                                View_HoaDon_11.Lbl_Giam20_HKD.Text = "Đã giảm " & Trim(ChildNode11("DLieu").InnerText) & " đồng tương ứng 20% mức tỷ lệ % để tính thuế giá trị gia tăng theo Nghị quyết số " & Ten_GiamThue20
                                View_HoaDon_11.Lbl_Giam20_HKD.Visible = True
                                View_HoaDon_11.XrRow_TongCong.HeightF = 40

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "FGIA" Then
                                ' FGia, FLuong and FTien are digit counts that FormatNumber uses
                                ' for unit prices, quantities and amounts; amounts formatted
                                ' before this point used the earlier FTien.
                                FGia = Trim(ChildNode11("DLieu").InnerText)
                            End If


                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "FLUONG" Then
                                FLuong = Trim(ChildNode11("DLieu").InnerText)
                            End If

                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "FTIEN" Then
                                FTien = Trim(ChildNode11("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "DVTTe" Then
                                ' DVTTe and HTTToan here override the values TTChung set, because
                                ' this scan runs afterwards.
                                View_HoaDon_11.Txt_DV_TIENTE.Text = Trim(ChildNode11("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "HTTToan" Then
                                'Hình thức thanh toán
                                View_HoaDon_11.Txt_HT_THANHTOAN.Text = Trim(ChildNode11("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "NBan_STKNHang" Then
                                ' These extensions replace the bank lines that were built from
                                ' NBan and NMua.
                                View_HoaDon_11.TEN_NH_CONGTY.Text = Trim(ChildNode11("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "NMua_STKNHang" Then
                                View_HoaDon_11.TEN_NH_KHACHHANG.Text = Trim(ChildNode11("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "NMua_DChi" Then
                                ' This uses a 96-character threshold and a different padding from
                                ' the NMua address rule.
                                Dim LEN_DIACHI_KHACH As Integer

                                Dim TEN_KHACH = Convert_XMLData_Text(Trim(ChildNode11("DLieu").InnerText))
                                LEN_DIACHI_KHACH = Len(TEN_KHACH)
                                If LEN_DIACHI_KHACH >= 96 Then
                                    View_HoaDon_11.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 10, 1, 1)
                                End If
                                View_HoaDon_11.DIACHI_KHACHHANG.Text = TEN_KHACH

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "CHIETKHAU_TINHCHAT3" Then
                                ' Val gives 0 for non-numeric text, so only a numeric value moves
                                ' Tien_GiamTru away from its initial -1.
                                Tien_GiamTru = Val(Trim(ChildNode11("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "SOTK_NGANHANG_2" Then

                                ' A second seller account is used alone when no account was set
                                ' yet; otherwise it is appended on a new line and the label is
                                ' made multiline.
                                If Trim(View_HoaDon_11.TEN_NH_CONGTY.Text) = "" Then
                                    View_HoaDon_11.TEN_NH_CONGTY.Text = Trim(ChildNode11("DLieu").InnerText)

                                Else
                                    View_HoaDon_11.TEN_NH_CONGTY.Multiline = True
                                    View_HoaDon_11.TEN_NH_CONGTY.Text = View_HoaDon_11.TEN_NH_CONGTY.Text & vbCrLf & Trim(ChildNode11("DLieu").InnerText)
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi = Trim(ChildNode11("TTruong").InnerText)
                            If Trim(Chuoi) = "TENNGUOI_MUABAN" Then
                                ' The value '1' switches the signature captions to the seller and
                                ' buyer wording.
                                If Trim(ChildNode11("DLieu").InnerText) = "1" Then

                                    View_HoaDon_11.Lbl_Title_NguoiBan.Text = "NGƯỜI BÁN HÀNG"
                                    View_HoaDon_11.Lbl_NguoiMua.Text = "NGƯỜI MUA HÀNG"

                                End If
                            End If
                        Catch ex As Exception

                        End Try

                    Next

                    ' A download is tried only when the paths passed the folder check, no local
                    ' logo exists yet, a remote path and an FTP login are set, and the remote path
                    ' starts with this app's FTP_SERVER_HD, ignoring case. A file already on disk
                    ' therefore skips the download.
                    If Duong_Dan_HopLe And Dir(LogoPath) = "" And Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And LogoPath_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then

                        'Tải logo
                        Cursor = Cursors.WaitCursor
                        ' DoEvents lets the wait cursor paint before the blocking transfer starts.
                        System.Windows.Forms.Application.DoEvents()

                        Try
                            ' Up to five attempts are made; the loop stops at the first one that
                            ' FTP_DowndloadFile reports as successful.
                            For Copy_Success As Integer = 1 To 5
                                'Download Logo
                                Download_OK = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Download_OK = True Then
                                    Exit For
                                End If
                            Next

                            Download_OK = False
                        Catch ex As Exception

                        End Try
                        Cursor = Cursors.Default
                    End If
                    ' The logo stays hidden unless a remote logo is declared and the local file
                    ' exists. A declared logo that could not be fetched produces a message, but
                    ' rendering continues.
                    View_HoaDon_11.Img_Logo.Visible = False
                    Try

                        If Trim(LogoPath_Online) <> "" Then


                            If Dir(LogoPath) <> "" Then
                                View_HoaDon_11.Img_Logo.Image = Image.FromFile(LogoPath)
                                View_HoaDon_11.Img_Logo.Visible = True
                            Else
                                'Thông báo là thiếu file logo
                                MsgBox("Hóa đơn điện tử không tải được Logo. Bạn kiểm tra lại.", MsgBoxStyle.Information, TieuDe_ElroRexPro)

                            End If

                        End If
                    Catch ex As Exception
                        ' An image file that cannot be loaded clears the logo instead of failing
                        ' the invoice.
                        View_HoaDon_11.Img_Logo.Image = Nothing
                    End Try
                    ' Same conditions and retry loop as for the logo, applied to the watermark
                    ' file.
                    If Duong_Dan_HopLe And Dir(Water_Mark) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then

                        Cursor = Cursors.WaitCursor
                        System.Windows.Forms.Application.DoEvents()

                        Try
                            For Copy_Success As Integer = 1 To 5
                                'Download Water_Mark
                                Download_OK = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Download_OK = True Then
                                    Exit For
                                End If
                            Next
                        Catch ex As Exception

                        End Try
                        Cursor = Cursors.Default

                    End If
                    ' With a declared watermark and a local file, the image is drawn zoomed and
                    ' fully opaque, and its path is kept in File_Anh_Nen. With no declaration the
                    ' watermark image is cleared, leaving any text watermark.
                    If Trim(WATER_MARK_Online) <> "" Then


                        If Dir(Water_Mark) <> "" Then
                            File_Anh_Nen = Water_Mark
                            View_HoaDon_11.Watermark.Image = Image.FromFile(Water_Mark)
                            View_HoaDon_11.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                            View_HoaDon_11.Watermark.ImageTransparency = 0
                        Else
                            MsgBox("Hóa đơn điện tử không tải được hoa văn nền. Bạn kiểm tra lại.", MsgBoxStyle.Information, TieuDe_ElroRexPro)

                        End If
                    Else

                        View_HoaDon_11.Watermark.Image = Nothing
                    End If
                Catch ex As Exception
                    View_HoaDon_11.Watermark.Image = Nothing
                End Try

                ' Each of these flags is set to 1 when LTSuat lists the matching rate, and the
                ' flags decide which total rows stay visible. So_Loai_Thue counts the recognized
                ' LTSuat entries, and Dong_DePhong_Them adds 24 for each hidden row.
                Dim TSUAT_KVTR_KKKNT As Integer = 0
                Dim TSUAT_VAT0 As Integer = 0
                Dim TSUAT_VAT5 As Integer = 0
                Dim TSUAT_VAT10 As Integer = 0
                Dim TSUAT_KHAC As Integer = 0
                Dim TT_ChietKhauTM As Integer = 0
                Dim TSUAT_KKKNT As Integer = 0
                Dim So_Loai_Thue As Integer = 0
                Dim Dong_DePhong_Them As Integer = 0

                'Bắt đầu lấy dữ liệu tổng tiền
                Try
                    Element11 = xmlDocument11.DocumentElement.Item("DLHDon")
                    ' Each LTSuat entry sums up one tax rate. The recognized values are KCT,
                    ' KKKNT, 0%, 5%, 10%, 8% and any 'KHAC:' rate. A TThue of exactly '0' leaves
                    ' the amount label untouched but still marks the row as present.
                    NodeList11 = Element11.GetElementsByTagName("LTSuat")
                    For Each ChildNode11 As Object In NodeList11


                        Chuoi = Trim(ChildNode11("TSuat").InnerText)
                        ' KCT and KKKNT share the non-VAT row; KKKNT also renames the row and
                        ' writes '\' for a zero amount, the marker the QR builder treats as empty.
                        If Trim(Chuoi) = "KCT" Then
                            Chuoi = Trim(ChildNode11("TThue").InnerText)

                            Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                View_HoaDon_11.Txt_KhongVAT.Text = FormatNumber(Double.Parse(Chuoi), FTien)

                            End If
                            TSUAT_KVTR_KKKNT = 1

                            So_Loai_Thue = So_Loai_Thue + 1
                        End If

                        Chuoi = Trim(ChildNode11("TSuat").InnerText)
                        If Trim(Chuoi) = "KKKNT" Then
                            View_HoaDon_11.Lbl_Title_KhongVAT.Text = "Không kê khai, tính nộp thuế GTGT (KKKNT)"
                            Chuoi = Trim(ChildNode11("TThue").InnerText)

                            Chuoi = Replace(Chuoi, ".", ",")

                            If Chuoi <> "0" Then
                                View_HoaDon_11.Txt_KhongVAT.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            Else
                                View_HoaDon_11.Txt_KhongVAT.Text = "\"
                            End If

                            TSUAT_KKKNT = 1

                            So_Loai_Thue = So_Loai_Thue + 1
                        End If

                        Chuoi = Trim(ChildNode11("TSuat").InnerText)
                        If Trim(Chuoi) = "0%" Then

                            Chuoi = Trim(ChildNode11("TThue").InnerText)

                            Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                View_HoaDon_11.Txt_Tong_VAT0.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            TSUAT_VAT0 = 1

                            So_Loai_Thue = So_Loai_Thue + 1
                        End If

                        Chuoi = Trim(ChildNode11("TSuat").InnerText)
                        If Trim(Chuoi) = "5%" Then
                            Chuoi = Trim(ChildNode11("TThue").InnerText)

                            Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                View_HoaDon_11.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_11.Lbl_Tong_VAT5.Text = View_HoaDon_11.Lbl_Tong_VAT5.Text & Giam_Vat_Uudai
                            End If
                            TSUAT_VAT5 = 1
                            So_Loai_Thue = So_Loai_Thue + 1
                        End If

                        ' The 10%, 8% and KHAC checks rely on Chuoi still holding the TSuat text
                        ' read before the 5% check.
                        If Trim(Chuoi) = "10%" Then
                            Chuoi = Trim(ChildNode11("TThue").InnerText)

                            Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                View_HoaDon_11.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_11.Lbl_Tong_VAT10.Text = View_HoaDon_11.Lbl_Tong_VAT10.Text & Giam_Vat_Uudai
                            End If
                            TSUAT_VAT10 = 1
                            So_Loai_Thue = So_Loai_Thue + 1
                        End If
                        '8%
                        If Trim(Chuoi) = "8%" Then
                            Chuoi = Trim(ChildNode11("TThue").InnerText)

                            Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                ' An 8% rate reuses the 10% row: its amount goes into the 10%
                                ' field and the caption is rewritten to say 8%.
                                View_HoaDon_11.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            View_HoaDon_11.Lbl_Tong_VAT10.Text = "Tiền thuế GTGT 8%"
                            TSUAT_VAT10 = 1

                            So_Loai_Thue = So_Loai_Thue + 1
                        End If

                        ' Any TSuat starting with 'KHAC:' goes to the other-rate row, whatever
                        ' number follows the colon.
                        If VB.Left(Trim(Chuoi), 5) = "KHAC:" Then
                            Chuoi = Trim(ChildNode11("TThue").InnerText)

                            Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                View_HoaDon_11.Txt_Tong_VATKhac.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                            TSUAT_KHAC = 1

                            So_Loai_Thue = So_Loai_Thue + 1
                        End If
                    Next

                Catch ex As Exception

                End Try
                '**TToan
                Try
                    Element11 = xmlDocument11.DocumentElement.Item("DLHDon")
                    ' TToan holds the invoice totals: the pre-tax goods total, the tax total, the
                    ' grand total in figures and in words, and the trade discount.
                    NodeList11 = Element11.GetElementsByTagName("TToan")
                    For Each ChildNode11 As Object In NodeList11


                        'TgTCThue
                        'TgTThue
                        'TgTTTBSo
                        'TgTTTBChu
                        'TTCKTMai

                        Try

                            Chuoi = Trim(ChildNode11("TgTCThue").InnerText)

                            Chuoi = Replace(Chuoi, ".", ",")
                            If Chuoi <> "0" Then
                                ' A goods total of exactly '0' leaves the label at its designer
                                ' text and TienHang_Taingoai at 0.
                                TienHang_Taingoai = Double.Parse(Chuoi)
                                View_HoaDon_11.Txt_Tong_TienHang.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                            End If
                        Catch ex As Exception

                        End Try

                        'Chỗ này thiết kế cho MauHD 2 không lấy dòng thuế. Vì có 2 phần tử TgTThue
                        'Thực tế thì bắt buộc có thuế//từ 2019 tới hết 2021 mới có mẫu HD 2
                        'Cũng có trường hợp thể hiện là "không chịu thuế GTGT"
                        If Mau_Full_HD = "1" Then
                            Try

                                Chuoi = Trim(ChildNode11("TgTThue").InnerText)

                                Chuoi = Replace(Chuoi, ".", ",")
                                If Chuoi <> "0" Then
                                    View_HoaDon_11.Txt_Tong_VAT.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                                End If
                            Catch ex As Exception

                            End Try
                        End If

                        ' TgTTTBSo is read outside any inner Try, so a missing grand total ends
                        ' the TToan pass through the outer catch, leaving the fields after it
                        ' unfilled and skipping the goods-total recompute.
                        Chuoi = Trim(ChildNode11("TgTTTBSo").InnerText)

                        Chuoi = Replace(Chuoi, ".", ",")
                        If Chuoi <> "0" Then
                            View_HoaDon_11.Txt_Tong_Cong_TT.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                        End If
                        ' For a foreign-currency invoice, the rate is reformatted with the final
                        ' FTien and shown without decimals when it is whole. The converted amount
                        ' is the total times the rate, rounded to 0 digits. Example: a total of
                        ' 100 at a rate of 23500 shows the rate with no decimals and a converted
                        ' amount of 2350000 VND.
                        If Tigia_VND <> 0 Then
                            'Thể hiện số tiền quy đổi
                            If Chuoi <> "0" Then
                                View_HoaDon_11.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), FTien) & " VND/" & View_HoaDon_11.Txt_DV_TIENTE.Text
                                Try
                                    If Tigia_VND = Math.Round(Tigia_VND, 0) Then
                                        View_HoaDon_11.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), 0) & " VND/" & View_HoaDon_11.Txt_DV_TIENTE.Text
                                    End If
                                Catch ex As Exception

                                End Try


                                View_HoaDon_11.Txt_Quydoi.Text = FormatNumber(Double.Parse(Chuoi) * Tigia_VND, 0) & " VND"
                            Else
                                View_HoaDon_11.Txt_Quydoi.Text = ""
                            End If

                            View_HoaDon_11.XrRow_QuyDoi.Visible = True
                        Else
                            ' Without a rate the conversion row is hidden and the words table
                            ' shrinks by 45; this happens once for each TToan node.
                            View_HoaDon_11.XrTable_TienBangChu.HeightF = View_HoaDon_11.XrTable_TienBangChu.HeightF - 45
                            View_HoaDon_11.XrRow_QuyDoi.Visible = False

                        End If

                        View_HoaDon_11.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(ChildNode11("TgTTTBChu").InnerText))

                        '*TTCKTMai
                        Try

                            ' TTCKTMai is kept for the goods-total recompute even when it is not
                            ' shown. It appears as a discount row only when Tien_GiamTru is 0 or
                            ' below, and only then is TT_ChietKhauTM set.
                            Chuoi = Trim(ChildNode11("TTCKTMai").InnerText)
                            'Truong TTCKTMai

                            If Chuoi <> "0" Then
                                Chuoi = Replace(Chuoi, ".", ",")
                                TienGiamGia_Taingoai = Double.Parse(Chuoi)
                                If Tien_GiamTru <= 0 Then
                                    View_HoaDon_11.Txt_Tien_GiamGia.Text = FormatNumber(Double.Parse(Chuoi), FTien)
                                    TT_ChietKhauTM = 1
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                    Next

                    ' With CHIETKHAU_TINHCHAT3 = 1, the goods total is shown before discount.
                    ' Example: TgTCThue 900000 and TTCKTMai 100000 print 1000000, formatted with
                    ' FTien digits.
                    If Tien_GiamTru = 1 Then
                        View_HoaDon_11.Txt_Tong_TienHang.Text = FormatNumber(TienHang_Taingoai + TienGiamGia_Taingoai, FTien)

                    End If
                Catch ex As Exception
                End Try
                'Node LPHI
                '**LPhi
                Try
                    Element11 = xmlDocument11.DocumentElement.Item("DLHDon")
                    NodeList11 = Element11.GetElementsByTagName("LPhi")
                    For Each ChildNode11 As Object In NodeList11

                        Try

                            Chuoi = Trim(ChildNode11("TLPhi").InnerText)
                            ' A fee amount is shown only when its TLPhi name occurs, ignoring
                            ' case, inside the fee caption set by the extensions; InStr with an
                            ' empty search text returns 1, so an empty TLPhi also matches.
                            If InStr(UCase(View_HoaDon_11.Lbl_Title_PhiDVu.Text), UCase(Chuoi)) <> 0 Then
                                'Có nhiều trường hợp là Thêm phí dịch vụ/ Tiền phí thì không in thêm
                                Chuoi = Trim(ChildNode11("TPhi").InnerText)
                                Chuoi = Replace(Chuoi, ".", ",")
                                If Chuoi <> "0" Then
                                    View_HoaDon_11.Txt_TienDichvu.Text = FormatNumber(Double.Parse(Chuoi), FTien)

                                End If

                            End If
                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception
                End Try


                'Load vào gán dữ liệu vào REport

                'Nếu mau HD =1 lấy tiền hàng
                If Mau_Full_HD = "1" Then
                    ' Only template '1' adds the goods and VAT totals to the QR text, and a field
                    ' still holding '\' adds nothing after its key. The result has the shape
                    ' 'MSTBAN:seller-KIHEU:templatesymbol-SO:00000123-NGAY:dd/MM/yyyy-MSTMUA:buyer-TIENHANG:x-VAT:y-THANHTOAN:z'.
                    Noi_Dung_In += "-TIENHANG:" & IIf(View_HoaDon_11.Txt_Tong_TienHang.Text <> "\", View_HoaDon_11.Txt_Tong_TienHang.Text, "")
                    Noi_Dung_In += "-VAT:" & IIf(View_HoaDon_11.Txt_Tong_VAT.Text <> "\", View_HoaDon_11.Txt_Tong_VAT.Text, "")

                End If

                Noi_Dung_In += "-THANHTOAN:" & IIf(View_HoaDon_11.Txt_Tong_Cong_TT.Text <> "\", View_HoaDon_11.Txt_Tong_Cong_TT.Text, "")

                ' Without a QR code there is no barcode to leave room for, so the seller fields
                ' are widened up to XrLine5; with one, the accumulated text becomes the barcode
                ' content.
                If Have_QRCode = False Then
                    View_HoaDon_11.TEN_CONGTY.WidthF = View_HoaDon_11.XrLine5.LeftF - View_HoaDon_11.TEN_CONGTY.LeftF + 3
                    View_HoaDon_11.DIACHI_CONGTY.WidthF = View_HoaDon_11.XrLine5.LeftF - View_HoaDon_11.DIACHI_CONGTY.LeftF
                    View_HoaDon_11.TEL_CONGTY.WidthF = View_HoaDon_11.XrLine5.LeftF - View_HoaDon_11.TEL_CONGTY.LeftF
                    View_HoaDon_11.TEN_NH_CONGTY.WidthF = View_HoaDon_11.XrLine5.LeftF - View_HoaDon_11.TEN_NH_CONGTY.LeftF
                Else
                    View_HoaDon_11.XrBarCode1.Text = Noi_Dung_In
                End If

                View_HoaDon_11.XrBarCode1.Visible = Have_QRCode

                ' Each total row without data is hidden and adds 24 to Dong_DePhong_Them; a
                ' positive sum later pulls the words table up under the totals table.
                If TT_ChietKhauTM = 0 Then
                    View_HoaDon_11.XrRow_TienGiamGia.Visible = False
                    Dong_DePhong_Them = Dong_DePhong_Them + 24
                End If

                If Co_PhiDVu = 0 Then
                    View_HoaDon_11.XrRow_TienDichVu.Visible = False
                    Dong_DePhong_Them = Dong_DePhong_Them + 24
                End If

                'MẩU HD 2 K có tiền hàng
                If Mau_Full_HD = "2" And TT_ChietKhauTM = 0 Then
                    ' Template '2' invoices without a trade discount also hide the goods-total
                    ' row.
                    View_HoaDon_11.XrRow_TienHang.Visible = False
                    Dong_DePhong_Them = Dong_DePhong_Them + 24
                End If

                If TSUAT_KVTR_KKKNT = 0 And TSUAT_KKKNT = 0 Then
                    View_HoaDon_11.XrRow_TienKhongVAT.Visible = False
                    Dong_DePhong_Them = Dong_DePhong_Them + 24
                End If
                'VAT
                If TSUAT_VAT0 = 0 Then
                    View_HoaDon_11.XrRow_VAT0.Visible = False
                    Dong_DePhong_Them = Dong_DePhong_Them + 24
                End If

                If TSUAT_VAT5 = 0 Then
                    View_HoaDon_11.XrRow_VAT5.Visible = False
                    Dong_DePhong_Them = Dong_DePhong_Them + 24
                End If

                If TSUAT_VAT10 = 0 Then
                    View_HoaDon_11.XrRow_VAT10.Visible = False
                    Dong_DePhong_Them = Dong_DePhong_Them + 24
                End If

                If TSUAT_KHAC = 0 Then
                    View_HoaDon_11.XrRow_VATKhac.Visible = False
                    Dong_DePhong_Them = Dong_DePhong_Them + 24
                End If
                ' The tax-total row is kept only when two or more rates were listed; with a single
                ' rate, that rate's own row already carries the total.
                If So_Loai_Thue <= 1 Then
                    View_HoaDon_11.XrRow_TongThue.Visible = False
                    Dong_DePhong_Them = Dong_DePhong_Them + 24
                End If

                ' The words table is moved directly below the totals table, and the footer band is
                ' sized to hold both.
                If Dong_DePhong_Them > 0 Then
                    View_HoaDon_11.XrTable_TienBangChu.TopF = View_HoaDon_11.XrTable_TongTien.TopF + View_HoaDon_11.XrTable_TongTien.HeightF
                    View_HoaDon_11.GroupFooter1.HeightF = View_HoaDon_11.XrTable_TongTien.HeightF + View_HoaDon_11.XrTable_TienBangChu.HeightF
                    'Trường hợp vừa thay thế vừa không thay thế thì sẽ cộng thêm 1 dòng
                    If Trim(View_HoaDon_11.Lbl_Title_ThayTheHD.Text) <> "" Then


                        View_HoaDon_11.GroupFooter1.HeightF = View_HoaDon_11.XrTable_TongTien.HeightF + View_HoaDon_11.XrTable_TienBangChu.HeightF
                    Else
                        ' The height of Lbl_Title_ThayTheHD is subtracted only when its text is
                        ' blank, which takes back the line the empty caption would use.
                        View_HoaDon_11.GroupFooter1.HeightF = View_HoaDon_11.XrTable_TongTien.HeightF + View_HoaDon_11.XrTable_TienBangChu.HeightF - View_HoaDon_11.Lbl_Title_ThayTheHD.HeightF
                    End If
                End If

                'Gán dữ liệu vào footer

                View_HoaDon_11.Txt_Sign_CQT.Text = ""
                'Biến đếm số loại thuế phải hiển thị
                Dim Dem_Loai_Thue As Integer = 0
                'Điếm số dòng bắn dữ liệu
                Dim Dem_Dong As Integer = 0
                Dim Co_BangThue As Boolean = False
                Dim Ngay_KySO As String = ""

                ' Signature blocks are filled only when Is_ChuKySo_HopLe is True. The seller and
                ' buyer signature texts and images start hidden and are shown only once a
                ' SignatureProperty has been parsed for them.
                If Is_ChuKySo_HopLe = True Then
                    View_HoaDon_11.Txt_Sign.Visible = False
                    View_HoaDon_11.Img_Sign.Visible = False
                    View_HoaDon_11.Txt_Sign_KH.Visible = False
                    View_HoaDon_11.Img_Sign_KH.Visible = False

                    Try
                        ' DSCKS/NBan holds the seller signature; every SignatureProperty found
                        ' rewrites the same label, so the last one wins.
                        Element11 = xmlDocument11.DocumentElement.Item("DSCKS").Item("NBan")
                        NodeList11 = Element11.GetElementsByTagName("SignatureProperty")
                        For Each ChildNode11 As XmlNode In NodeList11
                            Try
                                Chuoi = "Ký bởi : " & View_HoaDon_11.TEN_CONGTY.Text & vbCrLf
                                ' The 'T' in a SigningTime of the form yyyy-MM-ddThh:mm:ss is
                                ' replaced by a space. With GIOKY = 0 the result is dd/MM/yyyy
                                ' followed by the last nine characters, a space and hh:mm:ss;
                                ' otherwise it is dd/MM/yyyy alone.
                                Ngay_KySO = Replace(Trim(ChildNode11.Item("SigningTime").InnerText), "T", " ")


                                If GIOKY = 0 Then
                                    Ngay_KySO = DateAndTime.Day(CDate(Ngay_KySO)).ToString("00") & "/" & Month(CDate(Ngay_KySO)).ToString("00") & "/" _
                                                & Year(CDate(Ngay_KySO)).ToString("0000") & VB.Right(Ngay_KySO, 9)
                                Else
                                    Ngay_KySO = DateAndTime.Day(CDate(Ngay_KySO)).ToString("00") & "/" & Month(CDate(Ngay_KySO)).ToString("00") & "/" _
                                                & Year(CDate(Ngay_KySO)).ToString("0000")
                                End If

                                Chuoi = Chuoi & "Ký ngày : " & Ngay_KySO
                                View_HoaDon_11.Txt_Sign.Text = Chuoi
                                View_HoaDon_11.Txt_Sign.Visible = True
                                View_HoaDon_11.Img_Sign.Visible = True
                                ' Have_Sign later decides whether an unnumbered invoice gets the
                                ' sample watermark.
                                Have_Sign = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception
                    End Try
                    '
                    Try
                        Element11 = xmlDocument11.DocumentElement.Item("DSCKS").Item("NMua")
                        NodeList11 = Element11.GetElementsByTagName("SignatureProperty")
                        For Each ChildNode11 As XmlNode In NodeList11
                            Try
                                ' The buyer signature is labelled with the company name as
                                ' displayed, which may have been blanked for an individual buyer.
                                Chuoi = "Ký bởi : " & View_HoaDon_11.TEN_KHACHHANG.Text & vbCrLf
                                Ngay_KySO = Replace(Trim(ChildNode11.Item("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    Ngay_KySO = DateAndTime.Day(CDate(Ngay_KySO)).ToString("00") & "/" & Month(CDate(Ngay_KySO)).ToString("00") & "/" _
                                                & Year(CDate(Ngay_KySO)).ToString("0000") & VB.Right(Ngay_KySO, 9)
                                Else
                                    Ngay_KySO = DateAndTime.Day(CDate(Ngay_KySO)).ToString("00") & "/" & Month(CDate(Ngay_KySO)).ToString("00") & "/" _
                                                & Year(CDate(Ngay_KySO)).ToString("0000")
                                End If

                                Chuoi = Chuoi & "Ký ngày : " & Ngay_KySO
                                View_HoaDon_11.Txt_Sign_KH.Text = Chuoi

                                Have_Sign = True
                                View_HoaDon_11.Txt_Sign_KH.Visible = True
                                View_HoaDon_11.Img_Sign_KH.Visible = True

                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                    '
                    Try
                        Element11 = xmlDocument11.DocumentElement.Item("DSCKS").Item("CQT")
                        NodeList11 = Element11.GetElementsByTagName("SignatureProperty")
                        For Each ChildNode11 As XmlNode In NodeList11
                            Try

                                Ngay_KySO = Replace(Trim(ChildNode11.Item("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    Ngay_KySO = DateAndTime.Day(CDate(Ngay_KySO)).ToString("00") & "/" & Month(CDate(Ngay_KySO)).ToString("00") & "/" _
                                                & Year(CDate(Ngay_KySO)).ToString("0000") & VB.Right(Ngay_KySO, 9)
                                Else
                                    Ngay_KySO = DateAndTime.Day(CDate(Ngay_KySO)).ToString("00") & "/" & Month(CDate(Ngay_KySO)).ToString("00") & "/" _
                                                & Year(CDate(Ngay_KySO)).ToString("0000")
                                End If

                                ' The authority's text starts with the signing date only; the X509
                                ' pass below prepends the signer name, so this SignatureProperty
                                ' pass has to run first.
                                View_HoaDon_11.Txt_Sign_CQT.Text = "Ký ngày : " & Ngay_KySO

                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    '********KEY CKSO********
                    Try
                        ' The certificate text of each X509Data node is copied into the key label,
                        ' so the last node wins.
                        Element11 = xmlDocument11.DocumentElement.Item("DSCKS").Item("NBan")
                        NodeList11 = Element11.GetElementsByTagName("X509Data")
                        For Each ChildNode11 As XmlNode In NodeList11
                            Try
                                View_HoaDon_11.Lbl_Key_CKSo_CTy.Text = Trim(ChildNode11.Item("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                    '
                    Try
                        Element11 = xmlDocument11.DocumentElement.Item("DSCKS").Item("NMua")
                        NodeList11 = Element11.GetElementsByTagName("X509Data")
                        For Each ChildNode11 As XmlNode In NodeList11
                            Try
                                View_HoaDon_11.Lbl_Key_CKSo_KH.Text = Trim(ChildNode11.Item("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try
                    '
                    Try
                        Element11 = xmlDocument11.DocumentElement.Item("DSCKS").Item("CQT")
                        NodeList11 = Element11.GetElementsByTagName("X509Data")
                        For Each ChildNode11 As XmlNode In NodeList11
                            Try
                                ' The signer name is the text after 'CN=' up to the next comma.
                                ' Example: 'CN=NAME,O=ORG,C=VN' gives 'NAME'; without CN=, the
                                ' text up to the first comma is used.
                                Chuoi = UCase(Trim(ChildNode11.Item("X509SubjectName").InnerText))
                                Dim Vi_tri As Integer
                                'CN=TỔNG CỤC THUẾ,O=BỘ TÀI CHÍNH,L=Ha Noi,C=VN
                                Vi_tri = InStr(Chuoi, "CN=")
                                If Vi_tri <> 0 Then
                                    Chuoi = Mid(Chuoi, Vi_tri + 3)
                                End If
                                Vi_tri = InStr(Chuoi, ",")
                                If Vi_tri <> 0 Then
                                    Chuoi = VB.Left(Chuoi, Vi_tri - 1)
                                End If
                                Chuoi = "Ký bởi : " & Chuoi & vbCrLf
                                View_HoaDon_11.Txt_Sign_CQT.Text = Chuoi & View_HoaDon_11.Txt_Sign_CQT.Text

                                ' Finding an authority certificate also makes the authority's
                                ' signature image and caption labels visible.
                                View_HoaDon_11.Lbl_Key_CKSo_CQT.Text = Trim(ChildNode11.Item("X509Certificate").InnerText)
                                View_HoaDon_11.Txt_Sign_CQT.Visible = True
                                View_HoaDon_11.Img_Sign_CQT.Visible = True
                                View_HoaDon_11.Lbl_Title_Sign_CQT.Visible = True
                                View_HoaDon_11.Lbl_Title_CQT.Visible = True
                            Catch ex As Exception

                            End Try

                        Next

                    Catch ex As Exception

                    End Try
                    '****************
                End If

                'Bổ xung dòng thuế và phần tiền gốc 1/5/2022
                Dim Thuesuat As String = ""
                ' fThanhTien1 and Tienthue hold per-line values. TienThue_Goc sums the line taxes,
                ' and Chuoi_TThue keeps the last line's stripped rate; the fallback tax rows after
                ' the loop use both.
                Dim fThanhTien1 As Double = 0
                Dim Tienthue As Double = 0
                Dim TienThue_Goc As Double = 0
                Dim Chuoi_TThue As String = ""

                Try
                    Try

                        ' HHDVu is searched over the whole document. The padding count after the
                        ' loop also uses this node list, including lines skipped here.
                        NodeList11 = xmlDocument11.GetElementsByTagName("HHDVu")
                        For Each ChildNode11 As Object In NodeList11

                            'Chổ này giảm 20% tính thuế GTGT
                            'ví dụ mới
                            'Nếu giảm 20% thế này thì cứ giảm tiền thuế luôn.không cần thể hiện ở tổng cộng
                            If Trim(UCase(View_HoaDon_11.Lbl_Giam20_HKD.Text)) = Trim(UCase(Trim(ChildNode11("THHDVu").InnerText))) Then
                                'Giảm thuế giá trị gia tăng theo NĐ
                            Else
                                drHH11 = dtXML.NewRow
                                Try
                                    ' Optional columns fall back to empty text when their element
                                    ' is missing. THHDVu has no fallback, so an item without a
                                    ' name reaches the rethrowing catch and aborts with the 'HH'
                                    ' message.
                                    drHH11("STT") = Trim(ChildNode11("STT").InnerText)
                                Catch ex As Exception
                                    drHH11("STT") = ""
                                End Try

                                Try
                                    drHH11("COL_MA_VT") = Convert_XMLData_Text(Trim(ChildNode11("MHHDVu").InnerText))
                                Catch ex As Exception
                                    drHH11("COL_MA_VT") = ""
                                End Try


                                drHH11("COL_TEN_VT") = Convert_XMLData_Text(Trim(ChildNode11("THHDVu").InnerText))
                                Try
                                    drHH11("COL_DV_TINH") = Convert_XMLData_Text(Trim(ChildNode11("DVTinh").InnerText))
                                Catch ex As Exception
                                    drHH11("COL_DV_TINH") = ""
                                End Try

                                '
                                Try
                                    Chuoi = Trim(ChildNode11("DGia").InnerText)
                                Catch ex As Exception
                                    Chuoi = "0"
                                End Try
                                ' A unit price of exactly '0' prints blank unless TIEN_TINHCHAT2 =
                                ' 1 and the line's TChat is '2'. If that option is on and TChat is
                                ' absent, the check throws and the method ends with the 'HH'
                                ' message.
                                If Chuoi <> "0" OrElse (TIEN_TINHCHAT2 = 1 AndAlso Trim(ChildNode11("TChat").InnerText) = "2") Then
                                    Chuoi = Replace(Chuoi, ".", ",")

                                    drHH11("COL_DON_GIA") = FormatNumber(Double.Parse(Chuoi), FGia)
                                Else
                                    drHH11("COL_DON_GIA") = ""
                                End If

                                'Số lượng
                                Try
                                    Chuoi = Trim(ChildNode11("SLuong").InnerText)
                                Catch ex As Exception
                                    Chuoi = "0"
                                End Try
                                ' A quantity that is exactly '0' or missing prints blank; any
                                ' other quantity uses FLuong digits.
                                If Chuoi <> "0" Then
                                    Chuoi = Replace(Chuoi, ".", ",")

                                    drHH11("COL_SO_LUONG") = FormatNumber(Double.Parse(Chuoi), FLuong)
                                Else
                                    drHH11("COL_SO_LUONG") = ""
                                End If

                                'Thành tiền VND
                                'thêm cột tiền chưa thuế ngày 1/5/2022
                                fThanhTien1 = 0

                                Try
                                    Chuoi = Trim(ChildNode11("ThTien").InnerText)
                                Catch ex As Exception
                                    Chuoi = "0"
                                End Try
                                If Chuoi <> "0" OrElse (TIEN_TINHCHAT2 = 1 AndAlso Trim(ChildNode11("TChat").InnerText) = "2") Then
                                    Chuoi = Replace(Chuoi, ".", ",")

                                    drHH11("COL_THANH_TIEN") = FormatNumber(Double.Parse(Chuoi), FTien)

                                    ' fThanhTien1 is taken from the FormatNumber text, so the line
                                    ' tax below is computed on the amount rounded to FTien digits;
                                    ' it stays 0 when the amount is blank.
                                    fThanhTien1 = FormatNumber(Double.Parse(Chuoi), FTien)

                                Else
                                    drHH11("COL_THANH_TIEN") = ""
                                End If


                                'Tiền giảm đang nằm trong đơn giá và thành tiền
                                Try
                                    Chuoi = Trim(ChildNode11("STCKhau").InnerText)
                                    If Chuoi <> "0" Then
                                        Chuoi = Replace(Chuoi, ".", ",")
                                        drHH11("COL_TIEN_GG") = FormatNumber(Double.Parse(Chuoi), FTien)
                                    Else
                                        drHH11("COL_TIEN_GG") = ""
                                    End If
                                Catch ex As Exception
                                    drHH11("COL_TIEN_GG") = ""

                                End Try



                                Thuesuat = ""
                                Tienthue = 0

                                Try

                                    Thuesuat = Trim(ChildNode11("TSuat").InnerText)
                                    drHH11("COL_THUE_SUAT") = Thuesuat
                                    ' The raw TSuat is displayed as given, then 'KHAC:' and '%'
                                    ' are stripped and the dot is swapped for a comma before
                                    ' parsing. Example: '10%' becomes '10', and an amount of
                                    ' 1000000 gives a line tax of 100000; 'KHAC:3.5%' becomes
                                    ' '3,5'.
                                    Thuesuat = Replace(Thuesuat, "KHAC:", "")
                                    Thuesuat = Replace(Thuesuat, "%", "")
                                    Thuesuat = Replace(Thuesuat, ".", ",")
                                    'Xử lý chổ tiền thuế
                                    If Thuesuat = "KCT" Or Thuesuat = "KKKNT" Then
                                        drHH11("COL_TIEN_THUE") = ""
                                    Else
                                        Tienthue = fThanhTien1 * Double.Parse(Thuesuat) / 100
                                        If Tienthue <> 0 Then
                                            drHH11("COL_TIEN_THUE") = FormatNumber(Tienthue, FTien)
                                        Else
                                            drHH11("COL_TIEN_THUE") = ""
                                        End If
                                    End If


                                    ' Only the last line's rate survives in Chuoi_TThue, and the
                                    ' fallback below acts on that rate.
                                    Chuoi_TThue = Thuesuat
                                    TienThue_Goc = TienThue_Goc + Tienthue
                                Catch ex As Exception
                                    drHH11("COL_THUE_SUAT") = ""
                                    drHH11("COL_TIEN_THUE") = ""

                                End Try
                                ' Amount plus computed tax; blank when the sum is 0.
                                If fThanhTien1 + Tienthue <> 0 Then
                                    drHH11("COL_THANHTIEN_VAT") = FormatNumber(fThanhTien1 + Tienthue, FTien)
                                Else
                                    drHH11("COL_THANHTIEN_VAT") = ""
                                End If


                                'Tính chất=5// Thêm 2 trường dynamic=0
                                If ChildNode11("TChat") IsNot Nothing AndAlso Trim(ChildNode11("TChat").InnerText) = "5" Then
                                    Try
                                        For Each ChildNode_dynamic As Object In ChildNode11("TTHHDTrung").ChildNodes
                                            Try
                                                Chuoi = Trim(ChildNode_dynamic("TTruong").InnerText)

                                                If Trim(Chuoi) = "SKhung" Then
                                                    drHH11("COL_SKHUNG") = Trim(ChildNode_dynamic("DLieu").InnerText)
                                                ElseIf Trim(Chuoi) = "SMay" Then
                                                    drHH11("COL_SMAY") = Trim(ChildNode_dynamic("DLieu").InnerText)
                                                ElseIf Trim(Chuoi) = "BKSPTVChuyen" Then
                                                    drHH11("COL_BIEN_KS") = Trim(ChildNode_dynamic("DLieu").InnerText)
                                                End If


                                            Catch ex As Exception

                                            End Try
                                        Next

                                    Catch ex As Exception

                                    End Try

                                End If

                                dtXML.Rows.Add(drHH11)
                            End If
                        Next
                    Catch ex As Exception
                        ' Rethrowing lets the outer catch show the 'HH' message and leave before
                        ' the report is bound, so one bad line stops the whole invoice.
                        Throw
                    End Try
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ.HH" & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try


                'Xử lý tiền thuế chiết khấu.//đưa VAT thêm dịnh giá trị thuế sau chiết khấu
                '

                If So_Loai_Thue = 0 And Chuoi_TThue <> "" And Mau_Full_HD = "1" Then
                    If TSUAT_KVTR_KKKNT = 0 And Chuoi_TThue = "KCT" Then
                        View_HoaDon_11.XrRow_TienKhongVAT.Visible = True
                        Dong_DePhong_Them = Dong_DePhong_Them - 24
                    End If

                    If TSUAT_VAT0 = 0 And Chuoi_TThue = "0" Then
                        View_HoaDon_11.XrRow_VAT0.Visible = True
                        Dong_DePhong_Them = Dong_DePhong_Them - 24

                    End If

                    If TSUAT_VAT5 = 0 And Chuoi_TThue = "5" Then
                        View_HoaDon_11.XrRow_VAT5.Visible = True
                        View_HoaDon_11.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(TienThue_Goc), FTien)

                        Dong_DePhong_Them = Dong_DePhong_Them - 24
                        TSUAT_VAT5 = 1
                    End If

                    If TSUAT_VAT10 = 0 And Chuoi_TThue = "10" Then
                        View_HoaDon_11.XrRow_VAT10.Visible = True

                        View_HoaDon_11.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(TienThue_Goc), FTien)
                        TSUAT_VAT10 = 1
                        Dong_DePhong_Them = Dong_DePhong_Them - 24
                    End If
                    ' The footer layout is applied again with the updated count; this pass leaves
                    ' out the caption-height adjustment made earlier.
                    If Dong_DePhong_Them > 0 Then
                        View_HoaDon_11.XrTable_TienBangChu.TopF = View_HoaDon_11.XrTable_TongTien.TopF + View_HoaDon_11.XrTable_TongTien.HeightF
                        View_HoaDon_11.GroupFooter1.HeightF = View_HoaDon_11.XrTable_TongTien.HeightF + View_HoaDon_11.XrTable_TienBangChu.HeightF

                    End If
                End If


                ' Target row count for the item table: 10 by default, 6 for template '1', 4 with
                ' no item nodes, and 4 minus the number of rates when several rates are listed.
                ' Example: template '1' with 3 items and one rate gives 6 - 3 = 3 blank rows; with
                ' 2 rates the target is 2, so no rows are added.
                Dim So_Row_Cols As Integer = 10
                'Mẫu bảng kê 
                If Mau_Full_HD = "1" Then
                    So_Row_Cols = 6
                End If
                If NodeList11.Count = 0 Then
                    So_Row_Cols = 4
                End If

                If So_Loai_Thue > 1 And NodeList11.Count > 0 Then
                    So_Row_Cols = 4 - So_Loai_Thue
                End If
                Dim Dem_i As Integer
                ' Blank rows are added only while the item count is below the target and
                ' BO_DONGTRANG is 0; the count includes the HHDVu nodes skipped as reduction
                ' lines.
                If NodeList11.Count < So_Row_Cols And BO_DONGTRANG = 0 Then
                    For Dem_i = 1 To So_Row_Cols - NodeList11.Count

                        ' 
                        drHH11 = dtXML.NewRow
                        drHH11("STT") = ""
                        drHH11("COL_KHOHANG") = ""
                        drHH11("COL_MA_VT") = ""
                        drHH11("COL_TEN_VT") = ""
                        drHH11("COL_DV_TINH") = ""
                        drHH11("COL_DON_GIA") = ""
                        drHH11("COL_SO_LUONG") = ""

                        drHH11("COL_THANH_TIEN") = ""
                        drHH11("COL_TIEN_GG") = ""

                        drHH11("COL_THUE_SUAT") = ""
                        drHH11("COL_TIEN_THUE") = ""
                        drHH11("COL_THANHTIEN_VAT") = ""

                        dtXML.Rows.Add(drHH11)

                    Next
                End If

            Catch ex As Exception
                ' Any unexpected error in the parsing stage ends the call with the 'HH1' message
                ' before anything is bound or output.
                MsgBox("Hóa đơn điện tử không hợp lệ.HH1" & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                Exit Sub
            End Try

            If Have_QRCode = True Then
                ' Create_Img_QRCode receives the report code 11, the grand-total text and the XML
                ' file path.
                Create_Img_QRCode(11, View_HoaDon_11.Txt_Tong_Cong_TT.Text, File_XML)
            End If
            'thêm Tiền hàng;Tiền VAT;Tổng cộng thanh toán;Được tạo trong hóa đơn
            Call View_HoaDon_11.ThamSo(File_XML, Pin)

            ' Binding happens after all rows, padding included, have been added; DataMember names
            ' the typed table.
            View_HoaDon_11.DataSource = dtXML
            View_HoaDon_11.DataMember = "DM_HANGHOA"

            '*********************************************************
            '*****Thể hiện số trang *****************

            View_HoaDon_11.ShowPreviewMarginLines = True
            ' The header band repeats on every page and the page-count labels are shown, so
            ' invoices that run over several pages keep their header.
            View_HoaDon_11.GroupHeader2.RepeatEveryPage = True
            View_HoaDon_11.Txt_Tongtrang.Visible = True
            View_HoaDon_11.Lbl_SoTrang.Visible = True

            ' An invoice numbered 0 that carries at least one signature gets the sample watermark
            ' text.
            If Val(View_HoaDon_11.So_HoaDon.Text) = 0 And Have_Sign = True Then
                View_HoaDon_11.Watermark.Text = "HÓA ĐƠN MẪU"
                View_HoaDon_11.Watermark.TextTransparency = 100
                View_HoaDon_11.Watermark.Font = New Font("TAHOMA", 36)
            ElseIf Val(View_HoaDon_11.So_HoaDon.Text) = 0 Or Have_Sign = False Then
            End If


            ' Pin selects the output: 3 labels an unnumbered invoice as a sample of Loai_HoaDon; 1
            ' and 11 add the conversion caption, the converter labels and today's date; 0 and 2
            ' export a PDF; 1 and 4 print to TenMayIn.
            If Pin = 3 Then


                If Val(View_HoaDon_11.So_HoaDon.Text) = 0 Then
                    View_HoaDon_11.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon
                End If

            ElseIf Pin = 1 Or Pin = 11 Then

                View_HoaDon_11.LBL_LIENHOADON.Text = "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                View_HoaDon_11.LBL_LIENHOADON.Visible = True
                View_HoaDon_11.NGAY_HOADON.TopF = 37
                View_HoaDon_11.Lbl_NguoiChuyenDoi.Visible = True
                View_HoaDon_11.Lbl_Ky_NguoiChuyenDoi.Visible = True
                View_HoaDon_11.Lbl_NgayChuyenDoi.Visible = True

                ' The conversion date is the current local date, formatted as 'Ngày dd tháng MM
                ' năm yyyy'.
                View_HoaDon_11.Lbl_NgayChuyenDoi.Text = "Ngày " & (DateAndTime.Day(DateAndTime.Now.ToString()).ToString("00") & " tháng " & Month(DateAndTime.Now.ToString()).ToString("00") & " năm " & Year(DateAndTime.Now.ToString()).ToString("0000"))

            End If

            ' The preview control is bound to the report's printing system before the document is
            ' built, so the built pages appear in it.
            PrintControl1.PrintingSystem = Me.View_HoaDon_11.PrintingSystem
            View_HoaDon_11.CreateDocument()

            ' When Is_Hien_NgatTrang is set, the preview is closed, the flag is cleared and the
            ' document is rebuilt with the totals footer forced onto a new page.
            If Is_Hien_NgatTrang = True Then
                Call View_HoaDon_11.ClosePreview()
                Is_Hien_NgatTrang = False

                '****Xử lý số dòng ngắt't
                View_HoaDon_11.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
                Call View_HoaDon_11.CreateDocument()

            End If

            ' The PDF path replaces '.XML' or '.ACP' with '.PDF'. VB Replace compares case here,
            ' so a lowercase '.xml' stays in place and '.PDF' is appended after it. Example:
            ' 'INV1.XML' becomes 'INV1.PDF'.
            Chuoi = VB.Replace(File_XML, ".XML", "")
            Chuoi = VB.Replace(Chuoi, ".ACP", "")
            Chuoi = Chuoi + ".PDF"

            If Pin = 2 Or Pin = 0 Then
                Try
                    ' An existing PDF is deleted first; if Kill or the export throws, the empty
                    ' catch ends the step without a message.
                    If Dir(Chuoi) <> "" Then
                        Kill(Chuoi)
                    End If
                    Call View_HoaDon_11.ExportToPdf(Chuoi)


                Catch ex As Exception

                End Try
            ElseIf Pin = 1 Then
                ' Pin 1 prints after the conversion labels have been added; Pin 4 prints without
                ' them.
                Call View_HoaDon_11.Print(TenMayIn)


            ElseIf Pin = 4 Then

                Call View_HoaDon_11.Print(TenMayIn)


            End If

            dtXML = Nothing
            drHH11 = Nothing

        Catch ex As Exception
            ' Errors outside the parsing stage, such as in building, exporting or printing, end
            ' here with the 'ALL' message.
            MsgBox("Hóa đơn điện tử không hợp lệ.ALL" & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
            Exit Sub
        End Try


    End Sub


End Class
