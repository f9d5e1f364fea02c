Imports System.IO
Imports System.IO.Ports
Imports System.Net.Mail
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Security.Cryptography
Imports System.Text
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports System.Xml
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DorbeRix.ReportDesign.DESIGN_HOADON_DIENTU

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm
#Region "Hien_Hoadon"
    ''' <summary>
    ''' Reads one invoice XML into View_HoaDon_5 and then, depending on Pin, previews, exports or
    ''' prints it. Blocks marked as required stop with a message. Optional fields are skipped
    ''' silently when missing.
    ''' </summary>
    Private Sub Hien_Hoadon_5(ByVal File_XML As String, ByVal Pin As Integer)
        ' Everything below runs inside this outer Try. Errors from the parsing block are handled
        ' by its own catch at the end of that block. This outer catch only receives errors from
        ' the later stages: QR image creation, binding, rendering, PDF export and printing. Each
        ' of those ends with the same generic invalid-invoice message and no further detail.
        Try

            ' This string is built up into the QR payload as the method goes. Segments are
            ' appended while NBan, TTChung and NMua are read, and the totals are added after
            ' TToan. Because of this, reordering those blocks would reorder the payload fields.
            Dim Str_BangKeXuatHang As String = ""
            ' This becomes True only when a TTin entry with TTruong "MA_QRCODE" exists. It then
            ' decides three things: whether the barcode is shown and filled, whether the buyer
            ' fields are widened instead, and whether Create_Img_QRCode is called after parsing.
            Dim Create_QRCode As Boolean = False

            Dim sTempt As String = ""

            ' This is set True when a SignatureProperty under DSCKS/NBan or DSCKS/NMua is read
            ' without error. It stays False when Is_ChuKySo_HopLe is False, because the signature
            ' blocks are then skipped. Together with invoice number 0 it decides the sample
            ' watermark after parsing.
            Dim Is_ChuKySo_File_XML As Boolean = False

            ' This is a typed DM_HANGHOA table. It receives one row per kept HHDVu line plus any
            ' blank filler rows. It is later bound as the report DataSource with DataMember
            ' "DM_HANGHOA". The column names written below must therefore exist in that typed
            ' table, or the assignment throws.
            Dim DS_HHDVu As DataTable = New DataSet_HoaDon.DM_HANGHOADataTable

            DS_HHDVu.Clear()

            ' This is set from the TTin key CHIETKHAU_TINHCHAT3 and has three regimes. The default
            ' -1, or any value <= 0, lets the TToan discount row be filled. Exactly 0 also
            ' recomputes the goods total. A positive value suppresses the discount row.
            Dim STT_HienChietKhau As Integer = -1

            ' Both stay 0 unless TToan holds a non-"0" value that parses. They are only combined
            ' when STT_HienChietKhau is exactly 0, to show the goods total before discount.
            Dim TriGia_Chietkhau As Double = 0
            Dim TriGia_HHDV As Double = 0

            Dim DR As DataRow

            'Doc du lieu tu file XML
            Dim XMLDoc As XmlDocument
            Dim nsMgr As XmlNamespaceManager
            Dim Node As XmlElement
            Dim Node_List As XmlNodeList
            Dim xmlns_value As String

            Dim Loai_Chungtu As String
            Dim VANDON As String

            ' This inner Try covers loading, every block read and the grid rows. Any exception
            ' that escapes the smaller Try blocks inside it lands in its catch. That catch shows
            ' the generic message and leaves before the report is bound or rendered.
            Try
                XMLDoc = New XmlDocument
                ' With no resolver, Load does not fetch external DTDs or entities that the file
                ' refers to. Only the file's own content is parsed.
                XMLDoc.XmlResolver = Nothing
                ' Load throws for a missing file or XML that is not well formed. That exception
                ' goes to the catch of the surrounding Try, so nothing from a previous invoice is
                ' cleared before the message.
                XMLDoc.Load(File_XML)

                ' The namespace manager is built on the document's own NameTable, as XPath queries
                ' against this document require.
                nsMgr = New XmlNamespaceManager(XMLDoc.NameTable)
                nsMgr.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")

                xmlns_value = XMLDoc.DocumentElement.NamespaceURI()

                Loai_Chungtu = ""
                VANDON = ""

                Try
                    ' A missing DLHDon or a required child (Ten, MST, DChi) throws. The catch
                    ' treats that as an invalid invoice and stops.
                    Node = XMLDoc.DocumentElement.Item("DLHDon")
                    ' Item("DLHDon") returns only a direct child of the root element. A document
                    ' without it makes Node Nothing, and this call then throws into the NBan
                    ' catch.
                    Node_List = Node.GetElementsByTagName("NBan")
                    For Each Tagname As Object In Node_List

                        ' Tagname is typed Object, so Tagname("Ten") is a late-bound call to the
                        ' element's default Item property. That property returns Nothing for a
                        ' missing child, and reading InnerText on Nothing then throws. This is how
                        ' required fields stop the block and optional fields are skipped by their
                        ' own small Try blocks.
                        View_HoaDon_5.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(Tagname("Ten").InnerText))
                        View_HoaDon_5.MST_CONGTY.Text = Trim(Tagname("MST").InnerText)
                        ' MST_Ban is form-level state, so the seller tax code read here stays
                        ' available to other form code after this method returns.
                        MST_Ban = Trim(Tagname("MST").InnerText)

                        ' The payload begins here with the seller tax code, for example
                        ' "MSTBAN:0101". Later segments start with a dash.
                        Str_BangKeXuatHang = Str_BangKeXuatHang & "MSTBAN:" & Trim(Tagname("MST").InnerText)

                        View_HoaDon_5.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(Tagname("DChi").InnerText))

                        Try
                            ' A missing SDThoai leaves TEL_CONGTY with whatever text it already
                            ' had, because the catch does not clear it. The NMua fields below are
                            ' cleared to empty in the same situation.
                            View_HoaDon_5.TEL_CONGTY.Text = Trim(Tagname("SDThoai").InnerText)
                        Catch ex As Exception

                        End Try

                        Try

                            ' The account line is built as "account - bank name". When STKNHang is
                            ' present but TNHang is missing, the exception skips the assignment,
                            ' so the label keeps its previous text. A TTin entry read later can
                            ' still override this.
                            sTempt = Trim(Tagname("STKNHang").InnerText)

                            If Trim(sTempt) <> "" Then
                                View_HoaDon_5.TEN_NH_CONGTY.Text = sTempt & " - " & Convert_XMLData_Text(Trim(Tagname("TNHang").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        ' Only the first NBan found is used. GetElementsByTagName also matches
                        ' nested elements, in document order.
                        Exit For
                    Next

                Catch ex As Exception
                    ' Leaving here means the report is never bound or shown. The NBan block is the
                    ' first required block and is checked first.
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try

                Try
                    Node = XMLDoc.DocumentElement.Item("DLHDon")
                    ' This loop has no Exit For. If GetElementsByTagName finds several TTChung
                    ' elements, each one overwrites the fields, so the last one in document order
                    ' wins.
                    Node_List = Node.GetElementsByTagName("TTChung")

                    For Each Tagname As Object In Node_List

                        ' Mau_Full_HD is form-level and steers much of what follows: the
                        ' "(INVOICE)" caption, whether TgTThue is printed, the QR payload fields,
                        ' which summary rows are hidden, the tax fallback, and how many filler
                        ' rows are added.
                        Mau_Full_HD = Trim(Tagname("KHMSHDon").InnerText)


                        ' Form "1" keeps the designer's caption. Any other value, including an
                        ' empty KHMSHDon, sets the English caption.
                        If Mau_Full_HD = "1" Then
                        Else
                            View_HoaDon_5.TEN_HOADON_E.Text = "(INVOICE)"
                        End If

                        ' THDon is required inside this block. It is upper-cased after
                        ' Convert_XMLData_Text, so the title prints in capitals whatever case the
                        ' file uses.
                        View_HoaDon_5.TEN_HOADON.Text = UCase(Convert_XMLData_Text(Trim(Tagname("THDon").InnerText)))
                        ' Except for Pin 1 and 11, the date is moved up level with the invoice
                        ' number.
                        If Pin = 1 Or Pin = 11 Then
                        Else
                            View_HoaDon_5.NGAY_HOADON.TopF = View_HoaDon_5.So_HoaDon.TopF
                        End If


                        ' KyHieu_Full_HD is form-level. Its first character picks the
                        ' tax-authority-code branch below, and with "/" replaced by "_" it names
                        ' the logo and watermark folder.
                        KyHieu_Full_HD = Trim(Tagname("KHHDon").InnerText)

                        Str_BangKeXuatHang = Str_BangKeXuatHang & "-KIHEU:" & Mau_Full_HD & KyHieu_Full_HD

                        View_HoaDon_5.KyHieu_HoaDon.Text = KyHieu_Full_HD
                        View_HoaDon_5.Mau_HoaDon.Text = Mau_Full_HD

                        ' So_HD keeps the raw SHDon text, while the label gets the numeric form
                        ' produced by Val below.
                        sTempt = Trim(Tagname("SHDon").InnerText)
                        So_HD = sTempt

                        If Module1.KhongHien_So_0000 = False Then
                            ' Val("123") formats as "00000123". Text that is not numeric becomes 0
                            ' in either branch.
                            View_HoaDon_5.So_HoaDon.Text = Val(sTempt).ToString("00000000")
                        Else
                            ' Val returns a Double, and assigning it to Text converts it to a
                            ' string. For example "000123" becomes "123", and text that is not
                            ' numeric shows "0".
                            View_HoaDon_5.So_HoaDon.Text = Val(sTempt)
                        End If

                        ' The payload uses the displayed number, not the raw SHDon. Its padding
                        ' therefore follows KhongHien_So_0000, for example "-SO:00000123" or
                        ' "-SO:123".
                        Str_BangKeXuatHang = Str_BangKeXuatHang & "-SO:" & View_HoaDon_5.So_HoaDon.Text

                        ' NLap is required in this block. The same text is parsed three times, for
                        ' the tax-resolution helper, the printed date line and the payload. All
                        ' three use the dd/MM/yyyy order with zero padding.
                        sTempt = Trim(Tagname("NLap").InnerText)

                        ' Day/Month/Year convert NLap with the current culture's date parsing. A
                        ' value it cannot read throws and ends the whole TTChung block as invalid.
                        TenNghiQuyet_GiamThue_HKD(DateAndTime.Day(sTempt).ToString("00") & "/" & Month(sTempt).ToString("00") & "/" & Year(sTempt).ToString("0000"))

                        ' The printed date line is bilingual, with each part padded: day and month
                        ' to two digits, year to four.
                        View_HoaDon_5.NGAY_HOADON.Text = "Ngày (date) " & DateAndTime.Day(sTempt).ToString("00") & " tháng (month) " & Month(sTempt).ToString("00") & " năm (year) " & Year(sTempt).ToString("0000")

                        Str_BangKeXuatHang = Str_BangKeXuatHang & "-NGAY:" & DateAndTime.Day(sTempt).ToString("00") & "/" & Month(sTempt).ToString("00") & "/" & Year(sTempt).ToString("0000")

                        Try
                            ' DVTTe is optional. When it is missing, the currency label keeps its
                            ' current text and Tigia_VND is not reset at the next line, because
                            ' the exception jumps straight to the catch.
                            View_HoaDon_5.Txt_DV_TIENTE.Text = Trim(Tagname("DVTTe").InnerText)
                            ' Reset to 0 so that VND invoices, and foreign ones whose TGia cannot
                            ' be parsed, later hide the conversion row.
                            Tigia_VND = 0
                            If View_HoaDon_5.Txt_DV_TIENTE.Text <> "VND" Then
                                Try
                                    sTempt = Trim(Tagname("TGia").InnerText)
                                    ' Double.Parse uses the current culture. Turning "." into ","
                                    ' assumes a culture whose decimal separator is a comma; every
                                    ' amount read from the file is converted this way.
                                    sTempt = Replace(sTempt, ".", ",")
                                    Tigia_VND = Double.Parse(sTempt)
                                    View_HoaDon_5.Lbl_TyGia.Visible = True
                                    View_HoaDon_5.Lbl_TyGia_E.Visible = True
                                    View_HoaDon_5.Txt_TyGia.Visible = True
                                    ' This first rate text uses FTien as it stands now. Later TTin
                                    ' entries may change FTien, but when the payable total is
                                    ' non-zero the rate text is rebuilt after TToan with the
                                    ' updated value.
                                    View_HoaDon_5.Txt_TyGia.Text = FormatNumber(Double.Parse(sTempt), FTien) & " VND/" & View_HoaDon_5.Txt_DV_TIENTE.Text

                                    View_HoaDon_5.Lbl_Quydoi.Visible = True
                                    View_HoaDon_5.Lbl_Quydoi_E.Visible = True
                                    View_HoaDon_5.Txt_Quydoi.Visible = True

                                Catch ex As Exception
                                End Try
                            End If

                        Catch ex As Exception
                        End Try
                        Try
                            ' Codes 1, 2, 3, 4 and 9 map to fixed Vietnamese labels, and any other
                            ' text is printed as it is. A TTin entry "HTTToan" read later replaces
                            ' whatever this block chose.
                            sTempt = Trim(Tagname("HTTToan").InnerText)
                            If Trim(sTempt) = "1" Then
                                View_HoaDon_5.Txt_HT_THANHTOAN.Text = "Tiền mặt"
                            ElseIf Trim(sTempt) = "2" Then
                                View_HoaDon_5.Txt_HT_THANHTOAN.Text = "Chuyển khoản"
                            ElseIf Trim(sTempt) = "3" Then
                                View_HoaDon_5.Txt_HT_THANHTOAN.Text = "Tiền mặt/Chuyển khoản"
                            ElseIf Trim(sTempt) = "4" Then
                                View_HoaDon_5.Txt_HT_THANHTOAN.Text = "Đối trừ công nợ"
                            ElseIf Trim(sTempt) = "9" Then
                                View_HoaDon_5.Txt_HT_THANHTOAN.Text = "Khác"
                            Else
                                View_HoaDon_5.Txt_HT_THANHTOAN.Text = sTempt
                            End If

                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try

                ' Forms with a "C" symbol always show the code label, empty when MCCQT is missing
                ' or blank.
                If Strings.Left(KyHieu_Full_HD, 1) = "C" Then
                    'HÓA ĐƠN CÓ MÃ
                    sTempt = ""
                    ' For forms whose symbol starts with "C", the label is made visible with only
                    ' its caption before MCCQT is read. It then stays visible even when the code
                    ' cannot be read.
                    View_HoaDon_5.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế (Tax authority code): "
                    View_HoaDon_5.Txt_Ma_Hoadon.Visible = True


                    Try
                        ' MCCQT is looked up as a direct child of the root element, not inside
                        ' DLHDon.
                        Node = XMLDoc.DocumentElement.Item("MCCQT")
                        sTempt = Node.InnerText

                        If Trim(sTempt) <> "" Then
                            View_HoaDon_5.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế (Tax authority code): " & sTempt
                            View_HoaDon_5.Txt_Ma_Hoadon.Visible = True
                        End If

                    Catch ex As Exception

                    End Try

                End If


                Try
                    'Danh sach chung tu da bi huy HOA DON THAY THE
                    Node_List = XMLDoc.GetElementsByTagName("HUY_HOADON78")
                    For Each Tagname As Object In Node_List
                        ' A HUY_HOADON78 entry without LYDO_HUY throws into the catch after the
                        ' loop, which skips any later entries as well.
                        sTempt = Trim(Tagname("LYDO_HUY").InnerText)
                        If Trim(sTempt) <> "" Then
                            View_HoaDon_5.Gach_Cheo1.Visible = True
                            View_HoaDon_5.Gach_Cheo2.Visible = True

                            ' Both diagonal lines are stretched to the height of GroupHeader2 as
                            ' it stands at this point. Later height changes to that band are not
                            ' followed.
                            View_HoaDon_5.Gach_Cheo1.HeightF = View_HoaDon_5.GroupHeader2.HeightF

                            View_HoaDon_5.Gach_Cheo2.HeightF = View_HoaDon_5.GroupHeader2.HeightF
                            ' An InStr match on this phrase, not a code, picks the replaced
                            ' watermark over the cancelled one.
                            If InStr(sTempt, "bị thay thế") <> 0 Then
                                View_HoaDon_5.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                            Else
                                View_HoaDon_5.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"
                            End If
                            View_HoaDon_5.Watermark.TextTransparency = 100

                            View_HoaDon_5.Watermark.Font = New Font("TAHOMA", 36)

                            View_HoaDon_5.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(sTempt)
                            View_HoaDon_5.Lbl_Title_ThayTheHD.Visible = True

                            ' Main_Hoadon is another form. Its minutes button is shown, and its
                            ' Hien_BienBan is called with 100 for a cancelled or replaced invoice.
                            ' The related-invoice block below uses 200.
                            Main_Hoadon.Rib_XemBienBan.Visible = True

                            Main_Hoadon.Hien_BienBan(100)

                        End If
                    Next
                Catch ex As Exception

                End Try

                Try
                    Node = XMLDoc.DocumentElement.Item("DLHDon")
                    ' Only DLHDon itself is required here. Every NMua field has its own Try, so
                    ' the "Thông tin người mua" message appears only when DLHDon is missing.
                    Node_List = Node.GetElementsByTagName("NMua")


                    For Each Tagname As Object In Node_List

                        Try
                            ' Unlike the NBan block, each missing NMua field is cleared to empty
                            ' text. Values from a previously shown invoice therefore cannot
                            ' survive in the buyer section.
                            View_HoaDon_5.TEN_NGUOIMUA.Text = Convert_XMLData_Text(Trim(Tagname("HVTNMHang").InnerText))
                        Catch ex As Exception
                            View_HoaDon_5.TEN_NGUOIMUA.Text = ""
                        End Try


                        Dim Ten_KH As String = ""
                        Dim sLen As Integer = 0

                        Try
                            ' The length test runs on the converted and trimmed name. Names of 60
                            ' characters or more get the alternative padding, and shorter ones
                            ' keep the designer's padding.
                            Ten_KH = Convert_XMLData_Text(Trim(Tagname("Ten").InnerText))
                            sLen = Len(Ten_KH)
                            If sLen >= 60 Then
                                View_HoaDon_5.TEN_KHACHHANG.Padding = New PaddingInfo(1, 4, 1, 1)
                            End If
                            View_HoaDon_5.TEN_KHACHHANG.Text = Ten_KH
                        Catch ex As Exception
                            View_HoaDon_5.TEN_KHACHHANG.Text = ""
                        End Try

                        ' The form-level MST_Mua is reset before it is read. A buyer without MST
                        ' therefore leaves it empty rather than keeping the previous invoice's
                        ' value.
                        MST_Mua = ""

                        Try
                            MST_Mua = Trim(Tagname("MST").InnerText)
                        Catch ex As Exception
                        End Try
                        ' The displayed MST feeds both the duplicate-name test below and the
                        ' "-MSTMUA:" payload segment, which is empty when no MST exists.
                        View_HoaDon_5.MST_KHACHHANG.Text = MST_Mua

                        ' When the company name repeats the buyer's name (case-insensitive) and
                        ' there is no MST, the company line is blanked so the name is not printed
                        ' twice.
                        If UCase(View_HoaDon_5.TEN_KHACHHANG.Text) = UCase(View_HoaDon_5.TEN_NGUOIMUA.Text) And View_HoaDon_5.MST_KHACHHANG.Text = "" Then
                            View_HoaDon_5.TEN_KHACHHANG.Text = ""
                        End If

                        Str_BangKeXuatHang = Str_BangKeXuatHang & "-MSTMUA:" & View_HoaDon_5.MST_KHACHHANG.Text

                        Try
                            ' The address uses the same idea as the name with a threshold of 90
                            ' characters. A TTin entry "NMua_DChi" can replace this text later,
                            ' without the padding check.
                            Ten_KH = Convert_XMLData_Text(Trim(Tagname("DChi").InnerText))
                            sLen = Len(Ten_KH)
                            If sLen >= 90 Then
                                View_HoaDon_5.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 10, 1, 1)
                            End If
                            View_HoaDon_5.DIACHI_KHACHHANG.Text = Ten_KH
                        Catch ex As Exception
                            View_HoaDon_5.DIACHI_KHACHHANG.Text = ""
                        End Try
                        Try
                            View_HoaDon_5.TEL_KHACHHANG.Text = Trim(Tagname("SDThoai").InnerText)
                        Catch ex As Exception
                            View_HoaDon_5.TEL_KHACHHANG.Text = ""
                        End Try

                        ' As on the seller side, the buyer account line reads "account - bank
                        ' name" and is only set when STKNHang is non-empty.
                        Try
                            sTempt = Trim(Tagname("STKNHang").InnerText)

                            If Trim(sTempt) <> "" Then
                                View_HoaDon_5.TEN_NH_KHACHHANG.Text = sTempt & " - " & Convert_XMLData_Text(Trim(Tagname("TNHang").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        ' Only the first NMua element found is used.
                        Exit For
                    Next
                Catch ex As Exception

                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information, TieuDe_ElroRexPro)

                    Exit Sub
                End Try

                Try
                    Node = XMLDoc.DocumentElement.Item("DLHDon")
                    ' Each TTHDLQuan entry is wrapped on its own. A bad entry is skipped without a
                    ' message, and the invoice is then shown without a related-invoice title.
                    Node_List = Node.GetElementsByTagName("TTHDLQuan")

                    For Each Tagname As Object In Node_List

                        Try

                            ' The related invoice's date goes to TenNghiQuyet_GiamThue_HKD in the
                            ' same dd/MM/yyyy form as the invoice date. This call runs after the
                            ' call with NLap.
                            sTempt = Trim(Tagname("NLHDCLQuan").InnerText)
                            sTempt = DateAndTime.Day(sTempt).ToString("00") & "/" & Month(sTempt).ToString("00") & "/" & Year(sTempt).ToString("0000")
                            TenNghiQuyet_GiamThue_HKD(sTempt)

                            Dim SHDCLQuan As String = ""

                            ' The related invoice number is padded by the same KhongHien_So_0000
                            ' rule as the main number.
                            If Module1.KhongHien_So_0000 = False Then
                                SHDCLQuan = Val(Trim(Tagname("SHDCLQuan").InnerText)).ToString("00000000")
                            Else
                                SHDCLQuan = Val(Trim(Tagname("SHDCLQuan").InnerText))
                            End If

                            ' The text is compared to the number 2, so VB converts it. A
                            ' non-numeric value throws and the whole TTHDLQuan entry is skipped.
                            ' Any value other than 2 is treated as a replacement (1).
                            If Trim(Tagname("TCHDon").InnerText) = 2 Then
                                ' Is_DieuChinhHD is form-level state. This label replaces any text
                                ' set by the HUY_HOADON78 block above, because it is written
                                ' later.
                                Is_DieuChinhHD = 2
                                View_HoaDon_5.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " & Trim(Tagname("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(Tagname("KHHDCLQuan").InnerText) & ", số hóa đơn " & SHDCLQuan & ", ngày " & sTempt & "")

                            Else
                                Is_DieuChinhHD = 1
                                View_HoaDon_5.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " & Trim(Tagname("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(Tagname("KHHDCLQuan").InnerText) & ", số hóa đơn " & SHDCLQuan & ", ngày " & sTempt & "")
                            End If
                            View_HoaDon_5.Lbl_Title_ThayTheHD.Visible = True
                            If Is_DieuChinhHD >= 1 Then
                                Main_Hoadon.Rib_XemBienBan.Visible = True
                                Main_Hoadon.Hien_BienBan(200)
                            End If
                        Catch ex As Exception

                        End Try
                    Next
                Catch ex As Exception

                End Try
                ' The logo path is the report root, then the seller MST, HOADON_DIENTU, the form
                ' and the symbol with "/" turned into "_". For example, form "1" with symbol
                ' "K1/AB" ends in "\1\K1_AB\Logo.png".
                LogoPath = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" _
                                                             & View_HoaDon_5.MST_CONGTY.Text & "\" _
                                                             & "HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"


                ' The watermark image sits in the same folder as the logo, under a different file
                ' name.
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" _
                                                              & View_HoaDon_5.MST_CONGTY.Text & "\" _
                                                              & "HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"

                ' Both paths embed the MST and KHHDon values taken from the file, so they are
                ' resolved and must stay under the report root before anything is created,
                ' downloaded or loaded from them. A value such as "..\..\x" in the MST would
                ' otherwise point the logo path outside the folder.
                If Not DuongDan_NamTrong_ThuMuc(My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\", LogoPath) _
                   Or Not DuongDan_NamTrong_ThuMuc(My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\", Water_Mark) Then
                    MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End If

                Dim Check_Downdload_File As Boolean = False
                Dim Is_PhiDichVu As Integer = 0
                ' Create_Dir is called with the full file path after the containment check passes.
                ' The watermark path shares the same folder.
                Create_Dir(LogoPath)

                'Tải logo online
                Path_FTP_Online = ""
                LogoPath_Online = ""
                WATER_MARK_Online = ""
                BankCode = ""
                AccountNumber = ""
                AccountName = ""
                BankName = ""
                ' DVTTe, HTTToan and the account and address keys in TTin overwrite earlier
                ' labels. FGIA, FLUONG and FTIEN set the decimal counts used for every amount
                ' formatted after this loop.
                Try
                    Node = XMLDoc.DocumentElement.Item("DLHDon")
                    Node_List = Node.GetElementsByTagName("TTin")

                    ' Entries are processed after TTChung, NBan and NMua. DVTTe, HTTToan,
                    ' NBan_STKNHang, NMua_STKNHang and NMua_DChi here override the values read
                    ' from those blocks.
                    For Each Tagname As Object In Node_List
                        ' The LOGO, WATER_MARK and PATH checks are not wrapped on their own. An
                        ' entry without TTruong, or one of those keys without DLieu, throws
                        ' straight to the catch after the watermark step. That catch ends TTin
                        ' processing and skips the logo and watermark handling.
                        sTempt = Trim(Tagname("TTruong").InnerText)
                        If Trim(sTempt) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(Tagname("DLieu").InnerText))
                            If Trim(LogoPath_Online) <> "" Then


                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))

                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                ElseIf InStr(UCase(LogoPath_Online), UCase("Ftp://" & FTP_SERVER_HD & "/")) <> 1 Then
                                    LogoPath_Online = ""
                                End If

                            End If

                        End If

                        sTempt = Trim(Tagname("TTruong").InnerText)
                        If Trim(sTempt) = "WATER_MARK" Then
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(Tagname("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then


                                ' The watermark URL passes through the same decode and
                                ' server-prefix rule as the logo.
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))

                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                ElseIf InStr(UCase(WATER_MARK_Online), UCase("Ftp://" & FTP_SERVER_HD & "/")) <> 1 Then
                                    WATER_MARK_Online = ""
                                End If

                            End If

                        End If


                        sTempt = Trim(Tagname("TTruong").InnerText)
                        If Trim(sTempt) = "PATH" Then
                            Path_FTP_Online = Convert_XMLData_Text(Trim(Tagname("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then


                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))

                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If

                            End If

                        End If


                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "FONT_KOREA" Then
                                ' Font_KOREA keeps the raw DLieu text. Only a value whose Val is 1
                                ' switches the goods-name column to the wider Unicode font.
                                Font_KOREA = Trim(Tagname("DLieu").InnerText)
                                If Val(Font_KOREA) = 1 Then
                                    View_HoaDon_5.XrTab_TenHangHoa.Font = New Font("Arial Unicode MS", 10)
                                End If
                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "MA_TRA_CUU" Then
                                ' The lookup code is printed as it is, and its label and field are
                                ' only made visible when this key appears.
                                View_HoaDon_5.Txt_Ma_TraCuu.Text = Trim(Tagname("DLieu").InnerText)
                                View_HoaDon_5.Lbl_TraCuu.Visible = True
                                View_HoaDon_5.Txt_Ma_TraCuu.Visible = True
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "MA_QRCODE" Then
                                ' Only the presence of MA_QRCODE matters here. Its DLieu is not
                                ' read.
                                Create_QRCode = True
                            End If
                        Catch ex As Exception

                        End Try
                        'TK_QRCODE
                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "TK_QRCODE" Then
                                ' These four bank values are form-level and were cleared before
                                ' the loop. This method stores them but does not read them again.
                                AccountNumber = Trim(Tagname("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        'NH_QRCODE
                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "NH_QRCODE" Then
                                BankCode = Trim(Tagname("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        'NH_NAME_QRCODE
                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "NH_NAME_QRCODE" Then
                                BankName = Trim(Tagname("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        'TEN_TK_QRCODE
                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "TEN_TK_QRCODE" Then
                                AccountName = Trim(Tagname("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "GIAM_VAT" Then
                                ' Appended later to the 5% and 10% summary labels.
                                Giam_Vat_Uudai = " x 70%"
                            End If
                        Catch ex As Exception

                        End Try

                        'Bo dong trang khi nối tiêp
                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "BO_DONGTRANG" Then
                                ' Any value other than 0 suppresses the blank filler rows added
                                ' after the goods lines.
                                BO_DONGTRANG = Val(Trim(Tagname("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "TIEN_TINHCHAT2" Then
                                ' When 1, lines with TChat "2" print their price and amount even
                                ' when these are "0".
                                TIEN_TINHCHAT2 = Val(Trim(Tagname("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try
                        'GIOKY
                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "GIOKY" Then
                                ' 0 prints signing times with hh:mm:ss; any other value prints the
                                ' date only.
                                GIOKY = Val(Trim(Tagname("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "PHI_DICHVU" Then
                                ' Any one of the three fee keys is enough to keep the service-fee
                                ' row visible. The row's amount is filled later from the LPhi
                                ' entry whose name matches Lbl_Title_PhiDVu.
                                Is_PhiDichVu = 1
                                View_HoaDon_5.Lbl_Title_PhiDVu.Text = Trim(Tagname("DLieu").InnerText)
                            End If

                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "PHI_DICHVU_E" Then
                                Is_PhiDichVu = 1
                                View_HoaDon_5.Lbl_Title_PhiDVu_E.Text = Trim(Tagname("DLieu").InnerText)
                            End If

                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "TLPHI_DICHVU" Then
                                Is_PhiDichVu = 1
                                View_HoaDon_5.Txt_Tile_PhiDVu.Text = Trim(Tagname("DLieu").InnerText)

                            End If
                        Catch ex As Exception

                        End Try


                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "GIAM_NQ15_20" Then
                                ' The totals label is moved to the left edge, and its English
                                ' label is placed right after it with a gap of 2. The total row is
                                ' set to height 40 so the extra reduction line fits.
                                View_HoaDon_5.Lbl_Tong_Tien_TT.LeftF = 0
                                View_HoaDon_5.Lbl_Tong_Tien_TT_E.LeftF = View_HoaDon_5.Lbl_Tong_Tien_TT.WidthF + 2

                                ' The DLieu amount is inserted as written. The full sentence built
                                ' here is also what HHDVu line names are compared against later,
                                ' so a goods line is excluded only when its name equals this whole
                                ' text.
                                View_HoaDon_5.Lbl_Giam20_HKD.Text = "Đã giảm " & Trim(Tagname("DLieu").InnerText) & " đồng tương ứng 20% mức tỷ lệ % để tính thuế giá trị gia tăng theo Nghị quyết số " & Ten_GiamThue20
                                View_HoaDon_5.Lbl_Giam20_HKD.Visible = True
                                View_HoaDon_5.XrRow_TongCong.HeightF = 40
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "FGIA" Then
                                ' FGia, FLuong and FTien are used as the decimal-place argument of
                                ' FormatNumber for prices, quantities and amounts. LTSuat, TToan,
                                ' LPhi and HHDVu are all read after this loop, so they use the
                                ' values set here.
                                FGia = Trim(Tagname("DLieu").InnerText)
                            End If


                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "FLUONG" Then
                                FLuong = Trim(Tagname("DLieu").InnerText)
                            End If


                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "FTIEN" Then
                                FTien = Trim(Tagname("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "DVTTe" Then
                                ' This overrides the currency text, but the exchange rate was
                                ' already parsed from TTChung. The rate row itself therefore
                                ' depends only on TGia.
                                View_HoaDon_5.Txt_DV_TIENTE.Text = Trim(Tagname("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "HTTToan" Then
                                View_HoaDon_5.Txt_HT_THANHTOAN.Text = Trim(Tagname("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "NBan_STKNHang" Then
                                View_HoaDon_5.TEN_NH_CONGTY.Text = Trim(Tagname("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try


                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "NMua_STKNHang" Then
                                View_HoaDon_5.TEN_NH_KHACHHANG.Text = Trim(Tagname("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "NMua_DChi" Then
                                View_HoaDon_5.DIACHI_KHACHHANG.Text = Trim(Tagname("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "CHIETKHAU_TINHCHAT3" Then
                                ' This value steers the discount display in the TToan block below.
                                STT_HienChietKhau = Val(Trim(Tagname("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "SOTK_NGANHANG_2" Then

                                ' A second account is appended on a new line when one is already
                                ' shown.
                                If Trim(View_HoaDon_5.TEN_NH_CONGTY.Text) = "" Then
                                    ' With no account shown yet, the second account simply fills
                                    ' the line. Otherwise the field is switched to multiline and
                                    ' the account goes on a new line.
                                    View_HoaDon_5.TEN_NH_CONGTY.Text = Trim(Tagname("DLieu").InnerText)
                                Else
                                    View_HoaDon_5.TEN_NH_CONGTY.Multiline = True
                                    View_HoaDon_5.TEN_NH_CONGTY.Text = View_HoaDon_5.TEN_NH_CONGTY.Text & vbCrLf & Trim(Tagname("DLieu").InnerText)
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            sTempt = Trim(Tagname("TTruong").InnerText)
                            If Trim(sTempt) = "TENNGUOI_MUABAN" Then
                                ' Only DLieu "1" changes the two signature captions. Other values
                                ' leave the designer's captions unchanged.
                                If Trim(Tagname("DLieu").InnerText) = "1" Then
                                    View_HoaDon_5.Lbl_Title_NguoiBan.Text = "NGƯỜI BÁN HÀNG"
                                    View_HoaDon_5.Lbl_NguoiMua.Text = "NGƯỜI MUA HÀNG"
                                End If
                            End If


                        Catch ex As Exception

                        End Try
                    Next

                    ' The file is downloaded only when it is missing locally and both a URL and an
                    ' FTP login are set; an existing local copy is reused. It is tried at most 5
                    ' times and stops at the first success.
                    If Dir(LogoPath, FileAttribute.Normal) = "" And Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" Then
                        ' The wait cursor and DoEvents let the form repaint before the blocking
                        ' download.
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()
                        Try


                            ' The FTP login values are form-level state. The result of each
                            ' attempt is the only thing checked, and errors inside the helper end
                            ' the attempts through this Try.
                            For i_Dem As Integer = 1 To 5

                                Check_Downdload_File = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)

                                If Check_Downdload_File = True Then
                                    Exit For

                                End If
                            Next
                            Check_Downdload_File = False
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default

                    End If
                    ' The logo shows only when the XML names one and the local file exists. A
                    ' cached logo stays hidden for an invoice without a LOGO entry.
                    View_HoaDon_5.Img_Logo.Visible = False
                    Try
                        'Nếu có ảnh logo
                        If Trim(LogoPath_Online) <> "" Then
                            ' A download that failed after five tries leaves no local file, and
                            ' the user then sees the logo message. Display continues without a
                            ' logo.
                            If Dir(LogoPath, FileAttribute.Normal) <> "" Then
                                'Nếu tải được logo ở trên máy
                                View_HoaDon_5.Img_Logo.Image = Doc_Anh(LogoPath)
                                View_HoaDon_5.Img_Logo.Visible = True
                            Else
                                MsgBox("Hóa đơn điện tử không tải được Logo.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                            End If
                        End If
                    Catch ex As Exception

                    End Try

                    '+++++++++++++++++++++++++++++++++++WATER_MARK

                    If Dir(Water_Mark, FileAttribute.Normal) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" Then
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()
                        Try


                            ' The watermark download repeats the logo's five-try loop with the
                            ' watermark URL and path.
                            For i_Dem As Integer = 1 To 5

                                Check_Downdload_File = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)

                                If Check_Downdload_File = True Then
                                    Exit For

                                End If
                            Next
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default

                    End If



                    If Trim(WATER_MARK_Online) <> "" Then
                        If Dir(Water_Mark, FileAttribute.Normal) <> "" Then
                            ' File_Anh_Nen is form-level and receives the local watermark path
                            ' only when the file exists.
                            File_Anh_Nen = Water_Mark
                            ' The background image is copied the same way, so the file is not kept locked.
                            View_HoaDon_5.Watermark.Image = Doc_Anh(Water_Mark)
                            View_HoaDon_5.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                            View_HoaDon_5.Watermark.ImageTransparency = 0


                        Else
                            MsgBox("Hóa đơn điện tử không tải được hoa văn nền.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                        End If
                    Else
                        View_HoaDon_5.Watermark.Image = Nothing
                    End If
                Catch ex As Exception
                    View_HoaDon_5.Watermark.Image = Nothing
                End Try

                ' With no fee rate text, the English label and then the Vietnamese label are moved
                ' right to sit against where the rate would end, plus 10.
                If View_HoaDon_5.Txt_Tile_PhiDVu.Text = "" And Is_PhiDichVu = 1 Then
                    ' For example, with the rate field at left 500 and width 60 and an English
                    ' label of width 100, the English label moves to 470. The Vietnamese label
                    ' then ends at 470.
                    View_HoaDon_5.Lbl_Title_PhiDVu_E.LeftF = View_HoaDon_5.Txt_Tile_PhiDVu.LeftF + View_HoaDon_5.Txt_Tile_PhiDVu.WidthF - View_HoaDon_5.Lbl_Title_PhiDVu_E.WidthF + 10
                    View_HoaDon_5.Lbl_Title_PhiDVu.LeftF = View_HoaDon_5.Lbl_Title_PhiDVu_E.LeftF - View_HoaDon_5.Lbl_Title_PhiDVu.WidthF
                End If
                Dim Is_KCT As Integer = 0
                Dim Is_ThueGTGT_0_HanNgach As Integer = 0
                Dim Is_ThueGTGT_5_HanNgach As Integer = 0
                Dim Is_ThueGTGT_10_HanNgach As Integer = 0
                Dim Is_ThueGTGTKhac As Integer = 0
                Dim Is_GiamChietkhau As Integer = 0
                Dim Is_KKKNT As Integer = 0
                Dim iCount As Integer = 0

                Dim Is_CoThueSuat As Integer = 0
                ' An LTSuat entry whose TThue fails to parse throws out of the loop. Rate groups
                ' in later entries are then not counted and their rows stay hidden.
                Try
                    Node = XMLDoc.DocumentElement.Item("DLHDon")
                    Node_List = Node.GetElementsByTagName("LTSuat")

                    ' iCount counts the recognised rate groups. It later decides whether the
                    ' total-tax row is shown and how many filler rows are added.
                    For Each Tagname As Object In Node_List
                        ' Each TSuat text is matched against KCT, KKKNT, 0%, 5%, 10%, 8% and KHAC:
                        ' in turn. An unrecognised rate adds nothing to iCount and shows no row.
                        sTempt = Trim(Tagname("TSuat").InnerText)

                        If Trim(sTempt) = "KCT" Then
                            sTempt = Trim(Tagname("TThue").InnerText)
                            sTempt = Replace(sTempt, ".", ",")
                            ' Only the exact text "0" is skipped here and in the similar checks
                            ' below. A value such as "0.00" becomes "0,00", is parsed and is shown
                            ' as a formatted zero.
                            If sTempt <> "0" Then
                                View_HoaDon_5.Txt_KhongVAT.Text = FormatNumber(Double.Parse(sTempt), FTien)
                            End If
                            Is_KCT = 1
                            iCount = iCount + 1
                        End If

                        sTempt = Trim(Tagname("TSuat").InnerText)

                        If Trim(sTempt) = "KKKNT" Then
                            View_HoaDon_5.Lbl_Title_KhongVAT.Text = "Không kê khai, tính nộp thuế GTGT (KKKNT)"
                            sTempt = Trim(Tagname("TThue").InnerText)
                            sTempt = Replace(sTempt, ".", ",")
                            If sTempt <> "0" Then
                                View_HoaDon_5.Txt_KhongVAT.Text = FormatNumber(Double.Parse(sTempt), FTien)
                            Else
                                ' "\" is the blank placeholder. The QR payload above treats it as
                                ' empty.
                                View_HoaDon_5.Txt_KhongVAT.Text = "\"
                            End If
                            Is_KKKNT = 1
                            iCount = iCount + 1
                        End If


                        sTempt = Trim(Tagname("TSuat").InnerText)

                        If Trim(sTempt) = "0%" Then
                            sTempt = Trim(Tagname("TThue").InnerText)
                            sTempt = Replace(sTempt, ".", ",")
                            If sTempt <> "0" Then
                                View_HoaDon_5.Txt_Tong_VAT0.Text = FormatNumber(Double.Parse(sTempt), FTien)
                            End If
                            Is_ThueGTGT_0_HanNgach = 1
                            iCount = iCount + 1
                        End If

                        sTempt = Trim(Tagname("TSuat").InnerText)

                        If Trim(sTempt) = "5%" Then
                            sTempt = Trim(Tagname("TThue").InnerText)
                            sTempt = Replace(sTempt, ".", ",")
                            If sTempt <> "0" Then
                                View_HoaDon_5.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(sTempt), FTien)
                            End If

                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_5.Lbl_Tong_VAT5.Text = View_HoaDon_5.Lbl_Tong_VAT5.Text & Giam_Vat_Uudai
                            End If


                            Is_ThueGTGT_5_HanNgach = 1
                            iCount = iCount + 1
                        End If

                        ' This reuses the TSuat value read at 849 without reading it again. Keep
                        ' the re-read in place before any rate check that is moved above it.
                        If Trim(sTempt) = "10%" Then
                            sTempt = Trim(Tagname("TThue").InnerText)
                            sTempt = Replace(sTempt, ".", ",")
                            If sTempt <> "0" Then
                                View_HoaDon_5.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(sTempt), FTien)
                            End If

                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_5.Lbl_Tong_VAT10.Text = View_HoaDon_5.Lbl_Tong_VAT10.Text & Giam_Vat_Uudai
                            End If

                            Is_ThueGTGT_10_HanNgach = 1

                            iCount = iCount + 1
                        End If

                        ' 8% shares the 10% summary row and relabels it.
                        If Trim(sTempt) = "8%" Then
                            sTempt = Trim(Tagname("TThue").InnerText)
                            sTempt = Replace(sTempt, ".", ",")
                            If sTempt <> "0" Then
                                View_HoaDon_5.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(sTempt), FTien)
                            End If
                            View_HoaDon_5.Lbl_Tong_VAT10.Text = "8%"


                            Is_ThueGTGT_10_HanNgach = 1

                            iCount = iCount + 1
                        End If

                        ' The label shows the whole TSuat text, such as "KHAC:3.5%". Only the tax
                        ' amount comes from TThue.
                        If Strings.Left(Trim(sTempt), 5) = "KHAC:" Then
                            View_HoaDon_5.Lbl_Tong_VAT_Khac.Text = Trim(sTempt)
                            sTempt = Trim(Tagname("TThue").InnerText)
                            sTempt = Replace(sTempt, ".", ",")
                            If sTempt <> "0" Then
                                View_HoaDon_5.Txt_Tong_VATKhac.Text = FormatNumber(Double.Parse(sTempt), FTien)
                            End If
                            Is_ThueGTGTKhac = 1

                            iCount = iCount + 1
                        End If

                    Next

                Catch ex As Exception

                End Try

                Try
                    Node = XMLDoc.DocumentElement.Item("DLHDon")
                    Node_List = Node.GetElementsByTagName("TToan")

                    For Each Tagname As Object In Node_List
                        Try
                            ' TgTCThue is optional. It is kept in TriGia_HHDV for the pre-discount
                            ' total, and a value of exactly "0" leaves the goods-total field as
                            ' designed.
                            sTempt = Trim(Tagname("TgTCThue").InnerText)

                            sTempt = Replace(sTempt, ".", ",")
                            If sTempt <> "0" Then
                                TriGia_HHDV = Double.Parse(sTempt)
                                View_HoaDon_5.Txt_Tong_TienHang.Text = FormatNumber(Double.Parse(sTempt), FTien)
                            End If
                        Catch ex As Exception

                        End Try

                        ' Only form "1" prints the total VAT from TgTThue.
                        If Mau_Full_HD = "1" Then


                            Try
                                ' Only form "1" prints TgTThue. Form "2" also has its goods-total
                                ' row hidden later unless a discount is shown.
                                sTempt = Trim(Tagname("TgTThue").InnerText)

                                sTempt = Replace(sTempt, ".", ",")
                                If sTempt <> "0" Then
                                    View_HoaDon_5.Txt_Tong_VAT.Text = FormatNumber(Double.Parse(sTempt), FTien)
                                End If

                            Catch ex As Exception
                            End Try
                        End If


                        ' TgTTTBSo is not wrapped on its own. If it is missing, the jump goes to
                        ' the catch after this loop, skipping the amount in words, the discount
                        ' and the conversion row.
                        sTempt = Trim(Tagname("TgTTTBSo").InnerText)

                        ' The same text, with its decimal point already converted, is reused below
                        ' for the converted total. The QR payload later reads the formatted field,
                        ' not this raw value.
                        sTempt = Replace(sTempt, ".", ",")
                        If sTempt <> "0" Then
                            View_HoaDon_5.Txt_Tong_Cong_TT.Text = FormatNumber(Double.Parse(sTempt), FTien)
                        End If
                        ' Converted total = total × rate, shown with no decimals. For example,
                        ' 100.5 at 24000 gives 2,412,000 VND. A rate that is a whole number is
                        ' also shown without decimals.
                        If Tigia_VND <> 0 Then
                            If sTempt <> "0" Then
                                View_HoaDon_5.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), FTien) & " VND/" & View_HoaDon_5.Txt_DV_TIENTE.Text
                                Try
                                    If Tigia_VND = Math.Round(Tigia_VND, 0) Then
                                        View_HoaDon_5.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), 0) & " VND/" & View_HoaDon_5.Txt_DV_TIENTE.Text
                                    End If
                                Catch ex As Exception

                                End Try

                                ' The total and rate are multiplied unrounded and then formatted
                                ' with 0 decimals, for example 12.34 × 23500 = 289,990.
                                View_HoaDon_5.Txt_Quydoi.Text = FormatNumber(Double.Parse(sTempt) * Tigia_VND, 0) & " VND"
                            Else
                                View_HoaDon_5.Txt_Quydoi.Text = ""
                            End If

                            View_HoaDon_5.XrRow_QuyDoi.Visible = True
                        Else

                            ' Hiding the conversion row shrinks the amount-in-words table by its
                            ' 45-unit height, so the footer closes the gap.
                            View_HoaDon_5.XrTable_TienBangChu.HeightF = View_HoaDon_5.XrTable_TienBangChu.HeightF - 45
                            View_HoaDon_5.XrRow_QuyDoi.Visible = False

                        End If

                        ' TgTTTBChu is required inside the loop. Its absence throws to the catch
                        ' after the loop, so the discount for that TToan entry is not read.
                        View_HoaDon_5.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(Tagname("TgTTTBChu").InnerText))

                        Try
                            sTempt = Trim(Tagname("TTCKTMai").InnerText)
                            ' The discount row is filled only when CHIETKHAU_TINHCHAT3 is absent
                            ' or <= 0. A positive value hides it.
                            If sTempt <> "0" And STT_HienChietKhau <= 0 Then


                                ' TTCKTMai "0" or a positive STT_HienChietKhau leaves
                                ' Is_GiamChietkhau at 0, and the discount row is then hidden
                                ' below.
                                sTempt = Replace(sTempt, ".", ",")
                                TriGia_Chietkhau = Double.Parse(sTempt)

                                If STT_HienChietKhau <= 0 Then
                                    View_HoaDon_5.Txt_Tien_GiamGia.Text = FormatNumber(Double.Parse(sTempt), FTien)
                                    Is_GiamChietkhau = 1
                                End If
                            End If

                        Catch ex As Exception

                        End Try
                    Next
                    ' STT_HienChietKhau of exactly 0 shows the goods total before discount.
                    ' TgTCThue 900 plus TTCKTMai 100 shows 1000. A negative value only shows the
                    ' discount row.
                    If STT_HienChietKhau = 0 Then
                        View_HoaDon_5.Txt_Tong_TienHang.Text = FormatNumber(TriGia_HHDV + TriGia_Chietkhau, FTien)
                    End If
                Catch ex As Exception

                End Try
                Try
                    Node = XMLDoc.DocumentElement.Item("DLHDon")
                    Node_List = Node.GetElementsByTagName("LPhi")

                    For Each Tagname As Object In Node_List
                        Try
                            ' Fees are matched by name against Lbl_Title_PhiDVu as it stands after
                            ' the TTin loop, ignoring case. An LPhi entry with a different TLPhi
                            ' is ignored.
                            sTempt = Trim(Tagname("TLPhi").InnerText)

                            If UCase(sTempt) = UCase(View_HoaDon_5.Lbl_Title_PhiDVu.Text) Then
                                sTempt = Trim(Tagname("TPhi").InnerText)
                                sTempt = Replace(sTempt, ".", ",")
                                If sTempt <> "0" Then
                                    View_HoaDon_5.Txt_TienDichvu.Text = FormatNumber(Double.Parse(sTempt), FTien)
                                End If
                            End If

                        Catch ex As Exception

                        End Try
                    Next

                Catch ex As Exception

                End Try


                If Mau_Full_HD = "1" Then
                    ' Builds the QR payload as
                    ' "MSTBAN:<mst>-KIHEU:<form><symbol>-SO:<number>-NGAY:dd/MM/yyyy-MSTMUA:<mst>",
                    ' then "-TIENHANG:...-VAT:..." for form "1" only, then "-THANHTOAN:...". A
                    ' cell holding the "\" placeholder is written as empty.
                    Str_BangKeXuatHang = Str_BangKeXuatHang & "-TIENHANG:" & IIf(View_HoaDon_5.Txt_Tong_TienHang.Text <> "\", View_HoaDon_5.Txt_Tong_TienHang.Text, "")
                    Str_BangKeXuatHang = Str_BangKeXuatHang & "-VAT:" & IIf(View_HoaDon_5.Txt_Tong_VAT.Text <> "\", View_HoaDon_5.Txt_Tong_VAT.Text, "")
                End If
                ' The totals go into the payload as formatted text, with the digit grouping and
                ' decimals produced by FormatNumber under FTien and the current culture.
                Str_BangKeXuatHang = Str_BangKeXuatHang & "-THANHTOAN:" & IIf(View_HoaDon_5.Txt_Tong_Cong_TT.Text <> "\", View_HoaDon_5.Txt_Tong_Cong_TT.Text, "")
                If Create_QRCode = False Then
                    ' Without a QR code, the buyer fields are widened up to XrLine5 to use the
                    ' free space.
                    View_HoaDon_5.TEN_NGUOIMUA.WidthF = View_HoaDon_5.XrLine5.LeftF - View_HoaDon_5.TEN_NGUOIMUA.LeftF
                    View_HoaDon_5.TEN_KHACHHANG.WidthF = View_HoaDon_5.XrLine5.LeftF - View_HoaDon_5.TEN_KHACHHANG.LeftF
                    View_HoaDon_5.DIACHI_KHACHHANG.WidthF = View_HoaDon_5.XrLine5.LeftF - View_HoaDon_5.DIACHI_KHACHHANG.LeftF
                    View_HoaDon_5.TEN_NH_KHACHHANG.WidthF = View_HoaDon_5.XrLine5.LeftF - View_HoaDon_5.TEN_NH_KHACHHANG.LeftF
                Else
                    ' The barcode text is set only in this branch. Without MA_QRCODE the barcode
                    ' keeps its previous text but is hidden on the next line.
                    View_HoaDon_5.XrBarCode1.Text = Str_BangKeXuatHang
                End If

                View_HoaDon_5.XrBarCode1.Visible = Create_QRCode

                ' Each hidden summary row adds its 24-unit height. The total is only tested for >
                ' 0, so three hidden rows give 72 and trigger the footer re-layout.
                If Is_GiamChietkhau = 0 Then
                    View_HoaDon_5.XrRow_TienGiamGia.Visible = False
                    Is_CoThueSuat = Is_CoThueSuat + 24
                End If

                ' For form "2" without a discount, both the discount row and the goods-total row
                ' are hidden, adding 48 to the counter.
                If Mau_Full_HD = "2" And Is_GiamChietkhau = 0 Then
                    View_HoaDon_5.XrRow_TienHang.Visible = False
                    Is_CoThueSuat = Is_CoThueSuat + 24
                End If

                If Is_PhiDichVu = 0 Then

                    View_HoaDon_5.XrRow_TienDichVu.Visible = False
                    Is_CoThueSuat = Is_CoThueSuat + 24
                End If

                ' KCT and KKKNT share one summary row, so either group keeps it visible.
                If Is_KCT = 0 And Is_KKKNT = 0 Then


                    View_HoaDon_5.XrRow_TienKhongVAT.Visible = False

                    Is_CoThueSuat = Is_CoThueSuat + 24
                End If

                If Is_ThueGTGT_0_HanNgach = 0 Then
                    View_HoaDon_5.XrRow_VAT0.Visible = False
                    Is_CoThueSuat = Is_CoThueSuat + 24
                End If


                If Is_ThueGTGT_5_HanNgach = 0 Then
                    View_HoaDon_5.XrRow_VAT5.Visible = False
                    Is_CoThueSuat = Is_CoThueSuat + 24
                End If


                If Is_ThueGTGT_10_HanNgach = 0 Then

                    View_HoaDon_5.XrRow_VAT10.Visible = False
                    Is_CoThueSuat = Is_CoThueSuat + 24
                End If


                If Is_ThueGTGTKhac = 0 Then

                    View_HoaDon_5.XrRow_VATKhac.Visible = False

                    Is_CoThueSuat = Is_CoThueSuat + 24
                End If


                ' The total-tax row appears only when more than one rate group was recognised.
                If iCount <= 1 Then
                    View_HoaDon_5.XrRow_TongThue.Visible = False
                    Is_CoThueSuat = Is_CoThueSuat + 24
                End If

                If Is_CoThueSuat > 0 Then
                    ' The amount-in-words table is placed directly under the totals table, whose
                    ' height the hidden rows no longer fill. The footer is then sized to just
                    ' these two tables.
                    View_HoaDon_5.XrTable_TienBangChu.TopF = View_HoaDon_5.XrTable_TongTien.TopF + View_HoaDon_5.XrTable_TongTien.HeightF
                    View_HoaDon_5.GroupFooter1.HeightF = View_HoaDon_5.XrTable_TongTien.HeightF + View_HoaDon_5.XrTable_TienBangChu.HeightF
                    If Trim(View_HoaDon_5.Lbl_Title_ThayTheHD.Text) <> "" Then
                        View_HoaDon_5.GroupFooter1.HeightF = View_HoaDon_5.XrTable_TongTien.HeightF + View_HoaDon_5.XrTable_TienBangChu.HeightF
                    Else
                        ' With no replacement or adjustment title, the footer also drops that
                        ' title's height.
                        View_HoaDon_5.GroupFooter1.HeightF = View_HoaDon_5.XrTable_TongTien.HeightF + View_HoaDon_5.XrTable_TienBangChu.HeightF - View_HoaDon_5.Lbl_Title_ThayTheHD.HeightF
                    End If

                End If


                ''++++++++++++++++++KÝ X509 +++++++++++++++++++++++++++++++++
                View_HoaDon_5.Txt_Sign_CQT.Text = ""

                Dim TG_NBan As Integer = 0
                Dim TG_NMua As Integer = 0

                Dim Len_TenCQ As Integer
                Dim Is_KiNhay As Boolean = False
                Dim sGioKy As String = ""
                ' Signature blocks are hidden first and shown again only for entries that parse.
                ' Any signature found also marks the file as signed for the sample watermark
                ' below.
                If Is_ChuKySo_HopLe = True Then
                    ' Signature blocks are touched only when the form-level Is_ChuKySo_HopLe is
                    ' True. Otherwise they keep their current visibility, and the file is not
                    ' marked signed for the sample watermark.
                    View_HoaDon_5.Txt_Sign.Visible = False
                    View_HoaDon_5.Img_Sign.Visible = False
                    View_HoaDon_5.Txt_Sign_KH.Visible = False
                    View_HoaDon_5.Img_Sign_KH.Visible = False
                    Try
                        ' A missing DSCKS or NBan makes Item return Nothing, and
                        ' GetElementsByTagName then throws into the catch. The seller signature
                        ' then stays hidden.
                        Node = XMLDoc.DocumentElement.Item("DSCKS").Item("NBan")
                        Node_List = Node.GetElementsByTagName("SignatureProperty")


                        ' Tagname is typed XmlNode here, so Tagname("SigningTime") is an
                        ' early-bound call to XmlNode's default Item property. When several
                        ' SignatureProperty elements exist, the last one that parses sets the
                        ' text.
                        For Each Tagname As XmlNode In Node_List
                            Try
                                ' The signer line uses the seller name printed on the invoice, not
                                ' the certificate subject. Only the tax authority block reads its
                                ' name from X509SubjectName.
                                sTempt = "Ký bởi : " & View_HoaDon_5.TEN_CONGTY.Text & vbCrLf
                                ' SigningTime has its "T" replaced by a space. Right(..., 9) then
                                ' takes " hh:mm:ss" with its leading space, so "...T08:30:15"
                                ' yields " 08:30:15". This holds only when the value carries no
                                ' fraction or zone suffix. GIOKY other than 0 keeps the date only.
                                sGioKy = Replace(Trim(Tagname("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    sGioKy = DateAndTime.Day(sGioKy).ToString("00") & "/" & Month(sGioKy).ToString("00") & "/" & Year(sGioKy).ToString("0000") & Strings.Right(sGioKy, 9)
                                Else
                                    sGioKy = DateAndTime.Day(sGioKy).ToString("00") & "/" & Month(sGioKy).ToString("00") & "/" & Year(sGioKy).ToString("0000")
                                End If
                                ' For example, "...T08:30:15" with GIOKY 0 produces a line in the
                                ' form "Ký ngày : dd/MM/yyyy 08:30:15".
                                sTempt = sTempt & "Ký ngày : " & sGioKy

                                View_HoaDon_5.Txt_Sign.Text = sTempt


                                View_HoaDon_5.Txt_Sign.Visible = True
                                View_HoaDon_5.Img_Sign.Visible = True
                                Is_ChuKySo_File_XML = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        ' The buyer signature follows the same steps as the seller's, but its
                        ' signer name comes from TEN_KHACHHANG as it stands after the NMua block.
                        Node = XMLDoc.DocumentElement.Item("DSCKS").Item("NMua")
                        Node_List = Node.GetElementsByTagName("SignatureProperty")
                        For Each Tagname As XmlNode In Node_List
                            Try
                                ' The buyer's name is taken after the duplicate check, so the text
                                ' here matches what the buyer section prints.
                                sTempt = "Ký bởi : " & View_HoaDon_5.TEN_KHACHHANG.Text & vbCrLf

                                sGioKy = Replace(Trim(Tagname("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    sGioKy = DateAndTime.Day(sGioKy).ToString("00") & "/" & Month(sGioKy).ToString("00") & "/" & Year(sGioKy).ToString("0000") & Strings.Right(sGioKy, 9)
                                Else
                                    sGioKy = DateAndTime.Day(sGioKy).ToString("00") & "/" & Month(sGioKy).ToString("00") & "/" & Year(sGioKy).ToString("0000")
                                End If
                                sTempt = sTempt & "Ký ngày : " & sGioKy

                                View_HoaDon_5.Txt_Sign_KH.Text = sTempt

                                Is_ChuKySo_File_XML = True
                                View_HoaDon_5.Txt_Sign_KH.Visible = True
                                View_HoaDon_5.Img_Sign_KH.Visible = True
                            Catch ex As Exception

                            End Try
                        Next

                    Catch ex As Exception

                    End Try

                    'Nếu có cqt
                    Try

                        ' Only the signing date is set here. The tax authority block becomes
                        ' visible only in the X509Data loop, when a subject name is found.
                        Node = XMLDoc.DocumentElement.Item("DSCKS").Item("CQT")
                        Node_List = Node.GetElementsByTagName("SignatureProperty")
                        For Each Tagname As XmlNode In Node_List
                            Try
                                sGioKy = Replace(Trim(Tagname("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    sGioKy = DateAndTime.Day(sGioKy).ToString("00") & "/" & Month(sGioKy).ToString("00") & "/" & Year(sGioKy).ToString("0000") & Strings.Right(sGioKy, 9)
                                Else
                                    sGioKy = DateAndTime.Day(sGioKy).ToString("00") & "/" & Month(sGioKy).ToString("00") & "/" & Year(sGioKy).ToString("0000")
                                End If

                                ' This loop must run before the X509Data loop for CQT. That loop
                                ' prepends the "Ký bởi" line to the text set here.
                                View_HoaDon_5.Txt_Sign_CQT.Text = "Ký ngày : " & sGioKy

                            Catch ex As Exception

                            End Try
                        Next

                    Catch ex As Exception

                    End Try

                    Try
                        Node = XMLDoc.DocumentElement.Item("DSCKS").Item("NBan")
                        Node_List = Node.GetElementsByTagName("X509Data")
                        For Each Tagname As XmlNode In Node_List


                            Try
                                ' The certificate text is stored in a label. With several X509Data
                                ' elements, the last one read wins.
                                View_HoaDon_5.Lbl_Key_CKSo_CTy.Text = Trim(Tagname("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        Node = XMLDoc.DocumentElement.Item("DSCKS").Item("NMua")
                        Node_List = Node.GetElementsByTagName("X509Data")
                        For Each Tagname As XmlNode In Node_List
                            Try

                                View_HoaDon_5.Lbl_Key_CKSo_KH.Text = Trim(Tagname("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        Node = XMLDoc.DocumentElement.Item("DSCKS").Item("CQT")
                        Node_List = Node.GetElementsByTagName("X509Data")
                        For Each Tagname As XmlNode In Node_List

                            Try
                                sTempt = UCase(Trim(Tagname("X509SubjectName").InnerText))

                                ' Keeps the CN value up to the first comma of the upper-cased
                                ' subject. "CN=ABC, O=X" gives "ABC". Without "CN=" the text is
                                ' cut at its first comma instead.
                                Len_TenCQ = InStr(sTempt, "CN=")
                                If Len_TenCQ <> 0 Then
                                    sTempt = Mid(sTempt, Len_TenCQ + 3)
                                End If

                                Len_TenCQ = InStr(sTempt, ",")
                                If Len_TenCQ <> 0 Then
                                    sTempt = Strings.Left(sTempt, Len_TenCQ - 1)
                                End If


                                ' Each X509Data entry under CQT prepends its own "Ký bởi" line.
                                ' Two entries therefore give two signer lines above the single
                                ' date line.
                                sTempt = "Ký bởi : " & sTempt & vbCrLf

                                View_HoaDon_5.Txt_Sign_CQT.Text = sTempt & View_HoaDon_5.Txt_Sign_CQT.Text

                                ' X509Certificate is read after the text is updated. If it is
                                ' missing, the exception leaves the signer line added but skips
                                ' the visibility changes that follow.
                                View_HoaDon_5.Lbl_Key_CKSo_CQT.Text = Trim(Tagname("X509Certificate").InnerText)

                                View_HoaDon_5.Txt_Sign_CQT.Visible = True
                                View_HoaDon_5.Img_Sign_CQT.Visible = True


                                View_HoaDon_5.Lbl_Title_Sign_CQT.Visible = True

                                View_HoaDon_5.Lbl_Title_CQT.Visible = True
                                View_HoaDon_5.Lbl_Title_CQT_E.Visible = True


                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                End If

                'Luu du lieu dong vao Dataset
                Dim Thue_Suat_MH As String = ""
                Dim ThanhTien As Double = 0
                Dim Tien_Thue_MH As Double = 0

                '++++Nhóm và cộng tiền VAT+++
                Dim ThueSuat_Gop As Double = 0
                Dim sThueSuat_4A3 As String = ""

                Try
                    Try
                        ' GetElementsByTagName on the document searches every level, not only
                        ' DLHDon. The filler-row count below relies on Node_List still holding
                        ' this list.
                        Node_List = XMLDoc.GetElementsByTagName("HHDVu")

                        ' Per-line failures are not isolated. A missing THHDVu, or a DGia, SLuong
                        ' or ThTien value that does not parse, throws out of this loop into the
                        ' catch. That drops the failing line and all lines after it, while rows
                        ' already added remain.
                        For Each Tagname As Object In Node_List

                            ' A line whose THHDVu equals the Lbl_Giam20_HKD text, compared
                            ' case-insensitively, is left out of the grid because that text is
                            ' printed in its own row. When GIAM_NQ15_20 is absent the label is
                            ' empty, so a line with an empty name is left out as well.
                            If Trim(UCase(View_HoaDon_5.Lbl_Giam20_HKD.Text)) = Trim(UCase(Trim(Tagname("THHDVu").InnerText))) Then
                            Else

                                ' A row is created only for lines that are not excluded.
                                ' Node_List.Count below still counts excluded lines.
                                DR = DS_HHDVu.NewRow

                                Try
                                    DR("STT") = Trim(Tagname("STT").InnerText)
                                Catch ex As Exception
                                    DR("STT") = ""
                                End Try

                                Try
                                    DR("COL_MA_VT") = Convert_XMLData_Text(Trim(Tagname("MHHDVu").InnerText))
                                Catch ex As Exception
                                    DR("COL_MA_VT") = ""
                                End Try
                                ' THHDVu is required for every line. It was already read in the
                                ' exclusion test above, so a line without it never reaches here.
                                DR("COL_TEN_VT") = Convert_XMLData_Text(Trim(Tagname("THHDVu").InnerText))

                                Try
                                    DR("COL_DV_TINH") = Convert_XMLData_Text(Trim(Tagname("DVTinh").InnerText))
                                Catch ex As Exception
                                    DR("COL_DV_TINH") = ""
                                End Try

                                Try
                                    ' DGia, SLuong and ThTien default to "0" when missing. That
                                    ' shows an empty cell rather than 0, unless the TChat "2" rule
                                    ' applies.
                                    sTempt = Trim(Tagname("DGia").InnerText)
                                Catch ex As Exception
                                    sTempt = "0"
                                End Try
                                ' AndAlso binds tighter than OrElse, so this reads as DGia <> "0" OrElse
                                ' (TIEN_TINHCHAT2 = 1 AndAlso TChat = "2"). TChat is read only when
                                ' needed, and a line without TChat is treated as not "2".
                                If sTempt <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Tagname("TChat") IsNot Nothing AndAlso Trim(Tagname("TChat").InnerText) = "2" Then
                                    sTempt = Replace(sTempt, ".", ",")
                                    ' The price uses FGia decimals. When the TChat rule forces a
                                    ' missing DGia through, "0" is formatted and shown as zero.
                                    DR("COL_DON_GIA") = FormatNumber(Double.Parse(sTempt), FGia)
                                Else
                                    DR("COL_DON_GIA") = ""
                                End If

                                Try
                                    ' The quantity uses FLuong decimals, and a quantity of exactly
                                    ' "0" shows an empty cell.
                                    sTempt = Trim(Tagname("SLuong").InnerText)
                                Catch ex As Exception
                                    sTempt = "0"
                                End Try

                                If sTempt <> "0" Then
                                    sTempt = Replace(sTempt, ".", ",")
                                    DR("COL_SO_LUONG") = FormatNumber(Double.Parse(sTempt), FLuong)
                                Else
                                    DR("COL_SO_LUONG") = ""
                                End If

                                ' ThanhTien is reset for each line, so a line with a blank amount
                                ' contributes no tax even when it has a rate.
                                ThanhTien = 0
                                Try
                                    sTempt = Trim(Tagname("ThTien").InnerText)
                                Catch ex As Exception
                                    sTempt = "0"
                                End Try
                                If sTempt <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Tagname("TChat") IsNot Nothing AndAlso Trim(Tagname("TChat").InnerText) = "2" Then

                                    sTempt = Replace(sTempt, ".", ",")

                                    ' The amount cell uses FTien decimals.
                                    DR("COL_THANH_TIEN") = FormatNumber(Double.Parse(sTempt), FTien)

                                    ' ThanhTien is assigned the formatted string and converted
                                    ' back, so the amount is rounded to FTien decimals before the
                                    ' line tax is computed. With FTien 2, 10.456 becomes 10.46.
                                    ThanhTien = FormatNumber(Double.Parse(sTempt), FTien)
                                Else
                                    DR("COL_THANH_TIEN") = ""
                                End If


                                '++++++++++Chiet Khau thi cap++++++
                                Try
                                    ' The per-line discount is optional and is shown with FTien
                                    ' decimals. A missing or zero value leaves the cell empty.
                                    sTempt = Trim(Tagname("STCKhau").InnerText)
                                    If sTempt <> "0" Then
                                        sTempt = Replace(sTempt, ".", ",")
                                        DR("COL_TIEN_GG") = FormatNumber(Double.Parse(sTempt), FTien)
                                    Else
                                        DR("COL_TIEN_GG") = ""
                                    End If
                                Catch ex As Exception
                                    DR("COL_TIEN_GG") = ""
                                End Try

                                Thue_Suat_MH = ""
                                Tien_Thue_MH = 0

                                Try

                                    ' COL_THUE_SUAT keeps the raw TSuat text, while the stripped
                                    ' copy is used for the arithmetic.
                                    Thue_Suat_MH = Trim(Tagname("TSuat").InnerText)
                                    DR("COL_THUE_SUAT") = Thue_Suat_MH

                                    ' For example, "KHAC:3.5%" is reduced to "3.5" and then to
                                    ' "3,5" for parsing, which gives a rate of 3.5.
                                    Thue_Suat_MH = Replace(Thue_Suat_MH, "KHAC:", "")
                                    Thue_Suat_MH = Replace(Thue_Suat_MH, "%", "")

                                    If Thue_Suat_MH = "KCT" Or Thue_Suat_MH = "KKKNT" Then
                                        DR("COL_TIEN_THUE") = ""
                                    Else
                                        ' Line tax is the amount times the numeric rate over 100,
                                        ' with "KHAC:" and "%" already stripped. For example, 1000
                                        ' at "8%" gives 80. A rate text that is not numeric after
                                        ' stripping throws, and both tax cells are blanked.
                                        Tien_Thue_MH = ThanhTien * Double.Parse(Replace(Thue_Suat_MH, ".", ",")) / 100
                                        If Tien_Thue_MH <> 0 Then
                                            DR("COL_TIEN_THUE") = FormatNumber(Tien_Thue_MH, FTien)
                                        Else
                                            DR("COL_TIEN_THUE") = ""
                                        End If
                                    End If

                                    ' sThueSuat_4A3 keeps only the last line's rate, while
                                    ' ThueSuat_Gop sums the tax of every line. The fallback below
                                    ' relies on both.
                                    sThueSuat_4A3 = Thue_Suat_MH

                                    ThueSuat_Gop = ThueSuat_Gop + Tien_Thue_MH
                                Catch ex As Exception
                                    DR("COL_THUE_SUAT") = ""
                                    DR("COL_TIEN_THUE") = ""
                                End Try
                                ' The amount including tax is the rounded line amount plus the
                                ' unrounded line tax. For example, 1000 at 8% gives 1,080. A line
                                ' with both values 0 leaves the cell empty.
                                If ThanhTien + Tien_Thue_MH <> 0 Then
                                    DR("COL_THANHTIEN_VAT") = FormatNumber(ThanhTien + Tien_Thue_MH, FTien)
                                Else
                                    DR("COL_THANHTIEN_VAT") = ""
                                End If


                                ' Rows keep document order, because lines are added in the order
                                ' GetElementsByTagName returns them.
                                DS_HHDVu.Rows.Add(DR)

                            End If

                        Next
                    Catch ex As Exception

                    End Try
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try

                ' Runs only when no LTSuat summary was recognised and the form is "1". It shows
                ' the summary row for the last line's rate, filled with the summed line tax. Each
                ' row it re-shows takes 24 back off the hidden-row counter.
                If iCount = 0 And sThueSuat_4A3 <> "" And Mau_Full_HD = "1" Then
                    ' For KCT and 0 the row is only shown again. No amount is written, so the
                    ' field keeps its designer text.
                    If Is_KCT = 0 And sThueSuat_4A3 = "KCT" Then
                        View_HoaDon_5.XrRow_TienKhongVAT.Visible = True
                        Is_CoThueSuat = Is_CoThueSuat - 24
                    End If
                    If Is_ThueGTGT_0_HanNgach = 0 And sThueSuat_4A3 = "0" Then
                        View_HoaDon_5.XrRow_VAT0.Visible = True
                        Is_CoThueSuat = Is_CoThueSuat - 24
                    End If

                    If Is_ThueGTGT_5_HanNgach = 0 And sThueSuat_4A3 = "5" Then
                        View_HoaDon_5.XrRow_VAT5.Visible = True
                        ' The 5% and 10% rows are filled from ThueSuat_Gop with FTien decimals,
                        ' and the matching flag is set.
                        View_HoaDon_5.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(ThueSuat_Gop), FTien)
                        Is_CoThueSuat = Is_CoThueSuat - 24
                        Is_ThueGTGT_5_HanNgach = 1
                    End If
                    If Is_ThueGTGT_10_HanNgach = 0 And sThueSuat_4A3 = "10" Then
                        View_HoaDon_5.XrRow_VAT10.Visible = True
                        View_HoaDon_5.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(ThueSuat_Gop), FTien)
                        Is_ThueGTGT_10_HanNgach = 1
                        Is_CoThueSuat = Is_CoThueSuat - 24
                    End If

                    ' The counter is re-checked after the rows are re-shown. If every hidden row
                    ' was restored, it reaches 0 and the layout from the earlier pass is kept.
                    If Is_CoThueSuat > 0 Then

                        View_HoaDon_5.XrTable_TienBangChu.TopF = View_HoaDon_5.XrTable_TongTien.TopF + View_HoaDon_5.XrTable_TongTien.HeightF
                        View_HoaDon_5.GroupFooter1.HeightF = View_HoaDon_5.XrTable_TongTien.HeightF + View_HoaDon_5.XrTable_TienBangChu.HeightF
                    End If

                End If

                'So dong in trong 1 trang
                Dim So_HHDV_Inra As Integer = 10

                ' The number of target rows depends on the form and the lines: 10 for other forms,
                ' 6 for form "1", 4 when there are no HHDVu lines, and 4 minus iCount when several
                ' rate groups exist.
                If Mau_Full_HD = "1" Then
                    So_HHDV_Inra = 6
                End If
                If Node_List.Count = 0 Then
                    So_HHDV_Inra = 4
                End If
                ' For example, two rate groups with three lines give 4 - 2 = 2 target rows, so no
                ' filler rows are added. Four or more groups give a target of 0 or less.
                If iCount > 1 And Node_List.Count > 0 Then
                    So_HHDV_Inra = 4 - iCount
                End If
                ' For example, form "1" with one rate group and two lines gets 6 - 2 = 4 blank
                ' rows, unless BO_DONGTRANG is non-zero.
                If Node_List.Count < So_HHDV_Inra And BO_DONGTRANG = 0 Then
                    ' Filler rows fill every column with empty text, including COL_KHOHANG, which
                    ' real lines never set.
                    For Lap As Integer = 1 To So_HHDV_Inra - Node_List.Count
                        DR = DS_HHDVu.NewRow

                        DR("STT") = ""
                        DR("COL_KHOHANG") = ""
                        DR("COL_MA_VT") = ""
                        DR("COL_TEN_VT") = ""
                        DR("COL_DV_TINH") = ""
                        DR("COL_DON_GIA") = ""
                        DR("COL_SO_LUONG") = ""
                        DR("COL_THANH_TIEN") = ""
                        DR("COL_TIEN_GG") = ""
                        DR("COL_THUE_SUAT") = ""
                        DR("COL_TIEN_THUE") = ""
                        DR("COL_THANHTIEN_VAT") = ""

                        DS_HHDVu.Rows.Add(DR)

                    Next

                End If

            Catch ex As Exception
                MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                Exit Sub
            End Try

            If Create_QRCode Then
                ' The QR image is built from the total text shown, so it must run after TToan has
                ' been read.
                Create_Img_QRCode(5, View_HoaDon_5.Txt_Tong_Cong_TT.Text, File_XML)
            End If

            ' ThamSo receives the file path and the Pin mode only after every field, flag and row
            ' has been filled.
            View_HoaDon_5.ThamSo(File_XML, Pin)

            ' The grid band repeats once per row of DS_HHDVu, so kept lines and filler rows print
            ' in the order they were added.
            View_HoaDon_5.DataSource = DS_HHDVu
            View_HoaDon_5.DataMember = "DM_HANGHOA"
            View_HoaDon_5.ShowPreviewMarginLines = True
            ' The GroupHeader2 band repeats on every page of a multi-page invoice. The
            ' cancellation lines were sized to this band.
            View_HoaDon_5.GroupHeader2.RepeatEveryPage = True
            View_HoaDon_5.Txt_Tongtrang.Visible = True
            View_HoaDon_5.Lbl_SoTrang.Visible = True

            ' A signed file with invoice number 0 is marked as a sample.
            If Val(View_HoaDon_5.So_HoaDon.Text) = 0 And Is_ChuKySo_File_XML = True Then
                View_HoaDon_5.Watermark.Text = "HÓA ĐƠN MẪU"
                View_HoaDon_5.Watermark.TextTransparency = 100
                View_HoaDon_5.Watermark.Font = New Font("TAHOMA", 36)
            ElseIf Val(View_HoaDon_5.So_HoaDon.Text) = 0 Or Is_ChuKySo_File_XML = False Then

            End If

            ' Pin 3 only changes the watermark text for invoice number 0, appending Loai_HoaDon to
            ' the sample caption.
            If Pin = 3 Then
                If Val(View_HoaDon_5.So_HoaDon.Text) = 0 Then
                    View_HoaDon_5.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon
                End If

            ElseIf Pin = 1 Or Pin = 11 Then
                ' Pin 1 and 11 add the conversion caption, the converter labels and today's date.
                ' These are the same modes that kept the date label in its designed position.
                View_HoaDon_5.LBL_HD_ChuyenDoi.Text = "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                View_HoaDon_5.LBL_HD_ChuyenDoi.Visible = True

                View_HoaDon_5.Lbl_NguoiChuyenDoi.Visible = True
                View_HoaDon_5.Lbl_NguoiChuyenDoi_E.Visible = True

                View_HoaDon_5.Lbl_Ky_NguoiChuyenDoi.Visible = True

                View_HoaDon_5.Lbl_NgayChuyenDoi.Visible = True

                ' Now is turned into text and read back by Day/Month/Year with the same culture,
                ' giving today's date.
                View_HoaDon_5.Lbl_NgayChuyenDoi.Text = "Ngày " & DateAndTime.Day(Now.ToString).ToString("00") & " tháng " & Month(Now.ToString).ToString("00") & " năm " & Year(Now.ToString).ToString("0000")
            End If

            ' The print control is attached to the report's printing system before CreateDocument,
            ' so the rendered pages appear in the form's preview.
            PrintControl1.PrintingSystem = View_HoaDon_5.PrintingSystem
            View_HoaDon_5.CreateDocument()
            ' When Is_Hien_NgatTrang is set after the first rendering, the totals footer is forced
            ' onto a new page and the document is rendered again. The flag is cleared so this
            ' happens once.
            If Is_Hien_NgatTrang Then
                View_HoaDon_5.ClosePreview()
                Is_Hien_NgatTrang = False
                View_HoaDon_5.GroupFooter1.PageBreak = PageBreak.BeforeBand

                View_HoaDon_5.CreateDocument()

            End If
            ' Replace here is case-sensitive. "C:\HD\0001.XML" becomes "C:\HD\0001.PDF", but a
            ' lower-case ".xml" stays and gives "...xml.PDF".
            sTempt = Replace(File_XML, ".XML", "")
            ' ".ACP" is stripped the same case-sensitive way, so the PDF is written beside the
            ' source file.
            sTempt = Replace(sTempt, ".ACP", "")
            sTempt = sTempt & ".PDF"
            ' Pin 0 and 2 export a PDF, replacing any existing file, and export errors are
            ' ignored. Pin 1 and 4 print to TenMayIn. Other values only preview.
            If Pin = 2 Or Pin = 0 Then
                Try
                    ' Dir returns an empty string when the file does not exist. Otherwise Kill
                    ' deletes the old PDF before export.
                    If Dir(sTempt, FileAttribute.Normal) <> "" Then
                        Kill(sTempt)
                    End If
                    ' Any failure in deleting the old file or exporting the PDF is swallowed, so
                    ' the user gets no message in Pin 0 or 2.
                    View_HoaDon_5.ExportToPdf(sTempt)
                Catch ex As Exception

                End Try

            ElseIf Pin = 1 Then
                ' Pin 1 and Pin 4 take the same path and print to the form-level printer name
                ' TenMayIn.
                Me.View_HoaDon_5.Print(TenMayIn)
            ElseIf Pin = 4 Then
                Me.View_HoaDon_5.Print(TenMayIn)
            End If
            ' Only the local references are cleared, and the report keeps its own DataSource
            ' reference to the table.
            DS_HHDVu = Nothing
            DR = Nothing


        Catch ex As Exception
            ' This catch handles errors after parsing, such as rendering, printing or QR creation.
            ' The message is the same as for an invalid file.
            MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when DuongDan, after full resolution, lies inside ThuMuc_Goc.
    ''' Path.GetFullPath collapses "." and ".." segments first, so a relative escape is judged by
    ''' where it really lands. It throws on characters that are invalid in a path, and the caller's
    ''' outer Try turns that into the generic invalid-invoice message.
    ''' </summary>
    Private Function DuongDan_NamTrong_ThuMuc(ByVal ThuMuc_Goc As String, ByVal DuongDan As String) As Boolean
        ' For example, with root "D:\App\Rep_Form\SO_BAOCAO_DIENTU\", the path
        ' "...\SO_BAOCAO_DIENTU\..\..\x\Logo.png" resolves to "D:\App\x\Logo.png". That does not
        ' start with the root, so the function returns False.
        Dim sGoc As String = Path.GetFullPath(ThuMuc_Goc)
        ' The trailing separator makes the prefix test match whole folder names. Without it, root
        ' "C:\A\B" would also accept "C:\A\BC\Logo.png".
        If Not sGoc.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
            ' Path.DirectorySeparatorChar is "\" on Windows, so "D:\R" becomes "D:\R\" before the
            ' prefix test.
            sGoc = sGoc & Path.DirectorySeparatorChar
        End If
        ' The comparison is ordinal and ignores case, matching how Windows compares paths.
        Return Path.GetFullPath(DuongDan).StartsWith(sGoc, StringComparison.OrdinalIgnoreCase)
    End Function

#End Region

End Class
