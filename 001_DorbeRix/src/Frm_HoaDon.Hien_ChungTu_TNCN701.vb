Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports System
Imports System.Data
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports System.Drawing
Imports System.Xml
Imports System.Security.Cryptography
Imports System.Text
Imports System.IO
Imports System.Security.Cryptography.Pkcs
Imports System.Security.Cryptography.Xml
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml.XPath

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Loads the XML voucher file at File_XML and copies values from its sections into the controls
    ''' of the View_ChungTu_TNCN701 report. It then sets the watermark text and image and the
    ''' signature texts, builds the document, and either exports a PDF beside the XML file or prints
    ''' it, depending on Pin. Sections are read in a fixed order that later steps depend on. TTChung
    ''' fills the form-level fields Mau_Full_HD and KyHieu_Full_HD and the So_HoaDon text. TCTTNhap
    ''' fills MST and TEN_CONGTY2. The watermark folder path and the signature text are built from
    ''' these, and the final watermark choice reads So_HoaDon back together with Is_DaKySo_NguoiBan.
    ''' Most optional sections swallow their own errors, while a failure in a required section shows
    ''' a message and leaves before any report is built.
    ''' </summary>
    Private Sub Hien_ChungTu_TNCN701(ByVal File_XML As String, ByVal Pin As Integer)
        Try
            ' Is_DaKySo_NguoiBan stays False unless a SignatureProperty under DSCKS/TCTTNhap
            ' yields a SigningTime that CDate can parse, and it decides the final watermark text
            ' near the end.
            Dim tmptext As String = "" : Dim Is_DaKySo_NguoiBan As Boolean = False
            Dim MST As String = ""
            Dim MST_Buyer As String = ""
            Dim Catalog As DataTable
            ' Catalog is an empty table with the DM_HANGHOA schema; nothing from the XML is added
            ' to it, so the report is bound to a data source with the expected member name but no
            ' rows.
            Catalog = New DataSet_HoaDon.DM_HANGHOADataTable : Catalog.Clear()
            Dim Invoice As XmlDocument, MyxmlNamespaceManager As XmlNamespaceManager, i As Integer
            Dim listnodes As XmlNodeList, tmpText1 As String
            Dim data_row As DataRow
            Dim DLCTu_Element As XmlElement
            Dim cn As Object, node As XmlNode
            ''----------------------------------------------------------------
            Try
                Invoice = New XmlDocument()
                ' A missing or malformed file throws here, and the outer catch shows the general
                ' invalid-voucher message and leaves the method.
                Invoice.Load(File_XML) : MyxmlNamespaceManager = New XmlNamespaceManager(Invoice.NameTable)
                MyxmlNamespaceManager.AddNamespace("CTu", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                Dim namespaceURI As String = Invoice.DocumentElement.NamespaceURI : Dim TienTeGoc As String = "" : Dim Tygia As String = ""
                ''THONG TIN HOA DON
                Try : DLCTu_Element = Invoice.DocumentElement("DLCTu") : listnodes = DLCTu_Element.GetElementsByTagName("TTChung")
                    ' If DLCTu is absent, DLCTu_Element is Nothing and the call above throws into
                    ' this block's catch. If several TTChung elements exist, the last one wins; if
                    ' none exist, the form-level fields keep whatever they held before.
                    For Each cn In listnodes
                        ' A missing child element gives Nothing, so .InnerText throws and the
                        ' whole method stops with the message. These two fields must be set here
                        ' because the logo and watermark paths are built from them further down.
                        Mau_Full_HD = Trim(cn("MSCTu").InnerText)
                        KyHieu_Full_HD = Trim(cn("KHCTu").InnerText)
                        View_ChungTu_TNCN701.Mau_HoaDon.Text = Mau_Full_HD : View_ChungTu_TNCN701.KyHieu_HoaDon.Text = KyHieu_Full_HD
                        ''------------------------------------------------------------------------------------------------------------------
                        tmptext = Trim(cn("SCTu").InnerText)
                        If KhongHien_So_0000 = False Then
                            ' Val reads leading digits and gives 0 for non-numeric text, so "123"
                            ' becomes "0000123" here and "123" in the other branch, and "abc"
                            ' becomes "0000000" or "0". The value 0 is tested again near the end
                            ' to choose the watermark.
                            View_ChungTu_TNCN701.So_HoaDon.Text = Val(tmptext).ToString("0000000")
                        Else : View_ChungTu_TNCN701.So_HoaDon.Text = CStr(Val(tmptext))
                        End If
                        ''------------------------------------------------------------------------------------------------------------------
                        tmptext = Trim(cn("NLap").InnerText)
                        ' CDate parses NLap with the current culture; day and month are padded to
                        ' two digits and the year to four. A value it cannot parse throws and
                        ' aborts the method.
                        View_ChungTu_TNCN701.Txt_Ngay_HD.Text = "Ngày (date) " + Microsoft.VisualBasic.Day(CDate(tmptext)).ToString("00") + " tháng (month) " + Microsoft.VisualBasic.Month(CDate(tmptext)).ToString("00") + " năm (year) " + Year(CDate(tmptext)).ToString("0000")
                    Next
                Catch ex As Exception
                    ' Any failure while reading TTChung ends the method here, so no report is
                    ' shown, printed or exported.
                    MsgBox("Chứng từ điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro) : Exit Sub
                End Try

                ' In TCTTNhap, Ten, MST and DChi are required because a missing one throws into
                ' the catch below; SDThoai has its own empty catch and is optional.
                Try : DLCTu_Element = Invoice.DocumentElement("DLCTu") : listnodes = DLCTu_Element.GetElementsByTagName("TCTTNhap")
                    For Each cn In listnodes
                        View_ChungTu_TNCN701.TEN_CONGTY2.Text = Convert_XMLData_Text(Trim(cn("Ten").InnerText))
                        View_ChungTu_TNCN701.TEN_CONGTY2.Text = View_ChungTu_TNCN701.TEN_CONGTY2.Text
                        ''-----------------------------------------------------------------------------------------
                        MST = Trim(cn("MST").InnerText)
                        View_ChungTu_TNCN701.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(cn("DChi").InnerText))
                        Try : View_ChungTu_TNCN701.TEL_CONGTY.Text = Trim(cn("SDThoai").InnerText)
                        Catch ex As Exception : End Try
                        ' Dashes are removed so that each remaining character fills one box, for
                        ' example "0101234567-001" becomes 13 characters filling MST_0 to MST_12.
                        ' An empty value becomes ten spaces, so MST_0 to MST_9 are still made
                        ' visible, with blank text.
                        MST_Buyer = Replace(MST, "-", "") : If Trim(MST_Buyer) = "" Then MST_Buyer = "          "
                        ' Only positions 1 to 13 have boxes, so longer values are cut off, and
                        ' boxes beyond the value's length keep their design-time state.
                        ' Lbl_Gach_MST becomes visible only when an eleventh character exists.
                        For i = 1 To Len(MST_Buyer)
                            ' In a single-line If, every statement after a colon also belongs to
                            ' the Then part, so Visible is set only for the matching position.
                            If i = 1 Then View_ChungTu_TNCN701.MST_0.Text = Strings.Left(MST_Buyer, 1) : View_ChungTu_TNCN701.MST_0.Visible = True
                            If i = 2 Then View_ChungTu_TNCN701.MST_1.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_1.Visible = True
                            If i = 3 Then View_ChungTu_TNCN701.MST_2.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_2.Visible = True
                            If i = 4 Then View_ChungTu_TNCN701.MST_3.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_3.Visible = True
                            If i = 5 Then View_ChungTu_TNCN701.MST_4.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_4.Visible = True
                            If i = 6 Then View_ChungTu_TNCN701.MST_5.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_5.Visible = True
                            If i = 7 Then View_ChungTu_TNCN701.MST_6.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_6.Visible = True
                            If i = 8 Then View_ChungTu_TNCN701.MST_7.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_7.Visible = True
                            If i = 9 Then View_ChungTu_TNCN701.MST_8.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_8.Visible = True
                            If i = 10 Then View_ChungTu_TNCN701.MST_9.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_9.Visible = True
                            If i = 11 Then
                                View_ChungTu_TNCN701.MST_10.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_10.Visible = True
                                View_ChungTu_TNCN701.Lbl_Gach_MST.Visible = True
                            End If
                            If i = 12 Then View_ChungTu_TNCN701.MST_11.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_11.Visible = True
                            If i = 13 Then View_ChungTu_TNCN701.MST_12.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_12.Visible = True
                        Next
                    Next
                Catch ex As Exception
                    MsgBox("Chứng từ điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro) : Exit Sub
                End Try
                ''-----------------------------------------------------------------------------------------------
                Try : listnodes = Invoice.GetElementsByTagName("HUY_TNCN70")
                    ' HUY_TNCN70 is searched in the whole document, not only under DLCTu. A
                    ' non-empty LYDO_HUY shows the diagonal lines, sets the watermark text and
                    ' puts the reason in Lbl_Title_ThayTheHD. Errors are swallowed, so the section
                    ' is optional.
                    For Each cn In listnodes : tmptext = Trim(cn("LYDO_HUY").InnerText)
                        If Trim(tmptext) <> "" Then
                            View_ChungTu_TNCN701.Gach_Cheo1.Visible = True : View_ChungTu_TNCN701.Gach_Cheo2.Visible = True
                            ' The lines take the height of GroupHeader2 so they span that band;
                            ' the same heights are set again unconditionally before the document
                            ' is built.
                            View_ChungTu_TNCN701.Gach_Cheo1.HeightF = View_ChungTu_TNCN701.GroupHeader2.HeightF
                            View_ChungTu_TNCN701.Gach_Cheo2.HeightF = View_ChungTu_TNCN701.GroupHeader2.HeightF
                            View_ChungTu_TNCN701.Watermark.Text = "CHỨNG TỪ GỬI CƠ QUAN THUẾ LỖI" : View_ChungTu_TNCN701.Watermark.TextTransparency = 100
                            View_ChungTu_TNCN701.Watermark.Font = New Font("TAHOMA", 30)
                            View_ChungTu_TNCN701.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(tmptext) : View_ChungTu_TNCN701.Lbl_Title_ThayTheHD.Visible = True
                        End If
                    Next
                Catch ex As Exception : End Try

                Try : listnodes = Invoice.GetElementsByTagName("BITHAYTHE_TNCN70")
                    ' This block runs after the HUY_TNCN70 block, so when both reasons are
                    ' present, this watermark text, font and reason label replace the earlier
                    ' ones. A later TTCTLQuan element can still overwrite the label.
                    For Each cn In listnodes : tmptext = Trim(cn("LYDO_BITHAYTHE").InnerText)
                        If Trim(tmptext) <> "" Then
                            View_ChungTu_TNCN701.Gach_Cheo1.Visible = True : View_ChungTu_TNCN701.Gach_Cheo2.Visible = True
                            View_ChungTu_TNCN701.Gach_Cheo1.HeightF = View_ChungTu_TNCN701.GroupHeader2.HeightF
                            View_ChungTu_TNCN701.Gach_Cheo2.HeightF = View_ChungTu_TNCN701.GroupHeader2.HeightF
                            View_ChungTu_TNCN701.Watermark.Text = "CHỨNG TỪ BỊ THAY THẾ" : View_ChungTu_TNCN701.Watermark.TextTransparency = 100
                            View_ChungTu_TNCN701.Watermark.Font = New Font("TAHOMA", 33)
                            View_ChungTu_TNCN701.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(tmptext) : View_ChungTu_TNCN701.Lbl_Title_ThayTheHD.Visible = True
                        End If
                    Next
                Catch ex As Exception : End Try
                '''--------------------------------------------------------------------------------------------------------------
                Try : DLCTu_Element = Invoice.DocumentElement("DLCTu") : listnodes = DLCTu_Element.GetElementsByTagName("NNT")
                    ' Each NNT field has its own try, so a missing child leaves that control blank
                    ' or unchanged. Only a missing DLCTu reaches the outer catch with the buyer
                    ' message.
                    For Each cn In listnodes
                        Try : View_ChungTu_TNCN701.TEN_KHACHHANG.Text = UCase(Convert_XMLData_Text(Trim(cn("Ten").InnerText)))
                        Catch ex As Exception : View_ChungTu_TNCN701.TEN_KHACHHANG.Text = "" : End Try
                        ''-----------------------------------------------------------------
                        MST_Buyer = "" : Try : MST_Buyer = Trim(cn("MST").InnerText) : Catch ex As Exception : End Try : If Trim(MST_Buyer) = "" Then MST_Buyer = "          "
                        ' Unlike the block above, dashes are not removed here, so "0101234567-001"
                        ' puts "-" in MST_NT_10 and drops its fourteenth character. Lbl_Gach_MST
                        ' is the same label the block above uses.
                        For i = 1 To Len(MST_Buyer)
                            If i = 1 Then View_ChungTu_TNCN701.MST_NT_0.Text = Strings.Left(MST_Buyer, 1) : View_ChungTu_TNCN701.MST_NT_0.Visible = True
                            If i = 2 Then View_ChungTu_TNCN701.MST_NT_1.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_1.Visible = True
                            If i = 3 Then View_ChungTu_TNCN701.MST_NT_2.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_2.Visible = True
                            If i = 4 Then View_ChungTu_TNCN701.MST_NT_3.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_3.Visible = True
                            If i = 5 Then View_ChungTu_TNCN701.MST_NT_4.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_4.Visible = True
                            If i = 6 Then View_ChungTu_TNCN701.MST_NT_5.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_5.Visible = True
                            If i = 7 Then View_ChungTu_TNCN701.MST_NT_6.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_6.Visible = True
                            If i = 8 Then View_ChungTu_TNCN701.MST_NT_7.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_7.Visible = True
                            If i = 9 Then View_ChungTu_TNCN701.MST_NT_8.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_8.Visible = True
                            If i = 10 Then View_ChungTu_TNCN701.MST_NT_9.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_9.Visible = True
                            ' All three statements after Then are conditional, so Lbl_Gach_MST is
                            ' shown only for an eleventh character.
                            If i = 11 Then View_ChungTu_TNCN701.MST_NT_10.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_10.Visible = True : View_ChungTu_TNCN701.Lbl_Gach_MST.Visible = True
                            If i = 12 Then View_ChungTu_TNCN701.MST_NT_11.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_11.Visible = True
                            If i = 13 Then View_ChungTu_TNCN701.MST_NT_12.Text = Mid(MST_Buyer, i, 1) : View_ChungTu_TNCN701.MST_NT_12.Visible = True
                        Next
                        ''---------------------------------------------------------------------------------------------------------------
                        Try : View_ChungTu_TNCN701.DIACHI_KHACHHANG.Text = Convert_XMLData_Text(Trim(cn("DChi").InnerText))
                        Catch ex As Exception : View_ChungTu_TNCN701.DIACHI_KHACHHANG.Text = "" : End Try
                        ''-------------------------------------------------------------------------------------------------------------
                        Try : View_ChungTu_TNCN701.Txt_Tel_KhachHang.Text = Trim(cn("SDThoai").InnerText) : Catch ex As Exception : End Try
                        Try : View_ChungTu_TNCN701.Txt_QuocTich.Text = Trim(cn("QTich").InnerText) : Catch ex As Exception : End Try

                        Try
                            ' A CNCTru value of 1 marks Txt_CuTru. Any other value, including 0,
                            ' empty or text, marks Txt_Khong_CuTru. If the element is missing, the
                            ' lookup throws and neither box is marked.
                            If Val(Trim(cn("CNCTru").InnerText)) = 1 Then View_ChungTu_TNCN701.Txt_CuTru.Text = "X" Else View_ChungTu_TNCN701.Txt_Khong_CuTru.Text = "X"
                        Catch ex As Exception : End Try
                        Try : View_ChungTu_TNCN701.Txt_CCCD.Text = Trim(cn("CCCDan").InnerText) : Catch ex As Exception : End Try
                    Next
                Catch ex As Exception : MsgBox("Chứng từ điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information, TieuDe_ElroRexPro) : Exit Sub
                End Try
                ''----------------------------------------------------------------------------------------------
                Try : DLCTu_Element = Invoice.DocumentElement("DLCTu") : listnodes = DLCTu_Element.GetElementsByTagName("TTCTLQuan")
                    ' Each TTCTLQuan element names a related voucher. Its date is rewritten as
                    ' two-digit day, two-digit month and four-digit year and passed to
                    ' TenNghiQuyet_GiamThue_HKD, and its number is padded like So_HoaDon.
                    For Each cn In listnodes
                        tmptext = Trim(cn("NLCTCLQuan").InnerText)
                        tmptext = Microsoft.VisualBasic.Day(CDate(tmptext)).ToString("00") + "/" + Microsoft.VisualBasic.Month(CDate(tmptext)).ToString("00") + "/" + Year(CDate(tmptext)).ToString("0000")
                        TenNghiQuyet_GiamThue_HKD(tmptext) : tmpText1 = ""
                        If KhongHien_So_0000 = False Then
                            tmpText1 = Val(Trim(cn("SCTCLQuan").InnerText)).ToString("0000000")
                        Else
                            ' Here the Double from Val is converted implicitly to text without
                            ' padding, for example "00123" becomes "123".
                            tmpText1 = Val(Trim(cn("SCTCLQuan").InnerText))
                        End If
                        ' The trimmed text is compared with the integer 2 through late numeric
                        ' conversion, so "2" picks the adjustment wording and any other number
                        ' picks the replacement wording. Non-numeric text throws, and the label is
                        ' left as it was.
                        If Trim(cn("TCCTu").InnerText) = 2 Then
                            View_ChungTu_TNCN701.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho chứng từ khấu trừ thuế thu nhập cá nhân: Mẫu số " + Trim(cn("KHMSCTCLQuan").InnerText) + ", ký hiệu " + Trim(cn("KHCTCLQuan").InnerText) + ", số chứng từ " + tmpText1 + ", ngày " + tmptext + "")
                        Else
                            View_ChungTu_TNCN701.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho chứng từ khấu trừ thuế thu nhập cá nhân: Mẫu số " + Trim(cn("KHMSCTCLQuan").InnerText) + ", ký hiệu " + Trim(cn("KHCTCLQuan").InnerText) + ", số chứng từ " + tmpText1 + ", ngày " + tmptext + "")
                        End If
                        ' This overwrites any reason text set by the HUY_TNCN70 or
                        ' BITHAYTHE_TNCN70 blocks, and the last TTCTLQuan element wins.
                        View_ChungTu_TNCN701.Lbl_Title_ThayTheHD.Visible = True
                    Next
                Catch ex As Exception : End Try
                ''-----------------------------------------------------------------------------------------------
                Try : DLCTu_Element = Invoice.DocumentElement("DLCTu") : listnodes = DLCTu_Element.GetElementsByTagName("TTNCNKTru")
                    ' Each TTNCNKTru field is read under its own try, so a missing or unparseable
                    ' value leaves that control's previous text.
                    For Each cn In listnodes
                        Try : View_ChungTu_TNCN701.Txt_Khoan_ThuNhap.Text = Trim(cn("KTNhap").InnerText) : Catch ex As Exception : End Try
                        Try : View_ChungTu_TNCN701.Txt_TuThang.Text = Trim(cn("TThang").InnerText) : Catch ex As Exception : End Try
                        Try : View_ChungTu_TNCN701.Txt_DenThang.Text = Trim(cn("DThang").InnerText) : Catch ex As Exception : End Try
                        Try : View_ChungTu_TNCN701.Txt_Nam.Text = Trim(cn("Nam").InnerText) : Catch ex As Exception : End Try
                        ' An empty value or exactly "0" blanks the field; anything else is parsed
                        ' with the current culture and shown with no decimals plus the currency
                        ' word. For example "1500000" gives "1,500,000 đồng" under an English
                        ' culture, while "0.00" is not equal to "0" and shows "0 đồng".
                        Try : tmptext = Trim(cn("BHiem").InnerText) : If tmptext = "" Or tmptext = "0" Then View_ChungTu_TNCN701.Txt_BHiem_BatBuoc.Text = "" Else View_ChungTu_TNCN701.Txt_BHiem_BatBuoc.Text = FormatNumber(Double.Parse(tmptext), 0) + " đồng"
                        Catch ex As Exception : End Try

                        Try : tmptext = Trim(cn("TThien").InnerText) : If tmptext = "" Or tmptext = "0" Then View_ChungTu_TNCN701.Txt_TuThien.Text = "" Else View_ChungTu_TNCN701.Txt_TuThien.Text = FormatNumber(Double.Parse(tmptext), 0) + " đồng"
                        Catch ex As Exception : End Try

                        Try : tmptext = Trim(cn("TTNCThue").InnerText) : If tmptext = "" Or tmptext = "0" Then View_ChungTu_TNCN701.Txt_ThuNhap_Phai_KhauTru.Text = "" Else View_ChungTu_TNCN701.Txt_ThuNhap_Phai_KhauTru.Text = FormatNumber(Double.Parse(tmptext), 0) + " đồng"
                        Catch ex As Exception : End Try

                        Try : tmptext = Trim(cn("TTNTThue").InnerText) : If tmptext = "" Or tmptext = "0" Then View_ChungTu_TNCN701.Txt_Tong_TinhThue.Text = "" Else View_ChungTu_TNCN701.Txt_Tong_TinhThue.Text = FormatNumber(Double.Parse(tmptext), 0) + " đồng"
                        Catch ex As Exception : End Try

                        Try : tmptext = Trim(cn("SThue").InnerText) : If tmptext = "" Or tmptext = "0" Then View_ChungTu_TNCN701.Txt_Thue_DaKhauTru.Text = "" Else View_ChungTu_TNCN701.Txt_Thue_DaKhauTru.Text = FormatNumber(Double.Parse(tmptext), 0) + " đồng"
                        Catch ex As Exception : End Try
                    Next
                Catch ex As Exception : MsgBox("Chứng từ điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information, TieuDe_ElroRexPro) : Exit Sub
                End Try
                ' Slashes in Mau_Full_HD and KyHieu_Full_HD become underscores so that each value
                ' stays one folder level, for example a KyHieu of "1/001" becomes the folder
                ' "1_001".
                LogoPath = My.Application.Info.DirectoryPath + "\Rep_Form\" + "SO_BAOCAO_DIENTU\" + MST + "\HOADON_DIENTU\" + Replace(Mau_Full_HD, "/", "_") + "\" + Replace(KyHieu_Full_HD, "/", "_") + "\Logo.png"
                Water_Mark = My.Application.Info.DirectoryPath + "\Rep_Form\" + "SO_BAOCAO_DIENTU\" + MST + "\HOADON_DIENTU\" + Replace(Mau_Full_HD, "/", "_") + "\" + Replace(KyHieu_Full_HD, "/", "_") + "\Water_Mark.png"
                Dim Is_DownFTP As Boolean = False : Dim d As Integer = 0
                ' The Boolean returned for the watermark path and the base folder gates folder
                ' creation, the FTP download and loading of the local image below.
                Dim Is_ThuMuc_HopLe As Boolean = Nam_Trong_ThuMuc(Water_Mark, My.Application.Info.DirectoryPath + "\Rep_Form\" + "SO_BAOCAO_DIENTU\")
                If Is_ThuMuc_HopLe = True Then Create_Dir(Water_Mark)
                ' These are form-level fields, so they are reset here to keep values from a
                ' previously shown voucher from carrying over when this file has no TTin entries
                ' for them.
                Path_FTP_Online = "" : LogoPath_Online = "" : WATER_MARK_Online = ""
                ''-------------------------------------------------------------------------------------------------
                Try : DLCTu_Element = Invoice.DocumentElement("DLCTu") : listnodes = DLCTu_Element.GetElementsByTagName("TTin")
                    ' Each TTin entry is a name in TTruong and a value in DLieu, and every entry
                    ' is tested against all four names. If a name repeats, its last entry wins.
                    For Each cn In listnodes : tmptext = Trim(cn("TTruong").InnerText)
                        If Trim(tmptext) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(cn("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then WATER_MARK_Online = "Ftp://" + FTP_SERVER_HD + "/" + WATER_MARK_Online
                            End If
                        End If
                        tmptext = Trim(cn("TTruong").InnerText)
                        If Trim(tmptext) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(cn("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                ' PATH gets the same decoding and prefixing as WATER_MARK and is
                                ' stored only in the form-level Path_FTP_Online field.
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then Path_FTP_Online = "Ftp://" + FTP_SERVER_HD + "/" + Path_FTP_Online
                            End If
                        End If
                        '-------------------------------------------------------------------------------------------------------------------------------------
                        Try
                            tmptext = Trim(cn("TTruong").InnerText)
                            If Trim(tmptext) = "MA_TRA_CUU" Then
                                ' MA_TRA_CUU and NOIDUNG_UYQUYEN values are shown as plain text,
                                ' without the Base64 decoding used for the two FTP keys.
                                View_ChungTu_TNCN701.Txt_Ma_TraCuu.Text = Trim(cn("DLieu").InnerText)
                                View_ChungTu_TNCN701.Lbl_TraCuu.Visible = True
                                View_ChungTu_TNCN701.Txt_Ma_TraCuu.Visible = True
                            End If
                        Catch ex As Exception

                        End Try
                        ''--------------------------------------------------------------------------------------------------------------------------------------------------
                        Try
                            tmptext = Trim(cn("TTruong").InnerText)
                            If Trim(tmptext) = "NOIDUNG_UYQUYEN" Then
                                View_ChungTu_TNCN701.Txt_NoiDung_UyQuyenQT.Text = Trim(cn("DLieu").InnerText)
                                View_ChungTu_TNCN701.Txt_NoiDung_UyQuyenQT.Visible = True
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                    ''---------------------------------------------------------------------------------------------------------------------------------------------
                    If Is_ThuMuc_HopLe = True AndAlso Dir(Water_Mark) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" AndAlso UCase(WATER_MARK_Online).StartsWith(UCase("Ftp://" + FTP_SERVER_HD + "/")) Then
                        ' This runs only when there is no local watermark file yet, the decoded
                        ' URL is on FTP_SERVER_HD and an FTP login is set. Once the file is saved
                        ' locally, later views reuse it without downloading.
                        Cursor = Cursors.WaitCursor : Application.DoEvents()
                        ' Up to five attempts are made, stopping at the first that returns True;
                        ' an exception ends all remaining attempts silently.
                        Try : For d = 1 To 5 : Is_DownFTP = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False) : If Is_DownFTP = True Then Exit For
                            Next
                        Catch ex As Exception : End Try
                        ' The empty catch above lets execution reach this line, so the wait cursor
                        ' is restored even when the download throws.
                        Cursor = Cursors.Default
                    End If
                    ''''---------------------------------------------------------------------------------------------------------------------------------------
                    If Trim(WATER_MARK_Online) <> "" Then
                        ' The image is loaded only from the local file, so a failed download
                        ' leaves the design-time image in place. When WATER_MARK_Online is empty,
                        ' the image is cleared even if a local file exists.
                        If Is_ThuMuc_HopLe = True AndAlso Dir(Water_Mark) <> "" Then
                            File_Anh_Nen = Water_Mark
                            ' Image.FromFile keeps the file locked while the image is alive, so
                            ' the local watermark file cannot be replaced or deleted meanwhile.
                            View_ChungTu_TNCN701.Watermark.Image = Image.FromFile(Water_Mark)
                            View_ChungTu_TNCN701.Watermark.ImageViewMode = ImageViewMode.Stretch
                            View_ChungTu_TNCN701.Watermark.ImageTransparency = 0
                        End If
                    Else : View_ChungTu_TNCN701.Watermark.Image = Nothing
                    End If
                Catch ex As Exception
                    ' Any error in the TTin section only clears the image; texts already set from
                    ' earlier TTin entries stay.
                    View_ChungTu_TNCN701.Watermark.Image = Nothing
                End Try

                Dim Count_TongSo_DTu_CKy As Integer = 0, Count_Dung_DTu As Integer = 0 : Dim Is_Huy_Bo As Boolean = False : Dim Ngay_Ky As String = ""
                ''--------------------------------------------------------------------------------------------------------------------------------
                '' KIEM TRA CHU KY HOP LE
                If Is_ChuKySo_HopLe = True Then
                    ' Is_ChuKySo_HopLe is a form-level flag not set in this method. When it is
                    ' False, this whole section is skipped, Is_DaKySo_NguoiBan stays False, and
                    ' the draft watermark is chosen later.
                    View_ChungTu_TNCN701.Txt_Sign.Visible = False : View_ChungTu_TNCN701.Img_Sign.Visible = False
                    ''' LAY DU LIEU TREN CKSo cua Cong Ty
                    Try : DLCTu_Element = Invoice.DocumentElement("DSCKS")("TCTTNhap") : listnodes = DLCTu_Element.GetElementsByTagName("SignatureProperty")
                        ' DSCKS and TCTTNhap are looked up by element name; if either is missing,
                        ' the lookup throws and the signature texts simply stay hidden. Each
                        ' SignatureProperty overwrites Txt_Sign, so the last one wins.
                        For Each node In listnodes
                            Try
                                ' The "T" between date and time is replaced by a space so CDate
                                ' can parse the value; only the date part is shown, together with
                                ' the company name read earlier from TCTTNhap.
                                tmptext = "Ký bởi : " + View_ChungTu_TNCN701.TEN_CONGTY2.Text + vbCrLf : Ngay_Ky = Replace(Trim(node("SigningTime").InnerText), "T", " ")
                                Ngay_Ky = Microsoft.VisualBasic.Day(CDate(Ngay_Ky)).ToString("00") + "/" + Microsoft.VisualBasic.Month(CDate(Ngay_Ky)).ToString("00") + "/" + Year(CDate(Ngay_Ky)).ToString("0000")
                                tmptext = tmptext + "Ký ngày : " + Ngay_Ky : View_ChungTu_TNCN701.Txt_Sign.Text = tmptext
                                View_ChungTu_TNCN701.Txt_Sign.Visible = True : View_ChungTu_TNCN701.Img_Sign.Visible = True
                                ' This is set only after the date parsed, so an unreadable
                                ' SigningTime counts as unsigned for the watermark choice.
                                Is_DaKySo_NguoiBan = True
                            Catch ex As Exception : End Try
                        Next
                    Catch ex As Exception : End Try
                    ''========================================================================
                    Try : DLCTu_Element = Invoice.DocumentElement("DSCKS")("CQT") : listnodes = DLCTu_Element.GetElementsByTagName("SignatureProperty")
                        For Each node In listnodes
                            Try : Ngay_Ky = Replace(Trim(node("SigningTime").InnerText), "T", " ")
                                ' The last nine characters of the original string are appended,
                                ' which is " hh:mm:ss" when SigningTime ends with the seconds. A
                                ' zone suffix or fractional seconds would put other characters
                                ' there.
                                Ngay_Ky = Microsoft.VisualBasic.Day(CDate(Ngay_Ky)).ToString("00") + "/" + Microsoft.VisualBasic.Month(CDate(Ngay_Ky)).ToString("00") + "/" + Year(CDate(Ngay_Ky)).ToString("0000") + Microsoft.VisualBasic.Right(Ngay_Ky, 9)
                                View_ChungTu_TNCN701.Txt_Sign_CQT.Text = "Ký ngày : " + Ngay_Ky
                            Catch ex As Exception : End Try
                        Next
                    Catch ex As Exception : End Try
                    ''' LAY DU LIEU TREN CKSo cua Cong Ty
                    Try : DLCTu_Element = Invoice.DocumentElement("DSCKS")("TCTTNhap") : listnodes = DLCTu_Element.GetElementsByTagName("X509Data")
                        For Each node In listnodes
                            Try
                                ' The certificate text from the last X509Data element is shown as
                                ' it appears in the XML, without decoding.
                                View_ChungTu_TNCN701.Lbl_Key_CKSo_CTy.Text = Trim(node("X509Certificate").InnerText)
                            Catch ex As Exception : End Try
                        Next
                    Catch ex As Exception : End Try
                End If
            Catch ex As Exception
                ' This catches errors not handled by the inner blocks, for example an unreadable
                ' file, and leaves before any report is built.
                MsgBox("Chứng từ điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro) : Exit Sub
            End Try
            ' DoEvents lets pending window messages run before the report is generated.
            Application.DoEvents()
            ''-------------------------------------------------------------------------------
            View_ChungTu_TNCN701.Gach_Cheo1.HeightF = View_ChungTu_TNCN701.GroupHeader2.HeightF
            View_ChungTu_TNCN701.Gach_Cheo2.HeightF = View_ChungTu_TNCN701.GroupHeader2.HeightF
            ' The file path and Pin are handed to the report before DataSource is set and the
            ' document is created.
            View_ChungTu_TNCN701.ThamSo(File_XML, Pin)
            View_ChungTu_TNCN701.DataSource = Catalog
            View_ChungTu_TNCN701.DataMember = "DM_HANGHOA" : View_ChungTu_TNCN701.ShowPreviewMarginLines = True
            ' A number of 0 on a signed voucher gives the sample text, and a number of 0 or an
            ' unsigned voucher gives the draft text. A nonzero signed voucher, for example
            ' "0000123", keeps whatever watermark text was set earlier. These texts replace any
            ' HUY_TNCN70 or BITHAYTHE_TNCN70 text.
            If Val(View_ChungTu_TNCN701.So_HoaDon.Text) = 0 And Is_DaKySo_NguoiBan = True Then
                View_ChungTu_TNCN701.Watermark.Text = "CHỨNG TỪ MẪU" : View_ChungTu_TNCN701.Watermark.TextTransparency = 100
                View_ChungTu_TNCN701.Watermark.Font = New Font("TAHOMA", 36)
            ElseIf Val(View_ChungTu_TNCN701.So_HoaDon.Text) = 0 Or Is_DaKySo_NguoiBan = False Then
                View_ChungTu_TNCN701.Watermark.Text = "CHỨNG TỪ DỰ THẢO" : View_ChungTu_TNCN701.Watermark.TextTransparency = 100
                View_ChungTu_TNCN701.Watermark.Font = New Font("TAHOMA", 36)
            End If
            ' So_HoaDon is never empty once a TTChung element was read, because both number
            ' formats produce at least one digit.
            If Pin = 3 Then If View_ChungTu_TNCN701.So_HoaDon.Text = "" Then View_ChungTu_TNCN701.Watermark.Text = "CHỨNG TỪ MẪU " & Loai_HoaDon
            ' Binding the PrintControl to the report's PrintingSystem makes the document created
            ' next appear in the form's preview.
            PrintControl1.PrintingSystem = View_ChungTu_TNCN701.PrintingSystem
            View_ChungTu_TNCN701.CreateDocument() : Dim FT As String = ""
            ' Is_Hien_NgatTrang is a form-level flag. It is cleared before the rebuild so the page
            ' break before GroupFooter1 is applied once per time the flag is set.
            If Is_Hien_NgatTrang = True Then
                View_ChungTu_TNCN701.ClosePreview()
                Is_Hien_NgatTrang = False : View_ChungTu_TNCN701.GroupFooter1.PageBreak = PageBreak.BeforeBand
                View_ChungTu_TNCN701.CreateDocument()
            End If
            ' Replace is case-sensitive by default, so "x.XML" becomes "x.PDF" but "x.xml" becomes
            ' "x.xml.PDF".
            FT = Replace(File_XML, ".XML", "") : FT = Replace(FT, ".ACP", "") : FT = FT + ".PDF"
            ' Pin 0 or 2 exports a PDF, and Pin 1 or 4 prints to TenMayIn. Any other value, such
            ' as 3, leaves only the on-screen preview.
            If Pin = 2 Or Pin = 0 Then
                Try
                    ' An existing PDF is deleted first. If it cannot be deleted or written, for
                    ' example because it is open elsewhere, the message shows the exception text.
                    If Dir(FT) <> "" Then Kill(FT)
                    View_ChungTu_TNCN701.ExportToPdf(FT)
                Catch ex As Exception
                    MsgBox("Không thể tạo file PDF: " + ex.Message, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                End Try
            Else
                If Pin = 1 Then
                    View_ChungTu_TNCN701.Print(TenMayIn)
                ElseIf Pin = 4 Then
                    View_ChungTu_TNCN701.Print(TenMayIn)
                End If
            End If
            ' Only the local references are cleared here.
            Catalog = Nothing : data_row = Nothing
        Catch ex As Exception : MsgBox("Chứng từ điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro) : End Try
    End Sub
End Class
