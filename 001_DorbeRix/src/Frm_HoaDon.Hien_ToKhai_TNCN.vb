' Fills the electronic-document registration report View_ToKhai_CTDT from one declaration XML
' file, then exports it to PDF or prints it. The declaration is read section by section: general
' info, issuer and usage options, transmission method, the filer's signature, and the list of
' digital certificates, which goes into Table_CKS. When the path contains "_109.XML", a matching
' tax-office notice (_111 preferred, else _110) is loaded into the same XmlDocument to add the
' acceptance or rejection text and the office's signature. Report fields must all be set before
' CreateDocument, and the Pin argument picks the output. A bad declaration shows a message and
' jumps to Thoat_Ngay, skipping all output.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data.OleDb
Imports DevExpress.Utils.Menu
Imports System.Math
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraPrinting
Imports System.Xml
Imports System.Security.Cryptography.Xml
Imports System.Security
Imports DorbeRix.Module1
Imports DorbeRix.clsFTP
Imports QRCodeLib
Imports System.Drawing.Drawing2D
Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Hien_ToKhai_TNCN(ByVal File_XML As String, ByVal Pin As Integer, ByVal File_PDF_BB As String)
        Dim ngay_lap As String = ""
        Try
            Dim mahoa As String
            Dim ds As New DataSet
            Dim sMsg As String = ""
            Dim ngay As String = ""
            Dim sign As Boolean = False
            Dim i As Integer
            Dim row As DataRow
            mahoa = ""
            ' Collects one row per certificate entry; it is later bound to the report's Detail_CKS
            ' band under the member name "DS_CKS".
            Dim Table_CKS As New DataSet_HoaDon.DS_CKSDataTable
            Table_CKS.Clear()
            Dim Table_TCGP As New DataSet_HoaDon.DS_TCGPDataTable
            Table_TCGP.Clear()

            Dim Table_TCTN As New DataSet_HoaDon.DS_TCTNDataTable
            Table_TCTN.Clear()

            Dim xmlDoc As XmlDocument
            Dim XML_DuLieu_Hop_Le As Boolean
            Dim strFile As String
            Dim i_FileSize_KB As Integer
            Dim Nam_File_DuLieu_Ban_Chep As Integer

            Dim xmlElement As XmlElement
            Dim xmlNodeList As XmlNodeList
            Dim xmlnsManager As XmlNamespaceManager
            Dim NameSpace_URI As String
            '----Kiem tra du lieu
            Try
                xmlDoc = New XmlDocument
                ' With no resolver, Load does not fetch external DTDs or entities referenced by
                ' the file.
                xmlDoc.XmlResolver = Nothing
                xmlDoc.Load(File_XML)
                xmlnsManager = New XmlNamespaceManager(xmlDoc.NameTable)
                xmlnsManager.AddNamespace("TDiep", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")

                NameSpace_URI = xmlDoc.DocumentElement.NamespaceURI
                Try

                    ' The indexer returns the first child element named DLieu, or Nothing. If it
                    ' is missing, GetElementsByTagName throws, the catch below shows the
                    ' seller-info message and the method skips to Thoat_Ngay without rendering.
                    xmlElement = xmlDoc.DocumentElement("DLieu")
                    xmlNodeList = xmlElement.GetElementsByTagName("TTChung")

                    ' Each field group has its own Try, so a missing child element only leaves
                    ' that group blank. xmlNode("X") returns Nothing, and reading InnerText then
                    ' throws into the empty catch.
                    For Each xmlNode As Object In xmlNodeList
                        Try
                            ' Any value other than "1" is treated as a change of registration, so
                            ' only one of the two check boxes gets its "x".
                            If Microsoft.VisualBasic.Trim(xmlNode("HThuc").InnerText) = "1" Then  '------ "1" -Tạo mới chứng từ điện tử (HĐ/tem/vé thẻ): 
                                View_ToKhai_CTDT.Chk_DangKy_Moi.Text = "x"
                            Else
                                View_ToKhai_CTDT.Chk_ThayDoi_HD.Text = "x"
                            End If
                            ngay = Trim(xmlNode("NLap").InnerText)
                            ' CDate parses the NLap text, and the result becomes "Ngày dd tháng MM
                            ' năm yyyy" with day and month padded to two digits and the year to
                            ' four.
                            ngay = "Ngày " & DateAndTime.Day(CDate(ngay)).ToString("00") & " tháng " & Month(CDate(ngay)).ToString("00") & " năm " & Year(CDate(ngay)).ToString("0000")
                            View_ToKhai_CTDT.Txt_NgayThangNam_Lap.Text = ngay
                        Catch ex As Exception

                        End Try

                        Try
                            '---- Thong tin Doanh Nghiep
                            View_ToKhai_CTDT.Txt_CQThue.Text = Convert_XMLData_Text(Strings.Trim(xmlNode("CQTQLy").InnerText))
                            View_ToKhai_CTDT.Txt_Ten_CTY.Text = Convert_XMLData_Text(Strings.Trim(xmlNode("TNNT").InnerText))
                            View_ToKhai_CTDT.Txt_MST_CTy.Text = Strings.Trim(xmlNode("MST").InnerText)
                            View_ToKhai_CTDT.Txt_DiaChi.Text = Convert_XMLData_Text(Strings.Trim(xmlNode("DCLHe").InnerText))

                        Catch ex As Exception

                        End Try

                        Try
                            '---- Thong tin lien he -----------------    
                            View_ToKhai_CTDT.Txt_Email_LienHe.Text = Strings.Trim(xmlNode("DCTDTu").InnerText)
                        Catch ex As Exception

                        End Try

                        Try
                            View_ToKhai_CTDT.Txt_Nguoi_LienHe.Text = Convert_XMLData_Text(Strings.Trim(xmlNode("NLHe").InnerText))
                            View_ToKhai_CTDT.Txt_Tel_LienHe.Text = Strings.Trim(xmlNode("DTLHe").InnerText)

                        Catch ex As Exception

                        End Try


                    Next

                    xmlNodeList = xmlElement.GetElementsByTagName("DTPHanh")
                    For Each xmlNode As Object In xmlNodeList
                        Try
                            '---- Thong tin khai bao -----------------                        
                            View_ToKhai_CTDT.Chk_CQT_PhatHanh.Text = IIf(Strings.Trim(xmlNode("CQTPHanh").InnerText) = "1", "x", "")
                            View_ToKhai_CTDT.Chk_CongTy_PhatHanh.Text = IIf(Strings.Trim(xmlNode("TCCNPHanh").InnerText) = "1", "x", "")
                        Catch ex As Exception

                        End Try
                    Next

                    xmlNodeList = xmlElement.GetElementsByTagName("LHSDung")
                    For Each xmlNode As Object In xmlNodeList
                        Try
                            ' If one of these five elements is missing, the exception stops the
                            ' rest of the block, so later boxes in the same node stay unchanged.
                            View_ToKhai_CTDT.Chk_CTTNCNhan.Text = IIf(Strings.Trim(xmlNode("CTTNCNhan").InnerText) = "1", "x", "")
                            View_ToKhai_CTDT.Chk_CTKTTTMDTu.Text = IIf(Strings.Trim(xmlNode("CTKTTTMDTu").InnerText) = "1", "x", "")


                            View_ToKhai_CTDT.Chk_BLTPLPKIn.Text = IIf(Strings.Trim(xmlNode("BLTPLPKIn").InnerText) = "1", "x", "")
                            View_ToKhai_CTDT.Chk_BLTPLPIn.Text = IIf(Strings.Trim(xmlNode("BLTPLPIn").InnerText) = "1", "x", "")
                            View_ToKhai_CTDT.Chk_BLTTPLPhi.Text = IIf(Strings.Trim(xmlNode("BLTTPLPhi").InnerText) = "1", "x", "")
                        Catch ex As Exception

                        End Try
                    Next

                    xmlNodeList = xmlElement.GetElementsByTagName("HTGDLCTDT")
                    For Each xmlNode As Object In xmlNodeList
                        Try
                            ' The transmission-method flags follow the same "1" to "x" rule, and
                            ' each HTGDLCTDT node found overwrites the previous one's values.
                            View_ToKhai_CTDT.Chk_CDLQCCQT.Text = IIf(Strings.Trim(xmlNode("CDLQCCQT").InnerText) = "1", "x", "")
                            View_ToKhai_CTDT.Chk_CDLQTCTN.Text = IIf(Strings.Trim(xmlNode("CDLQTCTN").InnerText) = "1", "x", "")
                            View_ToKhai_CTDT.Chk_CDLQTCTNUT.Text = IIf(Strings.Trim(xmlNode("CDLQTCTNUT").InnerText) = "1", "x", "")
                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception
                    MsgBox("chứng từ điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ngay
                End Try

                '------ Kiem tra chu ky so ------------
                strFile = ""
                i_FileSize_KB = 0
                Nam_File_DuLieu_Ban_Chep = 0
                XML_DuLieu_Hop_Le = False
                ' The filer's signature block is read only when the form-level flag
                ' Is_ChuKySo_HopLe is True; otherwise the signature text and image keep their
                ' design-time visibility.
                If Is_ChuKySo_HopLe = True Then
                    Try
                        ' Every level of DLieu/TKhai/DSCKS/NNT must exist. If one is absent, the
                        ' exception comes before the visibility lines below, so the sign controls
                        ' are left as they were.
                        xmlElement = xmlDoc.DocumentElement("DLieu")("TKhai")("DSCKS")("NNT")
                        xmlNodeList = xmlElement.GetElementsByTagName("SignatureProperty")
                        View_ToKhai_CTDT.Txt_Sign.Visible = False
                        View_ToKhai_CTDT.Img_Sign.Visible = False
                        For Each xmlNode As XmlNode In xmlNodeList
                            Try


                                ' This relies on Txt_Ten_CTY having already been filled from TNNT
                                ' above; the signer line shows the company name, not a name from
                                ' the certificate.
                                sMsg = "Ký bởi : " & View_ToKhai_CTDT.Txt_Ten_CTY.Text & vbCrLf
                                ' Replacing the "T" separator gives a "date time" string that
                                ' CDate can parse. The result is shown as dd/MM/yyyy, and only a
                                ' parse success makes the text and image visible.
                                ngay = Replace(Trim(xmlNode("SigningTime").InnerText), "T", " ")
                                ngay = DateAndTime.Day(CDate(ngay)).ToString("00") & "/" & Month(CDate(ngay)).ToString("00") & "/" & Year(CDate(ngay)).ToString("0000")
                                sMsg = sMsg & "Ký ngày : " & ngay
                                View_ToKhai_CTDT.Txt_Sign.Text = sMsg
                                View_ToKhai_CTDT.Txt_Sign.Visible = True
                                View_ToKhai_CTDT.Img_Sign.Visible = True
                                sign = True

                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try
                    '-- cong dan khai bao
                    Try
                        xmlElement = xmlDoc.DocumentElement("DLieu")("TKhai")("DSCKS")("NNT")
                        xmlNodeList = xmlElement.GetElementsByTagName("X509Data")
                        For Each xmlNode As XmlNode In xmlNodeList
                            Try
                                ' If several X509Data nodes exist, the label ends up holding the
                                ' last certificate's text.
                                View_ToKhai_CTDT.Lbl_Key_CKSo_CTy.Text = Strings.Trim(xmlNode("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                End If
              

                Try
                    ' Certificate rows come from DLTKhai/NDTKhai/DSCTSSDung. If that path is
                    ' absent, the table stays empty and the report shows no certificate lines.
                    xmlElement = xmlDoc.DocumentElement("DLieu")("TKhai")("DLTKhai")("NDTKhai")("DSCTSSDung")
                    xmlNodeList = xmlElement.GetElementsByTagName("CTS")
                    For Each xmlNode As Object In xmlNodeList
                        row = Table_CKS.NewRow
                        Try
                            ' If any field is missing, the catch blanks STT but the row is still
                            ' added below, so a partial entry still appears in the list.
                            row("STT") = Strings.Trim(xmlNode("STT").InnerText)
                            row("TEN_CQ") = Strings.Trim(xmlNode("TTChuc").InnerText)
                            row("SO_SERI") = Strings.Trim(xmlNode("Seri").InnerText)
                            row("TU_NGAY") = Strings.Trim(xmlNode("TNgay").InnerText)
                            row("DEN_NGAY") = Strings.Trim(xmlNode("DNgay").InnerText)
                            ' Only codes 1, 2 and 3 get a label; any other code leaves HINH_THUC
                            ' unset.
                            If Strings.Trim(xmlNode("HThuc").InnerText) = "1" Then
                                row("HINH_THUC") = "1-Thêm mới"
                            ElseIf Strings.Trim(xmlNode("HThuc").InnerText) = "2" Then
                                row("HINH_THUC") = "2-Gia hạn"
                            ElseIf Strings.Trim(xmlNode("HThuc").InnerText) = "3" Then
                                row("HINH_THUC") = "3-Ngừng sử dụng"
                            End If
                        Catch ex As Exception
                            row("STT") = ""
                        End Try
                        Table_CKS.Rows.Add(row)

                    Next
                Catch ex As Exception

                End Try

                '--- Lay thong tin tai file thong bao thue 
                '--------Tim File thong bao thue
                Dim File_TB As String
                File_TB = ""
                Dim File_TB_text As String
                File_TB_text = ""
                ' InStr and Replace compare case-sensitively here, so only an upper-case
                ' "_109.XML" path triggers the notice lookup. For example, "A_109.XML" first tries
                ' "A_111.XML" and falls back to "A_110.XML" when Dir finds nothing.
                If InStr(File_XML, "_109.XML") <> 0 Then
                    File_TB = "111"
                    File_TB_text = Replace(File_XML, "_109.XML", "_" & File_TB & ".XML")
                    If Dir(File_TB_text) = "" Then
                        File_TB = "110"
                        File_TB_text = Replace(File_XML, "_109.XML", "_" & File_TB & ".XML")
                    End If
                End If

                ' When no notice path was built, File_TB_text is empty and the whole notice
                ' section is skipped.
                If Dir(File_TB_text) <> "" And File_TB_text <> "" Then
                    Dim LyDo As String = "OK"
                    Dim Ly_Do1 As String
                    Ly_Do1 = ""
                    Try
                        ' The notice replaces the declaration in xmlDoc. If loading fails,
                        ' RemoveAll leaves no DocumentElement, so every lookup below throws into
                        ' its catch and no status or CQT signature is shown.
                        xmlDoc.Load(File_TB_text)
                    Catch ex As Exception
                        xmlDoc.RemoveAll()
                    End Try
                    Try
                        xmlElement = xmlDoc.DocumentElement("DLieu")
                        xmlNodeList = xmlElement.GetElementsByTagName("DLTBao")
                        For Each xmlNode As XmlNode In xmlNodeList
                            ' A 110 notice reports receipt through THop: 1 or 3 means received and
                            ' pending, 2 or 4 means not received, with reasons appended. Any other
                            ' code is shown as its raw text.
                            If File_TB = "110" Then
                                Ly_Do1 = Strings.Trim(xmlNode("THop").InnerText)
                                If Ly_Do1 = "1" Or Ly_Do1 = "3" Then
                                    Ly_Do1 = "110- CQ Thuế đã tiếp nhận chờ duyệt tờ khai"
                                ElseIf Ly_Do1 = "2" Or Ly_Do1 = "4" Then
                                    If File_TB = "110" Then
                                        If Ly_Do1 = "2" Then
                                            Ly_Do1 = "110 - Không tiếp nhận Tờ khai đăng ký sử dụng chứng từ điện tử"
                                        End If
                                        If Ly_Do1 = "4" Then
                                            Ly_Do1 = "110 - Không tiếp nhận Tờ khai đăng ký thay đổi thông tin sử dụng chứng từ điện tử"
                                        End If
                                    Else
                                        If Ly_Do1 = "2" Then
                                            Ly_Do1 = "110 - Không tiếp nhận Tờ khai đăng ký sử dụng chứng từ điện tử (TNCN)"
                                        End If
                                        If Ly_Do1 = "4" Then
                                            Ly_Do1 = "110 - Không tiếp nhận Tờ khai đăng ký thay đổi thông tin sử dụng chứng từ điện tử (TNCN)"
                                        End If
                                    End If
                                    sMsg = ""
                                    Try
                                        ' xmlNodeList is reassigned inside the outer For Each, but
                                        ' the outer loop already holds its own enumerator, so
                                        ' iteration is unaffected. LDo nodes are searched across
                                        ' the whole DLieu element, not just the current DLTBao.
                                        xmlNodeList = xmlElement.GetElementsByTagName("LDo")
                                        For Each xmlNode_LDo As XmlNode In xmlNodeList

                                            ' Each reason becomes one line in the form "- MLoi:
                                            ' MTa". A missing MLoi or MTa aborts the collection
                                            ' and drops every reason gathered so far.
                                            sMsg &= "- " & Strings.Trim(xmlNode_LDo("MLoi").InnerText) & ": " & Strings.Trim(xmlNode_LDo("MTa").InnerText) & vbCrLf
                                        Next
                                        If sMsg <> "" Then
                                            Ly_Do1 = Ly_Do1 & " với các lí do: " & vbCrLf & sMsg
                                        End If
                                    Catch ex As Exception

                                    End Try
                                End If
                                View_ToKhai_CTDT.Txt_LyDo_loi.Text = Ly_Do1
                                View_ToKhai_CTDT.Txt_LyDo_loi.Visible = True
                            Else
                                ' A 111 notice uses TTXNCQT: 1 means accepted, 2 means rejected
                                ' with reasons. For other values Ly_Do1 keeps its earlier text,
                                ' and the box stays hidden only while that text is empty.
                                If Strings.Trim(xmlNode("TTXNCQT").InnerText) = "1" Then
                                    Ly_Do1 = "111 - Cơ quan thuế đã chấp nhận tờ khai"
                                ElseIf Strings.Trim(xmlNode("TTXNCQT").InnerText) = "2" Then

                                    Ly_Do1 = "111 - Không chấp nhận đăng ký/thay đổi thông tin sử dụng chứng từ điện tử"
                                    sMsg = ""
                                    Try
                                        xmlNodeList = xmlElement.GetElementsByTagName("LDo")
                                        For Each xmlNode_LDo As XmlNode In xmlNodeList

                                            sMsg &= "- " & Strings.Trim(xmlNode_LDo("MLoi").InnerText) & ": " & Strings.Trim(xmlNode_LDo("MTa").InnerText) & vbCrLf
                                        Next
                                        If sMsg <> "" Then
                                            Ly_Do1 = Ly_Do1 & " với các lí do: " & vbCrLf & sMsg
                                        End If
                                    Catch ex As Exception
                                    End Try

                                End If
                                View_ToKhai_CTDT.Txt_LyDo_loi.Text = Ly_Do1
                                If Ly_Do1 <> "" Then
                                    View_ToKhai_CTDT.Txt_LyDo_loi.Visible = True
                                End If
                            End If
                        Next
                    Catch ex As Exception

                    End Try
                    If (LyDo = "OK") Then

                        Try
                            '---- Kiem tra chu ky cac canh bo 
                            xmlElement = xmlDoc.DocumentElement("DLieu")("TBao")("DSCKS")("CQT")
                            xmlNodeList = xmlElement.GetElementsByTagName("X509Data")
                            i = 0
                            For Each xmlNode As Object In xmlNodeList
                                Try
                                    ' The common name is cut out of the upper-cased subject. For
                                    ' example, "CN=ABC, O=XYZ" becomes "ABC, O=XYZ" after "CN="
                                    ' and then "ABC" before the first comma.
                                    sMsg = UCase(Strings.Trim(xmlNode("X509SubjectName").InnerText))
                                    i = InStr(sMsg, "CN=")
                                    If (i <> 0) Then
                                        sMsg = Mid(sMsg, i + 3)
                                    End If
                                    i = InStr(sMsg, ",")
                                    If (i <> 0) Then
                                        sMsg = Strings.Left(sMsg, i - 1)
                                    End If
                                    sMsg = "Ký bởi : " & sMsg & vbCrLf
                                    View_ToKhai_CTDT.Lbl_Key_CKSo_CQT.Text = Strings.Trim(xmlNode("X509Certificate").InnerText)
                                Catch ex As Exception

                                End Try
                            Next
                        Catch ex As Exception

                        End Try

                        Try
                            xmlElement = xmlDoc.DocumentElement("DLieu")("TBao")("DSCKS")("CQT")
                            xmlNodeList = xmlElement.GetElementsByTagName("SignatureProperty")
                            View_ToKhai_CTDT.Txt_Sign_CQT.Visible = False
                            View_ToKhai_CTDT.Img_Sign_CQT.Visible = False
                            ' sKyBoi keeps the "Ký bởi" line left in sMsg by the certificate loop,
                            ' so each signing time is appended to the same signer text rather than
                            ' accumulating.
                            Dim sKyBoi As String = sMsg
                            For Each xmlNode As XmlNode In xmlNodeList
                                Try
                                    ngay = Replace(Trim(xmlNode("SigningTime").InnerText), "T", " ")
                                    ngay = DateAndTime.Day(CDate(ngay)).ToString("00") & "/" & Month(CDate(ngay)).ToString("00") & "/" & Year(CDate(ngay)).ToString("0000")
                                    sMsg = sKyBoi & "Ký ngày : " & ngay
                                    View_ToKhai_CTDT.Txt_Sign_CQT.Text = sMsg
                                    View_ToKhai_CTDT.Txt_Sign_CQT.Visible = True
                                    View_ToKhai_CTDT.Img_Sign_CQT.Visible = True
                                    ' The CQT titles are shown only once a signing time parses, so
                                    ' a notice without SignatureProperty leaves the tax-office
                                    ' signature area hidden.
                                    View_ToKhai_CTDT.Lbl_Title_CQT.Visible = True
                                    View_ToKhai_CTDT.Lbl_Title_Sign_CQT.Visible = True
                                Catch ex As Exception

                                End Try

                            Next
                        Catch ex As Exception

                        End Try
                    End If
                End If

            Catch ex As Exception
                ' Reached when the declaration cannot be loaded or parsed at all, such as a
                ' missing file or malformed XML; output is skipped.
                MsgBox("Tờ khai đăng ký/thay đổi thông tin chứng từ không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                GoTo Thoat_Ngay
            End Try
            '---- anh nen   
            Water_Mark = My.Application.Info.DirectoryPath & "\viewinvoice-bg.jpg"
            Try
                ' The background image is optional. Without the file, the report keeps its current
                ' watermark.
                If Dir(Water_Mark) <> "" Then
                    File_Anh_Nen = Water_Mark
                    ' The old watermark image is disposed before being replaced. The Bitmap copy
                    ' is made inside Using, so the file handle opened by Image.FromFile is
                    ' released and the jpg is not left locked.
                    If View_ToKhai_CTDT.Watermark.Image IsNot Nothing Then View_ToKhai_CTDT.Watermark.Image.Dispose()
                    Using img As Image = Image.FromFile(Water_Mark)
                        View_ToKhai_CTDT.Watermark.Image = New Bitmap(img)
                    End Using
                    View_ToKhai_CTDT.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                    View_ToKhai_CTDT.Watermark.ImageTransparency = 0
                End If
            Catch ex As Exception

            End Try

            ' The source path and output mode are handed to the report before its certificate band
            ' is bound and the document is built.
            View_ToKhai_CTDT.ThamSo(File_XML, Pin)
            View_ToKhai_CTDT.Detail_CKS.DataSource = Table_CKS
            ' The member name matches the typed table's name, which lets the detail band bind to
            ' Table_CKS.
            View_ToKhai_CTDT.Detail_CKS.DataMember = "DS_CKS"

            'Xuất văn bản
            View_ToKhai_CTDT.ShowPreviewMarginLines = True
            View_ToKhai_CTDT.Txt_Tongtrang.Visible = True
            View_ToKhai_CTDT.Lbl_SoTrang.Visible = True
            ' The on-form preview shares the report's printing system, so it shows the pages built
            ' by CreateDocument. CreateDocument has to run after every field above is set.
            PrintControl1.PrintingSystem = View_ToKhai_CTDT.PrintingSystem
            View_ToKhai_CTDT.CreateDocument()
            ' The PDF path is the XML path without ".XML" and ".ACP" plus ".PDF". For example,
            ' "A_109.XML" becomes "A_109.PDF", while a lower-case ".xml" stays in the name because
            ' Replace here is case-sensitive.
            sMsg = Replace(File_XML, ".XML", "")
            sMsg = Replace(sMsg, ".ACP", "")
            sMsg = sMsg & ".PDF"


            ' Pin 0 or 2 writes the PDF, and Pin 1 or 4 prints to the printer named in TenMayIn.
            ' Other values only build the preview.
            If Pin = 2 Or Pin = 0 Then
                Try
                    If Dir(sMsg) <> "" Then
                        ' Any existing PDF is deleted first. A delete or export failure is
                        ' swallowed, so the caller gets no signal that the file was not written.
                        Kill(sMsg)
                    End If
                    View_ToKhai_CTDT.ExportToPdf(sMsg)
                Catch ex As Exception

                End Try
            ElseIf Pin = 1 Then
                View_ToKhai_CTDT.Print(TenMayIn)
            ElseIf Pin = 4 Then
                View_ToKhai_CTDT.Print(TenMayIn)
            End If
Thoat_Ngay:
            ' Reached both after normal output and through GoTo on invalid input; only the local
            ' references are dropped, and the report keeps its filled fields.
            Table_CKS = Nothing
            row = Nothing
        Catch ex As Exception
            ' Catches anything the inner handlers let through, including errors while building,
            ' exporting or printing the report.
            MsgBox("Tờ khai đăng ký/thay đổi thông tin chứng từ không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try
    End Sub
End Class
