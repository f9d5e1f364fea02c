Imports System.Xml

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads one e-invoice XML file and fills the water or electricity bill report
    ''' View_HoaDon_Nuoc_1 section by section: seller, header, cancellation, buyer, related invoice,
    ''' images, taxes, fees, totals, signatures and line items. It then builds the report and
    ''' exports or prints it according to Pin. A failure in a required section shows a message and
    ''' jumps to SKIP_LOI, which skips binding, printing and export. Many shared fields, such as
    ''' MST_Ban, So_HD, FTien and BankCode, are written here along the way.
    ''' </summary>
    Private Sub Hien_Hoadon_Nuoc_1(ByVal File_XML As String, ByVal Pin As Integer)
        Dim doc As XmlDocument
        Dim retNodeList As XmlNodeList
        Dim D_EleRoot As XmlElement
        Dim D_DataRow As DataRow
        Dim D_DataTable As DataTable
        ' Content holds the cancellation reason. Temp is a scratch string reused for almost every
        ' value read from the XML.
        Dim Content, Temp As String
        Dim So_HoaDon, Ngay_HD As String
        Dim TN_MoiTruong As String
        ' EndLines_Thue is the amount to cut from GroupFooter1's height. It starts at 60 and loses
        ' 17 for each optional footer row that becomes visible.
        Dim EndLines_Thue As Integer
        Dim EndLines_Giamgia As Integer
        Dim Is_ChuKySo_Nguoiban As Boolean
        Dim Is_Create_QRCode As Boolean
        Dim Is_Huy_Hoadon As Boolean
        Dim Sign_Name As String
        Dim TThue_0, TThue_5, TThue_10, TThue_KHAC, TThue_8 As Integer
        ' Is_GiamGia_TrongMau becomes 1 when a nonzero overall discount is read. CountColumn
        ' counts matched tax-rate entries, and once it is above zero the LTSuat loop sends later
        ' entries to the environment-tax row.
        Dim Is_TSuat, Is_GiamGia_TrongMau, CountColumn As Integer
        Dim Is_Download_Online As Boolean
        Dim Is_ThuMuc_HopLe As Boolean
        Dim sign_time As String

        Try
            sign_time = ""
            Is_Create_QRCode = False
            Is_Huy_Hoadon = False
            Content = ""
            Is_ChuKySo_Nguoiban = False
            ' The typed DM_HANGHOA table receives one row per HHDVu line item and later becomes
            ' the report's DataSource. It is released at SKIP_LOI.
            D_DataTable = New DataSet_HoaDon.DM_HANGHOADataTable()
            D_DataTable.Clear()
            '----------------CHAY FILE XML---------------------
            Try
                doc = New XmlDocument()
                ' With no resolver, Load does not fetch external DTDs or entities that the file
                ' refers to.
                doc.XmlResolver = Nothing
                doc.Load(File_XML)
                Dim namespaceMgr As New XmlNamespaceManager(doc.NameTable)
                namespaceMgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                Dim strNameSpace As String = doc.DocumentElement.NamespaceURI
                Dim strNS_DSCKS As String = ""
                Dim strNS_DLHDon As String = ""
                '-------Nguoi Ban-------------
                Try
                    ' DocumentElement("DLHDon") is the first child element with that name. If it
                    ' is absent, the result is Nothing, the next call throws, and the Catch
                    ' reports invalid seller data and aborts.
                    D_EleRoot = doc.DocumentElement("DLHDon")
                    retNodeList = D_EleRoot.GetElementsByTagName("NBan")
                    For Each ZRow As Object In retNodeList
                        View_HoaDon_Nuoc_1.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(ZRow("Ten").InnerText))
                        View_HoaDon_Nuoc_1.MST_CONGTY.Text = Trim(ZRow("MST").InnerText)
                        ' MST_Ban keeps the seller tax code for other methods. The MST_CONGTY
                        ' label set above is also used later to build the logo and watermark
                        ' folder path.
                        MST_Ban = Trim(ZRow("MST").InnerText)
                        View_HoaDon_Nuoc_1.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(ZRow("DChi").InnerText))
                        ' A missing optional child makes ZRow("SDThoai") Nothing, so InnerText
                        ' throws. The empty Catch then leaves the label as it was instead of
                        ' aborting.
                        Try
                            View_HoaDon_Nuoc_1.TEL_CONGTY.Text = Trim(ZRow("SDThoai").InnerText)
                        Catch ex As Exception

                        End Try
                        Try
                            Temp = Trim(ZRow("STKNHang").InnerText)
                            ' The bank line is shown only for a non-blank account number,
                            ' formatted as "account - bank name". If TNHang is missing, the throw
                            ' leaves the label untouched.
                            If Trim(Temp) <> "" Then
                                View_HoaDon_Nuoc_1.TEN_NH_CONGTY.Text = Temp & " - " & Convert_XMLData_Text(Trim(ZRow("TNHang").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        ' Only the first NBan element is read, even if the document holds several.
                        Exit For
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo SKIP_LOI
                End Try
                '---------------------Mau hoa don---------------------
                Try
                    ' Unlike NBan, every TTChung element is processed, so the last one decides the
                    ' template, symbol, number and date.
                    D_EleRoot = doc.DocumentElement("DLHDon")
                    retNodeList = D_EleRoot.GetElementsByTagName("TTChung")
                    For Each ZRow As Object In retNodeList
                        ' Mau_Full_HD and KyHieu_Full_HD are shared fields. Together they form the
                        ' logo and watermark folder. The first letter of KyHieu_Full_HD also
                        ' chooses between the tax-authority-code layout and the large-title layout
                        ' below.
                        Mau_Full_HD = Trim(ZRow("KHMSHDon").InnerText)
                        View_HoaDon_Nuoc_1.TEN_HOADON.Text = UCase(Convert_XMLData_Text(Trim(ZRow("THDon").InnerText)))
                        ' Loai_PM equal to "NUOC" adds the water subtitle. Any other value adds
                        ' the electricity subtitle and renames the quantity column to kWh.
                        If Loai_PM = "NUOC" Then
                            View_HoaDon_Nuoc_1.TEN_HOADON.Text = View_HoaDon_Nuoc_1.TEN_HOADON.Text & vbNewLine & "(THU TIỀN NƯỚC)"
                        Else
                            View_HoaDon_Nuoc_1.TEN_HOADON.Text = View_HoaDon_Nuoc_1.TEN_HOADON.Text & vbNewLine & "(THU TIỀN ĐIỆN)"
                            View_HoaDon_Nuoc_1.XrTable_Cot_SoLuong.Text = "Số lượng(KWH)"
                        End If
                        KyHieu_Full_HD = Trim(ZRow("KHHDon").InnerText)
                        View_HoaDon_Nuoc_1.KyHieu_HoaDon.Text = KyHieu_Full_HD
                        View_HoaDon_Nuoc_1.Mau_HoaDon.Text = Mau_Full_HD
                        So_HoaDon = Trim(ZRow("SHDon").InnerText)
                        So_HD = So_HoaDon
                        'Hien So 00000000
                        If Not KhongHien_So_0000 Then
                            View_HoaDon_Nuoc_1.So_HoaDon.Text = Val(So_HoaDon).ToString("00000000")
                        Else
                            View_HoaDon_Nuoc_1.So_HoaDon.Text = Val(So_HoaDon)
                        End If
                        '----------------------------------
                        Ngay_HD = Trim(ZRow("NLap").InnerText)
                        ' NLap goes through CDate for each part and is shown as "Ngày dd tháng MM
                        ' năm yyyy". A date CDate cannot parse throws, and the Catch aborts with
                        ' the seller message.
                        View_HoaDon_Nuoc_1.Txt_NgayHoadon.Text = "Ngày " & DateAndTime.Day(CDate(Ngay_HD)).ToString("00") & " tháng " _
                     & Month(CDate(Ngay_HD)).ToString("00") & " năm " & Year(CDate(Ngay_HD)).ToString("0000")
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo SKIP_LOI
                End Try
                ' For a symbol starting with "C", the caption for the tax authority code is made
                ' visible even when no code is found. The printed invoice number label, already
                ' set above, is kept.
                If Strings.Left(KyHieu_Full_HD, 1) = "C" Then
                    So_HoaDon = ""
                    View_HoaDon_Nuoc_1.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: "
                    View_HoaDon_Nuoc_1.Txt_Ma_Hoadon.Visible = True
                    '--Hoa don co ma cua co quan thue--
                    Try
                        ' MCCQT is looked up directly under the root element, not inside DLHDon.
                        ' If it is missing, the empty Catch leaves the bare caption.
                        D_EleRoot = doc.DocumentElement("MCCQT")
                        So_HoaDon = D_EleRoot.InnerText
                        If Trim(So_HoaDon) <> "" Then
                            View_HoaDon_Nuoc_1.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: " & So_HoaDon
                            View_HoaDon_Nuoc_1.Txt_Ma_Hoadon.Visible = True
                        End If
                    Catch ex As Exception

                    End Try
                Else
                    ' A symbol starting with "K" gets a 14-point bold title, so the title is made
                    ' taller and the date label is moved down to avoid overlap.
                    If Strings.Left(KyHieu_Full_HD, 1) = "K" Then
                        View_HoaDon_Nuoc_1.TEN_HOADON.Font = New Font("Times New Roman", 14, FontStyle.Bold)
                        View_HoaDon_Nuoc_1.TEN_HOADON.HeightF = 48
                        View_HoaDon_Nuoc_1.Txt_NgayHoadon.TopF = 50
                    End If
                End If
                '----------------------------------
                '----------------Hoa don bi huy----------------
                Try
                    ' doc.GetElementsByTagName searches the whole document. A HUY_HOADON78 element
                    ' anywhere with a non-blank LYDO_HUY therefore marks the invoice as cancelled
                    ' or replaced.
                    retNodeList = doc.GetElementsByTagName("HUY_HOADON78")
                    For Each ZRow As Object In retNodeList
                        Content = Trim(ZRow("LYDO_HUY").InnerText)
                        If Trim(Content) <> "" Then
                            Is_Huy_Hoadon = True
                            View_HoaDon_Nuoc_1.Gach_Cheo1.Visible = True
                            View_HoaDon_Nuoc_1.Gach_Cheo2.Visible = True
                            ' Both diagonal crosses are sized to GroupHeader2's height so they
                            ' span that whole band.
                            View_HoaDon_Nuoc_1.Gach_Cheo1.HeightF = View_HoaDon_Nuoc_1.GroupHeader2.HeightF
                            View_HoaDon_Nuoc_1.Gach_Cheo2.HeightF = View_HoaDon_Nuoc_1.GroupHeader2.HeightF

                            ' InStr returns 0 when the text is absent. A reason containing "bị
                            ' thay thế" gets the replaced watermark, and any other reason gets the
                            ' cancelled watermark.
                            If InStr(Content, "bị thay thế") <> 0 Then
                                View_HoaDon_Nuoc_1.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                            Else
                                View_HoaDon_Nuoc_1.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"
                            End If
                            View_HoaDon_Nuoc_1.Watermark.TextTransparency = 100
                            View_HoaDon_Nuoc_1.Watermark.Font = New Font("TAHOMA", 36)

                            '----------THAY THẾ/ĐIỀU CHỈNH ----------
                            View_HoaDon_Nuoc_1.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(Content)
                            View_HoaDon_Nuoc_1.Lbl_Title_ThayTheHD.Visible = True

                            ' Shows the record button on Main_Hoadon and calls Hien_BienBan with
                            ' 100 for a cancellation. The related-invoice section below calls it
                            ' with 200.
                            Main_Hoadon.Rib_XemBienBan.Visible = True
                            Main_Hoadon.Hien_BienBan(100)
                        End If
                    Next
                Catch ex As Exception

                End Try
                '----------------------------------
                '---------------------Nguoi Mua---------------------
                Try
                    ' Each buyer field sits in its own Try, so a missing name, address or phone
                    ' becomes blank instead of aborting. Only a missing DLHDon reaches the outer
                    ' Catch and its buyer message.
                    D_EleRoot = doc.DocumentElement("DLHDon")
                    retNodeList = D_EleRoot.GetElementsByTagName("NMua")
                    For Each ZRow As Object In retNodeList
                        Try
                            View_HoaDon_Nuoc_1.TEN_KHACHHANG.Text = UCase(Convert_XMLData_Text(Trim(ZRow("Ten").InnerText)))
                        Catch ex As Exception
                            View_HoaDon_Nuoc_1.TEN_KHACHHANG.Text = ""
                        End Try
                        ' MST_Mua is a shared field. It is cleared first so that a buyer with no
                        ' MST does not keep the tax code of an earlier invoice.
                        MST_Mua = ""
                        Try
                            MST_Mua = Trim(ZRow("MST").InnerText)
                        Catch ex As Exception
                        End Try

                        View_HoaDon_Nuoc_1.MST_KHACHHANG.Text = MST_Mua
                        Try
                            Temp = Trim(ZRow("CCCDan").InnerText)
                            ' The citizen ID is shown in the tax-code slot, with its own caption,
                            ' only when there is no MST. VB's And evaluates both sides, but both
                            ' are plain string tests.
                            If Trim(Temp) <> "" And MST_Mua = "" Then
                                View_HoaDon_Nuoc_1.MST_KHACHHANG.Text = Trim(ZRow("CCCDan").InnerText)
                                View_HoaDon_Nuoc_1.Lbl_MST_CCCD_Mua.Text = "Số CCCD:"
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            View_HoaDon_Nuoc_1.DIACHI_KHACHHANG.Text = Convert_XMLData_Text(Trim(ZRow("DChi").InnerText))
                        Catch ex As Exception
                            View_HoaDon_Nuoc_1.DIACHI_KHACHHANG.Text = ""
                        End Try
                        Try
                            View_HoaDon_Nuoc_1.TEL_KHACHHANG.Text = Trim(ZRow("SDThoai").InnerText)
                        Catch ex As Exception
                            View_HoaDon_Nuoc_1.TEL_KHACHHANG.Text = ""
                        End Try
                        Try
                            Temp = Trim(ZRow("STKNHang").InnerText)
                            If Trim(Temp) <> "" Then
                                View_HoaDon_Nuoc_1.TEN_NH_KHACHHANG.Text = Temp & " - " & Convert_XMLData_Text(Trim(ZRow("TNHang").InnerText))
                            End If
                        Catch ex As Exception
                        End Try
                        ' Only the first NMua element is used.
                        Exit For
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo SKIP_LOI
                End Try
                '----------------------------------
                '-----------------HOADON Dieu chinh/thay the ----------
                Try
                    ' TTHDLQuan describes the earlier invoice that this one adjusts or replaces.
                    ' Errors in an entry are swallowed per entry, and the last entry's text wins.
                    D_EleRoot = doc.DocumentElement("DLHDon")
                    retNodeList = D_EleRoot.GetElementsByTagName("TTHDLQuan")
                    For Each ZRow As Object In retNodeList
                        Try
                            Temp = Trim(ZRow("NLHDCLQuan").InnerText)
                            ' The related invoice date is reformatted as dd/MM/yyyy. Ngay_HD can
                            ' be reused because this invoice's own date is already written to its
                            ' label.
                            Ngay_HD = DateAndTime.Day(CDate(Temp)).ToString("00") & "/" & _
                            Month(CDate(Temp)).ToString("00") & "/" & _
                            Year(CDate(Temp)).ToString("0000")
                            ' TenNghiQuyet_GiamThue_HKD receives the related invoice's formatted
                            ' date.
                            TenNghiQuyet_GiamThue_HKD(Ngay_HD)
                            So_HoaDon = ""
                            If Not KhongHien_So_0000 Then
                                ' The related invoice number follows the same padding rule as this
                                ' invoice's number: "45" becomes "00000045" unless
                                ' KhongHien_So_0000 is set.
                                So_HoaDon = Val(Trim(ZRow("SHDCLQuan").InnerText)).ToString("00000000")
                            Else
                                So_HoaDon = Val(Trim(ZRow("SHDCLQuan").InnerText))
                            End If
                            ' TCHDon is compared with 2 through VB's implicit conversion. "2"
                            ' means an adjustment and sets the shared Is_DieuChinhHD to 2. Any
                            ' other value means a replacement and sets it to 1.
                            If Trim(ZRow("TCHDon").InnerText) = 2 Then
                                Is_DieuChinhHD = 2
                                View_HoaDon_Nuoc_1.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " & Trim(ZRow("KHMSHDCLQuan").InnerText) _
                                      & ", ký hiệu " & Trim(ZRow("KHHDCLQuan").InnerText) _
                                      & ", số hóa đơn " & So_HoaDon & ", ngày " & Ngay_HD & "")
                            Else
                                Is_DieuChinhHD = 1
                                View_HoaDon_Nuoc_1.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " & Trim(ZRow("KHMSHDCLQuan").InnerText) _
                                      & ", ký hiệu " & Trim(ZRow("KHHDCLQuan").InnerText) _
                                      & ", số hóa đơn " & So_HoaDon & ", ngày " & Ngay_HD & "")
                            End If
                            View_HoaDon_Nuoc_1.Lbl_Title_ThayTheHD.Visible = True
                            If Is_DieuChinhHD >= 1 Then
                                Main_Hoadon.Rib_XemBienBan.Visible = True
                                ' The related-invoice case calls Hien_BienBan with 200, while a
                                ' cancellation uses 100.
                                Main_Hoadon.Hien_BienBan(200)
                            End If
                        Catch ex As Exception
                        End Try
                    Next
                Catch ex As Exception

                End Try
                '----------------------------------
                LogoPath = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" _
                & View_HoaDon_Nuoc_1.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"

                ' Both image paths sit in one folder: application
                ' folder\Rep_Form\SO_BAOCAO_DIENTU\seller MST\HOADON_DIENTU\template\symbol. Any
                ' "/" in the symbol becomes "_", so "1/001" becomes "1_001". The files are
                ' Logo.png and Water_Mark.png.
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" _
                & View_HoaDon_Nuoc_1.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"

                Is_Download_Online = False
                TN_MoiTruong = ""
                ' Nam_Trong_ThuMuc is checked for both paths against the SO_BAOCAO_DIENTU root.
                ' Unless both are true, no folder is created, nothing is downloaded and neither
                ' image is loaded from disk.
                Is_ThuMuc_HopLe = Nam_Trong_ThuMuc(LogoPath, My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\") _
                    AndAlso Nam_Trong_ThuMuc(Water_Mark, My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\")
                If Is_ThuMuc_HopLe Then
                    ' Create_Dir is given LogoPath only. The watermark file lives in the same
                    ' folder.
                    Create_Dir(LogoPath)
                End If
                ' The shared online paths and QR bank fields are cleared so that values from a
                ' previously shown invoice do not carry over when this file lacks those TTin
                ' entries.
                Path_FTP_Online = ""
                LogoPath_Online = ""
                WATER_MARK_Online = ""
                BankCode = ""
                AccountNumber = ""
                AccountName = ""
                BankName = ""
                Try
                    D_EleRoot = doc.DocumentElement("DLHDon")
                    retNodeList = D_EleRoot.GetElementsByTagName("TTin")
                    For Each ZRow As Object In retNodeList
                        ' Each TTin entry is a key in TTruong and a value in DLieu, and every
                        ' entry is tested against every key. The LOGO, WATER_MARK and PATH tests
                        ' have no Try of their own, so a missing DLieu there jumps to the outer
                        ' Catch. That Catch clears the watermark image and skips the remaining
                        ' entries and the downloads.
                        Temp = Trim(ZRow("TTruong").InnerText)
                        If Trim(Temp) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(ZRow("DLieu").InnerText))
                            If Trim(LogoPath_Online) <> "" Then
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                ElseIf Not LogoPath_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                                    LogoPath_Online = ""
                                End If
                            End If
                        End If
                        '--------------------------------------------------------
                        Temp = Trim(ZRow("TTruong").InnerText)
                        If Trim(Temp) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(ZRow("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                ' The watermark value follows the same decoding and server-prefix
                                ' rule as the logo.
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                ElseIf Not WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                                    WATER_MARK_Online = ""
                                End If
                            End If
                        End If
                        '----------------------------------------------------
                        Temp = Trim(ZRow("TTruong").InnerText)
                        If Trim(Temp) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(ZRow("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If
                            End If
                        End If
                        '------------------------------------------------------
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "MA_TRA_CUU" Then
                                ' The lookup code is shown verbatim, and both its caption and
                                ' value become visible.
                                View_HoaDon_Nuoc_1.Txt_Ma_TraCuu.Text = Trim(ZRow("DLieu").InnerText)
                                View_HoaDon_Nuoc_1.Lbl_TraCuu.Visible = True
                                View_HoaDon_Nuoc_1.Txt_Ma_TraCuu.Visible = True
                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "MA_QRCODE" Then
                                ' The mere presence of a MA_QRCODE entry, whatever its DLieu,
                                ' makes the method create the QR image near the end.
                                Is_Create_QRCode = True
                            End If

                        Catch ex As Exception
                        End Try
                        '------------------------------------------------------
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "TK_QRCODE" Then
                                ' The four *_QRCODE keys fill the shared AccountNumber, BankCode,
                                ' BankName and AccountName fields, which were reset before this
                                ' loop.
                                AccountNumber = Trim(ZRow("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "NH_QRCODE" Then
                                BankCode = Trim(ZRow("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "NH_NAME_QRCODE" Then
                                BankName = Trim(ZRow("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "TEN_TK_QRCODE" Then
                                AccountName = Trim(ZRow("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try
                        '-------------------------------------------------------
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "GIAM_VAT" Then
                                ' GIAM_VAT sets Giam_Vat_Uudai to the fixed text " x 70%". Nothing
                                ' earlier in this method clears it.
                                Giam_Vat_Uudai = " x 70%"
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "BO_DONGTRANG" Then
                                ' BO_DONGTRANG and GIOKY go through Val, so a non-numeric value
                                ' gives 0.
                                BO_DONGTRANG = Val(Trim(ZRow("DLieu").InnerText))
                            End If

                        Catch ex As Exception

                        End Try
                        '-------------------------------
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "GIOKY" Then
                                GIOKY = Val(Trim(ZRow("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        '------------------------------
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "TIENTHUE_MOITRUONG" Then
                                ' A non-empty TIENTHUE_MOITRUONG caption shows the environment-tax
                                ' row. It also sends the second and later LTSuat entries into that
                                ' row instead of the VAT row.
                                TN_MoiTruong = Trim(ZRow("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        '-------------------------------------------------------------
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "KY_SD_DIENNUOC" Then
                                ' The billing period and meter readings (start, end, used and
                                ' meter code) are copied to their labels as given.
                                View_HoaDon_Nuoc_1.Txt_KySuDung.Text = Trim(ZRow("DLieu").InnerText)
                            End If
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "CHI_SO_DK" Then
                                View_HoaDon_Nuoc_1.Txt_SoDauky.Text = Trim(ZRow("DLieu").InnerText)
                            End If
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "CHI_SO_CK" Then
                                View_HoaDon_Nuoc_1.Txt_SoCuoiKy.Text = Trim(ZRow("DLieu").InnerText)
                            End If
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "CHI_SO_SD" Then
                                View_HoaDon_Nuoc_1.Txt_SoSuDung.Text = Trim(ZRow("DLieu").InnerText)
                            End If
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "MA_CONGTO" Then
                                View_HoaDon_Nuoc_1.Txt_MaCongTo.Text = Trim(ZRow("DLieu").InnerText)
                            End If
                        Catch ex As Exception
                        End Try
                        '--------------------------------
                        Try
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "FGIA" Then
                                ' FGia, FLuong and FTien are later passed to FormatNumber as the
                                ' digits after the decimal point for prices, quantities and
                                ' amounts. For example, FTien "0" rounds 1500,5 to 1501. They must
                                ' be read here, before the taxes and line items are formatted.
                                FGia = Trim(ZRow("DLieu").InnerText)
                            End If
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "FLUONG" Then
                                FLuong = Trim(ZRow("DLieu").InnerText)
                            End If
                            Temp = Trim(ZRow("TTruong").InnerText)
                            If Trim(Temp) = "FTIEN" Then
                                FTien = Trim(ZRow("DLieu").InnerText)
                            End If
                        Catch ex As Exception
                        End Try
                        '---------------------------------
                    Next
                    '----------------------------------------------------------
                    If Is_ThuMuc_HopLe AndAlso Dir(LogoPath, Microsoft.VisualBasic.FileAttribute.Normal) = "" And _
                            Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" Then
                        ' The wait cursor and DoEvents let the form repaint before the blocking
                        ' FTP transfer. A download is attempted only when the local file is
                        ' missing, an online path exists and an FTP login is configured.
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()
                        Try
                            ' The download is tried at most five times and stops at the first
                            ' attempt that reports success.
                            For i As Integer = 1 To 5
                                Is_Download_Online = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Is_Download_Online Then
                                    Exit For
                                End If
                            Next
                            Is_Download_Online = False
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default
                    End If
                    ' The logo stays hidden unless the file exists on disk after the download
                    ' step. The message appears only when an online logo was named but could not
                    ' be found locally.
                    View_HoaDon_Nuoc_1.Img_Logo.Visible = False
                    If Trim(LogoPath_Online) <> "" Then
                        If Is_ThuMuc_HopLe AndAlso Dir(LogoPath, Microsoft.VisualBasic.FileAttribute.Normal) <> "" Then
                            View_HoaDon_Nuoc_1.Img_Logo.Image = Image.FromFile(LogoPath)
                            View_HoaDon_Nuoc_1.Img_Logo.Visible = True
                        Else
                            MsgBox("Hóa đơn điện tử không tải được Logo.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                        End If
                    End If
                    '----------------------------------------------------------------------
                    If Is_ThuMuc_HopLe AndAlso Dir(Water_Mark, Microsoft.VisualBasic.FileAttribute.Normal) = "" And _
                           Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" Then
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()
                        Try
                            For i As Integer = 1 To 5
                                Is_Download_Online = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Is_Download_Online Then
                                    Exit For
                                End If
                            Next
                        Catch ex As Exception
                        End Try
                        Me.Cursor = Cursors.Default
                    End If
                    If Trim(WATER_MARK_Online) <> "" Then
                        If Is_ThuMuc_HopLe AndAlso Dir(Water_Mark, Microsoft.VisualBasic.FileAttribute.Normal) <> "" Then
                            ' File_Anh_Nen keeps the local watermark path. The image is zoomed to
                            ' fit the page and drawn with ImageTransparency 0.
                            File_Anh_Nen = Water_Mark
                            View_HoaDon_Nuoc_1.Watermark.Image = Image.FromFile(Water_Mark)
                            View_HoaDon_Nuoc_1.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                            View_HoaDon_Nuoc_1.Watermark.ImageTransparency = 0
                        Else
                            MsgBox("Hóa đơn điện tử không tải được hoa văn nền.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                        End If
                    Else
                        ' When there is no WATER_MARK entry, any image left from a previous
                        ' invoice is cleared. The Catch below does the same when TTin processing
                        ' fails.
                        View_HoaDon_Nuoc_1.Watermark.Image = Nothing
                    End If
                Catch ex As Exception
                    View_HoaDon_Nuoc_1.Watermark.Image = Nothing
                End Try
                '-------------CHI TIET TIEN --------------
                '-----------Thong tin thue-0% - 5 - 8 - 10 %-----------------
                TThue_KHAC = 0
                TThue_0 = 0
                TThue_5 = 0
                TThue_10 = 0
                TThue_8 = 0
                Is_GiamGia_TrongMau = 0
                CountColumn = 0
                Is_TSuat = 0
                ' While CountColumn is 0, each LTSuat entry is compared against KCT, 0%, 5%, 10%,
                ' 8% and KHAC:. A match sets the VAT caption and raises CountColumn, and its
                ' TThue, unless it is literally "0", fills the VAT amount. An entry matching none
                ' leaves CountColumn at 0, so the next entry is tried the same way.
                Try
                    D_EleRoot = doc.DocumentElement("DLHDon")
                    retNodeList = D_EleRoot.GetElementsByTagName("LTSuat")
                    For Each ZRow As Object In retNodeList
                        Temp = Trim(ZRow("TSuat").InnerText)
                        If CountColumn = 0 Then
                            If Trim(Temp) = "KCT" Then
                                TThue_KHAC = 1
                                CountColumn = CountColumn + 1
                            End If
                            Temp = Trim(ZRow("TSuat").InnerText)
                            If Trim(Temp) = "0%" Then
                                View_HoaDon_Nuoc_1.Lbl_Tile_Thue.Text = "Thuế suất GTGT : 0%"
                                Temp = Trim(ZRow("TThue").InnerText)
                                ' Amounts in the XML use "." as the decimal point. Replacing it
                                ' with "," lets Double.Parse read it under a comma-decimal
                                ' culture, so "1500.5" becomes "1500,5". Only the literal text "0"
                                ' is treated as empty; "0.00" is still formatted.
                                Temp = Replace(Temp, ".", ",")
                                If Temp <> "0" Then
                                    View_HoaDon_Nuoc_1.Txt_Tien_ThueVAT.Text = FormatNumber(Double.Parse(Temp), FTien)
                                End If

                                TThue_0 = 1
                                CountColumn = CountColumn + 1
                            End If
                            Temp = Trim(ZRow("TSuat").InnerText)
                            If Trim(Temp) = "5%" Then
                                View_HoaDon_Nuoc_1.Lbl_Tile_Thue.Text = "Thuế suất GTGT : 5%"
                                Temp = Trim(ZRow("TThue").InnerText)
                                Temp = Replace(Temp, ".", ",")
                                If Temp <> "0" Then
                                    View_HoaDon_Nuoc_1.Txt_Tien_ThueVAT.Text = FormatNumber(Double.Parse(Temp), FTien)
                                End If
                                TThue_5 = 1
                                CountColumn = CountColumn + 1
                            End If
                            If Trim(Temp) = "10%" Then
                                View_HoaDon_Nuoc_1.Lbl_Tile_Thue.Text = "Thuế suất GTGT : 10%"

                                Temp = Trim(ZRow("TThue").InnerText)
                                Temp = Replace(Temp, ".", ",")
                                If Temp <> "0" Then
                                    View_HoaDon_Nuoc_1.Txt_Tien_ThueVAT.Text = FormatNumber(Double.Parse(Temp), FTien)
                                End If
                                TThue_10 = 1
                                CountColumn = CountColumn + 1

                            End If

                            If Trim(Temp) = "8%" Then
                                View_HoaDon_Nuoc_1.Lbl_Tile_Thue.Text = "Thuế suất GTGT : 8%"
                                Temp = Trim(ZRow("TThue").InnerText)
                                Temp = Replace(Temp, ".", ",")
                                If Temp <> "0" Then
                                    View_HoaDon_Nuoc_1.Txt_Tien_ThueVAT.Text = FormatNumber(Double.Parse(Temp), FTien)
                                End If
                                TThue_10 = 1
                                CountColumn = CountColumn + 1
                            End If
                            '--------------
                            If Strings.Left(Trim(Temp), 5) = "KHAC:" Then
                                ' A rate starting with "KHAC:" is shown as its full text, for
                                ' example "KHAC:5.26%", instead of a built-in caption.
                                View_HoaDon_Nuoc_1.Lbl_Tile_Thue.Text = Trim(Temp)

                                Temp = Trim(ZRow("TThue").InnerText)
                                Temp = Replace(Temp, ".", ",")
                                If Temp <> "0" Then
                                    View_HoaDon_Nuoc_1.Txt_Tien_ThueVAT.Text = FormatNumber(Double.Parse(Temp), FTien)
                                End If
                                TThue_8 = 1
                                CountColumn = CountColumn + 1
                            End If

                        Else
                            '------BoTN-----
                            'Hien thi dong Moi truong(quy bao ve moi truong)
                            If TN_MoiTruong <> "" Then
                                Temp = Trim(ZRow("TSuat").InnerText)
                                View_HoaDon_Nuoc_1.Lbl_Thue_TN_MoiTruong.Text = TN_MoiTruong & ": " & Temp
                                Temp = Trim(ZRow("TThue").InnerText)
                                Temp = Replace(Temp, ".", ",")
                                If Temp <> "0" Then
                                    View_HoaDon_Nuoc_1.Txt_Thue_TN_MoiTruong.Text = FormatNumber(Double.Parse(Temp), FTien)
                                End If
                                TThue_5 = 1
                                CountColumn = CountColumn + 1
                            End If
                        End If
                    Next

                Catch ex As Exception

                End Try
                '------------TONG CONG - THANH TIEN ------------
                EndLines_Thue = 60
                EndLines_Giamgia = 1
                ' The environment-tax row and the protection-fee row never show together. The fee
                ' row starts hidden and only the LPhi loop can show it, and only when TN_MoiTruong
                ' is empty.
                If TN_MoiTruong <> "" Then
                    View_HoaDon_Nuoc_1.XrTableRow_Thue_TNMT.Visible = True
                    View_HoaDon_Nuoc_1.XrTableRow_Thue_Phi_BVMT.Visible = False
                    EndLines_Thue = EndLines_Thue - 17
                Else
                    View_HoaDon_Nuoc_1.XrTableRow_Thue_TNMT.Visible = False
                    View_HoaDon_Nuoc_1.XrTableRow_Thue_Phi_BVMT.Visible = False
                End If
                Try
                    D_EleRoot = doc.DocumentElement("DLHDon")
                    retNodeList = D_EleRoot.GetElementsByTagName("LPhi")
                    ' EndLines_Giamgia counts LPhi entries starting from 1. The first entry fills
                    ' the service-fee row, and the second fills the protection-fee row. Later
                    ' entries only advance the count. A "0" amount keeps the row hidden and does
                    ' not reduce EndLines_Thue.
                    For Each ZRow As Object In retNodeList
                        Try
                            If EndLines_Giamgia = 1 Then
                                View_HoaDon_Nuoc_1.Lbl_Phi_DichVu.Text = Trim(ZRow("TLPhi").InnerText)
                                Temp = Trim(ZRow("TPhi").InnerText)
                                Temp = Replace(Temp, ".", ",")
                                If Temp <> "0" Then
                                    View_HoaDon_Nuoc_1.Txt_Tien_Phi_DichVu.Text = FormatNumber(Double.Parse(Temp), FTien)
                                    View_HoaDon_Nuoc_1.XrTableRow_Phi_DV.Visible = True
                                    EndLines_Thue = EndLines_Thue - 17
                                End If
                            End If
                            If EndLines_Giamgia = 2 And TN_MoiTruong = "" Then
                                View_HoaDon_Nuoc_1.Lbl_Thue_Moitruong.Text = Trim(ZRow("TLPhi").InnerText)
                                Temp = Trim(ZRow("TPhi").InnerText)
                                Temp = Replace(Temp, ".", ",")
                                If Temp <> "0" Then
                                    View_HoaDon_Nuoc_1.Txt_Tien_Thue_Moitruong.Text = FormatNumber(Double.Parse(Temp), FTien)
                                    View_HoaDon_Nuoc_1.XrTableRow_Thue_Phi_BVMT.Visible = True
                                    EndLines_Thue = EndLines_Thue - 17
                                End If
                            End If
                            EndLines_Giamgia = EndLines_Giamgia + 1
                        Catch ex As Exception

                        End Try
                    Next

                Catch ex As Exception

                End Try

                '-------Giam gia / Chiet khau tong tien thanh toan ---
                Try
                    D_EleRoot = doc.DocumentElement("DLHDon")
                    ' TToan supplies the pre-tax total, which is optional, plus the grand total in
                    ' figures and in words. A missing TgTTTBSo throws out of this loop, leaving
                    ' the words and discount unset.
                    retNodeList = D_EleRoot.GetElementsByTagName("TToan")
                    For Each ZRow As Object In retNodeList
                        Try
                            Temp = Trim(ZRow("TgTCThue").InnerText)
                            Temp = Replace(Temp, ".", ",")
                            If Temp <> "0" Then
                                View_HoaDon_Nuoc_1.Txt_TongTienHang.Text = FormatNumber(Double.Parse(Temp), FTien)
                            End If
                        Catch ex As Exception
                        End Try
                        Temp = Trim(ZRow("TgTTTBSo").InnerText)
                        Temp = Replace(Temp, ".", ",")
                        If Temp <> "0" Then
                            View_HoaDon_Nuoc_1.Txt_TongCong.Text = FormatNumber(Double.Parse(Temp), FTien)
                        End If
                        View_HoaDon_Nuoc_1.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(ZRow("TgTTTBChu").InnerText))
                        '------------CHIET KHAU TONG TIEN THANH TOAN------------
                        '-------------GIAM GIA------------
                        Try
                            ' TTCKTMai is the overall discount. Any value other than "0" is shown
                            ' and marks the discount row as used.
                            Temp = Trim(ZRow("TTCKTMai").InnerText)
                            If Temp <> "0" Then
                                Temp = Replace(Temp, ".", ",")
                                View_HoaDon_Nuoc_1.Txt_GiamGia.Text = FormatNumber(Double.Parse(Temp), FTien)
                                Is_GiamGia_TrongMau = 1
                            End If

                        Catch ex As Exception
                        End Try

                    Next
                Catch ex As Exception
                End Try

                ' The discount row is hidden when no discount was read. Otherwise its height
                ' counts against EndLines_Thue like the other optional rows.
                If Is_GiamGia_TrongMau = 0 Then
                    View_HoaDon_Nuoc_1.XrTableRow_GiamGia.Visible = False
                Else
                    EndLines_Thue = EndLines_Thue - 17
                End If

                ' The footer is shortened by whatever EndLines_Thue remains after all optional
                ' rows are counted.
                View_HoaDon_Nuoc_1.GroupFooter1.HeightF = View_HoaDon_Nuoc_1.GroupFooter1.HeightF - EndLines_Thue

                '----------------------------Chu ky so--------------------------------
                Dim N, SoonTV As Integer
                Dim Is_BKe As Boolean
                N = 0
                SoonTV = 0
                Is_BKe = False
                Sign_Name = ""
                ' Is_ChuKySo_HopLe is a shared flag. When it is false, the signature labels and
                ' certificate texts are left exactly as the report defines them.
                If Is_ChuKySo_HopLe Then
                    Try
                        D_EleRoot = doc.DocumentElement("DSCKS")
                        ' All four signature controls are hidden first. Each SignatureProperty
                        ' whose Id is NBan_TimeStamp or NMua_TimeStamp then reveals the seller or
                        ' buyer pair.
                        retNodeList = D_EleRoot.GetElementsByTagName("SignatureProperty")
                        View_HoaDon_Nuoc_1.Txt_Sign.Visible = False
                        View_HoaDon_Nuoc_1.Img_Sign.Visible = False
                        View_HoaDon_Nuoc_1.Txt_Sign_KH.Visible = False
                        View_HoaDon_Nuoc_1.Img_Sign_KH.Visible = False
                        For Each ZRow As XmlNode In retNodeList
                            Dim Ten_Sign As String
                            Try
                                If ZRow.Attributes("Id").InnerText = "NBan_TimeStamp" Then
                                    Ten_Sign = "Ký bởi : " & View_HoaDon_Nuoc_1.TEN_CONGTY.Text & vbNewLine

                                    ' Replacing "T" with a space lets CDate parse a timestamp like
                                    ' yyyy-MM-ddThh:mm:ss. Only the day, month and year are
                                    ' printed, as dd/MM/yyyy.
                                    Sign_Name = Replace(Trim(ZRow("SigningTime").InnerText), "T", " ")
                                    Sign_Name = DateAndTime.Day(CDate(Sign_Name)).ToString("00") & "/" & _
                                        Month(CDate(Sign_Name)).ToString("00") & "/" & _
                                        Year(CDate(Sign_Name)).ToString("0000")

                                    View_HoaDon_Nuoc_1.Txt_Sign.Text = Ten_Sign & "Ký ngày : " & Sign_Name
                                    View_HoaDon_Nuoc_1.Txt_Sign.Visible = True
                                    View_HoaDon_Nuoc_1.Img_Sign.Visible = True
                                    Is_ChuKySo_Nguoiban = True

                                Else
                                    If ZRow.Attributes("Id").InnerText = "NMua_TimeStamp" Then
                                        Ten_Sign = "Ký bởi : " & View_HoaDon_Nuoc_1.TEN_KHACHHANG.Text & vbNewLine
                                        Sign_Name = Replace(Trim(ZRow("SigningTime").InnerText), "T", " ")
                                        Sign_Name = DateAndTime.Day(CDate(Sign_Name)).ToString("00") & "/" & _
                                            Month(CDate(Sign_Name)).ToString("00") & "/" & _
                                            Year(CDate(Sign_Name)).ToString("0000")

                                        View_HoaDon_Nuoc_1.Txt_Sign_KH.Text = Ten_Sign & "Ký ngày : " & Sign_Name
                                        ' The buyer's signature also sets Is_ChuKySo_Nguoiban, so
                                        ' the flag means any seller or buyer signature was found.
                                        ' It later feeds the sample-invoice watermark check.
                                        Is_ChuKySo_Nguoiban = True
                                        View_HoaDon_Nuoc_1.Txt_Sign_KH.Visible = True
                                        View_HoaDon_Nuoc_1.Img_Sign_KH.Visible = True
                                    End If

                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                    Try
                        D_EleRoot = doc.DocumentElement("DSCKS")
                        ' Each certificate is assigned by finding an MST inside X509SubjectName,
                        ' and the buyer is tested first. The buyer test also requires a non-blank
                        ' buyer MST, because InStr with an empty search string returns 1 and would
                        ' match every subject.
                        retNodeList = D_EleRoot.GetElementsByTagName("X509Data")
                        N = 0
                        For Each ZRow As Object In retNodeList
                            Try
                                Temp = Trim(ZRow("X509SubjectName").InnerText)
                                If InStr(Temp, View_HoaDon_Nuoc_1.MST_KHACHHANG.Text) <> 0 And Trim(View_HoaDon_Nuoc_1.MST_KHACHHANG.Text) <> "" Then
                                    View_HoaDon_Nuoc_1.Lbl_Key_CKSo_KH.Text = Trim(ZRow("X509Certificate").InnerText)
                                Else
                                    If InStr(Temp, View_HoaDon_Nuoc_1.MST_CONGTY.Text) <> 0 Then
                                        View_HoaDon_Nuoc_1.Lbl_Key_CKSo_CTy.Text = Trim(ZRow("X509Certificate").InnerText)
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                End If

                '------------------------------Lap Bang Ke-------------------------
                Dim ChiTietThue, TS_Thue As String
                Dim TongThanhTien, TongTienThue, TThue As Double

                '-----------------------lay bang Ke---------------------------
                TS_Thue = ""
                TongThanhTien = 0
                TThue = 0
                TongTienThue = 0
                ChiTietThue = ""
                N = 0
                Try
                    Try
                        ' Every HHDVu element in the document becomes one table row. Optional
                        ' fields fall back to blank. A missing THHDVu name has no Try of its own,
                        ' so it aborts the whole invoice through the rethrow below.
                        retNodeList = doc.GetElementsByTagName("HHDVu")
                        For Each ZRow As Object In retNodeList
                            D_DataRow = D_DataTable.NewRow()
                            '-------
                            Try
                                D_DataRow("STT") = Trim(ZRow("STT").InnerText)
                            Catch ex As Exception
                                D_DataRow("STT") = ""
                            End Try

                            Try
                                D_DataRow("COL_MA_VT") = Convert_XMLData_Text(Trim(ZRow("MHHDVu").InnerText))
                            Catch ex As Exception
                                D_DataRow("COL_MA_VT") = ""
                            End Try
                            D_DataRow("COL_TEN_VT") = Convert_XMLData_Text(Trim(ZRow("THHDVu").InnerText))
                            Try
                                D_DataRow("COL_DV_TINH") = Convert_XMLData_Text(Trim(ZRow("DVTinh").InnerText))
                            Catch ex As Exception
                                D_DataRow("COL_DV_TINH") = ""
                            End Try

                            Try
                                Temp = Trim(ZRow("DGia").InnerText)
                            Catch ex As Exception
                                Temp = "0"
                            End Try
                            ' A missing or literal "0" price leaves the cell blank instead of
                            ' showing 0.
                            If Temp <> "0" Then
                                Temp = Replace(Temp, ".", ",")
                                D_DataRow("COL_DON_GIA") = FormatNumber(Double.Parse(Temp), FGia)
                            Else
                                D_DataRow("COL_DON_GIA") = ""
                            End If
                            Try
                                Temp = Trim(ZRow("SLuong").InnerText)
                            Catch ex As Exception
                                Temp = "0"
                            End Try
                            If Temp <> "0" Then
                                Temp = Replace(Temp, ".", ",")
                                D_DataRow("COL_SO_LUONG") = FormatNumber(Double.Parse(Temp), FLuong)
                            Else
                                D_DataRow("COL_SO_LUONG") = ""
                            End If
                            ' TongThanhTien is reset for every row, so a row without an amount
                            ' gets no tax.
                            TongThanhTien = 0
                            Try
                                Temp = Trim(ZRow("ThTien").InnerText)
                            Catch ex As Exception
                                Temp = "0"
                            End Try
                            If Temp <> "0" Then
                                Temp = Replace(Temp, ".", ",")
                                D_DataRow("COL_THANH_TIEN") = FormatNumber(Double.Parse(Temp), FTien)
                                ' TongThanhTien receives the formatted string, which VB converts
                                ' back to Double. The row tax is therefore computed from the
                                ' amount as rounded with FTien.
                                TongThanhTien = FormatNumber(Double.Parse(Temp), FTien)
                            Else
                                D_DataRow("COL_THANH_TIEN") = ""
                            End If
                            Try
                                Temp = Trim(ZRow("STCKhau").InnerText)
                                If Temp <> "0" Then
                                    Temp = Replace(Temp, ".", ",")
                                    D_DataRow("COL_TIEN_GG") = FormatNumber(Double.Parse(Temp), FTien)
                                Else
                                    D_DataRow("COL_TIEN_GG") = ""
                                End If
                            Catch ex As Exception
                                D_DataRow("COL_TIEN_GG") = ""
                            End Try

                            TS_Thue = ""
                            TThue = 0
                            Try
                                TS_Thue = Trim(ZRow("TSuat").InnerText)
                                D_DataRow("COL_THUE_SUAT") = TS_Thue
                                ' The rate text is reduced to a number: "8%" becomes "8", and
                                ' "KHAC:5.26%" becomes "5.26", then "5,26" for parsing. For
                                ' example, ThTien 100000 at 8% gives a tax of 8000 and
                                ' COL_THANHTIEN_VAT 108000.
                                TS_Thue = Replace(TS_Thue, "KHAC:", "")
                                TS_Thue = Replace(TS_Thue, "%", "")

                                ' KCT and KKKNT carry no tax, so TThue stays 0 and the
                                ' VAT-inclusive amount equals the line amount. A rate that cannot
                                ' be parsed blanks both tax cells, but the row is still added.
                                If TS_Thue = "KCT" Or TS_Thue = "KKKNT" Then
                                    D_DataRow("COL_TIEN_THUE") = ""
                                Else
                                    TThue = TongThanhTien * Double.Parse(Replace(TS_Thue, ".", ",")) / 100
                                    If TThue <> 0 Then
                                        D_DataRow("COL_TIEN_THUE") = FormatNumber(TThue, FTien)
                                    Else
                                        D_DataRow("COL_TIEN_THUE") = ""
                                    End If
                                End If
                                ' ChiTietThue keeps the last row's rate, and TongTienThue adds up
                                ' the computed tax of every row.
                                ChiTietThue = TS_Thue
                                TongTienThue = TongTienThue + TThue
                            Catch ex As Exception
                                D_DataRow("COL_THUE_SUAT") = ""
                                D_DataRow("COL_TIEN_THUE") = ""
                            End Try
                            ' A row whose amount plus tax is zero shows a blank total instead of
                            ' 0.
                            If Not TongThanhTien + TThue = 0 Then
                                D_DataRow("COL_THANHTIEN_VAT") = FormatNumber(TongThanhTien + TThue, FTien)
                            Else
                                D_DataRow("COL_THANHTIEN_VAT") = ""
                            End If
                            D_DataTable.Rows.Add(D_DataRow)
                            N = N + 1
                        Next
                    Catch ex As Exception
                        ' Rethrowing hands any line-item failure to the outer handler, which shows
                        ' the message and skips to SKIP_LOI.
                        Throw
                    End Try
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo SKIP_LOI
                End Try

                ' More than three line items shrink the bottom margin to 30 so more rows fit on
                ' the page.
                If N > 3 Then
                    View_HoaDon_Nuoc_1.BottomMargin.HeightF = 30
                End If
            Catch ex As Exception
                ' Catches anything not handled by the section blocks above. The jump skips
                ' binding, printing and export.
                MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                GoTo SKIP_LOI
            End Try

            '--Chạy thông số khác--
            View_HoaDon_Nuoc_1.ThamSo(File_XML)

            ' Binding happens only after the XML loaded without a fatal error. DataMember names
            ' the typed table filled above.
            View_HoaDon_Nuoc_1.DataSource = D_DataTable
            View_HoaDon_Nuoc_1.DataMember = "DM_HANGHOA"
            View_HoaDon_Nuoc_1.ShowPreviewMarginLines = True
            ' The GroupHeader2 band repeats on every page, and the page-count labels are made
            ' visible for multi-page bills.
            View_HoaDon_Nuoc_1.GroupHeader2.RepeatEveryPage = True
            View_HoaDon_Nuoc_1.Txt_Tongtrang.Visible = True
            View_HoaDon_Nuoc_1.Lbl_SoTrang.Visible = True
            ' Val of "00000000" is 0. An unnumbered invoice that carries a seller or buyer
            ' signature is marked as a sample.
            If Val(View_HoaDon_Nuoc_1.So_HoaDon.Text) = 0 And Is_ChuKySo_Nguoiban Then
                View_HoaDon_Nuoc_1.Watermark.Text = "HÓA ĐƠN MẪU"
                View_HoaDon_Nuoc_1.Watermark.TextTransparency = 100
                View_HoaDon_Nuoc_1.Watermark.Font = New Font("TAHOMA", 36)
            End If
            '------------Chuyen doi tu hoa don dien tu-------------
            If Pin = 3 Then
                ' With Pin 3, an unnumbered invoice's watermark gets Loai_HoaDon appended,
                ' replacing any sample text set just above.
                If Val(View_HoaDon_Nuoc_1.So_HoaDon.Text) = 0 Then
                    View_HoaDon_Nuoc_1.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon
                End If
            Else
                ' Pin 1 or 11 marks the copy as converted from the e-invoice. It moves the date
                ' and code labels, adds the conversion note and shows the converter's name,
                ' signature and date labels.
                If Pin = 1 Or Pin = 11 Then
                    View_HoaDon_Nuoc_1.Txt_NgayHoadon.HeightF = 30
                    View_HoaDon_Nuoc_1.Txt_Ma_Hoadon.TopF = 60
                    View_HoaDon_Nuoc_1.Txt_NgayHoadon.TopF = 34
                    View_HoaDon_Nuoc_1.Txt_NgayHoadon.Text = View_HoaDon_Nuoc_1.Txt_NgayHoadon.Text & vbNewLine & "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                    View_HoaDon_Nuoc_1.Lbl_NguoiChuyenDoi.Visible = True
                    View_HoaDon_Nuoc_1.Lbl_Ky_NguoiChuyenDoi.Visible = True
                    View_HoaDon_Nuoc_1.Lbl_NgayChuyenDoi.Visible = True

                    ' Now.ToString() is converted back to a date by Day, Month and Year to print
                    ' today's date as "Ngày dd tháng MM năm yyyy".
                    View_HoaDon_Nuoc_1.Lbl_NgayChuyenDoi.Text = "Ngày " & DateAndTime.Day(Now.ToString()).ToString("00") & " tháng " _
                         & Month(Now.ToString()).ToString("00") & " năm " & Year(Now.ToString()).ToString("0000")
                End If
            End If


            '---------------------------------------------------
            If Is_Create_QRCode Then
                ' Create_Img_QRCode receives "N1", the displayed grand total text and the XML
                ' path. Without a QR image, the related-invoice title is widened to 748 starting
                ' at 5 to use that space.
                Create_Img_QRCode("N1", View_HoaDon_Nuoc_1.Txt_TongCong.Text, File_XML)
            Else
                View_HoaDon_Nuoc_1.Lbl_Title_ThayTheHD.LeftF = 5
                View_HoaDon_Nuoc_1.Lbl_Title_ThayTheHD.WidthF = 748
            End If

            ' PrintControl1 is attached to the report's printing system before CreateDocument so
            ' the preview shows the built pages.
            PrintControl1.PrintingSystem = View_HoaDon_Nuoc_1.PrintingSystem
            View_HoaDon_Nuoc_1.CreateDocument()
            ' When Is_Hien_NgatTrang is set, the document is rebuilt once with a page break before
            ' GroupFooter1. The flag is cleared so the next invoice is built normally.
            If Is_Hien_NgatTrang Then
                View_HoaDon_Nuoc_1.ClosePreview()
                Is_Hien_NgatTrang = False
                View_HoaDon_Nuoc_1.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
                View_HoaDon_Nuoc_1.CreateDocument()
            End If
            ' The PDF name is the XML path with ".XML" and ".ACP" removed and ".PDF" appended, so
            ' "HD01.XML" becomes "HD01.PDF".
            Temp = Replace(File_XML, ".XML", "")
            Temp = Replace(Temp, ".ACP", "")
            Temp = Temp & ".PDF"


            If Pin = 2 Or Pin = 0 Then
                Try
                    ' An existing PDF with that name is deleted before export. Any export error is
                    ' shown with its message instead of ending the method.
                    If Dir(Temp, Microsoft.VisualBasic.FileAttribute.Normal) <> "" Then
                        Kill(Temp)
                    End If
                    View_HoaDon_Nuoc_1.ExportToPdf(Temp)
                Catch ex As Exception
                    MsgBox("Không xuất được file PDF: " & ex.Message, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                End Try
            Else
                ' Pin 1 and Pin 4 print to TenMayIn. Pin 3 and Pin 11 neither print nor export
                ' here.
                If Pin = 1 Then
                    View_HoaDon_Nuoc_1.Print(TenMayIn)
                Else
                    If Pin = 4 Then
                        View_HoaDon_Nuoc_1.Print(TenMayIn)
                    End If
                End If
            End If

' SKIP_LOI is reached after normal completion and from every abort jump. Both paths drop the
' references to the data table and the last row.
SKIP_LOI:
            D_DataTable = Nothing
            D_DataRow = Nothing
        Catch ex As Exception
            ' Errors outside the inner handlers, such as those from ThamSo, QR creation, document
            ' building or printing, end here with the generic invalid-invoice message.
            MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try

    End Sub
End Class
