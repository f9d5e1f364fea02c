' Reads one e-invoice XML file and uses it to fill the adjustment or replacement minute report
' View_BB_DC, then renders that report and either exports it as PDF or prints it, depending on
' Pin. The XML is read in a fixed order: seller, general invoice data, buyer, related invoice, the
' TTin key/value fields, payment totals, signatures, and finally item lines. The item lines go
' into a DM_HANGHOA table that becomes the report's data source. Form-level fields set along the
' way (Mau_Full_HD, Is_DieuChinhHD, FGia/FLuong/FTien, the online paths, File_BienBan_Hoadon) are
' shared with later steps and with other code of the form. When a required section fails, a
' message is shown and control jumps to KetThuc, so nothing is exported or printed.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting.Drawing
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Xml
Imports Microsoft.Win32
Imports DevExpress.XtraBars
Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' File_XML is the invoice to read. Pin selects the output: 0, 200 or 201 export a PDF next to
    ''' the XML, 1 prints to TenMayIn, and 2 exports to File_PDF_BB. For any other value the
    ''' document is built but neither saved nor printed. Throughout the method, an element that is
    ''' absent makes the indexer return Nothing, and reading its InnerText then throws. The local
    ''' Try blocks rely on this to treat an element as optional.
    ''' </summary>
    Public Sub Hien_BienBan_DieuChinh(ByVal File_XML As String, ByVal Pin As Integer, ByVal File_PDF_BB As String)
        Dim So_Hoa_Don As String = "", Ngay_Hoa_Don As String, Nguyen_Te As String
        Dim Is_KySo As Boolean
        Dim NewRow As DataRow
        Dim DT_BB_DC As DataTable
        Dim k As String
        Dim FileTemp As String, ControlMain As Boolean
        Dim dem_dong As Integer, tong_so_trang As Integer
        Dim Tong_Tien_HD As Double, Tong_Tien_Thue_HD As Double
        Dim XmlDoc As XmlDocument
        Dim Temp As String, Temp2 As String, Temp4 As String
        Dim BufferKetQua As String
        Dim RootNode As XmlElement
        Dim BodyNode As XmlNodeList
        Dim So_Trang As Integer
        Dim Dem_Trang As Integer
        Dim Chuoi_Tam As String
        Dim ChiTietNode As XmlNode
        Dim ChuKy As String
        Dim nsmgr As XmlNamespaceManager
        Dim NodeRoot As XmlElement
        Dim Lenght As Integer
        Try
            Nguyen_Te = ""
            ControlMain = False

            ' The typed DM_HANGHOA table supplies the COL_* columns filled per item line below.
            ' Its name must match the DataMember that is set before rendering.
            DT_BB_DC = New DataSet_HoaDon.DM_HANGHOADataTable      'tạo lưu trữ tạm thời
            DT_BB_DC.Clear()
            Try
                XmlDoc = New XmlDocument
                ' Clearing the resolver stops Load from fetching any external DTD or entity that
                ' the file refers to.
                XmlDoc.XmlResolver = Nothing
                XmlDoc.Load(File_XML)
                ' khởi tạo namespace (Để truy vấn)
                nsmgr = New XmlNamespaceManager(XmlDoc.NameTable)

                nsmgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")

                ' lấy node gốc
                Temp4 = XmlDoc.DocumentElement.NamespaceURI
                k = ""
                Ngay_Hoa_Don = ""
                Try
                    ' Thông tin người bán
                    RootNode = XmlDoc.DocumentElement("DLHDon")
                    BodyNode = RootNode.GetElementsByTagName("NBan")
                    For Each [ON] In BodyNode
                        ' Ten, MST and DChi are required for the seller: if any is missing, the
                        ' whole section reports the invoice as invalid. The phone number is
                        ' optional, and its label is only made visible when the number is present.
                        View_BB_DC.TEN_CONGTY.Text = Me.Convert_XMLData_Text(Trim([ON]("Ten").InnerText))
                        View_BB_DC.MST_CONGTY.Text = Trim([ON]("MST").InnerText)
                        View_BB_DC.DIACHI_CONGTY.Text = Me.Convert_XMLData_Text(Trim([ON]("DChi").InnerText))
                        Try
                            View_BB_DC.TEL_CONGTY.Text = Trim([ON]("SDThoai").InnerText)
                            View_BB_DC.TEL_CONGTY.Visible = True
                            View_BB_DC.Lbl_TEL_CONGTY.Visible = True
                        Catch ex As Exception
                        End Try
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo KetThuc
                End Try

                Try
                    '  Thông tin chung hóa đơn               
                    RootNode = XmlDoc.DocumentElement("DLHDon")
                    BodyNode = RootNode.GetElementsByTagName("TTChung")

                    Dem_Trang = 0
                    For Each [ON] In BodyNode
                        ' These two fields are kept on the form because later steps need them:
                        ' they pick the total layout in the TToan section and build the watermark
                        ' folder path.
                        Me.Mau_Full_HD = Trim([ON]("KHMSHDon").InnerText)
                        Me.KyHieu_Full_HD = Trim([ON]("KHHDon").InnerText)
                        So_Hoa_Don = Trim([ON]("SHDon").InnerText)
                        ' Val plus the "00000000" format pads the number to eight digits; "123"
                        ' becomes "00000123". The same padded form is used later to derive the PDF
                        ' file name.
                        View_BB_DC.Txt_Mau_KyHieu.Text = " - Mẫu " & Mau_Full_HD & " Ký hiệu: " & KyHieu_Full_HD & " số : " & Val(So_Hoa_Don).ToString("00000000") & " phát hành: "

                        Ngay_Hoa_Don = Trim([ON]("NLap").InnerText)
                        Me.TenNghiQuyet_GiamThue_HKD("" & DateAndTime.Day(Ngay_Hoa_Don).ToString("00") & "/" & Month(Ngay_Hoa_Don).ToString("00") & "/" & Year(Ngay_Hoa_Don).ToString("0000"))

                        View_BB_DC.Txt_NgayHuy.Text = "Hôm nay, ngày " & DateAndTime.Day(Ngay_Hoa_Don).ToString("00") & "/" & Month(Ngay_Hoa_Don).ToString("00") & "/" & Year(Ngay_Hoa_Don).ToString("0000") & " chúng tôi gồm có:"
                        View_BB_DC.Txt_Mau_KyHieu.Text = View_BB_DC.Txt_Mau_KyHieu.Text & "" & DateAndTime.Day(Ngay_Hoa_Don).ToString("00") & "/" & Month(Ngay_Hoa_Don).ToString("00") & "/" & Year(Ngay_Hoa_Don).ToString("0000") & ""
                        ' The day count is taken from the fixed threshold date in the call to the
                        ' invoice date, both as dd/MM/yyyy strings. A later invoice gives a
                        ' positive count and replaces the decree and circular texts. Suppose the
                        ' invoice is dated the same day: the count is 0 and the report's default
                        ' texts remain. The conversion of these strings goes through the current
                        ' culture.
                        Dem_Trang = DateDiff("D", "01/07/2025", "" & DateAndTime.Day(Ngay_Hoa_Don).ToString("00") & "/" & Month(Ngay_Hoa_Don).ToString("00") & "/" & Year(Ngay_Hoa_Don).ToString("0000") & "")
                        If Dem_Trang > 0 Then
                            View_BB_DC.Txt_NghiDinh.Text = "Căn cứ Nghị định số 70/2025/NĐ-CP ngày 20 tháng 03 năm 2025 của Chính phủ quy định về hóa đơn, chứng từ;"
                            View_BB_DC.Txt_ThongTu.Text = "Căn cứ Thông tư số 32/2025/TT-BTC ngày 31 tháng 5 năm 2025 của Bộ Tài chính hướng dẫn thực hiện một số điều của Luật Quản lý thuế ngày 13 tháng 6 năm 2019, Nghị định số 123/2020/NĐ-CP ngày 19 tháng 10 năm 2020 của Chính phủ quy định về hóa đơn, chứng từ;"
                        End If

                        Try
                            ' Currency is optional. When it is missing, k stays empty and the
                            ' total text later ends with "()".
                            k = Trim([ON]("DVTTe").InnerText)
                        Catch ex As Exception
                        End Try
                    Next

                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo KetThuc

                End Try

                ''---Thông tin người mua-----
                Try
                    RootNode = XmlDoc.DocumentElement("DLHDon")
                    BodyNode = RootNode.GetElementsByTagName("NMua")
                    ' Every buyer field is optional and falls back to an empty string. Exit For
                    ' stops after the first NMua element, so only one buyer is shown.
                    For Each [ON] In BodyNode
                        Try
                            View_BB_DC.TEN_KHACHHANG.Text = Me.Convert_XMLData_Text(Trim([ON]("Ten").InnerText))
                        Catch ex As Exception
                            View_BB_DC.TEN_KHACHHANG.Text = ""
                        End Try
                        Try
                            View_BB_DC.MST_KHACHHANG.Text = Trim([ON]("MST").InnerText)
                        Catch ex As Exception
                            View_BB_DC.MST_KHACHHANG.Text = ""
                        End Try

                        Try
                            View_BB_DC.DIACHI_KHACHHANG.Text = Me.Convert_XMLData_Text(Trim([ON]("DChi").InnerText))
                        Catch ex As Exception
                            View_BB_DC.DIACHI_KHACHHANG.Text = ""
                        End Try
                        Try
                            View_BB_DC.TEL_KHACHHANG.Text = Trim([ON]("SDThoai").InnerText)
                            View_BB_DC.TEL_KHACHHANG.Visible = True
                            View_BB_DC.Lbl_TEL_KHACHHANG.Visible = True
                        Catch ex As Exception
                            View_BB_DC.TEL_KHACHHANG.Text = ""
                        End Try
                        Exit For
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo KetThuc
                End Try

                'Thông tin hóa đơn bị điều chỉnh, thay thế
                Try
                    RootNode = XmlDoc.DocumentElement("DLHDon")
                    BodyNode = RootNode.GetElementsByTagName("TTHDLQuan")
                    For Each [ON] In BodyNode
                        Try
                            ' Ngay_Hoa_Don is reused here and overwritten with the related
                            ' invoice's date. The number is padded to eight digits in the same way
                            ' as the invoice's own number.
                            View_BB_DC.Txt_HoaDon_Huy.Text = " - Mẫu " & Trim([ON]("KHMSHDCLQuan").InnerText) & " Ký hiệu: " & Trim([ON]("KHHDCLQuan").InnerText) & " số : " & Val(Trim([ON]("SHDCLQuan").InnerText.ToString)).ToString("00000000") & " phát hành: "
                            Ngay_Hoa_Don = Trim([ON]("NLHDCLQuan").InnerText)
                            View_BB_DC.Txt_HoaDon_Huy.Text = View_BB_DC.Txt_HoaDon_Huy.Text & "" & DateAndTime.Day(Ngay_Hoa_Don).ToString("00") & "/" & Month(Ngay_Hoa_Don).ToString("00") & "/" & Year(Ngay_Hoa_Don).ToString("0000") & ""

                            ' The trimmed string is compared with the number 2 by VB conversion. A
                            ' TCHDon of 2 selects the adjustment wording later, and any other
                            ' number selects the replacement wording. A non-numeric value throws,
                            ' the error is swallowed, and Is_DieuChinhHD keeps whatever value it
                            ' already held. The same happens when no TTHDLQuan element exists.
                            If Trim([ON]("TCHDon").InnerText) = 2 Then
                                Is_DieuChinhHD = 2
                            Else
                                Is_DieuChinhHD = 1
                            End If
                        Catch ex As Exception

                        End Try
                    Next

                Catch ex As Exception

                End Try

                dem_dong = 0
                tong_so_trang = 0
                So_Trang = 0
                Lenght = 0

                ' The watermark path is <app folder>\Rep_Form\SO_BAOCAO_DIENTU\<seller
                ' MST>\HOADON_DIENTU\<template>\<symbol with "/" as "_">\Water_Mark.png. This is
                ' why the seller and general sections must already have run.
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\" & "SO_BAOCAO_DIENTU\" & View_BB_DC.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"
                Dim HasFTP As Boolean = False
                ' The path is built from invoice text, so it is checked to resolve inside the
                ' report root. Create_Dir and the later download and load of the watermark happen
                ' only when this check passes.
                Dim Water_Mark_HopLe As Boolean = NamTrongThuMuc(Water_Mark, My.Application.Info.DirectoryPath & "\Rep_Form\" & "SO_BAOCAO_DIENTU\")
                If Water_Mark_HopLe Then
                    Create_Dir(Water_Mark)
                End If
                ' Both online values are cleared first, so values from a previous call are not
                ' used for this invoice.
                Path_FTP_Online = ""
                WATER_MARK_Online = ""
                Try
                    RootNode = XmlDoc.DocumentElement("DLHDon")
                    BodyNode = RootNode.GetElementsByTagName("TTin")
                    ' Each TTin element is a TTruong name / DLieu value pair, handled as one
                    ' iteration. Every named field is tested on every element, so the order of the
                    ' elements in the file decides when each field is known.
                    For Each [ON] In BodyNode
                        Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                        If Trim(Chuoi_Tam) = "LOGO" Then
                            LogoPath_Online = Me.Convert_XMLData_Text(Trim([ON]("DLieu").InnerText))
                            If Trim(LogoPath_Online) <> "" Then
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                End If
                            End If
                        End If
                        Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                        If Trim(Chuoi_Tam) = "WATER_MARK" Then
                            WATER_MARK_Online = Me.Convert_XMLData_Text(Trim([ON]("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                End If
                            End If
                        End If

                        Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                        If Trim(Chuoi_Tam) = "PATH" Then
                            Path_FTP_Online = Me.Convert_XMLData_Text(Trim([ON]("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If
                            End If
                        End If
                        ' The watermark is downloaded only when five conditions all hold. The path
                        ' must be inside the root, and the local file must not exist yet. The
                        ' online path must be known, and an FTP login must be configured. Finally,
                        ' the online path must start with the configured server's prefix. The
                        ' download is tried at most twice and stops at the first success. Errors
                        ' are swallowed and the cursor is restored either way.
                        If Water_Mark_HopLe AndAlso Dir(Water_Mark, FileAttribute.Normal) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" AndAlso WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                            Me.Cursor = Cursors.WaitCursor
                            Application.DoEvents()
                            Try
                                For Index = 1 To 2
                                    HasFTP = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                    If HasFTP = True Then
                                        Exit For
                                    End If
                                Next
                            Catch ex As Exception

                            End Try
                            Me.Cursor = Cursors.Default

                        End If
                        ' This runs for every TTin element. For elements that come before
                        ' WATER_MARK, the online value is still empty and the image is cleared.
                        ' From that element on, the local file is reloaded if it exists. The
                        ' previous Image is disposed first, which releases the file handle that
                        ' Image.FromFile keeps open.
                        If Trim(WATER_MARK_Online) <> "" Then
                            If Water_Mark_HopLe AndAlso Dir(Water_Mark, FileAttribute.Normal) <> "" Then
                                File_Anh_Nen = Water_Mark
                                If View_BB_DC.Watermark.Image IsNot Nothing Then View_BB_DC.Watermark.Image.Dispose()
                                View_BB_DC.Watermark.Image = Image.FromFile(Water_Mark)
                                View_BB_DC.Watermark.ImageViewMode = ImageViewMode.Zoom
                                View_BB_DC.Watermark.ImageTransparency = 0
                            End If
                        Else
                            View_BB_DC.Watermark.Image = Nothing
                        End If

                        Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                        If Trim(Chuoi_Tam) = "DC_HOADON78" Then
                            Chuoi_Tam = Me.Convert_XMLData_Text(Trim([ON]("DLieu").InnerText))
                            View_BB_DC.Lbl_Title_ThayTheHD.Text = Chuoi_Tam
                            View_BB_DC.Lbl_Title_ThayTheHD.Visible = True

                        End If
                        Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                        If Trim(Chuoi_Tam) = "SO_BIENBAN_DC" Then
                            ' This relies on Is_DieuChinhHD, which the TTHDLQuan section set
                            ' earlier. A value of 1 switches every heading and clause to the
                            ' replacement wording and adds the /BBTTHĐ suffix. Any other value
                            ' keeps the default adjustment clauses and uses the /BBĐCHĐ suffix.
                            If Is_DieuChinhHD = 1 Then
                                View_BB_DC.Txt_BienBan.Text = "BIÊN BẢN THAY THẾ HÓA ĐƠN"

                                View_BB_DC.Txt_2Ben_ThongNhat.Text = "Hai bên, thống nhất lập biên bản này để thay thế hóa đơn như sau: "
                                View_BB_DC.Txt_HD_Truoc_DC_TT.Text = "1. Hóa đơn trước thay thế: "

                                View_BB_DC.Txt_HD_Sau_DC_TT.Text = "2. Lập hóa đơn thay thế: "


                                View_BB_DC.Txt_3_LyDo_ThayThe.Text = "3. Lý do thay thế: "

                                View_BB_DC.Txt_CamKet.Text = "Chúng tôi cam kết và hoàn toàn chịu trách nhiệm về việc thay thế hóa đơn này. "
                                View_BB_DC.Txt_So_BienBan.Text = "Số: " & Trim([ON]("DLieu").InnerText) & "/BBTTHĐ"
                            Else
                                View_BB_DC.Txt_BienBan.Text = "BIÊN BẢN ĐIỀU CHỈNH HÓA ĐƠN"
                                View_BB_DC.Txt_So_BienBan.Text = "Số: " & Trim([ON]("DLieu").InnerText) & "/BBĐCHĐ"
                            End If


                        End If

                        Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                        If Trim(Chuoi_Tam) = "TIEN_DIEUCHINH" Then
                            View_BB_DC.Txt_Tien_HD_Duoc_DC.Text = Trim([ON]("DLieu").InnerText)

                        End If

                        Try
                            Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                            If Trim(Chuoi_Tam) = "TONG_TIEN_XKNB" Then
                                ' The TToan section runs afterwards and writes this label again
                                ' for each TToan element, so this value survives only when that
                                ' section writes nothing.
                                View_BB_DC.Txt_Tien_HD_DieuChinh.Text = Trim([ON]("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                            If Trim(Chuoi_Tam) = "DAIDIEN_BENMUA" Then
                                View_BB_DC.Txt_DaiDien_BenMua.Text = Trim([ON]("DLieu").InnerText)
                                View_BB_DC.Txt_DaiDien_BenMua.Visible = True
                                View_BB_DC.Lbl_DaiDien_BenMua.Visible = True
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                            If Trim(Chuoi_Tam) = "DAIDIEN_BENBAN" Then
                                View_BB_DC.Txt_DaiDien_BenBan.Text = Trim([ON]("DLieu").InnerText)
                                View_BB_DC.Txt_DaiDien_BenBan.Visible = True
                                View_BB_DC.Lbl_DaiDien_BenBan.Visible = True
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                            If Trim(Chuoi_Tam) = "FGIA" Then
                                ' FGia, FLuong and FTien are the digit counts that FormatNumber
                                ' uses for prices, quantities and amounts in the totals and item
                                ' lines below. They must therefore be read before those sections.
                                ' When a field is absent, the value from earlier remains.
                                FGia = Trim([ON]("DLieu").InnerText)

                            End If

                            Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                            If Trim(Chuoi_Tam) = "FLUONG" Then
                                FLuong = Trim([ON]("DLieu").InnerText)

                            End If

                            Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                            If Trim(Chuoi_Tam) = "FTIEN" Then
                                FTien = Trim([ON]("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Chuoi_Tam = Trim([ON]("TTruong").InnerText)
                            If Trim(Chuoi_Tam) = "NMua_DChi" Then
                                ' TTin is processed after NMua, so this address replaces the one
                                ' read from the buyer section.
                                View_BB_DC.DIACHI_KHACHHANG.Text = Trim([ON]("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception

                End Try


                'thông tin tóm tắt thuế
                Temp = ""
                Try
                    RootNode = XmlDoc.DocumentElement("DLHDon")
                    BodyNode = RootNode.GetElementsByTagName("TToan")
                    Temp = ""

                    For Each [ON] In BodyNode
                        ' Template "1" shows pre-tax amount, VAT and grand total; any other
                        ' template shows only the grand total. Each amount has "." replaced by ","
                        ' before Double.Parse, which assumes the current culture uses a comma as
                        ' the decimal separator. A value of exactly "0" is shown unformatted.
                        If Mau_Full_HD = "1" Then
                            Try
                                Temp2 = Trim([ON]("TgTCThue").InnerText)
                                Temp2 = Replace(Temp2, ".", ",")
                                If Temp2 <> "0" Then
                                    Temp2 = FormatNumber(Double.Parse(Temp2), FTien)
                                End If

                                Temp = "-" & ChrW(160) & "Tiền hàng: " & Temp2 & ""

                                Temp2 = Trim([ON]("TgTThue").InnerText)
                                Temp2 = Replace(Temp2, ".", ",")
                                If Temp2 <> "0" Then
                                    Temp2 = FormatNumber(Double.Parse(Temp2), FTien)
                                End If
                                Temp = Temp & " , Tiền thuế GTGT: " & Temp2 & ""

                            Catch ex As Exception

                            End Try
                            Temp2 = Trim([ON]("TgTTTBSo").InnerText)
                            Temp2 = Replace(Temp2, ".", ",")
                            If Temp2 <> "0" Then
                                Temp2 = FormatNumber(Double.Parse(Temp2), FTien)
                            End If
                            Temp = Temp & " , Tổng cộng: " & Temp2
                        Else

                            Temp4 = Trim([ON]("TgTTTBSo").InnerText)
                            Temp4 = Replace(Temp4, ".", ",")
                            If Temp4 <> "0" Then
                                Temp4 = FormatNumber(Double.Parse(Temp4), FTien)
                            End If
                            Temp = " Tổng tiền hàng: " & Temp4
                        End If

                        View_BB_DC.Txt_Tien_HD_DieuChinh.Text = Temp & " (" & k & ")"
                    Next
                Catch ex As Exception
                End Try

                So_Trang = 0
                dem_dong = 0
                Is_KySo = False
                ChuKy = ""
                ' Signature details are read only when the form's Is_ChuKySo_HopLe is set.
                ' Otherwise the signature labels keep their design-time state and Is_KySo stays
                ' False.
                If Is_ChuKySo_HopLe Then
                    Try
                        NodeRoot = XmlDoc.DocumentElement("DSCKS")("NBan")
                        BodyNode = NodeRoot.GetElementsByTagName("SignatureProperty")
                        For Each ChiTietNode In BodyNode
                            Try
                                BufferKetQua = "Ký bởi : " & View_BB_DC.TEN_CONGTY.Text & vbNewLine
                                ' "T" becomes a space, and the date is reformatted as dd/MM/yyyy.
                                ' When GIOKY is 0, the last nine characters are appended, which
                                ' for a value shaped like date, space, hh:mm:ss is " hh:mm:ss".
                                ChuKy = Replace(Trim(ChiTietNode("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    ChuKy = "" & DateAndTime.Day(ChuKy).ToString("00") & "/" & Month(ChuKy).ToString("00") & "/" & Year(ChuKy).ToString("0000") & "" & Microsoft.VisualBasic.Right(ChuKy, 9)
                                Else
                                    ChuKy = "" & DateAndTime.Day(ChuKy).ToString("00") & "/" & Month(ChuKy).ToString("00") & "/" & Year(ChuKy).ToString("0000") & ""
                                End If
                                BufferKetQua = BufferKetQua & "Ký ngày : " & ChuKy
                                View_BB_DC.Txt_Sign.Text = BufferKetQua
                                View_BB_DC.Txt_Sign.Visible = True
                                View_BB_DC.Img_Sign.Visible = True
                                Is_KySo = True

                                ' Exit Try only leaves the inner Try, and the For loop goes on. If
                                ' several SignatureProperty elements are readable, the last one
                                ' decides the text.
                                Exit Try
                            Catch ex As Exception
                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        NodeRoot = XmlDoc.DocumentElement("DSCKS")("NMua")
                        BodyNode = NodeRoot.GetElementsByTagName("SignatureProperty")
                        For Each ChiTietNode In BodyNode
                            Try
                                BufferKetQua = "Ký bởi : " & View_BB_DC.TEN_KHACHHANG.Text & vbNewLine
                                ChuKy = Replace(Trim(ChiTietNode("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    ChuKy = "" & DateAndTime.Day(ChuKy).ToString("00") & "/" & Month(ChuKy).ToString("00") & "/" & Year(ChuKy).ToString("0000") & "" & Microsoft.VisualBasic.Right(ChuKy, 9)
                                Else
                                    ChuKy = "" & DateAndTime.Day(ChuKy).ToString("00") & "/" & Month(ChuKy).ToString("00") & "/" & Year(ChuKy).ToString("0000") & ""
                                End If
                                BufferKetQua = BufferKetQua & "Ký ngày : " & ChuKy
                                View_BB_DC.Txt_Sign_KH.Text = BufferKetQua
                                Is_KySo = True
                                View_BB_DC.Txt_Sign_KH.Visible = True
                                View_BB_DC.Img_Sign_KH.Visible = True


                                Exit Try
                            Catch ex As Exception
                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        NodeRoot = XmlDoc.DocumentElement("DSCKS")
                        BodyNode = NodeRoot.GetElementsByTagName("X509Data")
                        Dem_Trang = 0
                        For Each [ON] In BodyNode
                            Try
                                Temp = Trim([ON]("X509SubjectName").InnerText)
                                ' The buyer's tax code is tested first and must be non-empty, so a
                                ' subject that contains both tax codes goes to the buyer label.
                                ' Each matching certificate overwrites the label, so the last
                                ' match wins.
                                If InStr(Temp, View_BB_DC.MST_KHACHHANG.Text) <> 0 And Trim(View_BB_DC.MST_KHACHHANG.Text) <> "" Then
                                    View_BB_DC.Lbl_Key_CKSo_KH.Text = Trim([ON]("X509Certificate").InnerText)

                                ElseIf InStr(Temp, View_BB_DC.MST_CONGTY.Text) <> 0 Then
                                    View_BB_DC.Lbl_Key_CKSo_CTy.Text = Trim([ON]("X509Certificate").InnerText)

                                End If

                            Catch ex As Exception
                            End Try

                        Next
                    Catch ex As Exception

                    End Try
                End If

                Chuoi_Tam = ""
                Tong_Tien_HD = 0
                Tong_Tien_Thue_HD = 0
                Try
                    '+++++++++++++++ Lấy thông tin hàng hóa ++++++++++++++++++

                    Try

                        ' The search covers the whole document, not only DLHDon. Each HHDVu
                        ' element becomes one row. Missing optional values become "" or are
                        ' treated as "0", and a value of "0" is shown as an empty cell rather than
                        ' zero.
                        BodyNode = XmlDoc.GetElementsByTagName("HHDVu")
                        For Each [ON] In BodyNode
                            NewRow = DT_BB_DC.NewRow
                            Try
                                NewRow("STT") = Trim([ON]("STT").InnerText)
                            Catch ex As Exception
                                NewRow("STT") = ""
                            End Try
                            ' THHDVu is required. A line without it, or with a number that cannot be
                            ' read, ends item reading and the record is reported as not valid.
                            Try
                                NewRow("COL_MA_VT") = Me.Convert_XMLData_Text(Trim([ON]("MHHDVu").InnerText))
                            Catch ex As Exception
                                NewRow("COL_MA_VT") = ""
                            End Try
                            NewRow("COL_TEN_VT") = Me.Convert_XMLData_Text(Trim([ON]("THHDVu").InnerText))
                            Try
                                NewRow("COL_DV_TINH") = Me.Convert_XMLData_Text(Trim([ON]("DVTinh").InnerText))
                            Catch ex As Exception
                                NewRow("COL_DV_TINH") = ""
                            End Try
                            Try
                                Temp = Trim([ON]("DGia").InnerText)
                            Catch ex As Exception
                                Temp = "0"
                            End Try

                            If Temp <> "0" Then
                                Temp = Replace(Temp, ".", ",")
                                NewRow("COL_DON_GIA") = FormatNumber(Double.Parse(Temp), FGia)
                            Else
                                NewRow("COL_DON_GIA") = ""
                            End If
                            Try
                                Temp = Trim([ON]("SLuong").InnerText)
                            Catch ex As Exception
                                Temp = "0"
                            End Try
                            If Temp <> "0" Then
                                Temp = Replace(Temp, ".", ",")
                                NewRow("COL_SO_LUONG") = FormatNumber(Double.Parse(Temp), FLuong)
                            Else
                                NewRow("COL_SO_LUONG") = ""
                            End If

                            ' The amount is reset for every line, so the VAT and the
                            ' amount-with-VAT below are computed per line, not as running totals.
                            Tong_Tien_HD = 0
                            Try
                                Temp = Trim([ON]("ThTien").InnerText)
                            Catch ex As Exception
                                Temp = "0"
                            End Try
                            If Temp <> "0" Then
                                Temp = Replace(Temp, ".", ",")
                                NewRow("COL_THANH_TIEN") = FormatNumber(Double.Parse(Temp), FTien)
                                Tong_Tien_HD = FormatNumber(Double.Parse(Temp), FTien)
                            Else
                                NewRow("COL_THANH_TIEN") = ""
                            End If
                            ''Thêm số tiền giảm giá
                            Try
                                Temp = Trim([ON]("STCKhau").InnerText)
                                If Temp <> "0" Then
                                    Temp = Replace(Temp, ".", ",")
                                    NewRow("COL_TIEN_GG") = FormatNumber(Double.Parse(Temp), FTien)
                                Else
                                    NewRow("COL_TIEN_GG") = ""
                                End If
                            Catch ex As Exception
                                NewRow("COL_TIEN_GG") = ""
                            End Try


                            Chuoi_Tam = ""
                            Tong_Tien_Thue_HD = 0
                            Try
                                Chuoi_Tam = Trim([ON]("TSuat").InnerText)
                                NewRow("COL_THUE_SUAT") = Chuoi_Tam
                                ' The "KHAC:" prefix and the "%" sign are removed before parsing.
                                ' "KCT" and "KKKNT" leave the tax cell empty. Example: line amount
                                ' 1000 with "10%" gives 1000 × 10 / 100 = 100 tax and 1100 with
                                ' VAT. A rate that cannot be parsed blanks both the rate and the
                                ' tax cells.
                                Chuoi_Tam = Replace(Chuoi_Tam, "KHAC:", "")
                                Chuoi_Tam = Replace(Chuoi_Tam, "%", "")
                                Chuoi_Tam = Replace(Chuoi_Tam, ".", ",")

                                If Chuoi_Tam = "KCT" Or Chuoi_Tam = "KKKNT" Then
                                    NewRow("COL_TIEN_THUE") = ""
                                Else
                                    Tong_Tien_Thue_HD = Tong_Tien_HD * Double.Parse(Chuoi_Tam) / 100
                                    If Tong_Tien_Thue_HD <> 0 Then
                                        NewRow("COL_TIEN_THUE") = FormatNumber(Tong_Tien_Thue_HD, FTien)
                                    Else
                                        NewRow("COL_TIEN_THUE") = ""
                                    End If
                                End If
                            Catch ex As Exception
                                NewRow("COL_THUE_SUAT") = ""
                                NewRow("COL_TIEN_THUE") = ""
                            End Try
                            If (Tong_Tien_HD + Tong_Tien_Thue_HD) <> 0 Then
                                NewRow("COL_THANHTIEN_VAT") = FormatNumber(Tong_Tien_HD + Tong_Tien_Thue_HD, FTien)
                            Else
                                NewRow("COL_THANHTIEN_VAT") = ""
                            End If
                            DT_BB_DC.Rows.Add(NewRow)
                        Next
                    Catch ex As Exception
                        ' Rethrowing passes the failure to the outer handler, which reports the
                        ' minute as invalid and skips all output. Rows added before the failure
                        ' are discarded together with the table.
                        Throw
                    End Try

                Catch ex As Exception
                    MsgBox("Biên bản điều chỉnh không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo KetThuc
                End Try
            Catch ex As Exception

                MsgBox("Biên bản điều chỉnh không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)

                GoTo KetThuc
            End Try

            ' The report is only bound, built and sent to output once every section above has
            ' completed without jumping to KetThuc.
            View_BB_DC.ThamSo(File_XML, Pin)

            View_BB_DC.DataSource = DT_BB_DC
            View_BB_DC.DataMember = "DM_HANGHOA"

            View_BB_DC.ShowPreviewMarginLines = True
            View_BB_DC.Txt_Tongtrang.Visible = True
            View_BB_DC.Lbl_SoTrang.Visible = True
            ' The preview control is pointed at the report's printing system, so CreateDocument
            ' fills both the preview and the later export or print.
            PrintControl1.PrintingSystem = View_BB_DC.PrintingSystem

            View_BB_DC.CreateDocument()
            FileTemp = File_XML
            ' The PDF name comes from the XML name by replacing "<8-digit number>.ACP" or ".XML"
            ' (case-insensitive) with "BB_<number>.PDF". Example: "...\00000123.XML" becomes
            ' "...\BB_00000123.PDF". If neither suffix matches, the name is put in the XML's
            ' folder instead.
            FileTemp = Replace(FileTemp, "" & Val(So_Hoa_Don).ToString("00000000") & ".ACP", "BB_" & Val(So_Hoa_Don).ToString("00000000") & ".PDF", Compare:=CompareMethod.Text)
            FileTemp = Replace(FileTemp, "" & Val(So_Hoa_Don).ToString("00000000") & ".XML", "BB_" & Val(So_Hoa_Don).ToString("00000000") & ".PDF", Compare:=CompareMethod.Text)
            If String.Equals(FileTemp, File_XML, StringComparison.OrdinalIgnoreCase) Then
                FileTemp = Path.Combine(Path.GetDirectoryName(File_XML), "BB_" & Val(So_Hoa_Don).ToString("00000000") & ".PDF")
            End If
            File_BienBan_Hoadon = FileTemp : File_BB_Online = Strings.Left(Path_FTP_Online, InStrRev(Path_FTP_Online, "/")) & System.IO.Path.GetFileName(FileTemp)
            Create_Dir(File_BienBan_Hoadon)
            If Pin = 200 Or Pin = 201 Or Pin = 0 Then '200 tương đương với TH in biên bản điều chỉnh vì sai thông tin bên bán trước ngày ban hành hóa đơn 
                Try
                    ' Any existing file is deleted before export. Errors from the delete or the
                    ' export are swallowed, so the caller gets no signal that the PDF was not
                    ' written.
                    If Dir(FileTemp, FileAttribute.Normal) <> "" Then
                        Kill(FileTemp)
                    End If
                    View_BB_DC.ExportToPdf(FileTemp)
                Catch ex As Exception

                End Try

            ElseIf Pin = 1 Then
                View_BB_DC.Print(TenMayIn)
            ElseIf Pin = 2 Then
                Try
                    If Dir(File_PDF_BB, FileAttribute.Normal) <> "" Then
                        Kill(File_PDF_BB)
                    End If
                    View_BB_DC.ExportToPdf(File_PDF_BB)
                Catch ex As Exception

                End Try

            End If

' Every invalid-input path jumps here and skips binding and output. The method then returns
' without raising an error.
KetThuc:
            DT_BB_DC = Nothing
            NewRow = Nothing

        Catch ex As Exception

            MsgBox("Biên bản điều chỉnh không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)


            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when DuongDan resolves to a location below ThuMucGoc. GetFullPath resolves
    ''' "." and ".." segments first, so a tax code or symbol whose ".." parts climb out of the root
    ''' yields False. The root is given exactly one trailing separator, so a sibling such as
    ''' "SO_BAOCAO_DIENTU2" does not match by prefix. Any path that cannot be resolved also yields
    ''' False.
    ''' </summary>
    Private Function NamTrongThuMuc(ByVal DuongDan As String, ByVal ThuMucGoc As String) As Boolean
        Try
            Dim Goc As String = Path.GetFullPath(ThuMucGoc).TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
            Return Path.GetFullPath(DuongDan).StartsWith(Goc, StringComparison.OrdinalIgnoreCase)
        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
