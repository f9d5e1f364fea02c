' Reads one electronic slip XML file into the View_HoaDon_7 report, then previews, exports or
' prints it. Header sections (NBan, TTChung, NMua, TTHDLQuan, TTin, DSCKS) are read in order
' straight into report controls and into form-level fields such as Mau_Full_HD, KyHieu_Full_HD,
' FGia, FLuong, FTien, GIOKY and BO_DONGTRANG, which later steps of the same call read back. HHDVu
' elements become rows of a DM_HANGHOA table that is bound as the report's data source and padded
' with blank rows when short. A failure in a required section shows a message and jumps to
' BO_QUA_HOADON, so no document is generated or output. Pin picks the output after CreateDocument.
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography
Imports System.Xml.Serialization
Imports System.IO
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Imports System.Xml

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' File_XML is the path given to XmlDocument.Load and also the base of the PDF name. Pin goes
    ''' on to ThamSo and chooses the output at the end. FGia, FLuong, FTien, GIOKY, BO_DONGTRANG and
    ''' TIEN_TINHCHAT2 are form-level fields that are assigned only when a matching TTin entry
    ''' exists, so values from an earlier call persist when the XML omits them.
    ''' </summary>
    Private Sub Hien_Hoadon_7(ByVal File_XML As String, ByVal Pin As Integer)

        Dim SHD As String
        ' Set True once any NBan or NMua SignatureProperty is formatted. Together with a zero slip
        ' number it selects the sample watermark near the end.
        Dim KySo_OK As Boolean
        Dim Is_QrCode As Boolean
        Dim NgayKy_ChuKySo As String
        Dim Ky_Boi As String
        Dim RiChtext As String
        Dim rowView As DataRow

        Try
            ' RiChtext gathers a summary while the header is read, in the form
            ' "MSTBAN:<MST>-KIHEU:<KHMSHDon><KHHDon>-SO:<number as displayed>-NGAY:dd/MM/yyyy".
            RiChtext = ""
            Is_QrCode = False
            SHD = ""
            KySo_OK = False

            ' Typed table that receives one row per HHDVu element plus any padding rows, and is
            ' bound to the report before CreateDocument.
            Dim Dt_HangHoa As New DataSet_HoaDon.DM_HANGHOADataTable
            Dt_HangHoa.Clear()

            Try
                Dim XmlDoc As System.Xml.XmlDocument
                XmlDoc = New System.Xml.XmlDocument
                ' With no resolver, Load does not fetch external DTDs or entities that the file
                ' refers to.
                XmlDoc.XmlResolver = Nothing
                XmlDoc.Load(File_XML)

                Dim nsmgr As New XmlNamespaceManager(XmlDoc.NameTable)
                nsmgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")

                Dim NamSpace As String = XmlDoc.DocumentElement.NamespaceURI
                Dim Chuoi_DaGiaiMa As String

                Dim Str_MST_Ban As String = ""
                Dim Str_MST_Mua As String = ""

                Dim Tong_Cong As Double

                Dim XmlNode_NVu As System.Xml.XmlElement

                Dim Node_XMLData As XmlNodeList

                '-----------------------------------------
                '1.DM_NGUOIMUA
                Try
                    ' Item returns the first child element with that name, or Nothing, so a
                    ' missing DLHDon makes the next line throw into the handler below. Entry1 is
                    ' declared As Object, so Entry1("Ten") is a late-bound call of XmlNode's
                    ' default Item; a missing child gives Nothing and reading InnerText throws.
                    XmlNode_NVu = XmlDoc.DocumentElement.Item("DLHDon")
                    Node_XMLData = XmlNode_NVu.GetElementsByTagName("NBan")
                    ' Only the first NBan is used because of the Exit For below. If there is none,
                    ' the loop body never runs and TEN_CONGTY, MST_CONGTY and DIACHI_CONGTY keep
                    ' their previous text without an error.
                    For Each Entry1 As Object In Node_XMLData
                        View_HoaDon_7.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(Entry1("Ten").InnerText))
                        View_HoaDon_7.MST_CONGTY.Text = Trim(Entry1("MST").InnerText)

                        ' MST_Ban keeps the trimmed MST outside this method.
                        MST_Ban = Trim(Entry1("MST").InnerText)
                        RiChtext &= "MSTBAN:" & Trim(Entry1("MST").InnerText)

                        View_HoaDon_7.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(Entry1("DChi").InnerText))

                        '------------------LenhDieuDong-------------------
                        Try
                            ' Each of these four children is optional. Its own empty Catch leaves
                            ' the control as it was when the element is absent.
                            View_HoaDon_7.Txt_LENH_DIEUDONG.Text = Convert_XMLData_Text(Trim(Entry1("LDDNBo").InnerText))
                        Catch ex As Exception
                        End Try

                        '------------------Ten nguoi van chuyen-------------------
                        Try
                            View_HoaDon_7.Txt_TEN_NGUOI_VC.Text = Convert_XMLData_Text(Trim(Entry1("TNVChuyen").InnerText))
                        Catch ex As Exception
                        End Try

                        '------------------Ten phuong tien van chuyen-------------------
                        Try
                            View_HoaDon_7.Txt_PHUONGTIEN_VC.Text = Convert_XMLData_Text(Trim(Entry1("PTVChuyen").InnerText))
                        Catch ex As Exception
                        End Try

                        '-----------------Hop Đong Vận Chuyển-------------------
                        Try
                            View_HoaDon_7.Txt_HopDong_VC.Text = Convert_XMLData_Text(Trim(Entry1("HDSo").InnerText))
                        Catch ex As Exception
                        End Try

                        Exit For
                    Next
                Catch ex As Exception
                    ' Reached when DLHDon is missing or the first NBan lacks Ten, MST or DChi; the
                    ' slip is then not rendered.
                    MsgBox("Phiếu xuất kho điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo BO_QUA_HOADON
                End Try

                Try

                    XmlNode_NVu = XmlDoc.DocumentElement.Item("DLHDon")
                    Node_XMLData = XmlNode_NVu.GetElementsByTagName("TTChung")
                    For Each Entry1 As Object In Node_XMLData
                        ' KHMSHDon, KHHDon, SHDon and NLap are required here. Mau_Full_HD and
                        ' KyHieu_Full_HD are kept in form fields because the "C" check and the
                        ' logo and watermark paths below are built from them.
                        Mau_Full_HD = Trim(Entry1("KHMSHDon").InnerText)
                        KyHieu_Full_HD = Trim(Entry1("KHHDon").InnerText)

                        RiChtext &= "-KIHEU:" & Mau_Full_HD & KyHieu_Full_HD

                        View_HoaDon_7.KyHieu_HoaDon.Text = KyHieu_Full_HD
                        View_HoaDon_7.Mau_HoaDon.Text = Mau_Full_HD
                        '-------------------------------
                        '----NAM-----LOAI-------THANG--
                        SHD = Trim(Entry1("SHDon").InnerText)
                        So_HD = SHD

                        If KhongHien_So_0000 = False Then
                            ' Val reads the leading number, so SHDon "123" becomes "00000123"
                            ' here, or "123" when KhongHien_So_0000 is set. Text that does not
                            ' start with digits gives 0, which the watermark checks near the end
                            ' treat as number 0.
                            View_HoaDon_7.So_HoaDon.Text = Val(SHD).ToString("00000000")
                        Else
                            View_HoaDon_7.So_HoaDon.Text = Val(SHD)
                        End If

                        RiChtext &= "-SO:" & View_HoaDon_7.So_HoaDon.Text

                        '-----------------
                        Chuoi_DaGiaiMa = Trim(Entry1("NLap").InnerText)


                        ' Day, Month and Year convert the NLap string to Date with CDate rules, so
                        ' NLap must be a form CDate accepts. A failure throws into the TTChung
                        ' handler and rejects the slip.
                        View_HoaDon_7.NGAY_HOADON.Text = "Ngày " + DateAndTime.Day(Chuoi_DaGiaiMa).ToString("00") + " tháng " + Month(Chuoi_DaGiaiMa).ToString("00") + " năm " + Year(Chuoi_DaGiaiMa).ToString("0000")

                        RiChtext &= "-NGAY:" & DateAndTime.Day(Chuoi_DaGiaiMa).ToString("00") + "/" + Month(Chuoi_DaGiaiMa).ToString("00") + "/" + Year(Chuoi_DaGiaiMa).ToString("0000")


                        Try
                            View_HoaDon_7.Txt_DV_TIENTE.Text = Trim(Entry1("DVTTe").InnerText)

                            ' The rate is reset only after DVTTe was read. When DVTTe is absent,
                            ' the exception skips this block and Tigia_VND keeps the value from
                            ' the previous call.
                            Tigia_VND = 0
                            If View_HoaDon_7.Txt_DV_TIENTE.Text <> "VND" Then
                                Try
                                    Chuoi_DaGiaiMa = Trim(Entry1("TGia").InnerText)

                                    ' TGia uses a dot as its decimal point, and Double.Parse uses
                                    ' the current culture, so swapping the dot for a comma reads
                                    ' "23500.5" as 23500.5 only under a culture whose decimal
                                    ' separator is a comma. A missing or unparsable TGia leaves
                                    ' the rate at 0, which later selects the layout without the
                                    ' converted total.
                                    Chuoi_DaGiaiMa = Replace(Chuoi_DaGiaiMa, ".", ",")
                                    Tigia_VND = Double.Parse(Chuoi_DaGiaiMa)
                                Catch ex As Exception

                                End Try
                                ' The currency label and field are shown only for a currency other
                                ' than "VND"; for "VND" they keep whatever visibility they already
                                ' had.
                                View_HoaDon_7.Lbl_DV_TIENTE.Visible = True
                                View_HoaDon_7.Txt_DV_TIENTE.Visible = True
                            End If

                        Catch ex As Exception

                        End Try

                    Next

                Catch ex As Exception
                    ' Reached when DLHDon is missing, TTChung lacks a required child, or NLap
                    ' cannot be read. A missing DVTTe or TGia is absorbed by the inner handlers.
                    MsgBox("Phiếu xuất kho điện tử không hợp lệ. Thông tin người bán." & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo BO_QUA_HOADON
                End Try

                ' For a KHHDon starting with "C", Txt_Ma_Hoadon is shown with only its caption
                ' first. The MCCQT value, a direct child of the root element, is appended only
                ' when it is present and not blank.
                If Strings.Left(KyHieu_Full_HD, 1) = "C" Then
                    SHD = ""
                    View_HoaDon_7.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: "
                    View_HoaDon_7.Txt_Ma_Hoadon.Visible = True

                    Try
                        XmlNode_NVu = XmlDoc.DocumentElement.Item("MCCQT")
                        SHD = XmlNode_NVu.InnerText

                        If Trim(SHD) <> "" Then
                            View_HoaDon_7.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: " & SHD
                            View_HoaDon_7.Txt_Ma_Hoadon.Visible = True
                        End If
                    Catch ex As Exception

                    End Try


                End If

                ' ==========HUY_HOADON=========


                Try
                    ' Searched across the whole document, not only under DLHDon. Each HUY_HOADON78
                    ' with a non-blank LYDO_HUY draws the two cross lines at the GroupHeader2
                    ' height, sets the watermark text and puts the reason in Lbl_Title_ThayTheHD.
                    Node_XMLData = XmlDoc.GetElementsByTagName("HUY_HOADON78")
                    For Each Entry1 As Object In Node_XMLData

                        SHD = Trim(Entry1("LYDO_HUY").InnerText)
                        If Trim(SHD) <> "" Then
                            View_HoaDon_7.Gach_Cheo1.Visible = True
                            View_HoaDon_7.Gach_Cheo2.Visible = True
                            View_HoaDon_7.Gach_Cheo1.HeightF = View_HoaDon_7.GroupHeader2.HeightF
                            View_HoaDon_7.Gach_Cheo2.HeightF = View_HoaDon_7.GroupHeader2.HeightF

                            View_HoaDon_7.Watermark.Text = "PHIẾU XUẤT KHO ĐÃ HỦY"
                            View_HoaDon_7.Watermark.TextTransparency = 100
                            View_HoaDon_7.Watermark.Font = New Font("TAHOMA", 36)

                            View_HoaDon_7.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(SHD)
                            View_HoaDon_7.Lbl_Title_ThayTheHD.Visible = True
                            Main_Hoadon.Rib_XemBienBan.Visible = True
                            ' Hien_BienBan gets 100 here and 200 in the TTHDLQuan case below.
                            Main_Hoadon.Hien_BienBan(100)

                        End If

                    Next

                Catch ex As Exception
                End Try
                ' =============Ket thuc huy---------
                '  ==============hien ke thay the hoa don--------------------
                Try
                    XmlNode_NVu = XmlDoc.DocumentElement.Item("DLHDon")
                    ' As with NBan, only the first NMua is read. Every child here is optional, and
                    ' a missing one blanks its control instead of rejecting the slip.
                    Node_XMLData = XmlNode_NVu.GetElementsByTagName("NMua")

                    For Each Entry1 As Object In Node_XMLData
                        Try
                            View_HoaDon_7.TEN_NGUOIMUA.Text = Convert_XMLData_Text(Trim(Entry1("HVTNNHang").InnerText))
                        Catch ex As Exception
                            View_HoaDon_7.TEN_NGUOIMUA.Text = ""
                        End Try

                        '----------------------------------------------------------------------------
                        Chuoi_DaGiaiMa = ""
                        Dim Ten_Len As Integer = 0
                        Try
                            Chuoi_DaGiaiMa = Convert_XMLData_Text(Trim(Entry1("Ten").InnerText))

                            Ten_Len = Len(Chuoi_DaGiaiMa)

                            ' Names of 64 or more characters, counted after Convert_XMLData_Text,
                            ' get PaddingInfo(1, 4, 1, 1) on TEN_KHACHHANG; shorter names keep the
                            ' control's existing padding.
                            If Ten_Len >= 64 Then
                                View_HoaDon_7.TEN_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 4, 1, 1)
                            End If

                            View_HoaDon_7.TEN_KHACHHANG.Text = Chuoi_DaGiaiMa

                        Catch ex As Exception
                            View_HoaDon_7.TEN_KHACHHANG.Text = ""
                        End Try

                        '----------------------
                        MST_Mua = ""
                        Try
                            MST_Mua = Trim(Entry1("MST").InnerText)
                        Catch ex As Exception

                        End Try

                        ' MST_Mua is a form-level field that was reset to "" just above, so a
                        ' missing MST does not carry over a previous file's value.
                        View_HoaDon_7.MST_KHACHHANG.Text = MST_Mua
                        '-----------------------MST_phong
                        If UCase(View_HoaDon_7.TEN_KHACHHANG.Text) = UCase(View_HoaDon_7.TEN_NGUOIMUA.Text) And View_HoaDon_7.MST_KHACHHANG.Text = "" Then
                            View_HoaDon_7.TEN_NGUOIMUA.Text = ""
                        End If

                        Try
                            View_HoaDon_7.DIACHI_KHACHHANG.Text = Convert_XMLData_Text(Trim(Entry1("DChi").InnerText))
                        Catch ex As Exception
                            View_HoaDon_7.DIACHI_KHACHHANG.Text = ""
                        End Try

                        Exit For

                    Next
                Catch ex As Exception
                    ' Only a missing DLHDon, or an error outside the per-child handlers, reaches
                    ' this message.
                    MsgBox("Phiếu xuất kho điện tử không hợp lệ. Thông tin người mua." & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo BO_QUA_HOADON
                End Try
                ' -----------------------------------HOP DONG BAO CHAU----------------------------------
                Try

                    XmlNode_NVu = XmlDoc.DocumentElement.Item("DLHDon")
                    ' Each TTHDLQuan is processed, so when there are several, the last readable
                    ' one sets the label. Because this block runs later, its text replaces any
                    ' cancellation reason set from HUY_HOADON78.
                    Node_XMLData = XmlNode_NVu.GetElementsByTagName("TTHDLQuan")
                    For Each Entry1 As Object In Node_XMLData
                        Try

                            Chuoi_DaGiaiMa = Trim(Entry1("NLHDCLQuan").InnerText)

                            ' NLHDCLQuan is rewritten as dd/MM/yyyy, passed to
                            ' TenNghiQuyet_GiamThue_HKD and reused in the label text.
                            SHD = DateAndTime.Day(Chuoi_DaGiaiMa).ToString("00") + "/" + Month(Chuoi_DaGiaiMa).ToString("00") + "/" + Year(Chuoi_DaGiaiMa).ToString("0000")
                            ' ==========V1.5.5
                            TenNghiQuyet_GiamThue_HKD(SHD)
                            ' ===============

                            Dim Him_So_HoaDon As String = ""
                            If KhongHien_So_0000 = False Then
                                ' The related number is padded the same way as the slip number:
                                ' "45" gives "00000045" unless KhongHien_So_0000 is set.
                                Him_So_HoaDon = Val(Trim(Entry1("SHDCLQuan").InnerText)).ToString("00000000")
                            Else
                                Him_So_HoaDon = Val(Trim(Entry1("SHDCLQuan").InnerText))
                            End If

                            ' The trimmed TCHDon string is compared with the number 2, so VB
                            ' converts it to Double. "2" takes the first branch and any other
                            ' number the second. Non-numeric text throws into the empty Catch,
                            ' leaving the label untouched for this entry.
                            If Trim(Entry1("TCHDon").InnerText) = 2 Then
                                Is_DieuChinhHD = 2
                                View_HoaDon_7.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho phiếu xuất kho kiêm vận chuyển nội bộ: Mẫu số " & Trim(Entry1("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(Entry1("KHHDCLQuan").InnerText) & ", số hóa đơn " & Him_So_HoaDon & ", ngày " & SHD & "")

                            Else
                                Is_DieuChinhHD = 1
                                View_HoaDon_7.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho phiếu xuất kho kiêm vận chuyển nội bộ: Mẫu số " & Trim(Entry1("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(Entry1("KHHDCLQuan").InnerText) & ", số hóa đơn " & Him_So_HoaDon & ", ngày " & SHD & "")

                            End If
                            View_HoaDon_7.Lbl_Title_ThayTheHD.Visible = True
                            ' Both branches above set Is_DieuChinhHD to 1 or 2, so
                            ' Hien_BienBan(200) runs for every entry that gets this far.
                            If Is_DieuChinhHD >= 1 Then
                                Main_Hoadon.Rib_XemBienBan.Visible = True
                                Main_Hoadon.Hien_BienBan(200)
                            End If

                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception
                End Try
                ' ------------------------------------------------------------------
                '=============================================================================================
                LogoPath = (My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_7.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png")
                ' Both paths sit in one folder under the application directory:
                ' Rep_Form\SO_BAOCAO_DIENTU\<MST_CONGTY
                ' text>\HOADON_DIENTU\<Mau_Full_HD>\<KyHieu_Full_HD with "/" replaced by "_">. The
                ' files are named Logo.png and Water_Mark.png, and every folder part after
                ' HOADON_DIENTU's parent comes from the XML.
                Water_Mark = (My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_7.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png")

                Dim KQ_DowndL As Boolean = False
                Dim I As Integer = 0

                Dim ThuMuc_BaoCao As String = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\"
                ' Both paths are checked with Nam_Trong_ThuMuc against ThuMuc_BaoCao before
                ' Create_Dir runs. A False result for either one rejects the slip before
                ' Create_Dir is called or any download starts.
                If Not Nam_Trong_ThuMuc(LogoPath, ThuMuc_BaoCao) Or Not Nam_Trong_ThuMuc(Water_Mark, ThuMuc_BaoCao) Then
                    MsgBox("Phiếu xuất kho điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo BO_QUA_HOADON
                End If

                ' Only the logo path is passed; the watermark path differs from it only in the
                ' file name.
                Create_Dir(LogoPath)
                ' These are form-level fields, cleared here so an online path from an earlier file
                ' is not reused when this file's TTin lacks one.
                Path_FTP_Online = ""
                LogoPath_Online = ""
                WATER_MARK_Online = ""

                Try

                    XmlNode_NVu = XmlDoc.DocumentElement.Item("DLHDon")
                    ' Each TTin carries a TTruong key and a DLieu value. Every key is tested
                    ' against each known name in turn, and unknown keys are ignored. A missing
                    ' TTruong, a missing DLieu for LOGO, WATER_MARK or PATH, or a base64 decode
                    ' failure throws out of the loop into the handler that only clears the
                    ' watermark image. That skips both downloads and the logo display.
                    Node_XMLData = XmlNode_NVu.GetElementsByTagName("TTin")
                    For Each Entry1 As Object In Node_XMLData

                        SHD = Trim(Entry1("TTruong").InnerText)
                        If Trim(SHD) = "LOGO" Then

                            LogoPath_Online = Convert_XMLData_Text(Trim(Entry1("DLieu").InnerText))

                            If Trim(LogoPath_Online) <> "" Then

                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))

                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                End If
                                If Not LogoPath_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then LogoPath_Online = ""
                            End If

                        End If
                        '---------------------------------
                        SHD = Trim(Entry1("TTruong").InnerText)
                        If Trim(SHD) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(Entry1("DLieu").InnerText))

                            If Trim(WATER_MARK_Online) <> "" Then
                                ' The watermark value is decoded and checked the same way as LOGO
                                ' above.
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))

                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                End If
                                If Not WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then WATER_MARK_Online = ""
                            End If
                        End If
                        '-------------------------
                        SHD = Trim(Entry1("TTruong").InnerText)
                        If Trim(SHD) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(Entry1("DLieu").InnerText))

                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))

                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If
                            End If
                        End If
                        '==================================================

                        '-------------------------
                        Try
                            SHD = Trim(Entry1("TTruong").InnerText)
                            If Trim(SHD) = "FONT_KOREA" Then
                                ' Font_KOREA keeps the raw DLieu text. Only a value whose Val is 1
                                ' switches XrTab_TenHangHoa to the font named here at 10 points.
                                Font_KOREA = Trim(Entry1("DLieu").InnerText)
                                If Val(Font_KOREA) = 1 Then
                                    View_HoaDon_7.XrTab_TenHangHoa.Font = New System.Drawing.Font("Arial Unicode MS", 10.0!)
                                End If
                            End If

                        Catch ex As Exception
                        End Try

                        '------------------------------
                        Try
                            SHD = Trim(Entry1("TTruong").InnerText)
                            If Trim(SHD) = "MA_TRA_CUU" Then
                                ' The lookup code is shown only when a MA_TRA_CUU entry exists;
                                ' otherwise Txt_Ma_TraCuu and Lbl_TraCuu keep their prior
                                ' visibility.
                                View_HoaDon_7.Txt_Ma_TraCuu.Text = Trim(Entry1("DLieu").InnerText)
                                View_HoaDon_7.Lbl_TraCuu.Visible = True
                                View_HoaDon_7.Txt_Ma_TraCuu.Visible = True
                            End If
                        Catch ex As Exception
                        End Try
                        '--------------------------
                        Try
                            SHD = Trim(Entry1("TTruong").InnerText)
                            If Trim(SHD) = "MA_QRCODE" Then
                                Is_QrCode = True
                            End If
                        Catch ex As Exception
                        End Try

                        '------------------------------
                        Try
                            SHD = Trim(Entry1("TTruong").InnerText)
                            If Trim(SHD) = "BO_DONGTRANG" Then
                                ' Val then CInt, so "1" gives 1 and non-numeric text gives 0. Any
                                ' non-zero value stops the blank padding rows added after the item
                                ' list.
                                BO_DONGTRANG = CInt(Val(Trim(Entry1("DLieu").InnerText)))
                            End If

                        Catch ex As Exception
                        End Try

                        '------------------------------
                        Try
                            SHD = Trim(Entry1("TTruong").InnerText)
                            If Trim(SHD) = "TIEN_TINHCHAT2" Then
                                ' Only the value 1 matters: it lets lines whose TChat is "2" show
                                ' a price and an amount of "0".
                                TIEN_TINHCHAT2 = CInt(Val(Trim(Entry1("DLieu").InnerText)))
                            End If

                        Catch ex As Exception
                        End Try

                        '------------------------------
                        Try
                            SHD = Trim(Entry1("TTruong").InnerText)
                            If Trim(SHD) = "GIOKY" Then
                                ' 0 keeps the time of day in the signing dates below; any other
                                ' value shows the date alone.
                                GIOKY = CInt(Val(Trim(Entry1("DLieu").InnerText)))
                            End If
                        Catch ex As Exception
                        End Try

                        '------------------------------
                        Try
                            SHD = Trim(Entry1("TTruong").InnerText)
                            If Trim(SHD) = "FGIA" Then
                                ' FGia, FLuong and FTien are kept as text and used as the
                                ' decimal-digit count of FormatNumber for price, quantity and
                                ' amount. When absent they keep their earlier values.
                                FGia = Trim(Entry1("DLieu").InnerText)

                            End If
                            SHD = Trim(Entry1("TTruong").InnerText)
                            If Trim(SHD) = "FLUONG" Then
                                FLuong = Trim(Entry1("DLieu").InnerText)

                            End If
                            SHD = Trim(Entry1("TTruong").InnerText)
                            If Trim(SHD) = "FTIEN" Then
                                FTien = Trim(Entry1("DLieu").InnerText)

                            End If
                        Catch ex As Exception
                        End Try

                    Next

                    ' Dir returns "" when the file does not exist. The logo is fetched only when
                    ' there is no cached copy, an online path survived the checks above, and an
                    ' FTP login name is set. Up to five attempts are made, stopping at the first
                    ' True result.
                    If Dir(LogoPath) = "" And Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" Then

                        Me.Cursor = Cursors.WaitCursor
                        ' DoEvents lets the wait cursor repaint before the blocking download.
                        Application.DoEvents()

                        Try
                            For I = 1 To 5
                                KQ_DowndL = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If KQ_DowndL = True Then Exit For
                            Next
                            KQ_DowndL = False
                        Catch ex As Exception
                        End Try
                        Me.Cursor = Cursors.Default

                    End If

                    ' The logo stays hidden unless TTin named one, so a cached file alone does not
                    ' show a logo. When TTin did name one, the file must exist by now or the slip
                    ' is rejected. Image.FromFile keeps the file open while the image is in use.
                    View_HoaDon_7.Img_Logo.Visible = False
                    Try
                        If Trim(LogoPath_Online) <> "" Then
                            If Dir(LogoPath) <> "" Then
                                View_HoaDon_7.Img_Logo.Image = Image.FromFile(LogoPath)
                                View_HoaDon_7.Img_Logo.Visible = True
                            Else
                                MsgBox("Phiếu xuất kho điện tử không tải được Logo.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                                GoTo BO_QUA_HOADON
                            End If
                        End If
                    Catch ex As Exception
                    End Try

                    ' The watermark download follows the same rules as the logo download.
                    If Dir(Water_Mark) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" Then

                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()

                        Try
                            For I = 1 To 5
                                KQ_DowndL = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If KQ_DowndL = True Then Exit For
                            Next
                        Catch ex As Exception
                        End Try
                        Me.Cursor = Cursors.Default

                    End If

                    ' When TTin names a watermark, the file must exist or the slip is rejected;
                    ' the image is then zoomed, made opaque and its path stored in File_Anh_Nen.
                    ' Without one, any earlier image is removed.
                    If Trim(WATER_MARK_Online) <> "" Then
                        If Dir(Water_Mark) <> "" Then
                            File_Anh_Nen = Water_Mark
                            View_HoaDon_7.Watermark.Image = Image.FromFile(Water_Mark)
                            View_HoaDon_7.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                            View_HoaDon_7.Watermark.ImageTransparency = 0
                        Else
                            MsgBox("Phiếu xuất kho điện tử không tải được hoa văn nền.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                            GoTo BO_QUA_HOADON
                        End If

                    Else
                        View_HoaDon_7.Watermark.Image = Nothing
                    End If
                Catch ex As Exception
                    View_HoaDon_7.Watermark.Image = Nothing
                End Try
                Dim Tigia_Hang, Tigia_Tien, Tigia_Thue As Integer
                Dim So_Khong_VAT, Is_TLDH, Is_TD_TT_CB, Is_TC_TB_RT, Thue_Suat_hd, CauHoi_Sua As Integer
                Dim So_Trang, Max_So_Trang As Integer
                Dim Hien_DienGiai As Boolean

                '@@@@@@@@@@@@@@@@@@@@@@@
                Tigia_Hang = 0
                Tigia_Tien = 0
                Tigia_Thue = 0
                CauHoi_Sua = 0

                So_Khong_VAT = 0

                Is_TLDH = 0
                Is_TD_TT_CB = 0
                Is_TC_TB_RT = 0
                Thue_Suat_hd = 0

                ' Cleared before the CQT block below, which first writes the signing date and then
                ' prepends the signer name to the existing text.
                View_HoaDon_7.Txt_Sign_CQT.Text = ""

                So_Trang = 0
                Max_So_Trang = 0

                Hien_DienGiai = False
                NgayKy_ChuKySo = ""

                ' All signature output depends on Is_ChuKySo_HopLe. When it is False, no signature
                ' control is changed and KySo_OK stays False.
                If Is_ChuKySo_HopLe = True Then
                    View_HoaDon_7.Txt_Sign.Visible = False
                    View_HoaDon_7.Img_Sign.Visible = False

                    View_HoaDon_7.Txt_Sign_KH.Visible = False
                    View_HoaDon_7.Img_Sign_KH.Visible = False

                    '--------------------------Bên Bán---------------------------
                    Try
                        ' DSCKS/NBan must exist; otherwise Item on Nothing throws into the empty
                        ' Catch and nothing is shown. Every SignatureProperty is formatted in turn
                        ' with no Exit For, so the last readable one decides the text.
                        XmlNode_NVu = XmlDoc.DocumentElement.Item("DSCKS").Item("NBan")
                        Node_XMLData = XmlNode_NVu.GetElementsByTagName("SignatureProperty")

                        For Each Entry1 As System.Xml.XmlNode In Node_XMLData
                            Try
                                Ky_Boi = "Ký bởi : " & View_HoaDon_7.TEN_CONGTY.Text & vbCrLf
                                ' SigningTime is expected as a date, then "T", then hh:mm:ss.
                                ' After the swap, Right(…, 9) keeps " hh:mm:ss", so a value ending
                                ' "T08:15:30" shows as dd/MM/yyyy 08:15:30 when GIOKY is 0. Any
                                ' suffix after the seconds would end up in those nine characters.
                                NgayKy_ChuKySo = Replace(Trim(Entry1("SigningTime").InnerText), "T", " ")


                                If GIOKY = 0 Then
                                    NgayKy_ChuKySo = DateAndTime.Day(NgayKy_ChuKySo).ToString("00") + "/" + Month(NgayKy_ChuKySo).ToString("00") + "/" + Year(NgayKy_ChuKySo).ToString("0000") + Microsoft.VisualBasic.Right(NgayKy_ChuKySo, 9)

                                Else
                                    NgayKy_ChuKySo = DateAndTime.Day(NgayKy_ChuKySo).ToString("00") + "/" + Month(NgayKy_ChuKySo).ToString("00") + "/" + Year(NgayKy_ChuKySo).ToString("0000")

                                End If

                                Ky_Boi = Ky_Boi & "Ký ngày : " & NgayKy_ChuKySo

                                View_HoaDon_7.Txt_Sign.Text = Ky_Boi
                                View_HoaDon_7.Txt_Sign.Visible = True
                                View_HoaDon_7.Img_Sign.Visible = True
                                KySo_OK = True
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try

                    '--------------------------Bên Mua---------------------------
                    Try
                        XmlNode_NVu = XmlDoc.DocumentElement.Item("DSCKS").Item("NMua")
                        Node_XMLData = XmlNode_NVu.GetElementsByTagName("SignatureProperty")

                        For Each Entry1 As System.Xml.XmlNode In Node_XMLData
                            Try
                                ' The NMua block mirrors the one above but labels with
                                ' TEN_KHACHHANG and fills the _KH controls.
                                Ky_Boi = "Ký bởi : " & View_HoaDon_7.TEN_KHACHHANG.Text & vbCrLf
                                NgayKy_ChuKySo = Replace(Trim(Entry1("SigningTime").InnerText), "T", " ")


                                If GIOKY = 0 Then
                                    NgayKy_ChuKySo = DateAndTime.Day(NgayKy_ChuKySo).ToString("00") + "/" + Month(NgayKy_ChuKySo).ToString("00") + "/" + Year(NgayKy_ChuKySo).ToString("0000") + Microsoft.VisualBasic.Right(NgayKy_ChuKySo, 9)


                                Else
                                    NgayKy_ChuKySo = DateAndTime.Day(NgayKy_ChuKySo).ToString("00") + "/" + Month(NgayKy_ChuKySo).ToString("00") + "/" + Year(NgayKy_ChuKySo).ToString("0000")

                                End If

                                Ky_Boi = Ky_Boi & "Ký ngày : " & NgayKy_ChuKySo

                                View_HoaDon_7.Txt_Sign_KH.Text = Ky_Boi

                                KySo_OK = True

                                View_HoaDon_7.Txt_Sign_KH.Visible = True
                                View_HoaDon_7.Img_Sign_KH.Visible = True

                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try
                    '--------------------------Bên CQT---------------------------
                    Try
                        ' The CQT block writes only the signing-date line here. The signer name is
                        ' prepended from X509Data further down, and the CQT labels become visible
                        ' only there.
                        XmlNode_NVu = XmlDoc.DocumentElement.Item("DSCKS").Item("CQT")
                        Node_XMLData = XmlNode_NVu.GetElementsByTagName("SignatureProperty")

                        For Each Entry1 As System.Xml.XmlNode In Node_XMLData
                            Try

                                NgayKy_ChuKySo = Replace(Trim(Entry1("SigningTime").InnerText), "T", " ")


                                If GIOKY = 0 Then
                                    NgayKy_ChuKySo = DateAndTime.Day(NgayKy_ChuKySo).ToString("00") + "/" + Month(NgayKy_ChuKySo).ToString("00") + "/" + Year(NgayKy_ChuKySo).ToString("0000") + Microsoft.VisualBasic.Right(NgayKy_ChuKySo, 9)

                                Else
                                    NgayKy_ChuKySo = DateAndTime.Day(NgayKy_ChuKySo).ToString("00") + "/" + Month(NgayKy_ChuKySo).ToString("00") + "/" + Year(NgayKy_ChuKySo).ToString("0000")

                                End If

                                View_HoaDon_7.Txt_Sign_CQT.Text = "Ký ngày : " & NgayKy_ChuKySo
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try

                    '--------------------------Bên Ban - Lay Key---------------------------
                    Try
                        XmlNode_NVu = XmlDoc.DocumentElement.Item("DSCKS").Item("NBan")
                        Node_XMLData = XmlNode_NVu.GetElementsByTagName("X509Data")

                        For Each Entry1 As System.Xml.XmlNode In Node_XMLData
                            Try
                                ' The certificate text is copied as is into the label; with
                                ' several X509Data entries, the last one wins.
                                View_HoaDon_7.Lbl_Key_CKSo_CTy.Text = Trim(Entry1("X509Certificate").InnerText)
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try

                    '--------------------------Mua - Lay Key---------------------------
                    Try
                        XmlNode_NVu = XmlDoc.DocumentElement.Item("DSCKS").Item("NMua")
                        Node_XMLData = XmlNode_NVu.GetElementsByTagName("X509Data")

                        For Each Entry1 As System.Xml.XmlNode In Node_XMLData
                            Try
                                View_HoaDon_7.Lbl_Key_CKSo_KH.Text = Trim(Entry1("X509Certificate").InnerText)
                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try

                    '--------------------------CQT - Lay Key---------------------------
                    Try
                        XmlNode_NVu = XmlDoc.DocumentElement.Item("DSCKS").Item("CQT")
                        Node_XMLData = XmlNode_NVu.GetElementsByTagName("X509Data")

                        For Each Entry1 As System.Xml.XmlNode In Node_XMLData
                            Try
                                ' The uppercased subject is cut to the text after "CN=", up to the
                                ' first comma, so "CN=NAME A, O=ORG" gives "NAME A". Without
                                ' "CN=", the text before the first comma is used.
                                SHD = UCase(Trim(Entry1("X509SubjectName").InnerText))

                                Dim Vitri As Integer = InStr(SHD, "CN=")

                                If Vitri <> 0 Then SHD = Mid(SHD, Vitri + 3)

                                Vitri = InStr(SHD, ",")

                                If Vitri <> 0 Then SHD = Strings.Left(SHD, Vitri - 1)

                                SHD = "Ký bởi : " & SHD & vbCrLf

                                View_HoaDon_7.Txt_Sign_CQT.Text = SHD & View_HoaDon_7.Txt_Sign_CQT.Text
                                ' A missing X509Certificate throws here after the name has already
                                ' been prepended, so the text changes but the CQT controls stay
                                ' hidden.
                                View_HoaDon_7.Lbl_Key_CKSo_CQT.Text = Trim(Entry1("X509Certificate").InnerText)

                                View_HoaDon_7.Txt_Sign_CQT.Visible = True
                                View_HoaDon_7.Img_Sign_CQT.Visible = True
                                View_HoaDon_7.Lbl_Title_Sign_CQT.Visible = True
                                View_HoaDon_7.Lbl_Title_CQT.Visible = True

                            Catch ex As Exception
                            End Try
                        Next
                    Catch ex As Exception
                    End Try

                End If

                '------------------------------
                Dim Str_Dinhkem As String = ""

                ' Tong_Cong sums the displayed line amounts for the total and for the converted
                ' total.
                Tong_Cong = 0
                '   11.XML_DMHH---------------------------------
                Dim Vat_Dir As String = ""

                Try

                    Try
                        ' HHDVu is searched across the whole document. MHHDVu, THHDVu, DGia,
                        ' SLuong and ThTien are required: a missing one throws into the empty
                        ' Catch below. That ends the loop with the rows added so far and drops the
                        ' failing line without any message.
                        Node_XMLData = XmlDoc.GetElementsByTagName("HHDVu")
                        For Each Entry1 As Object In Node_XMLData

                            rowView = Dt_HangHoa.NewRow
                            Try
                                rowView("STT") = Trim(Entry1("STT").InnerText)
                            Catch ex As Exception
                                rowView("STT") = ""
                            End Try

                            rowView("COL_MA_VT") = Convert_XMLData_Text(Trim(Entry1("MHHDVu").InnerText))
                            rowView("COL_TEN_VT") = Convert_XMLData_Text(Trim(Entry1("THHDVu").InnerText))

                            Try
                                rowView("COL_DV_TINH") = Convert_XMLData_Text(Trim(Entry1("DVTinh").InnerText))
                            Catch ex As Exception
                                rowView("COL_DV_TINH") = ""
                            End Try

                            '---------------------------------
                            SHD = Trim(Entry1("DGia").InnerText)

                            ' In VB AndAlso binds tighter than OrElse, so a unit price is shown when it is
                            ' not "0", or when TIEN_TINHCHAT2 is 1 and the line's TChat is "2". A
                            ' missing TChat only matters when DGia is "0".
                            If SHD <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(Entry1("TChat").InnerText) = "2" Then
                                ' Same dot-to-comma swap as TGia before Double.Parse. The value is
                                ' then formatted with FGia decimals, so "12500.5" with FGia "2"
                                ' shows 12500.5 with two decimals.
                                SHD = Replace(SHD, ".", ",")
                                rowView("COL_DON_GIA") = FormatNumber(Double.Parse(SHD), FGia)
                            Else
                                rowView("COL_DON_GIA") = ""
                            End If


                            '-------------------------------
                            SHD = Trim(Entry1("SLuong").InnerText)

                            ' Only the exact text "0" blanks the quantity; "0.0" is parsed and
                            ' shown as a formatted zero.
                            If SHD <> "0" Then
                                SHD = Replace(SHD, ".", ",")
                                rowView("COL_SO_LUONG") = FormatNumber(Double.Parse(SHD), FLuong)
                            Else
                                rowView("COL_SO_LUONG") = ""
                            End If

                            '----------------------------------------------
                            SHD = Trim(Entry1("ThTien").InnerText)

                            If SHD <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(Entry1("TChat").InnerText) = "2" Then
                                SHD = Replace(SHD, ".", ",")
                                rowView("COL_THANH_TIEN") = FormatNumber(Double.Parse(SHD), FTien)
                                ' The total adds the FormatNumber text converted back to Double,
                                ' so each line is rounded first. With FTien "0", amounts "100.4"
                                ' and "100.4" add to 200, not 201.
                                Tong_Cong = Tong_Cong + FormatNumber(Double.Parse(SHD), FTien)
                            Else
                                rowView("COL_THANH_TIEN") = ""
                            End If

                            Dt_HangHoa.Rows.Add(rowView)


                        Next

                    Catch ex As Exception
                    End Try

                    '----------------------------------------------------------
                    If Tong_Cong <> "0" Then
                        ' The total is written only when it is non-zero; otherwise
                        ' Txt_Tong_TienHang keeps its current text.
                        View_HoaDon_7.Txt_Tong_TienHang.Text = FormatNumber(Tong_Cong, FTien)

                    End If

                    ' A non-zero rate means a currency other than VND with a readable TGia. The
                    ' rate is shown with FTien decimals, or with none when it is a whole number.
                    ' The converted total is the summed amount times the rate, rounded to whole
                    ' VND: 100.5 at 23500 gives 2,361,750.
                    If Tigia_VND <> 0 Then
                        If Tong_Cong <> "0" Then
                            View_HoaDon_7.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), FTien) & " VND/" & View_HoaDon_7.Txt_DV_TIENTE.Text
                            Try
                                If (Tigia_VND = System.Math.Round(Tigia_VND, 0)) Then
                                    View_HoaDon_7.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), 0) & " VND/" & View_HoaDon_7.Txt_DV_TIENTE.Text
                                End If

                            Catch ex As Exception
                            End Try
                            View_HoaDon_7.Txt_Quydoi.Text = FormatNumber(Double.Parse(Tong_Cong) * Tigia_VND, 0) & " VND"

                        Else
                            View_HoaDon_7.Txt_Quydoi.Text = ""
                        End If

                        View_HoaDon_7.XrRow_QuyDoi.Visible = True
                    Else
                        'Với rows : Heigh - 45 với do cao ngang quy doi
                        Dim _CheDo As DevExpress.XtraReports.UI.XRTable

                        _CheDo = View_HoaDon_7.XrTable_TienBangChu

                        _CheDo.HeightF = _CheDo.HeightF - 45
                        View_HoaDon_7.XrRow_QuyDoi.Visible = False

                    End If

                    '------------------------------
                Catch ex As Exception
                    MsgBox("Phiếu xuất kho điện tử không hợp lệ. Danh mục hàng hóa" & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo BO_QUA_HOADON
                End Try

                ' With fewer than ten HHDVu elements and BO_DONGTRANG at 0, blank rows fill the
                ' table up to ten, so three items get seven blank rows. The count comes from the
                ' HHDVu list still held in Node_XMLData, not from the rows actually added.
                Dim SO_DONG_HANG As Integer = 10

                If Node_XMLData.Count < SO_DONG_HANG And BO_DONGTRANG = 0 Then
                    Dim So_Dong_Trong As Integer

                    So_Dong_Trong = SO_DONG_HANG - Node_XMLData.Count

                    For I = 1 To So_Dong_Trong
                        ' Every column is set to an empty string, including columns the item loop
                        ' does not fill.
                        rowView = Dt_HangHoa.NewRow
                        rowView("STT") = ""
                        rowView("COL_KHOHANG") = ""
                        rowView("COL_MA_VT") = ""
                        rowView("COL_TEN_VT") = ""
                        rowView("COL_DV_TINH") = ""
                        rowView("COL_DON_GIA") = ""
                        rowView("COL_SO_LUONG") = ""
                        rowView("COL_THANH_TIEN") = ""
                        rowView("COL_TIEN_GG") = ""
                        rowView("COL_THUE_SUAT") = ""

                        rowView("COL_TIEN_THUE") = ""
                        rowView("COL_THANHTIEN_VAT") = ""
                        Dt_HangHoa.Rows.Add(rowView)

                    Next
                End If

            Catch ex As Exception
                ' Catches errors outside the section handlers above, such as a failed file load or
                ' malformed XML, and skips rendering.
                MsgBox("Phiếu xuất kho điện tử không hợp lệ.Danh mục hàng hóa (1)" & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                GoTo BO_QUA_HOADON
            End Try

            ' XrLine4 is made 10 units taller than GroupHeader2 before the document is generated.
            View_HoaDon_7.XrLine4.HeightF = View_HoaDon_7.GroupHeader2.HeightF + 10

            ' ThamSo receives the same path and Pin before the data source is bound.
            View_HoaDon_7.ThamSo(File_XML, Pin)

            ' The data member names the typed table DM_HANGHOA that holds the item rows.
            View_HoaDon_7.DataSource = Dt_HangHoa
            View_HoaDon_7.DataMember = "DM_HANGHOA"


            View_HoaDon_7.ShowPreviewMarginLines = True
            ' GroupHeader2 repeats on every page; it is also the band whose height the cross lines
            ' for a cancelled slip were given.
            View_HoaDon_7.GroupHeader2.RepeatEveryPage = True

            View_HoaDon_7.Txt_Tongtrang.Visible = True
            View_HoaDon_7.Lbl_SoTrang.Visible = True

            ' A slip whose displayed number is 0 but which carries a formatted signature gets the
            ' sample watermark text, replacing any cancellation text set earlier.
            If Val(View_HoaDon_7.So_HoaDon.Text) = 0 And KySo_OK = True Then

                View_HoaDon_7.Watermark.Text = "PHIẾU XUẤT KHO MẪU"
                View_HoaDon_7.Watermark.TextTransparency = 100
                View_HoaDon_7.Watermark.Font = New Font("TAHOMA", 36)

            ElseIf Val(View_HoaDon_7.So_HoaDon.Text) = 0 Or KySo_OK = False Then

            End If

            ' Pin 3 with number 0 gets the slip-type watermark. Pin 2 or 0 exports a PDF,
            ' and 1 or 4 prints to TenMayIn. Other values only build the preview.
            If Pin = 3 Then
                ' Runs after the sample text above, so for Pin 3 the Loai_HoaDon text takes
                ' precedence.
                If Val(View_HoaDon_7.So_HoaDon.Text) = 0 Then
                    View_HoaDon_7.Watermark.Text = "PHIẾU XUẤT KHO " & Loai_HoaDon
                End If
            ElseIf Pin = 1 Or Pin = 11 Then
            End If

            ' The preview control is attached to the report's PrintingSystem before
            ' CreateDocument, so it shows the pages generated next.
            PrintControl1.PrintingSystem = View_HoaDon_7.PrintingSystem
            View_HoaDon_7.CreateDocument()

            ' Is_Hien_NgatTrang is a one-shot flag. When it is set, the preview is closed, the
            ' flag is cleared, a page break is put before GroupFooter1 and the document is
            ' generated again.
            If Is_Hien_NgatTrang = True Then
                View_HoaDon_7.ClosePreview()
                Is_Hien_NgatTrang = False
                View_HoaDon_7.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
                View_HoaDon_7.CreateDocument()

            End If

            ' Replace is case-sensitive and matches anywhere in the path: "a.XML" and "a.ACP" both
            ' become "a.PDF", but "a.xml" becomes "a.xml.PDF".
            SHD = Replace(File_XML, ".XML", "")

            SHD = Replace(SHD, ".ACP", "")

            SHD = SHD & ".PDF"

            If Pin = 2 Or Pin = 0 Then
                Try
                    ' An existing PDF is deleted before export; errors from the delete or the
                    ' export are ignored without a message.
                    If Dir(SHD) <> "" Then
                        Kill(SHD)
                    End If

                    View_HoaDon_7.ExportToPdf(SHD)

                Catch ex As Exception
                End Try

            ElseIf Pin = 1 Then
                ' Pin 1 and Pin 4 both print directly to the printer named in TenMayIn.
                View_HoaDon_7.Print(TenMayIn)

            ElseIf Pin = 4 Then
                View_HoaDon_7.Print(TenMayIn)

            End If

' Both a finished render and every rejected slip arrive here; the table and row references are
' dropped before returning.
BO_QUA_HOADON:
            Dt_HangHoa = Nothing
            rowView = Nothing

            Return

        Catch ex As Exception
            ' Errors outside the inner handlers, such as from ThamSo, CreateDocument or printing,
            ' end here and the exception text is shown.
            MsgBox("Phiếu xuất kho điện tử không hợp lệ.ALL" & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)

        End Try

    End Sub

End Class
