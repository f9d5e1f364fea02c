' Turns one electronic invoice XML file into the View_HoaDon_Nuoc_2 report, then previews, prints
' or exports it according to Pin. The single method walks the XML in a fixed order: seller and
' header data, cancellation and related-invoice notes, the TTin extension fields, tax rates, fees,
' totals and signatures, and last the item lines, which go into a typed table bound as the
' report's data source. It writes many shared fields (MST_Ban, MST_Mua, Mau_Full_HD,
' KyHieu_Full_HD, So_HD, FGia, FLuong, FTien, LogoPath and others) and calls into Main_Hoadon, so
' later steps and other code read what earlier steps stored. Invalid required data shows a message
' and jumps to Thoat_Ham, which skips report generation.
#Region "Imports"
Imports System.Data.SqlClient
Imports System.Data
Imports Microsoft.Win32
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Design
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraPrinting.Preview
Imports System.Xml
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Text
Imports DevExpress.XtraEditors
Imports System.Security.Cryptography.Xml
Imports System.Drawing
Imports System.Drawing.Imaging
#End Region
Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm
#Region "Frm_HoaDon - Hoá đơn nước" 
#Region "Hien_HoadonGTGT_Nuoc: Hiển thị & In Hóa đơn"
    ''' <summary>
    ''' File_XML is the path of the invoice XML. It is also passed to ThamSo and Create_Img_QRCode
    ''' and decides the PDF name. Pin selects the output: 0 or 2 export a PDF beside the XML, 1 and
    ''' 4 print to TenMayIn, 3 marks an invoice numbered 0 as a sample, and 1 or 11 add the
    ''' converted-invoice note and conversion date. Other values only build the document for
    ''' PrintControl1.
    ''' </summary>
    Private Sub Hien_Hoadon_Nuoc_2(ByVal File_XML As String, ByVal Pin As Integer)
        Try
            Dim S_DVT As String = ""
            ' ChuKyCongTy is set by a MA_QRCODE entry and decides between drawing the QR code and
            ' widening the caption label. Is_HopLeChuyenDoi is set when a seller or buyer signing
            ' timestamp is read, and together with invoice number 0 it triggers the sample
            ' watermark.
            Dim ChuKyCongTy As Boolean = False
            Dim Is_HDDC_ThayThe As Boolean = False
            Dim S_1 As String = ""
            Dim Is_HopLeChuyenDoi As Boolean = False

            Dim nsm As XmlNamespaceManager
            Dim Rw_BaoCao As DataRow
            ' This typed DM_HANGHOA table collects one row per HHDVu element. It reaches the
            ' report only after every section has parsed, through DataSource and DataMember near
            ' the end.
            Dim DT_KetQua As DataTable = New DataSet_HoaDon.DM_HANGHOADataTable
            DT_KetQua.Clear()

            Dim xmlDocElement As XmlElement
            Dim xmlDocXPath As XmlNodeList
            Dim sKieuSo As String
            Try

                Dim xmlDoc As New XmlDocument()
                ' A missing or malformed file throws here. The catch at the end of this Try shows
                ' the invalid-invoice message and skips to Thoat_Ham.
                xmlDoc.Load(File_XML)
                ' The lookups below use the XmlElement indexer and GetElementsByTagName with plain
                ' tag names. These match unprefixed elements whatever their default namespace.
                nsm = New XmlNamespaceManager(xmlDoc.NameTable)
                nsm.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                sKieuSo = xmlDoc.DocumentElement.NamespaceURI
                'Lấy thôn tin người bán
                Dim LoaiTen_CHA As String = ""
                Dim LoaiTen_DV_TINH As String = ""
                Try

                    ' DLHDon must be a direct child of the root. If it is absent, the indexer
                    ' returns Nothing and the next call throws, which is reported as invalid
                    ' seller data. GetElementsByTagName then searches every descendant, not only
                    ' direct children.
                    xmlDocElement = xmlDoc.DocumentElement()("DLHDon")
                    xmlDocXPath = xmlDocElement.GetElementsByTagName("NBan")
                    ' Exit For means only the first NBan is used. Ten, MST and DChi have no Try of
                    ' their own, so a missing one fails the whole section and ends the method; the
                    ' phone and bank fields are optional. MST_CONGTY later names the logo folder
                    ' and is matched against certificate subjects.
                    For Each row2 In xmlDocXPath
                        View_HoaDon_Nuoc_2.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(row2("Ten").InnerText))
                        View_HoaDon_Nuoc_2.MST_CONGTY.Text = Trim(row2("MST").InnerText)
                        MST_Ban = Trim(row2("MST").InnerText)
                        View_HoaDon_Nuoc_2.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(row2("DChi").InnerText))
                        Try
                            View_HoaDon_Nuoc_2.TEL_CONGTY.Text = Trim(row2("SDThoai").InnerText)
                        Catch ex As Exception

                        End Try

                        ' The bank line shows the account number, a dash and the bank name, and
                        ' only when the account is not blank. If TNHang is missing, the
                        ' concatenation throws and the bank label keeps its previous text.
                        Try
                            S_1 = Trim(row2("STKNHang").InnerText)
                            If Trim(S_1) <> "" Then
                                View_HoaDon_Nuoc_2.TEN_NH_CONGTY.Text = S_1 & " - " & Convert_XMLData_Text(Trim(row2("TNHang").InnerText))
                            End If

                        Catch ex As Exception

                        End Try
                        Exit For
                    Next

                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ham
                End Try
                Try

                    xmlDocElement = xmlDoc.DocumentElement()("DLHDon")
                    xmlDocXPath = xmlDocElement.GetElementsByTagName("TTChung")
                    ' There is no Exit For here. If several TTChung elements exist, each one
                    ' overwrites the labels and the shared fields Mau_Full_HD, KyHieu_Full_HD and
                    ' So_HD, and the last one wins. The symbol and template read here decide the
                    ' layout branch below and the logo folder.
                    For Each row In xmlDocXPath
                        Mau_Full_HD = Trim(row("KHMSHDon").InnerText)
                        View_HoaDon_Nuoc_2.TEN_HOADON.Text = UCase(Convert_XMLData_Text(Trim(row("THDon").InnerText)))
                        ' When Loai_PM equals NUOC, the water suffix is added to the title. Any
                        ' other value adds the electricity suffix and relabels the quantity column
                        ' with KWH.
                        If Loai_PM = "NUOC" Then
                            View_HoaDon_Nuoc_2.TEN_HOADON.Text &= vbCrLf & "(THU TIỀN NƯỚC)"
                        Else
                            View_HoaDon_Nuoc_2.TEN_HOADON.Text &= vbCrLf & "(THU TIỀN ĐIỆN)"
                            View_HoaDon_Nuoc_2.XrTable_Cot_SoLuong.Text = "Số lượng" & vbCrLf & "(KWH)"
                        End If
                        KyHieu_Full_HD = Trim(row("KHHDon").InnerText)
                        View_HoaDon_Nuoc_2.KyHieu_HoaDon.Text = KyHieu_Full_HD
                        View_HoaDon_Nuoc_2.Mau_HoaDon.Text = Mau_Full_HD
                        S_1 = Trim(row("SHDon").InnerText)
                        So_HD = S_1
                        ' The invoice number is padded to eight digits unless KhongHien_So_0000 is
                        ' set: SHDon 123 shows as 00000123, or as 123. Val turns text it cannot
                        ' read into 0, and a number of 0 later triggers the sample watermark.
                        If KhongHien_So_0000 = False Then
                            View_HoaDon_Nuoc_2.So_HoaDon.Text = (Val(S_1)).ToString(("00000000"))
                        Else
                            View_HoaDon_Nuoc_2.So_HoaDon.Text = Val(S_1)
                        End If
                        S_1 = Trim(row("NLap").InnerText)

                        ' NLap is read with CDate, so it is parsed with the current culture. A
                        ' value it cannot read makes this section fail and leave through Thoat_Ham.
                        View_HoaDon_Nuoc_2.Txt_NgayHoadon.Text = "Ngày " & DateAndTime.Day(CDate(S_1)).ToString("00") & " tháng " & Month(CDate(S_1)).ToString("00") & " năm " & Year(CDate(S_1)).ToString("0000")

                    Next

                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ham
                End Try 'Lấy thông tin hóa đơn

                ' The first letter of the symbol picks the layout. C shows the tax-authority code
                ' line, K enlarges the title and moves the date down, and any other letter changes
                ' nothing.
                If Microsoft.VisualBasic.Left(KyHieu_Full_HD, 1) = "C" Then
                    S_1 = ""
                    View_HoaDon_Nuoc_2.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: "
                    View_HoaDon_Nuoc_2.Txt_Ma_Hoadon.Visible = True
                    Try

                        ' MCCQT is read directly under the root, not from DLHDon. If it is missing
                        ' or blank, the line stays visible with only its caption.
                        xmlDocElement = xmlDoc.DocumentElement()("MCCQT")
                        S_1 = xmlDocElement.InnerText
                        If Trim(S_1) <> "" Then
                            View_HoaDon_Nuoc_2.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: " & S_1
                            View_HoaDon_Nuoc_2.Txt_Ma_Hoadon.Visible = True
                        End If

                    Catch ex As Exception
                    End Try

                ElseIf Microsoft.VisualBasic.Left(KyHieu_Full_HD, 1) = "K" Then

                    ' Symbols starting with K get a 14-point bold title 48 units tall, and the
                    ' date label is moved to 50 so it sits below the title.
                    View_HoaDon_Nuoc_2.TEN_HOADON.Font = New Font("Times New Roman", 14, FontStyle.Bold)
                    View_HoaDon_Nuoc_2.TEN_HOADON.HeightF = 48
                    View_HoaDon_Nuoc_2.Txt_NgayHoadon.TopF = 50

                End If
                'Hiển thị bên cạnh hóa đơn dòng chữ "HUY HOA DON"
                'Kiem tra trên node Huy_Hoadon: Có nếu Hóa đơn bị hủy
                Try

                    ' HUY_HOADON78 is searched in the whole document. Each one with a non-blank
                    ' LYDO_HUY crosses out the header with two lines sized to GroupHeader2, sets a
                    ' watermark and shows the reason as the caption. A blank reason changes
                    ' nothing, and any error in this block is ignored.
                    xmlDocXPath = xmlDoc.GetElementsByTagName("HUY_HOADON78")
                    For Each row3 In xmlDocXPath
                        S_1 = Trim(row3("LYDO_HUY").InnerText)
                        If Trim(S_1) <> "" Then
                            Is_HDDC_ThayThe = True
                            View_HoaDon_Nuoc_2.Gach_Cheo1.Visible = True
                            View_HoaDon_Nuoc_2.Gach_Cheo2.Visible = True
                            View_HoaDon_Nuoc_2.Gach_Cheo1.HeightF = View_HoaDon_Nuoc_2.GroupHeader2.HeightF
                            View_HoaDon_Nuoc_2.Gach_Cheo2.HeightF = View_HoaDon_Nuoc_2.GroupHeader2.HeightF
                            ' The watermark says replaced when the reason contains the phrase bị
                            ' thay thế, and cancelled otherwise.
                            If InStr(S_1, "bị thay thế") <> 0 Then
                                View_HoaDon_Nuoc_2.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                            Else
                                View_HoaDon_Nuoc_2.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"
                            End If
                            View_HoaDon_Nuoc_2.Watermark.TextTransparency = 100
                            View_HoaDon_Nuoc_2.Watermark.Font = New Font("TAHOMA", 36)
                            View_HoaDon_Nuoc_2.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(S_1)
                            View_HoaDon_Nuoc_2.Lbl_Title_ThayTheHD.Visible = True

                            ' Main_Hoadon is asked to show its record ribbon, and Hien_BienBan
                            ' gets 100 here. The related-invoice section below passes 200.
                            Main_Hoadon.Rib_XemBienBan.Visible = True
                            Main_Hoadon.Hien_BienBan(100)

                        End If
                    Next
                Catch ex As Exception

                End Try
                ' Lấy thông tin Người mua
                Try

                    xmlDocElement = xmlDoc.DocumentElement()("DLHDon")
                    ' Only the first NMua is used. Unlike the seller section, each buyer field has
                    ' its own Try, so a missing name, address or phone just blanks that label. If
                    ' there is no NMua at all, the buyer labels keep whatever text they had.
                    xmlDocXPath = xmlDocElement.GetElementsByTagName("NMua")
                    For Each row In xmlDocXPath
                        Try
                            View_HoaDon_Nuoc_2.TEN_KHACHHANG.Text = UCase(Convert_XMLData_Text(Trim(row("Ten").InnerText)))
                        Catch ex As Exception
                            View_HoaDon_Nuoc_2.TEN_KHACHHANG.Text = ""
                        End Try

                        ' MST_Mua is shared state, so it is cleared first. A buyer without MST
                        ' then leaves it empty instead of keeping an earlier value.
                        MST_Mua = ""
                        Try
                            MST_Mua = Trim(row("MST").InnerText)

                        Catch ex As Exception

                        End Try
                        View_HoaDon_Nuoc_2.MST_KHACHHANG.Text = MST_Mua
                        'Lấy số CCCD theo quy định mới 2021
                        Try
                            ' When MST is empty and CCCDan is not blank, the CCCD number takes the
                            ' tax-code slot and its caption changes. That number is then also what
                            ' the certificate matching below compares against.
                            S_1 = Trim(row("CCCDan").InnerText)
                            If Trim(S_1) <> "" And MST_Mua = "" Then
                                View_HoaDon_Nuoc_2.MST_KHACHHANG.Text = Trim(row("CCCDan").InnerText)
                                View_HoaDon_Nuoc_2.Lbl_MST_CCCD_Mua.Text = "Số CCCD:"
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            View_HoaDon_Nuoc_2.DIACHI_KHACHHANG.Text = Convert_XMLData_Text(Trim(row("DChi").InnerText))
                        Catch ex As Exception
                            View_HoaDon_Nuoc_2.DIACHI_KHACHHANG.Text = ""
                        End Try
                        Try
                            View_HoaDon_Nuoc_2.TEL_KHACHHANG.Text = Trim(row("SDThoai").InnerText)
                        Catch ex As Exception
                            View_HoaDon_Nuoc_2.TEL_KHACHHANG.Text = ""
                        End Try
                        Try
                            S_1 = Trim(row("STKNHang").InnerText)
                            If Trim(S_1) <> "" Then
                                View_HoaDon_Nuoc_2.TEN_NH_KHACHHANG.Text = S_1 & " - " & Convert_XMLData_Text(Trim(row("TNHang").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        Exit For
                    Next

                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ham
                End Try
                Try

                    xmlDocElement = xmlDoc.DocumentElement()("DLHDon")
                    ' Each TTHDLQuan entry is handled in its own Try, so a bad date or missing
                    ' field skips only that entry. NLHDCLQuan is reformatted to dd/MM/yyyy through
                    ' CDate with the current culture, then used in the caption and passed to
                    ' TenNghiQuyet_GiamThue_HKD.
                    xmlDocXPath = xmlDocElement.GetElementsByTagName("TTHDLQuan")

                    For Each row In xmlDocXPath
                        Try

                            S_1 = Trim(row("NLHDCLQuan").InnerText)
                            S_1 = DateAndTime.Day(CDate(S_1)).ToString("00") & "/" & Month(CDate(S_1)).ToString("00") & "/" & Year(CDate(S_1)).ToString("0000")
                            TenNghiQuyet_GiamThue_HKD(S_1)
                            Dim So_HoaDon_cu As String = ""
                            If KhongHien_So_0000 = False Then
                                So_HoaDon_cu = (Val(Trim(row("SHDCLQuan").InnerText))).ToString(("00000000"))
                            Else
                                So_HoaDon_cu = Val(Trim(row("SHDCLQuan").InnerText))
                            End If
                            ' VB converts the TCHDon text to a number before comparing it with 2.
                            ' A value of 2 gives an adjustment caption with Is_DieuChinhHD 2, any
                            ' other number gives a replacement caption with 1, and non-numeric
                            ' text throws and skips the entry. The caption replaces any
                            ' cancellation reason written above.
                            If Trim(row("TCHDon").InnerText) = 2 Then
                                Is_DieuChinhHD = 2
                                View_HoaDon_Nuoc_2.Lbl_Title_ThayTheHD.Text =
                                    Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " &
                                                         Trim(row("KHMSHDCLQuan").InnerText) & ", ký hiệu " &
                                                         Trim(row("KHHDCLQuan").InnerText) & ", số hóa đơn " &
                                                         So_HoaDon_cu & ", ngày " &
                                                         S_1 & "")
                            Else
                                Is_DieuChinhHD = 1
                                View_HoaDon_Nuoc_2.Lbl_Title_ThayTheHD.Text =
                                    Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " &
                                                         Trim(row("KHMSHDCLQuan").InnerText) & ", ký hiệu " &
                                                         Trim(row("KHHDCLQuan").InnerText) & ", số hóa đơn " &
                                                         So_HoaDon_cu & ", ngày " &
                                                         S_1 & "")
                            End If

                            View_HoaDon_Nuoc_2.Lbl_Title_ThayTheHD.Visible = True
                            ' Is_DieuChinhHD is 1 or 2 at this point, so every entry that gets
                            ' this far also calls Hien_BienBan with 200.
                            If Is_DieuChinhHD >= 1 Then
                                Main_Hoadon.Rib_XemBienBan.Visible = True
                                Main_Hoadon.Hien_BienBan(200)
                            End If
                        Catch ex As Exception

                        End Try
                    Next

                Catch ex As Exception

                End Try

                ' The logo and watermark sit in a per-seller folder under the application
                ' directory: seller tax code, then template, then symbol with slashes turned into
                ' underscores, so symbol A/B becomes folder A_B. Both names therefore depend on
                ' text taken from the XML.
                LogoPath = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_Nuoc_2.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_Nuoc_2.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"
                Dim Thu_Muc_BaoCao As String = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU"
                ' Both paths are checked with NamTrongThuMuc against Thu_Muc_BaoCao before any
                ' folder is created or any file is read. If either check fails, the invoice is
                ' reported invalid and nothing is rendered.
                If Not NamTrongThuMuc(LogoPath, Thu_Muc_BaoCao) Or Not NamTrongThuMuc(Water_Mark, Thu_Muc_BaoCao) Then
                    MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ham
                End If
                ' The download loops set this flag. It has no effect on which images are shown;
                ' that depends only on whether the local file exists afterwards.
                Dim Is_DowndloadOK As Boolean = False
                Dim Thue_Mot_Truong As String = ""
                'Kiem tra xem Co ton tai PATH chua , Neu chua co thi tao .
                Create_Dir(LogoPath)


                'Lay Anh
                Path_FTP_Online = ""
                LogoPath_Online = ""
                WATER_MARK_Online = ""
                Try

                    ' Each TTin carries a key in TTruong and a value in DLieu. Every key is tested
                    ' on every entry, so a later entry with the same key overwrites an earlier
                    ' one. The LOGO, WATER_MARK and PATH checks have no Try of their own. A TTin
                    ' without TTruong, or a matching one without DLieu, throws to the catch at the
                    ' end, which skips the remaining entries and the image handling and clears the
                    ' watermark image.
                    xmlDocElement = xmlDoc.DocumentElement()("DLHDon")
                    'Lay nhum node co ten la: TTin
                    xmlDocXPath = xmlDocElement.GetElementsByTagName("TTin")
                    'Lap qua moi node 
                    For Each row2 In xmlDocXPath
                        S_1 = Trim(row2("TTruong").InnerText)
                        If Trim(S_1) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(row2("DLieu").InnerText))

                            If Trim(LogoPath_Online) <> "" Then
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                End If
                            End If
                        End If
                        S_1 = Trim(row2("TTruong").InnerText)
                        If Trim(S_1) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(row2("DLieu").InnerText))

                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                End If
                            End If
                        End If
                        S_1 = Trim(row2("TTruong").InnerText)
                        If Trim(S_1) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(row2("DLieu").InnerText))

                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If
                            End If
                        End If
                        ' Each of the remaining keys is wrapped in its own Try, so a bad value for
                        ' one of them does not stop the loop.
                        Try

                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "MA_TRA_CUU" Then
                                View_HoaDon_Nuoc_2.Txt_Ma_TraCuu.Text = Trim(row2("DLieu").InnerText)
                                View_HoaDon_Nuoc_2.Lbl_TraCuu.Visible = True
                                View_HoaDon_Nuoc_2.Txt_Ma_TraCuu.Visible = True
                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "MA_QRCODE" Then
                                ' Only the presence of this key matters; its DLieu is ignored. It
                                ' makes the QR code get drawn near the end.
                                ChuKyCongTy = True
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "GIAM_VAT" Then
                                ' Giam_Vat_Uudai is only set here, to the literal suffix. This
                                ' method does not clear it when the key is absent.
                                Giam_Vat_Uudai = " x 70%"
                            End If
                        Catch ex As Exception

                        End Try
                        Try

                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "BO_DONGTRANG" Then
                                ' Val reads the leading number, so 12abc gives 12 and text without
                                ' digits gives 0.
                                BO_DONGTRANG = Val(Trim(row2("DLieu").InnerText))
                            End If

                        Catch ex As Exception

                        End Try
                        Try

                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "GIOKY" Then
                                GIOKY = Val(Trim(row2("DLieu").InnerText))
                            End If

                        Catch ex As Exception

                        End Try
                        Try

                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "TIENTHUE_MOITRUONG" Then
                                ' Thue_Mot_Truong holds the caption for the second tax rate and
                                ' switches the fee and tax rows below.
                                Thue_Mot_Truong = Trim(row2("DLieu").InnerText)

                            End If

                        Catch ex As Exception

                        End Try
                        ' Dịch vụ cấp nước - Kỳ sử dụng THÁNG... NĂM.....
                        ' theo thông tư 78: Cần bổ sung các trường sau:- CHI_SO_DK: chỉ số đầu kỳ - CHI_SO_CK: chỉ số cuối kỳ - CHI_SO_SD: chỉ số sử dụng
                        'STT	Tên trường	Ký tự 1 dữ liệu		Kiểu dữ liệu		Độ dài tối đa		Mô tả
                        '1	CHI_SO_DK	Chữ, ký tự đặc biệt, số		Chuỗi		20		Chỉ số đầu kỳ
                        '2	CHI_SO_CK	Chữ, ký tự đặc biệt, số		Chuỗi		20		Chỉ số cuối kỳ
                        '3	CHI_SO_SD	Chữ, ký tự đặc biệt, số		Chuỗi		20		Chỉ số sử dụng
                        Try

                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "KY_SD_DIENNUOC" Then
                                View_HoaDon_Nuoc_2.Txt_KySuDung.Text = Trim(row2("DLieu").InnerText)

                            End If
                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "CHI_SO_DK" Then
                                View_HoaDon_Nuoc_2.Txt_SoDauky.Text = Trim(row2("DLieu").InnerText)

                            End If
                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "CHI_SO_CK" Then
                                View_HoaDon_Nuoc_2.Txt_SoCuoiKy.Text = Trim(row2("DLieu").InnerText)

                            End If
                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "CHI_SO_SD" Then
                                View_HoaDon_Nuoc_2.Txt_SoSuDung.Text = Trim(row2("DLieu").InnerText)

                            End If
                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "MA_CONGTO" Then
                                View_HoaDon_Nuoc_2.Txt_MaCongTo.Text = Trim(row2("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try
                        Try

                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "FGIA" Then
                                ' FGia, FLuong and FTien are the numbers of digits after the
                                ' decimal point that FormatNumber uses for unit prices, quantities
                                ' and money. This loop runs before the tax, fee, total and item
                                ' sections, so those sections format with the invoice's own
                                ' settings. If no TTin carries these keys, the earlier values stay
                                ' in place.
                                FGia = Trim(row2("DLieu").InnerText)

                            End If
                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "FLUONG" Then
                                FLuong = Trim(row2("DLieu").InnerText)

                            End If
                            S_1 = Trim(row2("TTruong").InnerText)
                            If Trim(S_1) = "FTIEN" Then
                                FTien = Trim(row2("DLieu").InnerText)

                            End If

                        Catch ex As Exception

                        End Try

                    Next
                    ' Downloading happens only when there is no local copy, the XML names an
                    ' online file on the configured FTP server and an FTP login is configured. A file already on disk is reused
                    ' as is and never refreshed. The loop makes up to 5 attempts and stops at the
                    ' first success.
                    If Dir(LogoPath) = "" And Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And LogoPath_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                        ' The wait cursor is set and DoEvents lets the form repaint before the
                        ' blocking FTP calls.
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()

                        Try
                            For ro As Integer = 1 To 5
                                Is_DowndloadOK = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Is_DowndloadOK = True Then Exit For
                            Next
                            Is_DowndloadOK = False
                        Catch ex As Exception
                        End Try
                        Me.Cursor = Cursors.Default
                    End If

                    ' The logo is hidden first. It is shown only when the XML names an online logo
                    ' and a local file exists after the download step. A local file with no LOGO
                    ' entry stays hidden, and a LOGO entry whose file could not be fetched only
                    ' shows a message.
                    View_HoaDon_Nuoc_2.Img_Logo.Visible = False
                    If Trim(LogoPath_Online) <> "" Then
                        If Dir(LogoPath) <> "" Then
                            View_HoaDon_Nuoc_2.Img_Logo.Image = System.Drawing.Image.FromFile(LogoPath)
                            View_HoaDon_Nuoc_2.Img_Logo.Visible = True
                        Else
                            MsgBox("Hóa đơn điện tử không tải được Logo.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                        End If
                    End If

                    If Dir(Water_Mark) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()

                        Try
                            For ro As Integer = 1 To 5
                                Is_DowndloadOK = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Is_DowndloadOK = True Then Exit For
                            Next
                        Catch ex As Exception
                        End Try
                        Me.Cursor = Cursors.Default
                    End If
                    ' The watermark image follows the same rule, except that a missing WATER_MARK
                    ' entry actively clears the image. When shown, the image is zoomed to fit and
                    ' fully opaque, and its path is kept in File_Anh_Nen.
                    If Trim(WATER_MARK_Online) <> "" Then
                        If Dir(Water_Mark) <> "" Then
                            File_Anh_Nen = Water_Mark
                            View_HoaDon_Nuoc_2.Watermark.Image = System.Drawing.Image.FromFile(Water_Mark)
                            View_HoaDon_Nuoc_2.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                            View_HoaDon_Nuoc_2.Watermark.ImageTransparency = 0
                        Else
                            MsgBox("Hóa đơn điện tử không tải được hoa văn nền.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                        End If
                    Else
                        View_HoaDon_Nuoc_2.Watermark.Image = Nothing
                    End If
                Catch ex As Exception
                    View_HoaDon_Nuoc_2.Watermark.Image = Nothing
                End Try

                'Thông tin thue suat GTGT
                Dim ThuePK As Integer = 0
                ' These flags record which rate was seen, but only So_LT steers the logic below.
                ' So_GG is set when TToan carries a non-zero discount.
                Dim Thue0 As Integer = 0
                Dim Thue10 As Integer = 0
                Dim Thue16 As Integer = 0
                Dim Thue5 As Integer = 0
                Dim Thue_Khac As Integer = 0
                Dim So_LT As Integer = 0
                Dim So_GG As Integer = 0
                Try

                    xmlDocElement = xmlDoc.DocumentElement()("DLHDon")
                    xmlDocXPath = xmlDocElement.GetElementsByTagName("LTSuat")
                    ' The first LTSuat with a recognised rate (KCT, 0%, 5%, 10%, 8% or starting
                    ' with KHAC:) raises So_LT. All of these except KCT also fill the VAT caption
                    ' and amount. An unrecognised rate leaves So_LT at 0, so the next entry is
                    ' tried. Every later entry goes to the Else branch. For example, entries 10%
                    ' then 5% with TIENTHUE_MOITRUONG set put 10% in the VAT line and the 5% entry
                    ' in the environmental line.
                    For Each row In xmlDocXPath
                        S_1 = Trim(row("TSuat").InnerText)
                        If So_LT = 0 Then
                            If Trim(S_1) = "KCT" Then
                                ThuePK = 1
                                So_LT += 1
                            End If
                            S_1 = Trim(row("TSuat").InnerText)
                            If Trim(S_1) = "0%" Then
                                View_HoaDon_Nuoc_2.Lbl_Tile_Thue.Text = "Thuế suất GTGT : 0%"

                                S_1 = Trim(row("TThue").InnerText)
                                ' The decimal dot is swapped for a comma before Double.Parse,
                                ' which uses the current culture, so 1234.5 becomes 1234,5.
                                ' Amounts are read correctly only where the comma is the decimal
                                ' separator, and the fee, total and item sections use the same
                                ' conversion.
                                S_1 = Replace(S_1, ".", ",")
                                View_HoaDon_Nuoc_2.Txt_Tien_ThueVAT.Text = FormatNumber(Double.Parse(S_1), FTien)
                                Thue0 = 1
                                So_LT += 1
                            End If
                            S_1 = Trim(row("TSuat").InnerText)
                            If Trim(S_1) = "5%" Then
                                View_HoaDon_Nuoc_2.Lbl_Tile_Thue.Text = "Thuế suất GTGT : 5%"

                                S_1 = Trim(row("TThue").InnerText)
                                S_1 = Replace(S_1, ".", ",")

                                ' Only the exact text 0 is skipped; 0.00 becomes 0,00 and is still
                                ' printed as zero. The 0% rate prints its amount without this
                                ' check.
                                If S_1 <> "0" Then
                                    View_HoaDon_Nuoc_2.Txt_Tien_ThueVAT.Text = FormatNumber(Double.Parse(S_1), FTien)
                                End If

                                Thue5 = 1
                                So_LT += 1
                            End If

                            If Trim(S_1) = "10%" Then
                                View_HoaDon_Nuoc_2.Lbl_Tile_Thue.Text = "Thuế suất GTGT : 10%"

                                S_1 = Trim(row("TThue").InnerText)
                                S_1 = Replace(S_1, ".", ",")
                                If S_1 <> "0" Then
                                    View_HoaDon_Nuoc_2.Txt_Tien_ThueVAT.Text = FormatNumber(Double.Parse(S_1), FTien)
                                End If

                                Thue10 = 1
                                So_LT += 1
                            End If
                            If Trim(S_1) = "8%" Then
                                View_HoaDon_Nuoc_2.Lbl_Tile_Thue.Text = "Thuế suất GTGT : 8%"

                                S_1 = Trim(row("TThue").InnerText)
                                S_1 = Replace(S_1, ".", ",")
                                If S_1 <> "0" Then
                                    View_HoaDon_Nuoc_2.Txt_Tien_ThueVAT.Text = FormatNumber(Double.Parse(S_1), FTien)
                                End If

                                Thue10 = 1
                                So_LT += 1
                            End If
                            'khac
                            If Microsoft.VisualBasic.Left(Trim(S_1), 5) = "KHAC:" Then
                                View_HoaDon_Nuoc_2.Lbl_Tile_Thue.Text = Trim(S_1)

                                S_1 = Trim(row("TThue").InnerText)
                                S_1 = Replace(S_1, ".", ",")
                                If S_1 <> "0" Then
                                    View_HoaDon_Nuoc_2.Txt_Tien_ThueVAT.Text = FormatNumber(Double.Parse(S_1), FTien)
                                End If

                                Thue_Khac = 1
                                So_LT += 1
                            End If
                        Else 'Trương hợp thuế môi trường
                            ' For second and later rates, the caption is the TIENTHUE_MOITRUONG
                            ' text, a colon and the rate. The amount appears only when it is not
                            ' 0. Without that key, these entries are ignored.
                            If Thue_Mot_Truong <> "" Then
                                S_1 = Trim(row("TSuat").InnerText)
                                View_HoaDon_Nuoc_2.Lbl_Thue_TN_MoiTruong.Text = Thue_Mot_Truong & ": " & S_1
                                S_1 = Trim(row("TThue").InnerText)
                                S_1 = Replace(S_1, ".", ",")
                                If S_1 <> "0" Then
                                    View_HoaDon_Nuoc_2.Txt_Thue_TN_MoiTruong.Text = FormatNumber(Double.Parse(S_1), FTien)
                                End If
                                Thue10 = 1
                                So_LT += 1
                            End If
                        End If
                    Next
                Catch ex As Exception

                End Try
                ' VH is how much the totals footer shrinks. It starts at 60, and each optional row
                ' that stays visible takes 17 back: the environmental-tax row, the service-fee
                ' row, the protection-fee row and the discount row. The first and third exclude
                ' each other, so at most three apply. With the tax text, a non-zero first fee and
                ' a discount, VH is 60 - 3 × 17 = 9; with none of them, the footer shrinks by 60.
                Dim VH As Integer = 60
                Dim i_Phi As Integer = 1
                If Thue_Mot_Truong <> "" Then
                    View_HoaDon_Nuoc_2.XrTableRow_Thue_TNMT.Visible = True
                    View_HoaDon_Nuoc_2.XrTableRow_Thue_Phi_BVMT.Visible = False
                    VH -= 17
                Else
                    View_HoaDon_Nuoc_2.XrTableRow_Thue_TNMT.Visible = False
                    View_HoaDon_Nuoc_2.XrTableRow_Thue_Phi_BVMT.Visible = False
                End If

                'Lay Thong tin phi
                Try

                    xmlDocElement = xmlDoc.DocumentElement()("DLHDon")
                    xmlDocXPath = xmlDocElement.GetElementsByTagName("LPhi")

                    ' The first LPhi fills the service-fee row. The second fills the
                    ' protection-fee row, but only when no TIENTHUE_MOITRUONG was given. Further
                    ' LPhi elements are ignored. A fee row appears, and takes 17 from VH, only
                    ' when its amount is not 0; the first fee's caption is set either way.
                    For Each row In xmlDocXPath
                        Try
                            If i_Phi = 1 Then
                                View_HoaDon_Nuoc_2.Lbl_Phi_DichVu.Text = Trim(row("TLPhi").InnerText)

                                S_1 = Trim(row("TPhi").InnerText)
                                S_1 = Replace(S_1, ".", ",")
                                If S_1 <> "0" Then
                                    View_HoaDon_Nuoc_2.Txt_Tien_Phi_DichVu.Text = FormatNumber(Double.Parse(S_1), FTien)
                                    View_HoaDon_Nuoc_2.XrTableRow_Phi_DV.Visible = True
                                    VH -= 17
                                End If
                            End If
                            If i_Phi = 2 And Thue_Mot_Truong = "" Then
                                View_HoaDon_Nuoc_2.Lbl_Thue_Moitruong.Text = Trim(row("TLPhi").InnerText)
                                S_1 = Trim(row("TPhi").InnerText)
                                S_1 = Replace(S_1, ".", ",")
                                If S_1 <> "0" Then
                                    View_HoaDon_Nuoc_2.Txt_Tien_Thue_Moitruong.Text = FormatNumber(Double.Parse(S_1), FTien)
                                    View_HoaDon_Nuoc_2.XrTableRow_Thue_Phi_BVMT.Visible = True
                                    VH -= 17
                                End If
                            End If
                            ' i_Phi is raised inside the Try, so an LPhi that throws does not
                            ' count and the next LPhi takes its place.
                            i_Phi += 1
                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception

                End Try
                Try

                    xmlDocElement = xmlDoc.DocumentElement()("DLHDon")
                    xmlDocXPath = xmlDocElement.GetElementsByTagName("TToan")

                    ' TgTCThue has its own Try, but TgTTTBSo and TgTTTBChu do not. If either is
                    ' missing, the whole section stops silently and the discount is not read,
                    ' leaving So_GG at 0 and hiding the discount row.
                    For Each row In xmlDocXPath

                        Try

                            S_1 = Trim(row("TgTCThue").InnerText)
                            S_1 = Replace(S_1, ".", ",")
                            If S_1 <> "0" Then
                                View_HoaDon_Nuoc_2.Txt_TongTienHang.Text = FormatNumber(Double.Parse(S_1), FTien)

                            End If
                        Catch ex As Exception

                        End Try
                        S_1 = Trim(row("TgTTTBSo").InnerText)
                        S_1 = Replace(S_1, ".", ",")

                        If S_1 <> "0" Then
                            View_HoaDon_Nuoc_2.Txt_TongCong.Text = FormatNumber(Double.Parse(S_1), FTien)

                        End If
                        View_HoaDon_Nuoc_2.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(row("TgTTTBChu").InnerText))
                        Try

                            ' A TTCKTMai other than 0 shows the discount and sets So_GG. That
                            ' keeps the discount row visible and takes 17 from VH below.
                            S_1 = Trim(row("TTCKTMai").InnerText)
                            If S_1 <> "0" Then
                                S_1 = Replace(S_1, ".", ",")

                                View_HoaDon_Nuoc_2.Txt_GiamGia.Text = FormatNumber(Double.Parse(S_1), FTien)
                                So_GG = 1

                            End If
                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception

                End Try
                If So_GG = 0 Then 'Khong hien thi Giam Gia
                    View_HoaDon_Nuoc_2.XrTableRow_GiamGia.Visible = False
                Else
                    VH -= 17
                End If
                ' This is applied once all optional rows are decided. Since VH ends between 9 and
                ' 60, the footer always gets shorter here.
                View_HoaDon_Nuoc_2.GroupFooter1.HeightF = View_HoaDon_Nuoc_2.GroupFooter1.HeightF - VH

                'Lay thong tin Chu ky so
                Dim num1 As Integer = 0
                Dim n_Chuky As Integer = 0
                Dim ChuKySo_Khop As Boolean = False
                Dim S_CTime As String = ""
                ' Signature details are read only when Is_ChuKySo_HopLe is set. Otherwise the
                ' signature controls keep their report defaults.
                If Is_ChuKySo_HopLe = True Then

                    Try
                        xmlDocElement = xmlDoc.DocumentElement()("DSCKS")
                        xmlDocXPath = xmlDocElement.GetElementsByTagName("SignatureProperty")
                        ' All four signature controls are hidden first, so only timestamps
                        ' actually found make them visible.
                        View_HoaDon_Nuoc_2.Txt_Sign.Visible = False
                        View_HoaDon_Nuoc_2.Img_Sign.Visible = False
                        View_HoaDon_Nuoc_2.Txt_Sign_KH.Visible = False
                        View_HoaDon_Nuoc_2.Img_Sign_KH.Visible = False
                        For Each row As XmlNode In xmlDocXPath

                            Try
                                ' Each SignatureProperty is matched by its Id attribute.
                                ' NBan_TimeStamp fills the seller block with TEN_CONGTY and
                                ' NMua_TimeStamp fills the buyer block with TEN_KHACHHANG, so the
                                ' name sections above must already have run. A node without Id, or
                                ' with an unreadable time, is skipped by its own Try. Either match
                                ' sets Is_HopLeChuyenDoi.
                                If row.Attributes("Id").InnerText = "NBan_TimeStamp" Then
                                    S_1 = "Ký bởi : " & View_HoaDon_Nuoc_2.TEN_CONGTY.Text & vbCrLf
                                    ' SigningTime in the form yyyy-MM-ddTHH:mm:ss has its T
                                    ' replaced by a space so CDate can read it. Only the date part
                                    ' is shown, as dd/MM/yyyy.
                                    S_CTime = Replace(Trim(row("SigningTime").InnerText), "T", " ")
                                    S_CTime = DateAndTime.Day(CDate(S_CTime)).ToString("00") & "/" & Month(CDate(S_CTime)).ToString("00") & "/" & Year(CDate(S_CTime)).ToString("0000")
                                    S_1 &= "Ký ngày : " & S_CTime
                                    View_HoaDon_Nuoc_2.Txt_Sign.Text = S_1
                                    View_HoaDon_Nuoc_2.Txt_Sign.Visible = True
                                    View_HoaDon_Nuoc_2.Img_Sign.Visible = True
                                    Is_HopLeChuyenDoi = True

                                ElseIf row.Attributes("Id").InnerText = "NMua_TimeStamp" Then
                                    S_1 = "Ký bởi : " & View_HoaDon_Nuoc_2.TEN_KHACHHANG.Text & vbCrLf
                                    S_CTime = Replace(Trim(row("SigningTime").InnerText), "T", " ")
                                    S_CTime = DateAndTime.Day(CDate(S_CTime)).ToString("00") & "/" & Month(CDate(S_CTime)).ToString("00") & "/" & Year(CDate(S_CTime)).ToString("0000")
                                    S_1 &= "Ký ngày : " & S_CTime
                                    View_HoaDon_Nuoc_2.Txt_Sign_KH.Text = S_1
                                    Is_HopLeChuyenDoi = True
                                    View_HoaDon_Nuoc_2.Txt_Sign_KH.Visible = True
                                    View_HoaDon_Nuoc_2.Img_Sign_KH.Visible = True
                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                    Try

                        xmlDocElement = xmlDoc.DocumentElement()("DSCKS")
                        xmlDocXPath = xmlDocElement.GetElementsByTagName("X509Data")
                        Dim SoLanCky As Integer = 0
                        For Each row In xmlDocXPath

                            Try
                                ' Each certificate is assigned by searching its subject for a tax
                                ' code. The buyer is tried first, and only when its code is not
                                ' blank, because InStr returns 1 for an empty search string and
                                ' would otherwise claim every certificate for the buyer.
                                S_1 = Trim(row("X509SubjectName").InnerText)

                                If InStr(S_1, View_HoaDon_Nuoc_2.MST_KHACHHANG.Text) <> 0 And Trim(View_HoaDon_Nuoc_2.MST_KHACHHANG.Text) <> "" Then 'Kiem tra MST cua khach hang
                                    View_HoaDon_Nuoc_2.Lbl_Key_CKSo_KH.Text = Trim(row("X509Certificate").InnerText)
                                ElseIf InStr(S_1, View_HoaDon_Nuoc_2.MST_CONGTY.Text) <> 0 Then 'Kiem tra MST cua cong ty
                                    View_HoaDon_Nuoc_2.Lbl_Key_CKSo_CTy.Text = Trim(row("X509Certificate").InnerText)
                                End If

                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                End If
                'Lấy thông tin mặt hàng
                Dim Thue_Suat As String = ""
                Dim S_value As Double = 0
                Dim Tien_Thue As Double = 0
                Dim Tong_TienThue As Double = 0
                Dim Thue_MT As String = ""
                Dim STT_Int As Integer = 0
                Try
                    Try
                        ' HHDVu is searched in the whole document, and each element becomes one
                        ' row. The inner catch rethrows, so any line error reaches the outer
                        ' catch, which reports the invoice invalid and skips rendering.
                        xmlDocXPath = xmlDoc.GetElementsByTagName("HHDVu")
                        For Each row In xmlDocXPath
                            Rw_BaoCao = DT_KetQua.NewRow
                            Try
                                ' STT is copied as text; a missing STT leaves the row number
                                ' blank.
                                Rw_BaoCao("STT") = Trim(row("STT").InnerText)

                            Catch
                                Rw_BaoCao("STT") = ""
                            End Try
                            ' THHDVu is required. A line without it, or with a number that cannot be
                            ' read, ends item reading and the invoice is reported as not valid.
                            Try
                                Rw_BaoCao("COL_MA_VT") = Convert_XMLData_Text(Trim(row("MHHDVu").InnerText))
                            Catch ex As Exception
                                Rw_BaoCao("COL_MA_VT") = ""
                            End Try
                            Rw_BaoCao("COL_TEN_VT") = Convert_XMLData_Text(Trim(row("THHDVu").InnerText))
                            Try

                                Rw_BaoCao("COL_DV_TINH") = Convert_XMLData_Text(Trim(row("DVTinh").InnerText))
                            Catch ex As Exception
                                Rw_BaoCao("COL_DV_TINH") = ""
                            End Try

                            ' For DGia, SLuong and ThTien, a missing element is detected with
                            ' IsNot Nothing and treated like 0, which leaves the cell blank. A
                            ' present but non-numeric value throws in Double.Parse.
                            S_1 = "0"
                            If row("DGia") IsNot Nothing Then S_1 = Trim(row("DGia").InnerText)

                            If S_1 <> "0" Then
                                S_1 = Replace(S_1, ".", ",")

                                Rw_BaoCao("COL_DON_GIA") = FormatNumber(Double.Parse(S_1), FGia)
                            Else
                                Rw_BaoCao("COL_DON_GIA") = ""
                            End If

                            S_1 = "0"
                            If row("SLuong") IsNot Nothing Then S_1 = Trim(row("SLuong").InnerText)

                            If S_1 <> "0" Then
                                S_1 = Replace(S_1, ".", ",")

                                Rw_BaoCao("COL_SO_LUONG") = FormatNumber(Double.Parse(S_1), FLuong)
                            Else
                                Rw_BaoCao("COL_SO_LUONG") = ""
                            End If
                            S_value = 0
                            S_1 = "0"
                            If row("ThTien") IsNot Nothing Then S_1 = Trim(row("ThTien").InnerText)

                            If S_1 <> "0" Then
                                S_1 = Replace(S_1, ".", ",")

                                Rw_BaoCao("COL_THANH_TIEN") = FormatNumber(Double.Parse(S_1), FTien)
                                ' S_value takes the amount already rounded to FTien decimals and
                                ' converted back to Double, so tax is computed from the printed
                                ' figure. With FTien 0, an amount of 1234,6 is rounded and S_value
                                ' becomes 1235.
                                S_value = FormatNumber(Double.Parse(S_1), FTien)
                            Else
                                Rw_BaoCao("COL_THANH_TIEN") = ""
                            End If
                            Try
                                S_1 = Trim(row("STCKhau").InnerText)

                                If S_1 <> "0" Then
                                    S_1 = Replace(S_1, ".", ",")

                                    Rw_BaoCao("COL_TIEN_GG") = FormatNumber(Double.Parse(S_1), FTien)
                                Else
                                    Rw_BaoCao("COL_TIEN_GG") = ""
                                End If

                            Catch ex As Exception
                                Rw_BaoCao("COL_TIEN_GG") = ""
                            End Try

                            ' Both are reset for each line, so a line without TSuat does not
                            ' inherit the previous line's rate or tax.
                            Thue_Suat = ""
                            Tien_Thue = 0
                            Try

                                Thue_Suat = Trim(row("TSuat").InnerText)
                                Rw_BaoCao("COL_THUE_SUAT") = Thue_Suat
                                Thue_Suat = Replace(Thue_Suat, "KHAC:", "")
                                Thue_Suat = Replace(Thue_Suat, "%", "")
                                Thue_Suat = Replace(Thue_Suat, ".", ",")
                                ' KCT and KKKNT carry no tax amount, and Tien_Thue stays 0, so the
                                ' total with VAT equals the amount.
                                If Thue_Suat = "KCT" Or Thue_Suat = "KKKNT" Then
                                    Rw_BaoCao("COL_TIEN_THUE") = ""
                                Else
                                    ' The rate text loses KHAC: and %, and its dot becomes a
                                    ' comma; then tax is amount × rate / 100. An amount of 1000 at
                                    ' 10% gives 100 and a total of 1100, and KHAC:5.5% gives 55.
                                    ' Tong_TienThue accumulates these per-line figures.
                                    Tien_Thue = (S_value * Double.Parse(Thue_Suat)) / 100
                                    If Tien_Thue <> 0 Then
                                        Rw_BaoCao("COL_TIEN_THUE") = FormatNumber(Tien_Thue, FTien)
                                    Else
                                        Rw_BaoCao("COL_TIEN_THUE") = ""
                                    End If
                                End If
                                Thue_MT = Thue_Suat
                                Tong_TienThue += Tien_Thue

                            Catch ex As Exception
                                ' A missing or non-numeric rate blanks both tax columns. Tien_Thue
                                ' keeps the 0 set above, so the row total is the amount alone.
                                Rw_BaoCao("COL_THUE_SUAT") = ""
                                Rw_BaoCao("COL_TIEN_THUE") = ""
                            End Try

                            ' The total column is blank only when amount plus tax is exactly 0, so
                            ' a line with no ThTien and no tax shows nothing.
                            If S_value + Tien_Thue <> 0 Then
                                Rw_BaoCao("COL_THANHTIEN_VAT") = FormatNumber(S_value + Tien_Thue, FTien)
                            Else
                                Rw_BaoCao("COL_THANHTIEN_VAT") = ""
                            End If
                            DT_KetQua.Rows.Add(Rw_BaoCao)
                            STT_Int += 1

                        Next
                    Catch ex As Exception
                        Throw
                    End Try
                Catch ex As Exception

                    MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ham
                End Try
            Catch ex As Exception

                MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                GoTo Thoat_Ham
            End Try

            ' Binding happens only after every section has parsed. ThamSo receives the XML path,
            ' and DataMember names the typed table.
            View_HoaDon_Nuoc_2.ThamSo(File_XML)
            View_HoaDon_Nuoc_2.DataSource = DT_KetQua
            View_HoaDon_Nuoc_2.DataMember = "DM_HANGHOA"


            View_HoaDon_Nuoc_2.ShowPreviewMarginLines = True
            ' GroupHeader2 repeats on every page, and the page-count controls are turned on.
            View_HoaDon_Nuoc_2.GroupHeader2.RepeatEveryPage = True
            View_HoaDon_Nuoc_2.Txt_Tongtrang.Visible = True
            View_HoaDon_Nuoc_2.Lbl_SoTrang.Visible = True

            ' An invoice whose number reads as 0 and that carries a seller or buyer signing
            ' timestamp is watermarked as a sample.
            If Val(View_HoaDon_Nuoc_2.So_HoaDon.Text) = 0 And Is_HopLeChuyenDoi Then
                View_HoaDon_Nuoc_2.Watermark.Text = "HÓA ĐƠN MẪU"
                View_HoaDon_Nuoc_2.Watermark.TextTransparency = 100
                View_HoaDon_Nuoc_2.Watermark.Font = New Font("TAHOMA", 36)
            ElseIf Val(View_HoaDon_Nuoc_2.So_HoaDon.Text) = 0 Or Not Is_HopLeChuyenDoi Then

            End If
            ' For a number of 0, Pin 3 sets the sample caption with Loai_HoaDon appended, even
            ' when no signature set the sample text above.
            If Pin = 3 Then
                If Val(View_HoaDon_Nuoc_2.So_HoaDon.Text) = 0 Then
                    View_HoaDon_Nuoc_2.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon
                End If
            ElseIf Pin = 1 Or Pin = 11 Then
                ' Pin 1 and 11 print the converted-invoice form. The date box grows to two lines
                ' to hold the note, the tax-code line moves down, and the converter's labels show
                ' today's date.
                View_HoaDon_Nuoc_2.Txt_NgayHoadon.HeightF = 32
                View_HoaDon_Nuoc_2.Txt_Ma_Hoadon.TopF = 70
                View_HoaDon_Nuoc_2.Txt_NgayHoadon.Text &= vbCrLf & "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                View_HoaDon_Nuoc_2.Lbl_NguoiChuyenDoi.Visible = True
                View_HoaDon_Nuoc_2.Lbl_Ky_NguoiChuyenDoi.Visible = True
                View_HoaDon_Nuoc_2.Lbl_NgayChuyenDoi.Visible = True
                ' Now is turned into text and back with CDate, both in the current culture, before
                ' the day, month and year are taken.
                View_HoaDon_Nuoc_2.Lbl_NgayChuyenDoi.Text = "Ngày " & DateAndTime.Day(CDate(Now.ToString)).ToString("00") & " tháng " &
                                                            Month(CDate(Now.ToString)).ToString("00") & " năm " &
                                                            Year(CDate(Now.ToString)).ToString("0000")
            End If

            ' When a MA_QRCODE entry was found, Create_Img_QRCode gets the N2 code, the printed
            ' grand total and the XML path. Otherwise the caption label is moved to the left edge
            ' and widened to 748.
            If ChuKyCongTy Then
                Create_Img_QRCode("N2", View_HoaDon_Nuoc_2.Txt_TongCong.Text, File_XML)
            Else
                View_HoaDon_Nuoc_2.Lbl_Title_ThayTheHD.LeftF = 5
                View_HoaDon_Nuoc_2.Lbl_Title_ThayTheHD.WidthF = 748
            End If

            ' The print control is attached before CreateDocument, so it shows the pages that are
            ' generated next.
            PrintControl1.PrintingSystem = View_HoaDon_Nuoc_2.PrintingSystem
            View_HoaDon_Nuoc_2.CreateDocument()

            ' Is_Hien_NgatTrang is a one-shot request. When set, the document is rebuilt with
            ' GroupFooter1 forced onto a new page and the flag is cleared, so the next invoice
            ' renders normally.
            If Is_Hien_NgatTrang Then
                View_HoaDon_Nuoc_2.ClosePreview()
                Is_Hien_NgatTrang = False
                View_HoaDon_Nuoc_2.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand

                View_HoaDon_Nuoc_2.CreateDocument()
            End If

            S_1 = Replace(File_XML, ".XML", "")
            S_1 = Replace(S_1, ".ACP", "")
            S_1 &= ".PDF"

            ' Pin 0 and 2 delete an existing PDF of that name and export a new one. Any failure is
            ' ignored without a message.
            If Pin = 2 Or Pin = 0 Then
                Try
                    If Dir(S_1) <> "" Then Kill(S_1)
                    View_HoaDon_Nuoc_2.ExportToPdf(S_1)
                Catch ex As Exception
                End Try
            ElseIf Pin = 1 Then
                ' Pin 1 and 4 send the report to the printer named by TenMayIn without showing a
                ' print dialog.
                View_HoaDon_Nuoc_2.Print(TenMayIn)
            ElseIf Pin = 4 Then
                View_HoaDon_Nuoc_2.Print(TenMayIn)
            End If
' Thoat_Ham is reached by every GoTo after an invalid-data message and by normal completion. It
' drops the references to the table and the last row.
Thoat_Ham:
            DT_KetQua = Nothing
            Rw_BaoCao = Nothing
        Catch ex As Exception

            ' This catches anything outside the inner handlers, including rendering and printing
            ' errors, and shows the same invalid-invoice message.
            MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try
    End Sub
#End Region
#End Region
End Class
