' Fills the View_ToKhai report from an XML declaration file, then previews it, saves it as a PDF
' or prints it. The main document supplies the header text, the check marks and three row tables
' (DS_CKS, DS_TCGP, DS_TCTN), plus the declarant's signature when Is_ChuKySo_HopLe is True. A
' sibling response file is then looked up by swapping "_100.XML" for "_103.XML" or "_102.XML"; its
' status text and CQT signer are shown. Most field groups sit in their own silent Try, so a
' missing element only blanks that group. A structural failure shows a message and jumps to
' MK_DATA, which skips building and output.
Imports System.Xml
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Partial Public Class Frm_HoaDon
    Inherits XtraForm
    '-----------------------------------------------------
    '---------TỜ KHAI ĐĂNG KÝ/THAY ĐỔI THÔNG TIN-----------
    '-----------------------------------------------------
    Public Sub Hien_ToKhai_HD(ByVal File_XML As String, ByVal Pin As Integer, ByVal File_PDF_BB As String)

        Dim TT As String = ""
        Try
            Dim Ds_HoaDon As New DataSet
            Dim Ten_Cong_Ty As String = ""
            Dim NgayThangNam As String = ""
            Dim Is_GN As Boolean = False
            Dim nsNamespaces As XmlNamespaceManager
            Dim Row_CKS As DataRow
            Dim THop As String = ""
            ' These typed tables collect the repeating rows and are bound later as the report's
            ' detail data sources. Clear on a freshly created table just guarantees they start
            ' empty.
            Dim DS_CKS As New DataSet_HoaDon.DS_CKSDataTable
            DS_CKS.Clear()
            Dim DS_TCGP As New DataSet_HoaDon.DS_TCGPDataTable
            DS_TCGP.Clear()
            Dim DS_TCTN As New DataSet_HoaDon.DS_TCTNDataTable
            DS_TCTN.Clear()
            Dim xn As XmlNodeList
            Try
                Dim Xml_Hoadon As New XmlDocument
                ' If the file is missing or is not well-formed XML, the outer Catch shows the
                ' invalid-declaration message and jumps to MK_DATA, so no report is produced.
                Xml_Hoadon.Load(File_XML)
                nsNamespaces = New XmlNamespaceManager(Xml_Hoadon.NameTable)
                nsNamespaces.AddNamespace("TDiep", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                Dim H As Integer
                Dim File_Name_SRC As String = Xml_Hoadon.DocumentElement.NamespaceURI
                Dim DLieu_Element As XmlElement
                Try
                    ' Item returns the first child element named DLieu, or Nothing. When it is
                    ' Nothing, the next call throws, and the Catch below reports invalid seller
                    ' data.
                    DLieu_Element = Xml_Hoadon.DocumentElement.Item("DLieu")
                    ' GetElementsByTagName matches descendants at any depth under DLieu. Each
                    ' match runs the loop body, so with several TTChung nodes the last one's
                    ' values win.
                    xn = DLieu_Element.GetElementsByTagName("TTChung")
                    For Each nd As Object In xn
                        Try
                            ' A missing child makes nd(...) return Nothing, and InnerText then
                            ' throws, which only abandons this Try group. HThuc "1" marks the
                            ' new-registration box; any other value marks the change box.
                            If Trim(nd("HThuc").InnerText) = "1" Then
                                View_ToKhai.Chk_DangKy_Moi.Text = "x"
                            Else
                                View_ToKhai.Chk_ThayDoi_HD.Text = "x"
                            End If
                            NgayThangNam = Trim(nd("NLap").InnerText)
                            ' VB date conversion parses the NLap text. The day and month are
                            ' padded to two digits (5 becomes "05") and the year to four.
                            ' Unparsable text throws before the label is set, leaving it
                            ' unchanged.
                            NgayThangNam = "Ngày " & DateAndTime.Day(NgayThangNam).ToString("00") & " tháng " & Month(NgayThangNam).ToString("00") & " năm " & Year(NgayThangNam).ToString("0000")
                            View_ToKhai.Txt_NgayThangNam_Lap.Text = NgayThangNam
                        Catch ex As Exception

                        End Try
                        Try
                            ' These four assignments share one Try, so a missing element skips the
                            ' ones after it. For example, a missing MST leaves Txt_DiaChi unset
                            ' even if DCLHe exists.
                            View_ToKhai.Txt_CQThue.Text = Convert_XMLData_Text(Trim(nd("CQTQLy").InnerText))
                            View_ToKhai.Txt_Ten_CTY.Text = Convert_XMLData_Text(Trim(nd("TNNT").InnerText))
                            View_ToKhai.Txt_MST_CTy.Text = Trim(nd("MST").InnerText)
                            View_ToKhai.Txt_DiaChi.Text = Convert_XMLData_Text(Trim(nd("DCLHe").InnerText))

                        Catch ex As Exception

                        End Try
                        Try
                            ' The email is isolated in its own Try so that its absence does not
                            ' affect any other field.
                            View_ToKhai.Txt_Email.Text = Trim(nd("DCTDTu").InnerText)
                        Catch ex As Exception

                        End Try

                        Try
                            View_ToKhai.Txt_Ten_DaiDienPL.Text = Convert_XMLData_Text(Trim(nd("TNDDPLuat").InnerText))
                            View_ToKhai.Txt_Tel_DaiDienPL.Text = Trim(nd("DTDDPLuat").InnerText)
                            View_ToKhai.Txt_So_CCCD.Text = Trim(nd("CCCDan").InnerText)
                            ' Only "1" yields "Nam". Any other value, including an empty one,
                            ' yields "Nữ".
                            View_ToKhai.Txt_GioiTinh.Text = IIf(Trim(nd("GTinh").InnerText) = "1", "Nam", "Nữ")
                            ' The birth date is parsed three times from the same text and shown as
                            ' dd/MM/yyyy.
                            View_ToKhai.Txt_NgaySinh.Text = DateAndTime.Day(Trim(nd("NSDDPLuat").InnerText)).ToString("00") & "/" & Month(Trim(nd("NSDDPLuat").InnerText)).ToString("00") & "/" & Year(Trim(nd("NSDDPLuat").InnerText)).ToString("0000")
                            ' SHChieu is a fallback used only when CCCDan was empty. Because it
                            ' comes after the birth date in the same Try, an unparsable NSDDPLuat
                            ' also skips this fallback.
                            If View_ToKhai.Txt_So_CCCD.Text = "" Then View_ToKhai.Txt_So_CCCD.Text = Trim(nd("SHChieu").InnerText)

                        Catch ex As Exception

                        End Try
                    Next
                    '---------HTHDon---------
                    xn = DLieu_Element.GetElementsByTagName("HTHDon")
                    For Each nd As Object In xn
                        Try
                            ' Every check-box field in the following groups uses the same rule:
                            ' exactly "1" gives "x", and anything else clears the mark.
                            View_ToKhai.Chk_HD_CoMa.Text = IIf(Trim(nd("CMa").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_HD_KhongMa.Text = IIf(Trim(nd("KCMa").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_HD_MTT.Text = IIf(Trim(nd("CMTMTTien").InnerText) = "1", "x", "")

                        Catch ex As Exception

                        End Try
                    Next
                    '-------HTGDLHDDT----------
                    xn = DLieu_Element.GetElementsByTagName("HTGDLHDDT")
                    For Each nd As Object In xn
                        Try
                            View_ToKhai.Chk_NNTDBKKhan.Text = IIf(Trim(nd("NNTDBKKhan").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_NNTKTDNUBND.Text = IIf(Trim(nd("NNTKTDNUBND").InnerText) = "1", "x", "")
                            View_ToKhai.XrLabel15.Text = IIf(Trim(nd("CQXLTSCong").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_CDLTTDCQT.Text = IIf(Trim(nd("CDLTTDCQT").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_CDLQTCTN.Text = IIf(Trim(nd("CDLQTCTN").InnerText) = "1", "x", "")
                        Catch ex As Exception

                        End Try
                    Next
                    '-------PThuc----------
                    xn = DLieu_Element.GetElementsByTagName("PThuc")
                    For Each nd As Object In xn
                        Try
                            ' The two PThuc flags are independent, so both, one or neither can be
                            ' marked.
                            View_ToKhai.Chk_Chuyen_HD_DayDu.Text = IIf(Trim(nd("CDDu").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_Chuyen_Bang_TH.Text = IIf(Trim(nd("CBTHop").InnerText) = "1", "x", "")

                        Catch ex As Exception

                        End Try
                    Next

                    '--------------------THAM GIA HD VỚI CÁC TỔ CHỨC/DOANH NGHIỆP------------
                    '-------------------------------------------------------------------------
                    '-------LHDSDung----------
                    xn = DLieu_Element.GetElementsByTagName("LHDSDung")
                    For Each nd As Object In xn
                        Try
                            ' The nine LHDSDung flags share one Try. A missing element stops the
                            ' flags after it, which then keep their previous report text.
                            View_ToKhai.Chk_HD_GTGT.Text = IIf(Trim(nd("HDGTGT").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_HD_BanHang.Text = IIf(Trim(nd("HDBHang").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_CQXLTSCong.Text = IIf(Trim(nd("HDBTSCong").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_HD_BH_DuTruQGia.Text = IIf(Trim(nd("HDBHDTQGia").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_HD_Khac.Text = IIf(Trim(nd("HDKhac").InnerText) = "1", "x", "")

                            View_ToKhai.Chk_HD_ChungTu.Text = IIf(Trim(nd("CTu").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_HD_GTGT_BienLai.Text = IIf(Trim(nd("HDGTGTTHBLai").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_HD_BanHang_BienLai.Text = IIf(Trim(nd("HDBHTHBLai").InnerText) = "1", "x", "")
                            View_ToKhai.Chk_HD_ThuongMai.Text = IIf(Trim(nd("HDTMai").InnerText) = "1", "x", "")
                        Catch ex As Exception

                        End Try
                    Next

                Catch ex As Exception
                    ' Reached when DLieu is missing or the TTChung/HTHDon/… lookups throw outside
                    ' their inner Try blocks. GoTo MK_DATA skips the watermark, binding and output
                    ' entirely.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo MK_DATA
                End Try


                Dim TenCongTy As String = ""
                Dim GiaHan As Integer = 0
                Dim Ngung_SD As Integer = 0
                Dim Co_Unc As Boolean = False
                'KIỂM TRA CHỮ KÝ SỐ CỦA TỜ KHAI

                If Is_ChuKySo_HopLe = True Then
                    Try
                        ' Each Item in the chain returns Nothing when the element is absent. The
                        ' following call then throws, and the silent Catch skips the whole
                        ' signature block.
                        DLieu_Element = Xml_Hoadon.DocumentElement.Item("DLieu").Item("TKhai").Item("DSCKS").Item("NNT")
                        xn = DLieu_Element.GetElementsByTagName("SignatureProperty")
                        ' Both are hidden first, so they become visible only if at least one
                        ' SignatureProperty has a parsable SigningTime. With several nodes, the
                        ' last one's text stays.
                        View_ToKhai.Txt_Sign.Visible = False
                        View_ToKhai.Img_Sign.Visible = False
                        For Each nd As XmlNode In xn
                            Try
                                ' This reuses Txt_Ten_CTY filled from TNNT above, so the TTChung
                                ' pass must run before this block.
                                Ten_Cong_Ty = "Ký bởi : " & View_ToKhai.Txt_Ten_CTY.Text & vbNewLine
                                ' Replacing "T" with a space lets VB date conversion accept a
                                ' timestamp such as "…T10:20:30". Only the day, month and year are
                                ' shown.
                                NgayThangNam = Replace(Trim(nd("SigningTime").InnerText), "T", " ")
                                NgayThangNam = DateAndTime.Day(NgayThangNam).ToString("00") & "/" & Month(NgayThangNam).ToString("00") & "/" & Year(NgayThangNam).ToString("0000")
                                Ten_Cong_Ty = Ten_Cong_Ty & "Ký ngày : " & NgayThangNam
                                View_ToKhai.Txt_Sign.Text = Ten_Cong_Ty
                                View_ToKhai.Txt_Sign.Visible = True
                                View_ToKhai.Img_Sign.Visible = True
                                Is_GN = True
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        DLieu_Element = Xml_Hoadon.DocumentElement.Item("DLieu").Item("TKhai").Item("DSCKS").Item("NNT")
                        xn = DLieu_Element.GetElementsByTagName("X509Data")
                        For Each nd As XmlNode In xn
                            Try
                                ' The raw certificate text is copied to the label. With several
                                ' X509Data nodes, the last one wins.
                                View_ToKhai.Lbl_Key_CKSo_CTy.Text = Trim(nd("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception
                    End Try
                End If

                Try
                    DLieu_Element = Xml_Hoadon.DocumentElement.Item("DLieu").Item("TKhai").Item("DLTKhai").Item("NDTKhai").Item("DSCTSSDung")
                    xn = DLieu_Element.GetElementsByTagName("CTS")
                    For Each nd As Object In xn
                        ' The row is created outside the Try, so every CTS element adds exactly
                        ' one row even when parsing fails. Columns filled before the failing
                        ' element keep their values.
                        Row_CKS = DS_CKS.NewRow
                        Try
                            Row_CKS("STT") = Trim(nd("STT").InnerText)
                            Row_CKS("TEN_CQ") = Trim(nd("TTChuc").InnerText)
                            Row_CKS("SO_SERI") = Trim(nd("Seri").InnerText)
                            Row_CKS("TU_NGAY") = Trim(nd("TNgay").InnerText)
                            Row_CKS("DEN_NGAY") = Trim(nd("DNgay").InnerText)

                            ' HThuc 1, 2 and 3 map to labelled texts. Any other value leaves
                            ' HINH_THUC unset.
                            If Trim(nd("HThuc").InnerText) = "1" Then
                                Row_CKS("HINH_THUC") = "1-Thêm mới"
                            ElseIf Trim(nd("HThuc").InnerText) = "2" Then
                                Row_CKS("HINH_THUC") = "2-Gia hạn"
                            ElseIf Trim(nd("HThuc").InnerText) = "3" Then
                                Row_CKS("HINH_THUC") = "3-Ngừng sử dụng"
                            End If
                        Catch ex As Exception
                            ' On failure, STT is blanked and the partial row is still added below,
                            ' so the table keeps one row per CTS node.
                            Row_CKS("STT") = ""
                        End Try

                        DS_CKS.Rows.Add(Row_CKS)
                    Next
                Catch ex As Exception

                End Try
                Try
                    ' Same one-row-per-node pattern as the certificate table, applied to the TCGP
                    ' entries.
                    DLieu_Element = Xml_Hoadon.DocumentElement.Item("DLieu").Item("TKhai").Item("DLTKhai").Item("NDTKhai").Item("TTTCGP")
                    xn = DLieu_Element.GetElementsByTagName("TCGP")
                    For Each nd As Object In xn
                        Row_CKS = DS_TCGP.NewRow
                        Try
                            Row_CKS("STT") = Trim(nd("STT").InnerText)
                            Row_CKS("TTCGP") = Trim(nd("TTCGP").InnerText)
                            Row_CKS("MSTTCGP") = Trim(nd("MSTTCGP").InnerText)
                            Row_CKS("TNgay") = Trim(nd("TNgay").InnerText)
                        Catch ex As Exception
                            Row_CKS("STT") = ""
                        End Try

                        DS_TCGP.Rows.Add(Row_CKS)
                    Next
                Catch ex As Exception

                End Try

                Try
                    ' Same pattern again for the TCTN entries, which fill DS_TCTN.
                    DLieu_Element = Xml_Hoadon.DocumentElement.Item("DLieu").Item("TKhai").Item("DLTKhai").Item("NDTKhai").Item("TTTCTN")
                    xn = DLieu_Element.GetElementsByTagName("TCTN")
                    For Each nd As Object In xn
                        Row_CKS = DS_TCTN.NewRow
                        Try
                            Row_CKS("STT") = Trim(nd("STT").InnerText)
                            Row_CKS("TTCTN") = Trim(nd("TTCTN").InnerText)
                            Row_CKS("MSTTCTN") = Trim(nd("MSTTCTN").InnerText)
                            Row_CKS("TNgay") = Trim(nd("TNgay").InnerText)
                        Catch ex As Exception
                            Row_CKS("STT") = ""
                        End Try
                        DS_TCTN.Rows.Add(Row_CKS)
                    Next
                Catch ex As Exception

                End Try
                'KIỂM TRA TỜ KHAI CÓ ĐƯỢC CƠ QUAN THUẾ PHÊ DUYỆT
                Dim File_ChapNhan As String = ""
                ' Chap_Nhan stays empty when the path does not contain "_100.XML". In that case
                ' the response-file section below is skipped.
                Dim Chap_Nhan As String = ""
                '-------------ĐANG ĐỂ LÀ 100-----------------
                If InStr(File_XML, "_100.XML") <> 0 Then
                    ' The 103 response is preferred over 102. For "A_100.XML", "A_103.XML" is
                    ' tried first, and if it does not exist, "A_102.XML" is used. That file's
                    ' existence is checked again just below.
                    File_ChapNhan = "103"
                    Chap_Nhan = Replace(File_XML, "_100.XML", "_" & File_ChapNhan & ".XML")
                    If Dir(Chap_Nhan) = "" Then
                        File_ChapNhan = "102"
                        Chap_Nhan = Replace(File_XML, "_100.XML", "_" & File_ChapNhan & ".XML")
                    End If
                End If
                If Dir(Chap_Nhan) <> "" And Chap_Nhan <> "" Then
                    ' ThongBao is not changed anywhere below, so the CQT signer section runs
                    ' whenever a response file exists.
                    Dim ThongBao As String = "OK"
                    Dim LoiChung As String = ""

                    Try
                        ' The same XmlDocument is reused. If the load fails, RemoveAll empties it,
                        ' DocumentElement becomes Nothing, and each following block falls into its
                        ' silent Catch.
                        Xml_Hoadon.Load(Chap_Nhan)
                    Catch ex As Exception
                        Xml_Hoadon.RemoveAll()
                    End Try

                    Try
                        DLieu_Element = Xml_Hoadon.DocumentElement.Item("DLieu")
                        xn = DLieu_Element.GetElementsByTagName("DLTBao")
                        For Each nd As XmlNode In xn
                            ' The 102 branch reads THop. Values 1 and 3 mean received and pending.
                            ' Values 2 and 4 mean not received and get a reason list. Any other
                            ' value is shown as its raw text.
                            If File_ChapNhan = "102" Then
                                LoiChung = Trim(nd("THop").InnerText)
                                If LoiChung = "1" Or LoiChung = "3" Then
                                    LoiChung = "102- CQ Thuế đã tiếp nhận chờ duyệt tờ khai"
                                ElseIf LoiChung = "2" Or LoiChung = "4" Then
                                    If LoiChung = "2" Then
                                        LoiChung = "102 - Không tiếp nhận Tờ khai đăng ký sử dụng hóa đơn điện tử"
                                    End If
                                    If LoiChung = "4" Then
                                        LoiChung = "102 - Không tiếp nhận Tờ khai đăng ký thay đổi thông tin sử dụng hóa đơn điện tử"
                                    End If
                                    Ten_Cong_Ty = ""
                                    Try
                                        xn = DLieu_Element.GetElementsByTagName("LDo")
                                        For Each mn As XmlNode In xn
                                            ' Each LDo node under DLieu contributes one line: MLoi
                                            ' "E1" and MTa "bad" give "- E1: bad" followed by a
                                            ' newline.
                                            Ten_Cong_Ty = Ten_Cong_Ty & "- " & Trim(mn("MLoi").InnerText) & ": " & Trim(mn("MTa").InnerText) & vbNewLine
                                        Next
                                        ' The reason list is appended only when at least one LDo
                                        ' node produced a line.
                                        If Not (Ten_Cong_Ty = "") Then LoiChung = LoiChung & " với các lí do: " & vbNewLine & Ten_Cong_Ty
                                    Catch ex As Exception

                                    End Try
                                End If
                                ' In the 102 branch the label is always made visible. The 103
                                ' branch below shows it only when LoiChung is non-empty.
                                View_ToKhai.Txt_LyDo_loi.Text = LoiChung
                                View_ToKhai.Txt_LyDo_loi.Visible = True

                            Else
                                ' TTXNCQT "1" means accepted and "2" means rejected with reasons.
                                ' Any other value leaves LoiChung unchanged.
                                If Trim(nd("TTXNCQT").InnerText) = "1" Then
                                    LoiChung = "103 - Cơ quan thuế đã chấp nhận tờ khai"
                                ElseIf Trim(nd("TTXNCQT").InnerText) = "2" Then
                                    LoiChung = "103 - Không chấp nhận đăng ký/thay đổi thông tin sử dụng hóa đơn điện tử"
                                    Ten_Cong_Ty = ""
                                    Try
                                        xn = DLieu_Element.GetElementsByTagName("LDo")
                                        For Each mn As XmlNode In xn
                                            Ten_Cong_Ty = Ten_Cong_Ty & "- " & Trim(mn("MLoi").InnerText) & ": " & Trim(mn("MTa").InnerText) & vbNewLine
                                        Next
                                        If Ten_Cong_Ty <> "" Then LoiChung = LoiChung & " với các lí do: " & vbNewLine & Ten_Cong_Ty
                                    Catch ex As Exception

                                    End Try
                                End If
                                View_ToKhai.Txt_LyDo_loi.Text = LoiChung
                                If LoiChung <> "" Then View_ToKhai.Txt_LyDo_loi.Visible = True
                            End If
                        Next

                    Catch ex As Exception

                    End Try

                    '--------THÔNG TIN CƠ QUAN THUẾ-----
                    If ThongBao = "OK" Then
                        Try
                            DLieu_Element = Xml_Hoadon.DocumentElement.Item("DLieu").Item("TBao").Item("DSCKS").Item("CQT")
                            xn = DLieu_Element.GetElementsByTagName("X509Data")
                            Dim ViTri As Integer = 0
                            For Each kn As Object In xn
                                Try
                                    ' The signer name is the text after "CN=" up to the first
                                    ' comma, taken from the upper-cased subject. For example,
                                    ' "cn=Ab, o=Cd" gives "AB". Without "CN=", the whole
                                    ' upper-cased subject is kept.
                                    Ten_Cong_Ty = UCase(Trim(kn("X509SubjectName").InnerText))
                                    H = InStr(Ten_Cong_Ty, "CN=")
                                    If H <> 0 Then Ten_Cong_Ty = Mid(Ten_Cong_Ty, H + 3)
                                    H = InStr(Ten_Cong_Ty, ",")
                                    If H <> 0 Then Ten_Cong_Ty = Strings.Left(Ten_Cong_Ty, H - 1)
                                    ' The "Ký bởi" line is carried into the next block through
                                    ' Ten_Cong_Ty, so this block has to run first.
                                    Ten_Cong_Ty = "Ký bởi : " & Ten_Cong_Ty & vbNewLine
                                    View_ToKhai.Lbl_Key_CKSo_CQT.Text = Trim(kn("X509Certificate").InnerText)
                                Catch ex As Exception
                                End Try
                            Next
                        Catch ex As Exception

                        End Try

                        Try
                            DLieu_Element = Xml_Hoadon.DocumentElement.Item("DLieu").Item("TBao").Item("DSCKS").Item("CQT")
                            xn = DLieu_Element.GetElementsByTagName("SignatureProperty")

                            View_ToKhai.Txt_Sign_CQT.Visible = False
                            View_ToKhai.Img_Sign_CQT.Visible = False
                            ' sKyBoi holds the signer line so each iteration rebuilds the text
                            ' from it instead of appending dates to earlier ones.
                            Dim sKyBoi As String = Ten_Cong_Ty
                            For Each nd As XmlNode In xn
                                Try
                                    NgayThangNam = Replace(Trim(nd("SigningTime").InnerText), "T", " ")
                                    NgayThangNam = DateAndTime.Day(NgayThangNam).ToString("00") & "/" & Month(NgayThangNam).ToString("00") & "/" & Year(NgayThangNam).ToString("0000")
                                    Ten_Cong_Ty = sKyBoi & "Ký ngày : " & NgayThangNam
                                    View_ToKhai.Txt_Sign_CQT.Text = Ten_Cong_Ty
                                    View_ToKhai.Txt_Sign_CQT.Visible = True
                                    View_ToKhai.Img_Sign_CQT.Visible = True
                                    ' The CQT title labels appear only when a signing time was
                                    ' parsed successfully.
                                    View_ToKhai.Lbl_Title_CQT.Visible = True
                                    View_ToKhai.Lbl_Title_Sign_CQT.Visible = True
                                Catch ex As Exception

                                End Try

                            Next
                        Catch ex As Exception

                        End Try
                    End If
                End If
                '-----------HOÀN THÀNH 18/11/2015---------------------------

            Catch ex As Exception
                ' Catches failures outside the inner Try blocks, such as loading the main XML
                ' file, then skips all output.
                MsgBox("Tờ khai đăng ký/thay đổi thông tin hóa đơn không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                GoTo MK_DATA
            End Try

            ' The background image is optional. If the file is absent, the report's existing
            ' watermark is kept.
            Water_Mark = My.Application.Info.DirectoryPath & "\viewinvoice-bg.jpg"
            Try
                If Dir(Water_Mark) <> "" Then
                    File_Anh_Nen = Water_Mark
                    ' The previous image is disposed before being replaced. Copying into a new
                    ' Bitmap inside Using lets the file handle close, so the source file is not
                    ' kept open.
                    If View_ToKhai.Watermark.Image IsNot Nothing Then View_ToKhai.Watermark.Image.Dispose()
                    Using img As System.Drawing.Image = System.Drawing.Image.FromFile(Water_Mark)
                        View_ToKhai.Watermark.Image = New Bitmap(img)
                    End Using
                    View_ToKhai.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                    View_ToKhai.Watermark.ImageTransparency = 0
                End If
            Catch ex As Exception

            End Try

            ' ThamSo receives the source path and Pin before the document is generated.
            View_ToKhai.ThamSo(File_XML, Pin)

            ' Each DataMember equals the name of its typed table, which is how the detail band
            ' finds its rows.
            View_ToKhai.Detail_CKS.DataSource = DS_CKS
            View_ToKhai.Detail_CKS.DataMember = "DS_CKS"
            View_ToKhai.Detail_TCGP.DataSource = DS_TCGP
            View_ToKhai.Detail_TCGP.DataMember = "DS_TCGP"
            View_ToKhai.Detail_TCTN.DataSource = DS_TCTN
            View_ToKhai.Detail_TCTN.DataMember = "DS_TCTN"

            View_ToKhai.ShowPreviewMarginLines = True
            View_ToKhai.Txt_Tongtrang.Visible = True
            View_ToKhai.Lbl_SoTrang.Visible = True
            ' The preview control is attached to the report's printing system before
            ' CreateDocument, so it shows the generated pages.
            PrintControl1.PrintingSystem = View_ToKhai.PrintingSystem
            View_ToKhai.CreateDocument()

            ' The PDF path is the source path with ".XML" and ".ACP" removed and ".PDF" appended.
            ' For example, "A_100.XML" becomes "A_100.PDF". Replace compares case-sensitively
            ' here, so ".xml" would remain in the name.
            Ten_Cong_Ty = Replace(File_XML, ".XML", "")
            Ten_Cong_Ty = Replace(Ten_Cong_Ty, ".ACP", "")
            Ten_Cong_Ty = Ten_Cong_Ty & ".PDF"
            ' Pin 0 or 2 exports a PDF, and Pin 1 or 4 prints to TenMayIn. Any other value only
            ' leaves the preview.
            If Pin = 2 Or Pin = 0 Then
                Try
                    ' The old PDF is removed before exporting. If it is locked, Kill throws
                    ' and the export is skipped with a message.
                    If Dir(Ten_Cong_Ty) <> "" Then Kill(Ten_Cong_Ty)
                    View_ToKhai.ExportToPdf(Ten_Cong_Ty)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                End Try
            ElseIf Pin = 1 Then
                View_ToKhai.Print(TenMayIn)
            ElseIf Pin = 4 Then
                View_ToKhai.Print(TenMayIn)
            End If
' Reached both normally and through GoTo after a failure. It only drops the references to the
' certificate table and the last row.
MK_DATA:
            DS_CKS = Nothing
            Row_CKS = Nothing
        Catch ex As Exception
            ' Last-resort handler for anything thrown outside the inner handlers, including
            ' failures while building, exporting or printing the report.
            MsgBox("Tờ khai đăng ký/thay đổi thông tin hóa đơn không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try

        Exit Sub
    End Sub

End Class
