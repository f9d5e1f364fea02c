' Fills the View_ChungTu_TNCN report from one e-document XML file, then previews, exports or
' prints it depending on Pin. The XML is read in a fixed order: the NBan block, TTChung, any
' HUY_HOADON78 cancel marks, the NMua block, the TTin key/value list, and finally the DSCKS
' signature data when Is_ChuKySo_HopLe is set. MST_HD, Mau_Full_HD and KyHieu_Full_HD are read in
' the first two steps and build the local logo and watermark paths, so those steps must run before
' the TTin step. A failure in a required block shows a message and leaves without building the
' report, while optional fields sit in their own Try blocks and are skipped when missing. The
' signature step sets Is_Chung_Tu_Thuc, which together with the document number picks the final
' watermark text before the report is generated.
Imports System.Xml

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' File_XML is the XML to load and also the base of the PDF name. Pin picks the output: 0 or 2
    ''' export a PDF next to the XML, and 1 or 4 print to TenMayIn. Pin 3 only changes the watermark
    ''' when no number is shown. Pin is also passed on to ThamSo.
    ''' </summary>
    Private Sub Hien_ChungTu_TNCN(ByVal File_XML As String, ByVal Pin As Integer)

        ' Errors in report creation and output fall through to this outer handler, and errors in
        ' XML reading go to the inner one below.
        Try
            ' Is_Chung_Tu_Thuc stays False unless a SignatureProperty under DSCKS/NBan is parsed.
            ' MST_HD keeps the seller's MST as written in the XML, and MST_HienThi is reused for
            ' both the seller and buyer box layouts.
            Dim Gia_Tri As String = "", Is_Chung_Tu_Thuc As Boolean = False, MST_HienThi As String = "", MST_HD As String = ""

            Dim Dt_XML As DataTable

            Dim Dr_XML As DataRow, nsMgr As XmlNamespaceManager, I As Integer

            ' The report is bound to this typed table. It is cleared here and gets no rows in this
            ' method, so the report is driven by an empty DM_HANGHOA table.
            Dt_XML = New DataSet_HoaDon.DM_HANGHOADataTable
            Dt_XML.Clear()

            ' This inner handler covers loading, parsing and filling every field. Any error not
            ' caught by a nested Try ends the method with a message before anything is rendered.
            Try

                Dim Doc As XmlDocument, Ns_Xml As String

                Doc = New XmlDocument
                ' With no resolver, Load does not fetch external DTDs or entities that the file
                ' refers to.
                Doc.XmlResolver = Nothing
                Doc.Load(File_XML)

                nsMgr = New XmlNamespaceManager(Doc.NameTable)
                nsMgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                Ns_Xml = Doc.DocumentElement.NamespaceURI

                Dim DsEleList As XmlNodeList, Xml_Data As String, NameSpace_Data As String, iI As Integer
                Dim Xml_Element As XmlElement

                NameSpace_Data = "" : Xml_Data = ""

                'Lấy phần Hoá đơn
                Try
                    ' The indexer returns the first DLHDon child of the root, or Nothing. If
                    ' DLHDon is missing, the next line throws and control reaches the seller
                    ' catch.
                    Xml_Element = Doc.DocumentElement("DLHDon")

                    DsEleList = Xml_Element.GetElementsByTagName("NBan")  'Thông tin người bán

                    ' Only the first NBan is used, because of the Exit For below. Ten, MST and
                    ' DChi are required: reading InnerText on a missing child throws and aborts
                    ' the whole method with the seller message.
                    For Each Item As Object In DsEleList
                        View_ChungTu_TNCN.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(Item("Ten").InnerText))

                        View_ChungTu_TNCN.TEN_CONGTY2.Text = (View_ChungTu_TNCN.TEN_CONGTY.Text)

                        ' MST_HD keeps any dashes. It later becomes a folder name in LogoPath and
                        ' Water_Mark.
                        MST_HD = Trim(Item("MST").InnerText)
                        View_ChungTu_TNCN.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(Item("DChi").InnerText))
                        Try
                            ' The phone is optional. A missing SDThoai is ignored, and TEL_CONGTY
                            ' keeps whatever text it had.
                            View_ChungTu_TNCN.TEL_CONGTY.Text = Trim(Item("SDThoai").InnerText)
                        Catch ex As Exception

                        End Try
                        'Hiển thị MST                   

                        MST_HienThi = Replace(MST_HD, "-", "")

                        ' An empty MST becomes ten spaces, so boxes MST_0 to MST_9 are still
                        ' shown, blank, and Lbl_Gach_MST is not touched.
                        If Trim(MST_HienThi) = "" Then MST_HienThi = "          "

                        ' Each character goes into its own box, MST_0 to MST_12, and makes that
                        ' box visible; characters past the 13th are dropped. For example,
                        ' 0101234567-001 loses its dash and becomes 0101234567001, which is 13
                        ' characters and fills all 13 boxes.
                        For I = 1 To Len(MST_HienThi)
                            If I = 1 Then
                                View_ChungTu_TNCN.MST_0.Text = Strings.Left(MST_HienThi, 1)
                                View_ChungTu_TNCN.MST_0.Visible = True
                            End If
                            If I = 2 Then
                                View_ChungTu_TNCN.MST_1.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_1.Visible = True
                            End If
                            If I = 3 Then
                                View_ChungTu_TNCN.MST_2.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_2.Visible = True
                            End If
                            If I = 4 Then
                                View_ChungTu_TNCN.MST_3.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_3.Visible = True
                            End If
                            If I = 5 Then
                                View_ChungTu_TNCN.MST_4.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_4.Visible = True
                            End If
                            If I = 6 Then
                                View_ChungTu_TNCN.MST_5.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_5.Visible = True
                            End If
                            If I = 7 Then
                                View_ChungTu_TNCN.MST_6.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_6.Visible = True
                            End If
                            If I = 8 Then
                                View_ChungTu_TNCN.MST_7.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_7.Visible = True
                            End If
                            If I = 9 Then
                                View_ChungTu_TNCN.MST_8.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_8.Visible = True
                            End If
                            If I = 10 Then
                                View_ChungTu_TNCN.MST_9.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_9.Visible = True
                            End If
                            If I = 11 Then
                                View_ChungTu_TNCN.MST_10.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_10.Visible = True
                                ' Lbl_Gach_MST is shown only when the MST has 11 or more
                                ' characters. The buyer loop can also turn it on.
                                View_ChungTu_TNCN.Lbl_Gach_MST.Visible = True

                            End If

                            If I = 12 Then
                                View_ChungTu_TNCN.MST_11.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_11.Visible = True

                            End If

                            If I = 13 Then
                                View_ChungTu_TNCN.MST_12.Text = Mid(MST_HienThi, I, 1)
                                View_ChungTu_TNCN.MST_12.Visible = True

                            End If

                        Next

                        Exit For

                    Next


                Catch ex As Exception
                    ' A failure anywhere in the seller block ends the method here, before the
                    ' report is bound or created.
                    MsgBox("Chứng từ điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try


                Try

                    Xml_Element = Doc.DocumentElement("DLHDon")

                    ' Unlike the seller block, every TTChung is processed, so when there are
                    ' several, the last one's values win.
                    DsEleList = Xml_Element.GetElementsByTagName("TTChung")

                    For Each Item As Object In DsEleList

                        ' Mau_Full_HD and KyHieu_Full_HD are class-level values. They are needed
                        ' later to build the logo and watermark folder paths.
                        Mau_Full_HD = Trim(Item("KHMSHDon").InnerText) 'Mẫu số hoá đơn
                        KyHieu_Full_HD = Trim(Item("KHHDon").InnerText) 'Ký hiệu hoá đơn

                        View_ChungTu_TNCN.Mau_HoaDon.Text = Mau_Full_HD
                        View_ChungTu_TNCN.KyHieu_HoaDon.Text = KyHieu_Full_HD

                        Gia_Tri = Trim(Item("SHDon").InnerText)  'Số hoá đơn
                        So_HD = Gia_Tri

                        ' Val reads the leading digits, so SHDon 123 shows as 00000123, or as 123
                        ' when KhongHien_So_0000 is set. An empty or non-numeric SHDon gives 0,
                        ' which later selects the sample or draft watermark.
                        If KhongHien_So_0000 = False Then View_ChungTu_TNCN.So_HoaDon.Text = Val(Gia_Tri).ToString("00000000") Else View_ChungTu_TNCN.So_HoaDon.Text = Val(Gia_Tri)

                        'Ngày
                        Gia_Tri = Trim(Item("NLap").InnerText)

                        'Ngày ghi trên hoá đơn

                        View_ChungTu_TNCN.Txt_Ngay_HD.Text = "Ngày (date) " & DateAndTime.Day(CDate(Gia_Tri)).ToString("00") &
                                                    " tháng (month) " & Month(CDate(Gia_Tri)).ToString("00") &
                                                    " năm (year) " & Year(CDate(Gia_Tri)).ToString("0000")

                    Next

                Catch ex As Exception
                    ' This catch is also reached when CDate cannot read NLap, so a bad date gives
                    ' the same seller message as a missing field.
                    MsgBox("Chứng từ điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try

                Try

                    ' The search covers the whole document, not only DLHDon. A missing element
                    ' yields an empty list, and any error is ignored, so cancel marks are
                    ' optional.
                    DsEleList = Doc.GetElementsByTagName("HUY_HOADON78")

                    For Each Item As Object In DsEleList


                        Gia_Tri = Trim(Item("LYDO_HUY").InnerText)

                        ' A non-empty LYDO_HUY marks the document as cancelled: both diagonal
                        ' lines are shown, the cancelled watermark text is set, and the reason
                        ' goes into Lbl_Title_ThayTheHD.
                        If Trim(Gia_Tri) <> "" Then
                            View_ChungTu_TNCN.Gach_Cheo1.Visible = True

                            View_ChungTu_TNCN.Gach_Cheo2.Visible = True

                            ' Both lines take GroupHeader2's height so they span the header band.
                            ' The same heights are applied again just before the document is
                            ' generated.
                            View_ChungTu_TNCN.Gach_Cheo1.HeightF = View_ChungTu_TNCN.GroupHeader2.HeightF

                            View_ChungTu_TNCN.Gach_Cheo2.HeightF = View_ChungTu_TNCN.GroupHeader2.HeightF

                            'CHỨNG TỪ ĐÃ HỦY

                            View_ChungTu_TNCN.Watermark.Text = "CHỨNG TỪ ĐÃ HỦY"

                            View_ChungTu_TNCN.Watermark.TextTransparency = 100

                            View_ChungTu_TNCN.Watermark.Font = New Font("TAHOMA", 36)

                            'Lý do hủy ...
                            View_ChungTu_TNCN.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(Gia_Tri)
                            View_ChungTu_TNCN.Lbl_Title_ThayTheHD.Visible = True
                            ' This also changes the Main_Hoadon form: its Rib_XemBienBan item is
                            ' shown and Hien_BienBan is called with 100.
                            My.Forms.Main_Hoadon.Rib_XemBienBan.Visible = True 'Hiển thị xem biên bản
                            My.Forms.Main_Hoadon.Hien_BienBan(100)  'Hiển thị mặc định biên bản của mẫu số 100
                        End If

                    Next

                Catch ex As Exception

                    Exit Try
                End Try

                Try

                    Xml_Element = Doc.DocumentElement("DLHDon")

                    DsEleList = Xml_Element.GetElementsByTagName("NMua")

                    ' Only the first NMua is used, because of the Exit For at its end. Each buyer
                    ' field has its own Try, so a missing field leaves a blank instead of
                    ' aborting.
                    For Each Item As Object In DsEleList
                        '.....Tên đơn vị....

                        Try
                            ' The buyer name is uppercased after Convert_XMLData_Text. A missing
                            ' Ten clears the label.
                            View_ChungTu_TNCN.TEN_KHACHHANG.Text = UCase(Convert_XMLData_Text(Trim(Item("Ten").InnerText)))
                        Catch ex As Exception
                            View_ChungTu_TNCN.TEN_KHACHHANG.Text = ""
                        End Try

                        MST_HienThi = ""
                        Try
                            ' Unlike the seller's, the buyer's MST keeps its dashes, so every
                            ' character, dash included, takes a box. For example, 0101234567-001
                            ' is 14 characters, which puts the dash in MST_NT_10 and drops the
                            ' final 1.
                            MST_HienThi = Trim(Item("MST").InnerText)
                        Catch ex As Exception

                        End Try

                        'Xuất MST người mua

                        If Trim(MST_HienThi) = "" Then MST_HienThi = "          "


                        ' Uses the same layout as the seller loop, but into MST_NT_0 to MST_NT_12.
                        ' Boxes beyond the MST length keep whatever state they had before.
                        For iI = 1 To Len(MST_HienThi)
                            If iI = 1 Then
                                View_ChungTu_TNCN.MST_NT_0.Text = Strings.Left(MST_HienThi, 1)

                                View_ChungTu_TNCN.MST_NT_0.Visible = True
                            End If

                            If iI = 2 Then
                                View_ChungTu_TNCN.MST_NT_1.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_1.Visible = True
                            End If

                            If iI = 3 Then
                                View_ChungTu_TNCN.MST_NT_2.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_2.Visible = True
                            End If

                            If iI = 4 Then
                                View_ChungTu_TNCN.MST_NT_3.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_3.Visible = True
                            End If

                            If iI = 5 Then
                                View_ChungTu_TNCN.MST_NT_4.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_4.Visible = True
                            End If

                            If iI = 6 Then
                                View_ChungTu_TNCN.MST_NT_5.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_5.Visible = True
                            End If

                            If iI = 7 Then
                                View_ChungTu_TNCN.MST_NT_6.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_6.Visible = True
                            End If

                            If iI = 8 Then
                                View_ChungTu_TNCN.MST_NT_7.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_7.Visible = True
                            End If

                            If iI = 9 Then
                                View_ChungTu_TNCN.MST_NT_8.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_8.Visible = True
                            End If

                            If iI = 10 Then
                                View_ChungTu_TNCN.MST_NT_9.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_9.Visible = True

                            End If
                            If iI = 11 Then
                                View_ChungTu_TNCN.MST_NT_10.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_10.Visible = True
                                ' Lbl_Gach_MST is shared with the seller loop, so a buyer MST of
                                ' 11 or more characters shows it even when the seller's MST was
                                ' shorter.
                                View_ChungTu_TNCN.Lbl_Gach_MST.Visible = True

                            End If

                            If iI = 12 Then
                                View_ChungTu_TNCN.MST_NT_11.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_11.Visible = True

                            End If

                            If iI = 13 Then
                                View_ChungTu_TNCN.MST_NT_12.Text = Mid(MST_HienThi, iI, 1)
                                View_ChungTu_TNCN.MST_NT_12.Visible = True

                            End If

                        Next

                        'Xuất địa chỉ
                        Try
                            '.....Địa chỉ....
                            View_ChungTu_TNCN.DIACHI_KHACHHANG.Text = Convert_XMLData_Text(Trim(Item("DChi").InnerText))
                        Catch ex As Exception
                            ' A missing DChi clears the address, so the phone step below can still
                            ' prefix a number to an empty address.
                            View_ChungTu_TNCN.DIACHI_KHACHHANG.Text = ""
                        End Try


                        ' When SDThoai exists, it is put before the address with a dash. For
                        ' example, phone 0901 and address Ha Noi give 0901 - Ha Noi; with no
                        ' address, the text ends in the dash.
                        Try
                            '.....Điện thoại....
                            View_ChungTu_TNCN.DIACHI_KHACHHANG.Text = Trim(Item("SDThoai").InnerText) & " - " & View_ChungTu_TNCN.DIACHI_KHACHHANG.Text
                        Catch ex As Exception

                        End Try

                        Exit For

                    Next

                Catch ex As Exception
                    ' Only an error outside the per-field Try blocks reaches this message, such as
                    ' a missing DLHDon or an error while laying out the MST boxes.
                    MsgBox("Chứng từ điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try

                ' Both files sit in a folder per seller MST, template and symbol, with / replaced
                ' by _ so each value is one folder name. For example, MST 0101234567, template
                ' 1/001 and symbol AB/12 give ...\0101234567\HOADON_DIENTU\1_001\AB_12\Logo.png.
                LogoPath = (My.Application.Info.DirectoryPath) & "\Rep_Form\SO_BAOCAO_DIENTU\" & MST_HD & "\HOADON_DIENTU\" & Replace(Mau_Full_HD, "/", "_") & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"

                Water_Mark = (My.Application.Info.DirectoryPath) & "\Rep_Form\SO_BAOCAO_DIENTU\" & MST_HD & "\HOADON_DIENTU\" & Replace(Mau_Full_HD, "/", "_") & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"

                Dim Thu_Muc_BaoCao As String = (My.Application.Info.DirectoryPath) & "\Rep_Form\SO_BAOCAO_DIENTU\"
                ' MST_HD, Mau_Full_HD and KyHieu_Full_HD come from the XML, so both paths are
                ' checked with Nam_Trong_ThuMuc against Thu_Muc_BaoCao before Create_Dir or any
                ' download runs. If either check fails, the method stops.
                If Not Nam_Trong_ThuMuc(Water_Mark, Thu_Muc_BaoCao) Or Not Nam_Trong_ThuMuc(LogoPath, Thu_Muc_BaoCao) Then
                    MsgBox("Chứng từ điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End If

                '.....Thông tin chung....
                Dim Download_OK As Boolean = False, J As Integer = 0

                ' This runs before the download below, which is given Water_Mark as its local
                ' path.
                Module1.Create_Dir(Water_Mark)

                ' These are cleared so that values from an earlier document do not carry over when
                ' this one has no WATER_MARK or PATH entry.
                Path_FTP_Online = "" : LogoPath_Online = "" : WATER_MARK_Online = ""

                Try
                    Xml_Element = Doc.DocumentElement("DLHDon")

                    DsEleList = Xml_Element.GetElementsByTagName("TTin")

                    ' Each TTin is a key/value pair: TTruong names the field and DLieu holds the
                    ' value. Every key is tested against each entry, so their order in the XML
                    ' does not matter, and a repeated key lets the later entry win.
                    For Each Item As Object In DsEleList

                        ' TTruong is read here outside any Try. An entry without TTruong, or a
                        ' WATER_MARK or PATH entry without DLieu, jumps to the catch below, stops
                        ' the loop and clears the watermark image.
                        Gia_Tri = Trim(Item("TTruong").InnerText)

                        If Trim(Gia_Tri) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(Item("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(Module1.giaimaBase64(WATER_MARK_Online))) '
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & Module1.FTP_SERVER_HD & "/" & WATER_MARK_Online
                                End If
                            End If

                        End If

                        Gia_Tri = Trim(Item("TTruong").InnerText)

                        If Trim(Gia_Tri) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(Item("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                ' PATH follows the same decode and prefix rule as WATER_MARK.
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(Module1.giaimaBase64(Path_FTP_Online))) '
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & Module1.FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If
                            End If
                        End If

                        '.....Mã tra cứu ..

                        Try
                            ' From here on, each key sits in its own Try, so a bad entry only
                            ' skips that one field.
                            Gia_Tri = Trim(Item("TTruong").InnerText)
                            If Trim(Gia_Tri) = "MA_TRA_CUU" Then
                                View_ChungTu_TNCN.Txt_Ma_TraCuu.Text = Trim(Item("DLieu").InnerText)
                                View_ChungTu_TNCN.Lbl_TraCuu.Visible = True
                                View_ChungTu_TNCN.Txt_Ma_TraCuu.Visible = True
                            End If

                        Catch ex As Exception

                        End Try
                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "QUOC_TICH" Then

                                View_ChungTu_TNCN.Txt_QuocTich.Text = Trim(Item("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            ' CU_TRU and KHONG_CUTRU only need to be present. Their DLieu is
                            ' ignored, and the matching box gets an X.
                            If Trim(Gia_Tri) = "CU_TRU" Then

                                View_ChungTu_TNCN.Txt_CuTru.Text = "X"

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "KHONG_CUTRU" Then

                                View_ChungTu_TNCN.Txt_Khong_CuTru.Text = "X"

                            End If
                        Catch ex As Exception

                        End Try


                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "SO_CCCD" Then

                                View_ChungTu_TNCN.Txt_CCCD.Text = Trim(Item("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "NGAY_CAP" Then

                                View_ChungTu_TNCN.Txt_NgayCap_CCCD.Text = Trim(Item("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "NOI_CAP" Then

                                View_ChungTu_TNCN.Txt_NoiCap_CCCD.Text = Trim(Item("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try


                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "TU_THANG" Then

                                View_ChungTu_TNCN.Txt_TuThang.Text = Trim(Item("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "TU_NAM" Then

                                View_ChungTu_TNCN.Txt_Nam.Text = Trim(Item("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "KHOAN_THUNHAP" Then

                                View_ChungTu_TNCN.Txt_Khoan_ThuNhap.Text = Trim(Item("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            ' The money fields share one rule. An empty or 0 value leaves the box
                            ' blank; otherwise Double.Parse reads it using the current culture and
                            ' FormatNumber rounds it to whole units with group separators and adds
                            ' đồng. For example, 1500000 shows as 1,500,000 đồng under a
                            ' comma-grouping culture. An unparsable value throws, is ignored, and
                            ' leaves the box unchanged.
                            If Trim(Gia_Tri) = "BAO_HIEM" Then

                                Gia_Tri = Trim(Item("DLieu").InnerText)

                                If Gia_Tri = "" Or Gia_Tri = "0" Then
                                    View_ChungTu_TNCN.Txt_BHiem_BatBuoc.Text = ""

                                Else
                                    View_ChungTu_TNCN.Txt_BHiem_BatBuoc.Text = FormatNumber(Double.Parse(Gia_Tri), 0) & " đồng"
                                End If

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "THUNHAP_KHAUTRU" Then
                                Gia_Tri = Trim(Item("DLieu").InnerText)

                                If Gia_Tri = "" Or Gia_Tri = "0" Then
                                    View_ChungTu_TNCN.Txt_ThuNhap_KhauTru.Text = ""
                                Else
                                    View_ChungTu_TNCN.Txt_ThuNhap_KhauTru.Text = FormatNumber(Double.Parse(Gia_Tri), 0) & " đồng"
                                End If

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "THUNHAP_TINHTHUE" Then
                                Gia_Tri = Trim(Item("DLieu").InnerText)

                                If Gia_Tri = "" Or Gia_Tri = "0" Then
                                    View_ChungTu_TNCN.Txt_Tong_TinhThue.Text = ""
                                Else
                                    View_ChungTu_TNCN.Txt_Tong_TinhThue.Text = FormatNumber(Double.Parse(Gia_Tri), 0) & " đồng"
                                End If

                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "THUE_KHAUTRU" Then
                                Gia_Tri = Trim(Item("DLieu").InnerText)

                                If Gia_Tri = "" Or Gia_Tri = "0" Then
                                    View_ChungTu_TNCN.Txt_Thue_DaKhauTru.Text = ""
                                Else
                                    View_ChungTu_TNCN.Txt_Thue_DaKhauTru.Text = FormatNumber(Double.Parse(Gia_Tri), 0) & " đồng"
                                End If

                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            Gia_Tri = Trim(Item("TTruong").InnerText)

                            If Trim(Gia_Tri) = "TONGTIEN_CONLAI" Then
                                Gia_Tri = Trim(Item("DLieu").InnerText)

                                If Gia_Tri = "" Or Gia_Tri = "0" Then
                                    View_ChungTu_TNCN.Txt_Tien_Conlai.Text = ""
                                Else
                                    View_ChungTu_TNCN.Txt_Tien_Conlai.Text = FormatNumber(Double.Parse(Gia_Tri), 0) & " đồng"
                                End If
                                ' For TONGTIEN_CONLAI, the amount box and the three 19 labels are
                                ' shown whenever the key exists, even when the amount is blank.
                                View_ChungTu_TNCN.Txt_Tien_Conlai.Visible = True

                                '(19 = 15 - 16 - 17 - 18)
                                View_ChungTu_TNCN.Lbl_19.Visible = True
                                View_ChungTu_TNCN.Lbl_19_1.Visible = True
                                View_ChungTu_TNCN.Lbl_19_English.Visible = True
                            End If
                        Catch ex As Exception

                        End Try

                    Next

                    ' A download happens only when the local file is missing, an online path on
                    ' the configured FTP server is given and an FTP login is set. It tries at most
                    ' 5 times and stops at the first success. Errors are ignored, and the check
                    ' below decides the outcome.
                    If Dir(Water_Mark) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And WATER_MARK_Online.StartsWith("Ftp://" & Module1.FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then

                        Dim J1 As Integer
                        ' DoEvents lets the wait cursor appear before the download blocks the UI
                        ' thread.
                        Me.Cursor = Cursors.WaitCursor : Application.DoEvents()
                        Try
                            For J1 = 1 To 5
                                ' Each try passes the local Water_Mark path, the online URL and
                                ' the DANGNHAP_FTP_SERVER/MATKHAU_FTP_SERVER login. An exception
                                ' ends all retries and is swallowed by the empty catch.
                                Download_OK = Module1.FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Download_OK = True Then Exit For
                            Next J1
                        Catch ex As Exception

                        End Try
                        ' The cursor is restored even when a download throws, because the catch
                        ' above lets control continue here.
                        Me.Cursor = Cursors.Default
                    End If
                    'Them hoa van nen
                    If Trim(WATER_MARK_Online) <> "" Then


                        ' Dir returns an empty string for a missing file. A watermark named in
                        ' TTin but absent locally aborts the whole method with a message, while a
                        ' document with no WATER_MARK entry just clears the image.
                        If Dir(Water_Mark) <> "" Then
                            File_Anh_Nen = Water_Mark

                            ' The picture is drawn zoomed at full opacity, and File_Anh_Nen
                            ' records the path that was used.
                            View_ChungTu_TNCN.Watermark.Image = Image.FromFile(Water_Mark)
                            View_ChungTu_TNCN.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                            View_ChungTu_TNCN.Watermark.ImageTransparency = 0

                        Else
                            MsgBox("Chứng từ điện tử không tải được hoa văn nền.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                            Exit Sub
                        End If
                    Else 'Bỏ hoa văn
                        View_ChungTu_TNCN.Watermark.Image = Nothing
                    End If

                Catch ex As Exception

                    ' Any error in the TTin block drops the background image but keeps the fields
                    ' already filled, and the report is still built.
                    View_ChungTu_TNCN.Watermark.Image = Nothing
                End Try


                Dim I_Num As Integer = 0, Is_HopDongTapNhanDienTu As Integer = 0, Is_Chiphi_Faxdiengia As Boolean = False, Ngay_KySo_CTy As String = ""
                ' Is_ChuKySo_HopLe is class-level state set outside this method. When it is False,
                ' the signature labels keep their current visibility and Is_Chung_Tu_Thuc stays
                ' False, which later leads to the draft watermark.
                If Is_ChuKySo_HopLe = True Then

                    ' The labels are hidden first, so the signature box shows only when a
                    ' SigningTime below is read.
                    View_ChungTu_TNCN.Txt_Sign.Visible = False
                    View_ChungTu_TNCN.Img_Sign.Visible = False

                    Try
                        ' The lookup goes through DSCKS, then NBan. A missing element throws and
                        ' is ignored, which leaves the signature labels hidden.
                        Xml_Element = Doc.DocumentElement("DSCKS")("NBan")
                        DsEleList = Xml_Element.GetElementsByTagName("SignatureProperty")
                        For Each Item As XmlNode In DsEleList
                            Try
                                Gia_Tri = "Ký bởi : " & View_ChungTu_TNCN.TEN_CONGTY.Text & vbCrLf

                                'Ngày ký số
                                Ngay_KySo_CTy = Replace(Trim(Item("SigningTime").InnerText), "T", " ")
                                ' The T in SigningTime is replaced by a space so the date
                                ' functions can read it as a date-time, and only the day, month
                                ' and year are kept, as dd/MM/yyyy. With several SignatureProperty
                                ' nodes, the last one that parses wins.
                                Ngay_KySo_CTy = DateAndTime.Day(Ngay_KySo_CTy).ToString("00") & "/" & Month(Ngay_KySo_CTy).ToString("00") & "/" & Year(Ngay_KySo_CTy).ToString("0000")
                                Gia_Tri = Gia_Tri & "Ký ngày : " & Ngay_KySo_CTy

                                View_ChungTu_TNCN.Txt_Sign.Text = Gia_Tri
                                View_ChungTu_TNCN.Txt_Sign.Visible = True
                                View_ChungTu_TNCN.Img_Sign.Visible = True

                                ' Is_Chung_Tu_Thuc is set only after a signing date has been read
                                ' and shown. A SignatureProperty without a readable SigningTime
                                ' leaves it unchanged.
                                Is_Chung_Tu_Thuc = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        Xml_Element = Doc.DocumentElement("DSCKS")("NBan")
                        DsEleList = Xml_Element.GetElementsByTagName("X509Data")
                        For Each Item As XmlNode In DsEleList
                            Try
                                ' The certificate text is copied as it stands. With several
                                ' X509Data nodes, the last one that has an X509Certificate wins.
                                View_ChungTu_TNCN.Lbl_Key_CKSo_CTy.Text = Trim(Item("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                End If

            Catch ex As Exception
                ' Errors outside the inner handlers stop here before the report is built, such as
                ' a file that cannot be loaded or a document with no root element.
                MsgBox("Chứng từ điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                Exit Sub
            End Try

            Application.DoEvents()

            ' The heights are set again right before generation, so the diagonal lines match the
            ' header height whether or not a cancel mark was found.
            View_ChungTu_TNCN.Gach_Cheo1.HeightF = View_ChungTu_TNCN.GroupHeader2.HeightF
            View_ChungTu_TNCN.Gach_Cheo2.HeightF = View_ChungTu_TNCN.GroupHeader2.HeightF

            ' ThamSo gets the same file path and Pin. It is called after all fields are filled and
            ' before the document is generated.
            View_ChungTu_TNCN.ThamSo(File_XML, Pin)

            View_ChungTu_TNCN.DataSource = Dt_XML

            View_ChungTu_TNCN.DataMember = "DM_HANGHOA"
            View_ChungTu_TNCN.ShowPreviewMarginLines = True
            ' The watermark text is decided last and overrides earlier text, including the
            ' cancelled text from LYDO_HUY. A zero number with a read signature gives the sample
            ' text. A zero number without a signature, or any unsigned document, gives the draft
            ' text. Only a signed document with a non-zero number keeps its earlier text. For
            ' example, 00000000 signed gives the sample text, and 00000123 unsigned gives the
            ' draft text.
            If Val(View_ChungTu_TNCN.So_HoaDon.Text) = 0 And Is_Chung_Tu_Thuc = True Then
                'Ghi chung tu mau
                View_ChungTu_TNCN.Watermark.Text = "CHỨNG TỪ MẪU"
                View_ChungTu_TNCN.Watermark.TextTransparency = 100
                View_ChungTu_TNCN.Watermark.Font = New Font("TAHOMA", 36)
            ElseIf Val(View_ChungTu_TNCN.So_HoaDon.Text) = 0 Or Is_Chung_Tu_Thuc = False Then
                View_ChungTu_TNCN.Watermark.Text = "CHỨNG TỪ DỰ THẢO"
                View_ChungTu_TNCN.Watermark.TextTransparency = 100
                View_ChungTu_TNCN.Watermark.Font = New Font("TAHOMA", 36)
            End If
            If Pin = 3 Then 'In nhanh
                ' So_HoaDon is normally filled from SHDon above, so this applies only when the
                ' number box is still empty. Loai_HoaDon is then appended to the sample text.
                If View_ChungTu_TNCN.So_HoaDon.Text = "" Then View_ChungTu_TNCN.Watermark.Text = "CHỨNG TỪ MẪU " & Loai_HoaDon

            End If

            ' PrintControl1 is bound to the report's printing system before CreateDocument, so the
            ' control shows the generated pages.
            PrintControl1.PrintingSystem = View_ChungTu_TNCN.PrintingSystem

            View_ChungTu_TNCN.CreateDocument()

            ' Is_Hien_NgatTrang triggers a second pass: the preview is closed, GroupFooter1 is set
            ' to start a new page, and the document is generated again. The flag is cleared here.
            If Is_Hien_NgatTrang = True Then
                View_ChungTu_TNCN.ClosePreview()
                Is_Hien_NgatTrang = False

                View_ChungTu_TNCN.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand

                View_ChungTu_TNCN.CreateDocument()

            End If

            ' Replace is case-sensitive here, so C:\a\X.XML becomes C:\a\X.PDF, while a lowercase
            ' x.xml becomes x.xml.PDF. .ACP endings are removed the same way.
            Gia_Tri = Replace(File_XML, ".XML", "")
            Gia_Tri = Replace(Gia_Tri, ".ACP", "")
            Gia_Tri = Gia_Tri & ".PDF"
            If Pin = 2 Or Pin = 0 Then
                Try

                    ' An existing PDF of the same name is deleted before export. Any error in the
                    ' delete or the export is swallowed, so no message is shown.
                    If Dir(Gia_Tri) <> "" Then
                        Kill(Gia_Tri)
                    End If

                    View_ChungTu_TNCN.ExportToPdf(Gia_Tri)


                Catch ex As Exception

                End Try

            ElseIf Pin = 1 Then
                ' Pin 1 and Pin 4 both print straight to the printer named in TenMayIn.
                View_ChungTu_TNCN.Print((TenMayIn))
            ElseIf Pin = 4 Then
                View_ChungTu_TNCN.Print((TenMayIn))

            End If

            ' Only the local references are cleared. The report keeps Dt_XML as its DataSource.
            Dt_XML = Nothing
            Dr_XML = Nothing

        Catch ex As Exception
            ' Errors after the XML step, such as in ThamSo, document generation or printing, are
            ' reported with the same general message.
            MsgBox("Chứng từ điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
            Exit Try
        End Try

    End Sub

End Class
