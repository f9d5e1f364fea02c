' Reads an invoice error-notification XML file, fills the View_BB_SS report with its data and then
' previews, prints or exports that report. Header fields from DLTBao go straight into report
' controls. When Is_ChuKySo_HopLe is True, the company signature and certificate are added as
' well. Each HDon element becomes one row of a DM_SAISOT table. If a sibling _SS301 response file
' exists, its error list or the tax authority's signer details are added. The table is then bound
' to the report, shared with PrintControl1, and routed by Pin to a PDF file or a printer.
Imports System.Xml
Imports System.Xml.XPath
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Microsoft.Win32
Imports System.Drawing.Imaging
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports iTextSharp.text.pdf
Imports iTextSharp.text
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Hien_BienBan_04SaiSot(ByVal File_XML As String, ByVal Pin As Integer, ByVal File_PDF_BB As String)
        Dim Tinh_ThayThe As String = ""
        Try
            Dim NodeList_Chi_Tiet As XmlNodeList
            Dim File_XML_04SaiSot As String
            Dim NgayThongBao As String = ""
            Dim Loai_ThongBao As String = ""
            Dim CoChuKySo As Boolean = False

            Dim Ngay As String
            Dim newRow_NSD As DataRow

            ' A new typed DM_SAISOT table is made on every call, so rows from an earlier
            ' notification never carry over into this report.
            Dim Tb_SaiSot As DataTable = New DataSet_HoaDon.DM_SAISOTDataTable

            'XóaView
            Tb_SaiSot.[Clear]()

            'Đọc Loại thông báo
            Dim doc_XML_04SaiSot As XmlDocument

            Dim URI_i As String
            Dim Path_Version As String
            Dim xtable As System.Xml.XmlNodeList
            Dim Node_CT As System.Xml.XmlElement
            Dim TThai As String = ""
            Dim i As Integer
            Try

                doc_XML_04SaiSot = New XmlDocument
                ' With the resolver set to Nothing, Load does not fetch external DTDs or entities
                ' that the file refers to.
                doc_XML_04SaiSot.XmlResolver = Nothing
                doc_XML_04SaiSot.Load(File_XML)

                Dim XML_namespace_Obj1 As XmlNamespaceManager = New XmlNamespaceManager(doc_XML_04SaiSot.NameTable)
                XML_namespace_Obj1.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")

                Path_Version = doc_XML_04SaiSot.DocumentElement.NamespaceURI

                URI_i = ""
                Path_Version = ""

                Try
                    ' If the root has no DLieu child, Item returns Nothing and the next call
                    ' throws, which takes the header catch and ends the method without any output.
                    Node_CT = doc_XML_04SaiSot.DocumentElement.Item("DLieu")
                    xtable = Node_CT.GetElementsByTagName("DLTBao")

                    ' Each DLTBao overwrites the header fields, so the last one wins. A missing
                    ' child element throws and jumps to Thoat_Ham, which skips binding and output.
                    For Each Matches In xtable
                        View_BB_SS.TEN_CONGTY.Text = UCase(Convert_XMLData_Text(Trim(Matches("TNNT").InnerText)))
                        View_BB_SS.MST_CONGTY.Text = Trim(Matches("MST").InnerText)
                        View_BB_SS.Txt_CQThue.Text = Trim(Matches("TCQT").InnerText)
                        Loai_ThongBao = Trim(Matches("Loai").InnerText)

                        ' Only the code "1" selects the first label; any other Loai value,
                        ' including an empty one, gets the second label.
                        If Loai_ThongBao = "1" Then
                            View_BB_SS.Txt_LoaiThongBao.Text = "Giải trình của NNT"
                        Else
                            View_BB_SS.Txt_LoaiThongBao.Text = "Giải trình của NNT theo thông báo của CQT"
                        End If

                        NgayThongBao = Trim(Matches("NTBao").InnerText)
                        ' The NTBao text is converted to a Date three times, once each by Day,
                        ' Month and Year, and shown as "Ngày dd tháng MM năm yyyy". Text that does
                        ' not parse as a date throws into the header catch.
                        View_BB_SS.Txt_Ngay_Thongbao.Text = "Ngày " & DateAndTime.Day(NgayThongBao).ToString("00") & " tháng " & Month(NgayThongBao).ToString("00") & " năm " & Year(NgayThongBao).ToString("0000")
                    Next
                Catch ex As Exception
                    MsgBox("Thông báo sai sót không hợp lệ. Thông tin người nộp thuế.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ham
                End Try

                Dim Index As Integer = 0
                Dim Count_Item As Integer = 0
                Dim n As Integer

                Dim Mess_CKS As Boolean = False
                Dim Ngay_Ky As String = ""

                ' Both signature blocks run only when this flag is True. When it is False, the
                ' company signature controls are not touched by this method.
                If Is_ChuKySo_HopLe = True Then
                    Try
                        Node_CT = doc_XML_04SaiSot.DocumentElement.Item("DLieu")
                        xtable = Node_CT.GetElementsByTagName("SignatureProperty")

                        ' The company signature controls are hidden first, so they appear only
                        ' when a timestamp property with the expected Id is found and its date
                        ' parses.
                        View_BB_SS.Txt_Sign.Visible = False
                        View_BB_SS.Img_Sign.Visible = False
                        For Each Matches As XmlNode In xtable
                            Try
                                ' A SignatureProperty without an Id attribute makes
                                ' Attributes("Id") return Nothing; the exception is swallowed for
                                ' that item and the loop moves on.
                                If Matches.Attributes("Id").InnerText = "NBan_TimeStamp" Then
                                    TThai = "Ký bởi : " & View_BB_SS.TEN_CONGTY.Text & vbNewLine

                                    ' SigningTime has its "T" replaced by a space before Day,
                                    ' Month and Year parse it, and the result is written as
                                    ' dd/MM/yyyy.
                                    Ngay_Ky = Replace(Trim(Matches("SigningTime").InnerText), "T", " ")
                                    Ngay_Ky = DateAndTime.Day(Ngay_Ky).ToString("00") & "/" & Month(Ngay_Ky).ToString("00") & "/" & Year(Ngay_Ky).ToString("0000")
                                    TThai = TThai & "Ký ngày : " & Ngay_Ky

                                    View_BB_SS.Txt_Sign.Text = TThai
                                    View_BB_SS.Txt_Sign.Visible = True
                                    View_BB_SS.Img_Sign.Visible = True
                                    CoChuKySo = True

                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        Node_CT = doc_XML_04SaiSot.DocumentElement.Item("DLieu")
                        xtable = Node_CT.GetElementsByTagName("X509Data")

                        n = 0
                        For Each Matches In xtable
                            Try
                                TThai = Trim(Matches("X509SubjectName").InnerText)
                                ' InStr returns 0 when the tax code is absent. A certificate is
                                ' taken only if its subject name contains the company tax code,
                                ' and if several match, the last one wins.
                                If InStr(TThai, View_BB_SS.MST_CONGTY.Text) <> 0 Then
                                    View_BB_SS.Lbl_Key_CKSo_CTy.Text = Trim(Matches("X509Certificate").InnerText)

                                End If
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                End If

                Dim SERIAL_THAY_THE As String = ""
                Dim NGAY_THAY_THE As Double = 0
                Dim TONG_TIEN_THAY_THE As Double = 0

                ' Row numbers in STT start at 1 and increase only after a row has been added
                ' successfully.
                Index = 1
                Dim MCQTCap As String = ""
                Try
                    Try
                        Node_CT = doc_XML_04SaiSot.DocumentElement.Item("DLieu")
                        ' The HDon search covers the whole document rather than only DLieu, so
                        ' every HDon element in the file is listed.
                        xtable = doc_XML_04SaiSot.GetElementsByTagName("HDon")

                        For Each Matches In xtable
                            newRow_NSD = Tb_SaiSot.NewRow()

                            Try
                                newRow_NSD("STT") = Index
                            Catch ex As Exception
                                newRow_NSD("STT") = ""
                            End Try
                            MCQTCap = ""

                            ' The authority-issued code is read from MCQTCap, with MCCQT used when
                            ' that element is missing. If neither exists, the column is left
                            ' empty.
                            Try
                                MCQTCap = Trim(Matches("MCQTCap").InnerText)
                            Catch ex As Exception
                                Try
                                    MCQTCap = Trim(Matches("MCCQT").InnerText)
                                Catch
                                End Try
                            End Try

                            newRow_NSD("MCQTCap") = MCQTCap

                            ' The template symbol and the series are joined with no separator; for
                            ' example "1" and "AB" give "1AB".
                            newRow_NSD("KHHDon") = Trim(Matches("KHMSHDon").InnerText) & Trim(Matches("KHHDon").InnerText)
                            newRow_NSD("SHDon") = Trim(Matches("SHDon").InnerText)

                            ' Ngay is parsed the same way as the header date and stored as
                            ' dd/MM/yyyy text. Text that does not parse throws and stops the HDon
                            ' loop.
                            Ngay = Trim(Matches("Ngay").InnerText)
                            Ngay = DateAndTime.Day(Ngay).ToString("00") & "/" & Month(Ngay).ToString("00") & "/" & Year(Ngay).ToString("0000")
                            newRow_NSD("Ngay") = Ngay

                            Loai_ThongBao = Trim(Matches("LADHDDT").InnerText)
                            If Loai_ThongBao = "1" Then
                                Loai_ThongBao = "Hóa đơn điện tử theo Nghị định 123/2020/NĐ-CP, Nghị định 70/2025/NĐ-CP"
                            Else
                                Loai_ThongBao = "Các loại hóa đơn theo Nghị định số 51/2010/NĐ-CP và Nghị định số 04/2014/NĐ-CP"
                            End If
                            newRow_NSD("LADHDDT") = Loai_ThongBao

                            Loai_ThongBao = ""
                            ' TCTBao codes 1 to 4 map to fixed labels, and any other value gets
                            ' the summary-error label. If the element is missing, the row falls
                            ' back to the header notification label set earlier.
                            Try
                                Loai_ThongBao = Trim(Matches("TCTBao").InnerText)
                                If Loai_ThongBao = "2" Then
                                    Loai_ThongBao = "Điều chỉnh"
                                Else
                                    If Loai_ThongBao = "1" Then
                                        Loai_ThongBao = "Hủy"
                                    Else
                                        If Loai_ThongBao = "3" Then
                                            Loai_ThongBao = "Thay thế"
                                        Else
                                            If Loai_ThongBao = "4" Then
                                                Loai_ThongBao = "Giải trình"
                                            Else
                                                Loai_ThongBao = "Sai sót do tổng hợp"
                                            End If
                                        End If
                                    End If
                                End If
                            Catch ex As Exception
                                Loai_ThongBao = View_BB_SS.Txt_LoaiThongBao.Text
                            End Try

                            newRow_NSD("TCTBao") = Loai_ThongBao


                            ' LDo, KHMSHDon, KHHDon, SHDon, Ngay and LADHDDT are all read without
                            ' a fallback. A missing one throws out of the loop: the row being
                            ' built is dropped, rows already added stay, and the report is still
                            ' produced.
                            newRow_NSD("LDo") = Trim(Matches("LDo").InnerText)

                            Tb_SaiSot.Rows.Add(newRow_NSD)
                            Index = Index + 1
                        Next

                    Catch ex As Exception

                    End Try

                    ' The response file path swaps the case-sensitive suffix "_SS300.XML" for
                    ' "_SS301.XML". If the path does not end that way, Replace leaves it
                    ' unchanged, so the same file is loaded again.
                    If Dir(Replace(File_XML, "_SS300.XML", "_SS301.XML")) <> "" Then
                        Dim KetQua As String = "OK"
                        ' Loading into the same XmlDocument replaces the notification content.
                        ' Everything after this point reads only the response file.
                        doc_XML_04SaiSot.Load(Replace(File_XML, "_SS300.XML", "_SS301.XML"))

                        Try
                            Node_CT = doc_XML_04SaiSot.DocumentElement.Item("DLieu")
                            xtable = Node_CT.GetElementsByTagName("LDo")
                            ' Each LDo entry in the response adds a line "- MLoi: MTa" to the
                            ' error box and marks the result as ERROR. If the first entry lacks
                            ' MLoi or MTa, the exception skips the rest and KetQua stays "OK".
                            For Each Matches As XmlNode In xtable
                                View_BB_SS.Txt_LyDo_loi.Text = View_BB_SS.Txt_LyDo_loi.Text & "- " & Trim(Matches.Item("MLoi").InnerText) & ": " & Trim(Matches.Item("MTa").InnerText) & vbNewLine
                                View_BB_SS.Txt_LyDo_loi.Visible = True
                                KetQua = "ERROR"
                            Next
                        Catch ex As Exception

                        End Try

                        ' The tax authority signature is shown only when the response listed no
                        ' errors.
                        If KetQua = "OK" Then
                            Try
                                ' The chain reads DLieu, TBao, DSCKS and then CQT. Any missing
                                ' level returns Nothing and the next Item call throws, so this
                                ' block is skipped silently.
                                Node_CT = doc_XML_04SaiSot.DocumentElement.Item("DLieu").Item("TBao").Item("DSCKS").Item("CQT")
                                xtable = Node_CT.GetElementsByTagName("X509Data")
                                n = 0
                                For Each Matches In xtable
                                    Try
                                        TThai = UCase(Trim(Matches("X509SubjectName").InnerText))

                                        ' The signer name is taken from the upper-cased subject:
                                        ' text after "CN=" up to the first comma. For example,
                                        ' "CN=ABC, O=X" gives "ABC". When there is no "CN=" or no
                                        ' comma, that cut is skipped.
                                        i = InStr(TThai, "CN=")
                                        If i <> 0 Then TThai = Mid(TThai, i + 3)

                                        i = InStr(TThai, ",")
                                        If i <> 0 Then TThai = Strings.Left(TThai, i - 1)

                                        TThai = "Ký bởi : " & TThai & vbNewLine
                                        View_BB_SS.Lbl_Key_CKSo_Thue.Text = Trim(Matches("X509Certificate").InnerText)
                                    Catch ex As Exception

                                    End Try
                                Next
                            Catch ex As Exception

                            End Try

                            ' This block appends the signing date to the TThai text built in the
                            ' certificate block above. If that block did not run, TThai still
                            ' holds whatever value it was last given earlier in the method.
                            Try
                                Node_CT = doc_XML_04SaiSot.DocumentElement.Item("DLieu").Item("TBao").Item("DSCKS").Item("CQT")
                                xtable = Node_CT.GetElementsByTagName("SignatureProperty")

                                ' The tax signature controls start hidden and are shown, together
                                ' with their titles, only after a SigningTime has parsed.
                                View_BB_SS.Txt_Sign_Thue.Visible = False
                                View_BB_SS.Img_Sign_Thue.Visible = False
                                For Each Matches As XmlNode In xtable
                                    Try
                                        Ngay_Ky = Replace(Trim(Matches("SigningTime").InnerText), "T", " ")
                                        Ngay_Ky = DateAndTime.Day(Ngay_Ky).ToString("00") & "/" & Month(Ngay_Ky).ToString("00") & "/" & Year(Ngay_Ky).ToString("0000")
                                        TThai = TThai & "Ký ngày : " & Ngay_Ky

                                        View_BB_SS.Txt_Sign_Thue.Text = TThai
                                        View_BB_SS.Txt_Sign_Thue.Visible = True
                                        View_BB_SS.Img_Sign_Thue.Visible = True

                                        View_BB_SS.Lbl_Title_Thue.Visible = True
                                        View_BB_SS.Lbl_Title_Sign_Thue.Visible = True

                                    Catch ex As Exception

                                    End Try
                                Next
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                Catch ex As Exception
                    ' This catch and the outer one stop the method at Thoat_Ham, so nothing is
                    ' bound, previewed, printed or exported.
                    MsgBox("Thông báo sai sót không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo Thoat_Ham
                End Try
            Catch ex As Exception
                MsgBox("Thông báo sai sót không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                GoTo Thoat_Ham
            End Try
            ' When the background image file exists next to the application, it is loaded as a
            ' zoomed watermark with transparency 0. Any failure while loading it is ignored and
            ' the report is produced without it.
            Water_Mark = My.Application.Info.DirectoryPath & "\viewinvoice-bg.jpg"
            Try
                If Dir(Water_Mark) <> "" Then
                    File_Anh_Nen = Water_Mark
                    View_BB_SS.Watermark.Image = System.Drawing.Image.FromFile(Water_Mark)
                    View_BB_SS.Watermark.ImageViewMode = ImageViewMode.Zoom
                    View_BB_SS.Watermark.ImageTransparency = 0

                End If
            Catch ex As Exception
            End Try

            ' The XML path and Pin are passed to the report before the data table is bound to it.
            View_BB_SS.ThamSo(File_XML, Pin)

            View_BB_SS.DataSource = Tb_SaiSot
            ' The data member names the typed table, so the report's bands read the DM_SAISOT rows
            ' built above.
            View_BB_SS.DataMember = "DM_SAISOT"

            View_BB_SS.ShowPreviewMarginLines = True

            ' The preview control uses the report's printing system, so the preview shows this
            ' report.
            PrintControl1.PrintingSystem = View_BB_SS.PrintingSystem

            File_XML_04SaiSot = File_XML
            ' The PDF path is the XML path with ".XML" replaced by ".PDF", for example
            ' "A_SS300.XML" becomes "A_SS300.PDF". Unlike the suffix swap above, this replace
            ' ignores case.
            File_XML_04SaiSot = Replace(File_XML_04SaiSot, ".XML", ".PDF", 1, -1, CompareMethod.Text)

            Create_Dir(File_XML_04SaiSot)

            ' Pin 300 or 301 exports to the PDF path derived from the XML, 1 prints on TenMayIn,
            ' and 2 exports to File_PDF_BB. Any other value stops after the preview is set up.
            If (Pin = 300 Or Pin = 301) Then
                Try
                    ' An existing file at the target path is deleted before export. Export
                    ' failures for 300 and 301 show the full exception text, while failures for
                    ' Pin 2 are ignored.
                    If Dir(File_XML_04SaiSot) <> "" Then Kill(File_XML_04SaiSot)
                    View_BB_SS.ExportToPdf(File_XML_04SaiSot)
                Catch ex As Exception
                    MsgBox(ex.ToString, MsgBoxStyle.Critical, TieuDe_ElroRexPro)
                End Try
            ElseIf (Pin = 1) Then
                View_BB_SS.Print(TenMayIn)
            ElseIf (Pin = 2) Then
                Try
                    If Dir(File_PDF_BB) <> "" Then Kill(File_PDF_BB)
                    View_BB_SS.ExportToPdf(File_PDF_BB)
                Catch ex As Exception
                End Try
            End If

' This label is reached both after normal output and by the GoTo in every parse failure. In both
' cases it clears the local references to the table and the last row.
Thoat_Ham:


            Tb_SaiSot = Nothing
            newRow_NSD = Nothing

        Catch ex As Exception
            ' An error that is not caught inside, such as one from binding, printing or creating
            ' the directory, ends up here and shows the generic invalid-notification message.
            MsgBox("Thông báo sai sót không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)

        End Try
    End Sub


End Class
