' Reads one e-invoice XML file into the View_HoaDon_9 report, then previews it, exports it to PDF
' or prints it, depending on Pin. Hien_Hoadon_9 reads the document one section at a time in a
' fixed order: seller, header, tax-authority code, cancellation, buyer, related invoice, TTin
' settings, tax-rate groups, totals, signatures, then line items. Later sections depend on values
' set earlier, such as the number formats FGia, FLuong and FTien, the discount flag TThue_CKhau
' and Has_QRCode, all set from TTin. Results also go into shared fields such as Mau_Full_HD,
' KyHieu_Full_HD, So_HD, MST_Ban, MST_Mua and LogoPath. Nam_Trong_ThuMuc checks the cached image
' paths before any folder is made or file downloaded, and Doc_Anh loads those images.
Imports DevExpress.XtraBars
Imports System.Math
Imports System.Data.OleDb
Imports System.IO
Imports System.Runtime
Imports System.Text
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Container
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Cryptography.Xml
Imports System.Security
Imports System.Security.Cryptography
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports System.Xml
Imports DorbeRix.Module1

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''HÓA ĐƠN ĐIỆN TỬ 
    ' Hiển thị PDF HĐ Điện tử

    Private Sub Hien_Hoadon_9(ByVal File_XML As String, ByVal Pin As Integer)
        ' This outer Try only catches failures outside the inner block. Those are mainly the
        ' report steps after the inner block: QR creation, binding, layout, preview and output.
        ' Each such failure ends with the same generic "invalid invoice" message.
        Try
            Dim stNamespaceURI As String
            Dim myNamespaceManager As XmlNamespaceManager
            Dim Mydr2 As DataRow
            Dim Mydt_1 As DataTable

            Dim Ttoanchu As String
            Dim MaBarcode As String = ""
            Dim Has_QRCode As Boolean = False
            Dim StrValue As String = ""
            Dim Is_chu_ky_so As Boolean = False
            Dim stNgayLapHD As String = ""
            Dim Data1 As String
            Dim mDoc As XmlDocument

            ' Mydt_1 is a typed DM_HANGHOA table that starts empty. It gets one row per HHDVu
            ' item, plus blank filler rows. At the end it becomes the report's DataSource, with
            ' the matching DataMember.
            Mydt_1 = New DataSet_HoaDon.DM_HANGHOADataTable
            Mydt_1.Clear()
            ' -1 means no CHIETKHAU_TINHCHAT3 entry was found. The totals step shows the TTCKTMai
            ' discount only while this value is zero or less, so a positive setting from TTin
            ' suppresses that row.
            Dim TThue_CKhau As Integer = -1

            Dim Mattram As Double = 0
            Dim TongTienHang As Double = 0
            Dim nodeList As XmlNodeList
            Dim mNode As XmlElement
            Dim Node1 As XmlElement
            Dim isSign_CQT As Boolean

            Try

                mDoc = New XmlDocument()
                ' With no resolver, the loader does not fetch external DTDs or entities that the
                ' file refers to. Only the file itself is parsed.
                mDoc.XmlResolver = Nothing
                ' A missing or malformed file makes Load throw. The enclosing Try catches it,
                ' shows the invalid-invoice message and jumps to KetThuc, so nothing is rendered.
                mDoc.Load(File_XML)
                myNamespaceManager = New XmlNamespaceManager(mDoc.NameTable)
                myNamespaceManager.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                stNamespaceURI = mDoc.DocumentElement.NamespaceURI

                ' GET Thông tin Người Bán Trước
                Try

                    ' The indexer returns the first child element named DLHDon, or Nothing if
                    ' there is none. In that case GetElementsByTagName throws, which sends this
                    ' section to its error message. GetElementsByTagName matches descendants at
                    ' any depth, not only direct children.
                    mNode = mDoc.DocumentElement("DLHDon")
                    nodeList = mNode.GetElementsByTagName("NBan")
                    ' Ten, MST and DChi are read without guards, so if any of them is missing the
                    ' whole seller section fails. Phone and bank are optional and each sits in its
                    ' own Try. Exit For means only the first NBan found is used.
                    For Each Node1 In nodeList


                        View_HoaDon_9.TEN_CONGTY.Text = Convert_XMLData_Text(Trim(Node1("Ten").InnerText))
                        View_HoaDon_9.MST_CONGTY.Text = Convert_XMLData_Text(Trim(Node1("MST").InnerText))
                        ' MST_Ban keeps the trimmed tax code as written in the file. The label
                        ' instead shows it after Convert_XMLData_Text.
                        MST_Ban = Trim(Node1("MST").InnerText)
                        ' MaBarcode builds up a dash-separated text across the sections: MSTBAN,
                        ' KIHEU, SO, NGAY, MSTMUA, then optional TIENHANG and VAT, and THANHTOAN.
                        ' It goes into XrBarCode1 only when a MA_QRCODE entry is present.
                        MaBarcode = MaBarcode & "MSTBAN:" & Trim(Node1("MST").InnerText)

                        View_HoaDon_9.DIACHI_CONGTY.Text = Convert_XMLData_Text(Trim(Node1("DChi").InnerText))
                        Try
                            View_HoaDon_9.TEL_CONGTY.Text = Trim(Node1("SDThoai").InnerText)
                        Catch ex As Exception

                        End Try
                        Try
                            ' The bank line is shown only when the account number is non-empty. If
                            ' the account is present but TNHang is missing, the exception is
                            ' swallowed and the label keeps its previous text.
                            StrValue = Trim(Node1("STKNHang").InnerText)
                            If Trim(StrValue) <> "" Then
                                View_HoaDon_9.TEN_NH_CONGTY.Text = StrValue & " - " & Convert_XMLData_Text(Trim(Node1("TNHang").InnerText))
                            End If

                        Catch ex As Exception

                        End Try
                        Exit For

                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo  Ketthuc
                End Try
                '' GET THÔNG TIN HÓA ĐƠN
                Try

                    mNode = mDoc.DocumentElement("DLHDon")
                    nodeList = mNode.GetElementsByTagName("TTChung")
                    ' This loop has no Exit For, so if there are several TTChung elements under
                    ' DLHDon, each one overwrites the labels and the last one wins.
                    For Each Node1 In nodeList

                        View_HoaDon_9.TEN_HOADON.Text = UCase(Convert_XMLData_Text(Trim(Node1("THDon").InnerText)))
                        ' Mau_Full_HD and KyHieu_Full_HD drive several later choices. They decide
                        ' whether the tax-authority code is shown, whether the goods and VAT
                        ' totals are shown, whether the discount row is hidden, how many filler
                        ' rows are added, and which folder the logo is cached in.
                        Mau_Full_HD = Trim(Node1("KHMSHDon").InnerText)
                        KyHieu_Full_HD = Trim(Node1("KHHDon").InnerText)
                        MaBarcode = MaBarcode & "-KIHEU:" & Mau_Full_HD & KyHieu_Full_HD

                        View_HoaDon_9.Mau_HoaDon.Text = Mau_Full_HD
                        View_HoaDon_9.KyHieu_HoaDon.Text = KyHieu_Full_HD

                        StrValue = Trim(Node1("SHDon").InnerText)
                        ' So_HD keeps the raw number. The label shows Val of it, padded to eight
                        ' digits unless KhongHien_So_0000 is set. For example, "123" becomes
                        ' "00000123". Text that Val cannot read shows as zero, and a zero number
                        ' later brings the sample watermark.
                        So_HD = StrValue

                        If KhongHien_So_0000 = False Then
                            View_HoaDon_9.So_HoaDon.Text = Val(StrValue).ToString("00000000")
                        Else
                            View_HoaDon_9.So_HoaDon.Text = Val(StrValue)
                        End If
                        MaBarcode = MaBarcode & "-SO:" & View_HoaDon_9.So_HoaDon.Text


                        StrValue = Trim(Node1("NLap").InnerText)
                        ' Day, Month and Year convert the NLap text to a date using the current
                        ' culture, then rebuild it as dd/MM/yyyy. A value that cannot be converted
                        ' throws and fails the whole header section.
                        stNgayLapHD = DateAndTime.Day(StrValue).ToString("00") & "/" & Month(StrValue).ToString("00") & "/" & Year(StrValue).ToString("0000")

                        ' Nếu có Nghị quyết thay thông tư thay đổi theo ngày
                        TenNghiQuyet_GiamThue_HKD(stNgayLapHD)

                        View_HoaDon_9.NGAY_HOADON.Text = "Ngày " & DateAndTime.Day(StrValue).ToString("00") & " tháng " & Month(StrValue).ToString("00") & " năm " & Year(StrValue).ToString("0000")
                        MaBarcode = MaBarcode & "-NGAY:" & DateAndTime.Day(StrValue).ToString("00") & "/" & Month(StrValue).ToString("00") & "/" & Year(StrValue).ToString("0000")

                        ''LOẠI TIỀN TỆ 
                        Try
                            ' Tigia_VND is reset to 0 here. It becomes non-zero only for a
                            ' currency other than VND that has a readable TGia, and only then does
                            ' the totals step show the exchange rate and the converted-amount row.
                            View_HoaDon_9.Txt_DV_TIENTE.Text = Trim(Node1("DVTTe").InnerText)
                            Tigia_VND = 0
                            If View_HoaDon_9.Txt_DV_TIENTE.Text <> "VND" Then
                                Try
                                    StrValue = Trim(Node1("TGia").InnerText)
                                    StrValue = Replace(StrValue, ".", ",")
                                    ' The dot is swapped for a comma because Double.Parse uses the
                                    ' current culture. So TGia 24500.5 reads as 24500.5 only where
                                    ' the culture's decimal separator is a comma.
                                    Tigia_VND = Double.Parse(StrValue)
                                    View_HoaDon_9.Txt_TyGia.Text = FormatNumber(Double.Parse(StrValue), FTien) & " VND/" & View_HoaDon_9.Txt_DV_TIENTE.Text
                                Catch ex As Exception

                                End Try

                            End If
                        Catch ex As Exception

                        End Try
                        ''' HÌNH THỨC THANH TOÁN
                        Try
                            ' Codes 1, 2, 3, 4 and 9 map to fixed Vietnamese captions, and any
                            ' other text is shown as it is. A later TTin entry named HTTToan can
                            ' still overwrite this label.
                            StrValue = Trim(Node1("HTTToan").InnerText)
                            ''1  2 3 4 9
                            If Trim(StrValue) = "1" Then
                                View_HoaDon_9.Txt_HT_THANHTOAN.Text = "Tiền mặt"
                            ElseIf Trim(StrValue) = "2" Then
                                View_HoaDon_9.Txt_HT_THANHTOAN.Text = "Chuyển khoản"
                            ElseIf Trim(StrValue) = "3" Then
                                View_HoaDon_9.Txt_HT_THANHTOAN.Text = "Tiền mặt/Chuyển khoản"
                            ElseIf Trim(StrValue) = "4" Then
                                View_HoaDon_9.Txt_HT_THANHTOAN.Text = "Đối trừ công nợ"
                            ElseIf Trim(StrValue) = "9" Then
                                View_HoaDon_9.Txt_HT_THANHTOAN.Text = "Khác"
                            Else
                                View_HoaDon_9.Txt_HT_THANHTOAN.Text = StrValue
                            End If

                        Catch ex As Exception

                        End Try
                        ''HET

                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo  Ketthuc
                End Try

                '' GET MÃ CƠ QUAN THUÊ
                If Strings.Left(KyHieu_Full_HD, 1) = "C" Then
                    StrValue = ""
                    View_HoaDon_9.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: "
                    View_HoaDon_9.Txt_Ma_Hoadon.Visible = True

                    Try
                        mNode = mDoc.DocumentElement("MCCQT")
                        StrValue = mNode.InnerText
                        If Trim(StrValue) <> "" Then
                            View_HoaDon_9.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: " & StrValue
                        End If
                    Catch ex As Exception

                    End Try

                End If
                ''''CHECK HỦY Hay bị THAY THẾ
                Try
                    ' HUY_HOADON78 is searched for anywhere in the document. A non-empty LYDO_HUY
                    ' draws the two crossing lines at GroupHeader2's height and sets a text
                    ' watermark: "replaced" when the reason contains "bị thay thế", otherwise
                    ' "cancelled". The reason also goes into the title label.
                    nodeList = mDoc.GetElementsByTagName("HUY_HOADON78")
                    For Each mNode In nodeList

                        StrValue = Trim(mNode("LYDO_HUY").InnerText)

                        If Trim(StrValue) <> "" Then
                            View_HoaDon_9.Gach_Cheo1.Visible = True
                            View_HoaDon_9.Gach_Cheo2.Visible = True
                            View_HoaDon_9.Gach_Cheo1.HeightF = View_HoaDon_9.GroupHeader2.HeightF
                            View_HoaDon_9.Gach_Cheo2.HeightF = View_HoaDon_9.GroupHeader2.HeightF
                            If InStr(StrValue, "bị thay thế") <> 0 Then
                                View_HoaDon_9.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                            Else
                                View_HoaDon_9.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"
                            End If
                            ' TextTransparency uses DevExpress's 0 to 255 scale, so 100 gives a
                            ' partly see-through text watermark. A later step can still replace
                            ' this text with the sample caption.
                            View_HoaDon_9.Watermark.TextTransparency = 100
                            View_HoaDon_9.Watermark.Font = New Font("TAHOMA", 36)


                            View_HoaDon_9.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(StrValue)
                            View_HoaDon_9.Lbl_Title_ThayTheHD.Visible = True


                            Main_Hoadon.Rib_XemBienBan.Visible = True
                            ' A non-empty reason also shows the ribbon's record button on
                            ' Main_Hoadon and calls Hien_BienBan with 100. The related-invoice
                            ' step below uses 200 instead.
                            Main_Hoadon.Hien_BienBan(100)
                        End If
                    Next

                Catch ex As Exception

                End Try


                '' GET THÔNG TIN NGƯỜI MUA HÀNG
                Try

                    mNode = mDoc.DocumentElement("DLHDon")
                    nodeList = mNode.GetElementsByTagName("NMua")
                    ' Every buyer field has its own Try that falls back to an empty string, so a
                    ' missing element blanks only its own label. The outer catch therefore fires
                    ' mainly when DLHDon itself is missing. Only the first NMua is used.
                    For Each Node1 In nodeList

                        Try
                            'TÊN NGƯỜI MUA HÀNG
                            View_HoaDon_9.TEN_NGUOIMUA.Text = Convert_XMLData_Text(Trim(Node1("HVTNMHang").InnerText))
                        Catch ex As Exception
                            View_HoaDon_9.TEN_NGUOIMUA.Text = ""
                        End Try


                        ''TÊN
                        Dim Str_KH As String = ""
                        Dim Len_TenKH As Integer = 0
                        Try
                            Str_KH = Convert_XMLData_Text(Trim(Node1("Ten").InnerText))
                            Len_TenKH = Len(Str_KH)
                            ' Company names of 65 characters or more get a top padding of 4. For
                            ' example, a 70-character name is padded, while a 64-character one
                            ' keeps the designer padding.
                            If Len_TenKH >= 65 Then
                                View_HoaDon_9.TEN_KHACHHANG.Padding = New PaddingInfo(1, 4, 1, 1)
                            End If
                            View_HoaDon_9.TEN_KHACHHANG.Text = Str_KH
                        Catch ex As Exception
                            View_HoaDon_9.TEN_KHACHHANG.Text = ""
                        End Try

                        ''MST MUA
                        MST_Mua = ""
                        Try
                            MST_Mua = Trim(Node1("MST").InnerText)
                        Catch ex As Exception

                        End Try
                        View_HoaDon_9.MST_KHACHHANG.Text = MST_Mua
                        ' When the company name equals the person's name, ignoring case, and there
                        ' is no buyer tax code, the company line is cleared so the same name does
                        ' not print twice. For example, both "Nguyen Van A" and "NGUYEN VAN A"
                        ' with an empty MST leave only the person's line.
                        If UCase(View_HoaDon_9.TEN_KHACHHANG.Text) = UCase(View_HoaDon_9.TEN_NGUOIMUA.Text) And View_HoaDon_9.MST_KHACHHANG.Text = "" Then
                            View_HoaDon_9.TEN_KHACHHANG.Text = ""
                        End If
                        ' MST_Mua is read from the label after the XML value is placed in it, so
                        ' the QR text holds an empty MSTMUA part when the buyer has no tax code.
                        MaBarcode = MaBarcode & "-MSTMUA:" & View_HoaDon_9.MST_KHACHHANG.Text

                        ''ĐỊA CHỈ 
                        Try
                            Str_KH = Convert_XMLData_Text(Trim(Node1("DChi").InnerText))
                            Len_TenKH = Len(Str_KH)
                            ' Addresses of 95 characters or more get a top padding of 10. A later
                            ' NMua_DChi TTin entry can replace both the text and the padding rule.
                            If Len_TenKH >= 95 Then
                                View_HoaDon_9.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 10, 1, 1)
                            End If
                            View_HoaDon_9.DIACHI_KHACHHANG.Text = Str_KH
                        Catch ex As Exception
                            View_HoaDon_9.DIACHI_KHACHHANG.Text = ""
                        End Try


                        ''SỐ ĐIỆN THOẠI
                        Try
                            View_HoaDon_9.TEL_KHACHHANG.Text = Trim(Node1("SDThoai").InnerText)
                        Catch ex As Exception
                            View_HoaDon_9.TEL_KHACHHANG.Text = ""
                        End Try


                        ''TÊN NGÂN HÀNG
                        Try
                            StrValue = Trim(Node1("STKNHang").InnerText)
                            If Trim(StrValue) <> "" Then
                                View_HoaDon_9.TEN_NH_KHACHHANG.Text = StrValue & " - " & Convert_XMLData_Text(Trim(Node1("TNHang").InnerText))

                            End If
                        Catch ex As Exception

                        End Try


                        'MA DVQHNS
                        Try
                            ' When MDVQHNSach has a value, its label pair is shown. When it is
                            ' empty or missing, TEN_NGUOIMUA is widened to end at XrLine5's left
                            ' edge, taking over the space those labels would use.
                            StrValue = Trim(Node1("MDVQHNSach").InnerText)
                            If Trim(StrValue) <> "" Then
                                View_HoaDon_9.Txt_MDVQHNSach.Text = Trim(Node1("MDVQHNSach").InnerText)
                                View_HoaDon_9.Txt_MDVQHNSach.Visible = True
                                View_HoaDon_9.Lbl_MDVQHNSach.Visible = True
                            Else
                                View_HoaDon_9.TEN_NGUOIMUA.WidthF = View_HoaDon_9.XrLine5.LeftF - View_HoaDon_9.TEN_NGUOIMUA.LeftF
                            End If
                        Catch ex As Exception
                            View_HoaDon_9.TEN_NGUOIMUA.WidthF = View_HoaDon_9.XrLine5.LeftF - View_HoaDon_9.TEN_NGUOIMUA.LeftF
                        End Try

                        'SỐ HỘ CHIẾU/CCCD
                        Try
                            ' CCCDan is shown first. When its length is not 12, a non-empty
                            ' SHChieu replaces it. For example, a 12-character CCCDan stays; a
                            ' 9-character one gives way to SHChieu if SHChieu has text. A missing
                            ' SHChieu throws inside the Try, and the CCCDan text is kept.
                            StrValue = Trim(Node1("CCCDan").InnerText)
                            If Trim(StrValue) <> "" Then
                                View_HoaDon_9.Txt_CCCD.Text = Trim(Node1("CCCDan").InnerText)
                                If Len(Trim(StrValue)) <> 12 Then  ''CCCD thì bỏ qua số hộ chiếu
                                    StrValue = Trim(Node1("SHChieu").InnerText)
                                    If Trim(StrValue) <> "" Then
                                        View_HoaDon_9.Txt_CCCD.Text = Trim(Node1("SHChieu").InnerText)
                                    End If
                                End If

                            End If
                        Catch ex As Exception

                        End Try

                        Exit For

                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo  Ketthuc
                End Try


                'TTHDLQuan
                Try
                    ' Each TTHDLQuan element describes a related earlier invoice. TCHDon 2
                    ' produces the "adjusts" caption and sets Is_DieuChinhHD to 2. Any other
                    ' number produces the "replaces" caption and sets it to 1. A non-numeric
                    ' TCHDon makes CDbl throw, and the rest of this section is silently skipped.
                    mNode = mDoc.DocumentElement("DLHDon")
                    nodeList = mNode.GetElementsByTagName("TTHDLQuan")
                    For Each mNode In nodeList
                        StrValue = Trim(mNode("NLHDCLQuan").InnerText)
                        ' The related invoice's date is rebuilt as dd/MM/yyyy. That form goes both
                        ' into the caption and into the rule lookup called next.
                        StrValue = DateAndTime.Day(StrValue).ToString("00") & "/" & Month(StrValue).ToString("00") & "/" & Year(StrValue).ToString("0000")
                        ' Nếu có Nghị quyết thay thông tư thay đổi theo ngày
                        TenNghiQuyet_GiamThue_HKD(StrValue)
                        Dim STT_Root As String = ""
                        If KhongHien_So_0000 = False Then
                            ' The related invoice number uses the same eight-digit padding rule as
                            ' the invoice's own number.
                            STT_Root = Val(Trim(mNode("SHDCLQuan").InnerText)).ToString("00000000")
                        Else
                            STT_Root = Val(Trim(mNode("SHDCLQuan").InnerText))
                        End If
                        ''LOẠI ĐIỀU CHỈNH HÓA ĐƠN
                        If CDbl(Trim(mNode("TCHDon").InnerText)) = 2 Then ''DAng Dieu chinh
                            Is_DieuChinhHD = 2
                            ' This caption overwrites any cancellation reason placed in the same
                            ' label earlier, so when both appear, the related-invoice text is what
                            ' is shown.
                            View_HoaDon_9.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " & Trim(mNode("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(mNode("KHHDCLQuan").InnerText) & ", số hóa đơn " & STT_Root & ", ngày " & StrValue & "")
                        Else ''DAng thay the
                            Is_DieuChinhHD = 1
                            View_HoaDon_9.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " & Trim(mNode("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(mNode("KHHDCLQuan").InnerText) & ", số hóa đơn " & STT_Root & ", ngày " & StrValue & "")
                        End If
                        View_HoaDon_9.Lbl_Title_ThayTheHD.Visible = True
                        If Is_DieuChinhHD >= 1 Then
                            Main_Hoadon.Rib_XemBienBan.Visible = True
                            Main_Hoadon.Hien_BienBan(200)
                        End If

                    Next
                Catch ex As Exception

                End Try


                ''GET LOGO & HOA VAN NGUYEN THEO HD DIEN TU 
                LogoPath = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_9.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"
                ' Both cached images sit in one folder: Rep_Form\SO_BAOCAO_DIENTU\<seller
                ' MST>\HOADON_DIENTU\<form>\<symbol>. Slashes in the symbol become underscores.
                ' For example, form "1" with symbol "C23T/AA" uses the folder 1\C23T_AA, which
                ' holds Logo.png and Water_Mark.png.
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_9.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"
                Dim Downloaded_OK As Boolean = False
                Dim Thu_Muc_HD_DienTu As String = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\"
                ' The tax code, form and symbol in these paths come from the invoice file. Both
                ' full paths must resolve inside SO_BAOCAO_DIENTU. If either does not, no folder
                ' is created and neither FTP download runs.
                Dim DuongDan_HopLe As Boolean = Nam_Trong_ThuMuc(LogoPath, Thu_Muc_HD_DienTu) AndAlso Nam_Trong_ThuMuc(Water_Mark, Thu_Muc_HD_DienTu)

                If DuongDan_HopLe Then
                    Create_Dir(LogoPath)
                End If

                ' These shared fields are cleared before the TTin scan. That way a LOGO,
                ' WATER_MARK, PATH or bank entry from a previously shown invoice does not carry
                ' over to one that lacks it.
                Path_FTP_Online = ""
                LogoPath_Online = ""
                WATER_MARK_Online = ""
                BankCode = ""
                AccountNumber = ""
                AccountName = ""
                BankName = ""
                Try

                    mNode = mDoc.DocumentElement("DLHDon")
                    ' Each TTin pairs a TTruong key with a DLieu value, and each block below
                    ' reacts to one key. The search covers all of DLHDon, so it also visits TTin
                    ' entries nested inside line items. Those entries are ignored unless their key
                    ' happens to match.
                    nodeList = mNode.GetElementsByTagName("TTin")
                    For Each mNode In nodeList
                        ''LOGO PATH ONLINE
                        StrValue = Trim(mNode("TTruong").InnerText)
                        If Trim(StrValue) = "LOGO" Then
                            LogoPath_Online = Convert_XMLData_Text(Trim(mNode("DLieu").InnerText))
                            If Trim(LogoPath_Online) <> "" Then
                                LogoPath_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                ElseIf InStr(UCase(LogoPath_Online), UCase("Ftp://" & FTP_SERVER_HD & "/")) <> 1 Then
                                    LogoPath_Online = ""
                                End If
                            End If
                        End If

                        ''WATER_MARK_Online ONLINE
                        StrValue = Trim(mNode("TTruong").InnerText)
                        If Trim(StrValue) = "WATER_MARK" Then
                            ' WATER_MARK goes through the same decoding and the same prefix or
                            ' server check as LOGO. Only a URL on FTP_SERVER_HD survives.
                            WATER_MARK_Online = Convert_XMLData_Text(Trim(mNode("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                ElseIf InStr(UCase(WATER_MARK_Online), UCase("Ftp://" & FTP_SERVER_HD & "/")) <> 1 Then
                                    WATER_MARK_Online = ""
                                End If
                            End If
                        End If

                        ''PATH ONLINE
                        StrValue = Trim(mNode("TTruong").InnerText)
                        If Trim(StrValue) = "PATH" Then
                            ' PATH is decoded and prefixed like LOGO. Unlike LOGO and WATER_MARK,
                            ' a full Ftp URL naming another host is kept as given.
                            Path_FTP_Online = Convert_XMLData_Text(Trim(mNode("DLieu").InnerText))

                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If
                            End If


                        End If

                        Try

                            StrValue = Trim(mNode("TTruong").InnerText)
                            ' When FONT_KOREA reads as 1 through Val, the item-name column
                            ' switches to Arial Unicode MS at size 10. Any other value leaves the
                            ' designer font in place.
                            If Trim(StrValue) = "FONT_KOREA" Then
                                ''NẾU CẤU HÌNH FONT HÀN QUỐC THÌ SỬ DỤNG FONT
                                Font_KOREA = Trim(mNode("DLieu").InnerText)
                                If Val(Font_KOREA) = 1 Then
                                    View_HoaDon_9.XrTab_TenHangHoa.Font = New Font("Arial Unicode MS", 10)
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            ' A MA_TRA_CUU entry shows the lookup code and its caption. Without
                            ' one, both stay as the designer left them.
                            If Trim(StrValue) = "MA_TRA_CUU" Then
                                View_HoaDon_9.Txt_Ma_TraCuu.Text = Trim(mNode("DLieu").InnerText)
                                View_HoaDon_9.Lbl_TraCuu.Visible = True
                                View_HoaDon_9.Txt_Ma_TraCuu.Visible = True
                            End If
                        Catch ex As Exception

                        End Try

                        ''BARCODE CHECK
                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            ' Only the presence of the MA_QRCODE key matters; its DLieu is not
                            ' read. Has_QRCode then decides whether the barcode is shown, whether
                            ' the seller lines are widened, and whether Create_Img_QRCode runs.
                            If Trim(StrValue) = "MA_QRCODE" Then
                                Has_QRCode = True
                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "TK_QRCODE" Then
                                ' TK_QRCODE, NH_QRCODE, NH_NAME_QRCODE and TEN_TK_QRCODE fill
                                ' AccountNumber, BankCode, BankName and AccountName. These were
                                ' cleared just before the scan, so they hold a value only when
                                ' this invoice supplies the entry.
                                AccountNumber = Trim(mNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "NH_QRCODE" Then
                                BankCode = Trim(mNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "NH_NAME_QRCODE" Then
                                BankName = Trim(mNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "TEN_TK_QRCODE" Then
                                AccountName = Trim(mNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        ''GIAM VAT
                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            ' The presence of the GIAM_VAT key, whatever its value, sets the " x
                            ' 70%" suffix. The tax-rate step appends that suffix to the 5%, 8% and
                            ' 10% tax labels.
                            If Trim(StrValue) = "GIAM_VAT" Then
                                Giam_Vat_Uudai = " x 70%"
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "BO_DONGTRANG" Then
                                ' A non-zero BO_DONGTRANG turns off the blank filler rows that are
                                ' otherwise added after the line items.
                                BO_DONGTRANG = Val(Trim(mNode("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "TIEN_TINHCHAT2" Then
                                ' TIEN_TINHCHAT2 = 1 makes zero prices and amounts print as
                                ' formatted numbers for line items whose TChat is 2, instead of
                                ' leaving those cells blank.
                                TIEN_TINHCHAT2 = Val(Trim(mNode("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "TIEN_TINHCHAT2" Then
                                TIEN_TINHCHAT2 = Val(Trim(mNode("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "GIOKY" Then
                                ' GIOKY 0 keeps the time of day on the signing dates; any other
                                ' value shows the date only.
                                GIOKY = Val(Trim(mNode("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try


                        ' FGia, FLuong and FTien are used by FormatNumber as the number of decimal
                        ' places for prices, quantities and money. Because they are set here, the
                        ' totals and line items formatted later use the values from this invoice.
                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "FGIA" Then
                                FGia = Trim(mNode("DLieu").InnerText)
                            End If

                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "FLUONG" Then
                                FLuong = Trim(mNode("DLieu").InnerText)
                            End If

                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "FTIEN" Then
                                FTien = Trim(mNode("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try


                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "DVTTe" Then
                                ' Because TTin is read after the header, a DVTTe entry here
                                ' replaces the currency label set from TTChung. Tigia_VND is not
                                ' recomputed.
                                View_HoaDon_9.Txt_DV_TIENTE.Text = Trim(mNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "HTTToan" Then
                                View_HoaDon_9.Txt_HT_THANHTOAN.Text = Trim(mNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        ''Nguôi bán ngân hàng
                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "NBan_STKNHang" Then
                                ' NBan_STKNHang and NMua_STKNHang replace the whole bank line
                                ' built from the NBan or NMua account and bank name.
                                View_HoaDon_9.TEN_NH_CONGTY.Text = Trim(mNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "NMua_STKNHang" Then
                                View_HoaDon_9.TEN_NH_KHACHHANG.Text = Trim(mNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        ''Nguoi mua dia chi
                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "NMua_DChi" Then
                                Data1 = Convert_XMLData_Text(Trim(mNode("DLieu").InnerText))
                                ' This value replaces the address read from NMua. Addresses of 100
                                ' to 104 characters also get extra padding.
                                If Len(Data1) >= 100 And Len(Data1) <= 104 Then
                                    View_HoaDon_9.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 10, 1, 1)
                                End If
                                View_HoaDon_9.DIACHI_KHACHHANG.Text = Data1
                            End If
                        Catch ex As Exception

                        End Try

                        ''CHIẾT KHẤU
                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "CHIETKHAU_TINHCHAT3" Then
                                ' Val turns the DLieu into a number. A positive result keeps the
                                ' document-level discount from TTCKTMai off the totals.
                                TThue_CKhau = Val(Trim(mNode("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        ''SỐ TK
                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "SOTK_NGANHANG_2" Then
                                ' SOTK_NGANHANG_2 becomes the seller bank line when that line is
                                ' empty. Otherwise it is added as a second line, with Multiline
                                ' turned on. The result depends on TTin order, since an
                                ' NBan_STKNHang entry after it would replace both lines.
                                If Trim(View_HoaDon_9.TEN_NH_CONGTY.Text) = "" Then
                                    View_HoaDon_9.TEN_NH_CONGTY.Text = Trim(mNode("DLieu").InnerText)
                                Else
                                    View_HoaDon_9.TEN_NH_CONGTY.Multiline = True
                                    View_HoaDon_9.TEN_NH_CONGTY.Text = View_HoaDon_9.TEN_NH_CONGTY.Text & vbNewLine & Trim(mNode("DLieu").InnerText)
                                End If

                            End If
                        Catch ex As Exception

                        End Try
                        Try
                            StrValue = Trim(mNode("TTruong").InnerText)
                            If Trim(StrValue) = "TENNGUOI_MUABAN" Then
                                ' A DLieu of "1" renames the two party headings to "ĐƠN VỊ BÁN
                                ' HÀNG" and "ĐƠN VỊ MUA HÀNG". Other values leave the designer
                                ' captions.
                                If Trim(mNode("DLieu").InnerText) = "1" Then
                                    View_HoaDon_9.Lbl_Title_NguoiBan.Text = "ĐƠN VỊ BÁN HÀNG"
                                    View_HoaDon_9.Lbl_NguoiMua.Text = "ĐƠN VỊ MUA HÀNG"
                                End If

                            End If
                        Catch ex As Exception

                        End Try

                    Next
                    ' A download happens only when the path check passed, there is no cached file
                    ' (Dir returns an empty string), a LOGO URL is present and an FTP login is
                    ' configured. Once a logo is cached, later views use the local copy without
                    ' contacting the server. DoEvents lets the wait cursor appear before the
                    ' blocking transfer.
                    If DuongDan_HopLe AndAlso Dir(LogoPath, FileAttribute.Normal) = "" And Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" Then
                        ''DOWNLOAD LOGO BẰNG FTP
                        Me.Cursor = Cursors.WaitCursor
                        System.Windows.Forms.Application.DoEvents()
                        Try
                            For i = 1 To 5
                                ' FTP_DowndloadFile is tried at most five times, and the loop
                                ' stops at the first success.
                                Downloaded_OK = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Downloaded_OK = True Then Exit For
                            Next
                            Downloaded_OK = False
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default
                    End If
                    ' The logo stays hidden unless this invoice has a LOGO entry. A cached
                    ' Logo.png without a LOGO entry is not shown. With an entry but no local file
                    ' after the download attempt, a message says the logo could not be loaded.
                    View_HoaDon_9.Img_Logo.Visible = False
                    Try
                        If Trim(LogoPath_Online) <> "" Then
                            If Dir(LogoPath, FileAttribute.Normal) <> "" Then
                                ' The image is read into memory, so the cached logo file is not
                                ' kept open while the report holds it.
                                View_HoaDon_9.Img_Logo.Image = Doc_Anh(LogoPath)
                                View_HoaDon_9.Img_Logo.Visible = True
                            Else
                                MsgBox("Hóa đơn điện tử không tải được Logo.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                            End If
                        End If
                    Catch ex As Exception

                    End Try

                    'DOWNLOAD FILE WATER_MARK_Online
                    If DuongDan_HopLe AndAlso Dir(Water_Mark, FileAttribute.Normal) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" Then
                        Me.Cursor = Cursors.WaitCursor
                        System.Windows.Forms.Application.DoEvents()
                        Try
                            ' The background image uses the same download rule as the logo: the
                            ' path check, a missing cached file, a non-empty URL and a login, with
                            ' up to five attempts.
                            For i = 1 To 5
                                Downloaded_OK = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Downloaded_OK = True Then Exit For
                            Next
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default
                    End If
                    ' With a WATER_MARK entry and a local file, the image is loaded, zoomed to fit
                    ' and drawn with ImageTransparency 0, which means fully opaque. File_Anh_Nen
                    ' keeps its path. Without an entry, any image from a previous invoice is
                    ' removed. The catch below also clears it if the TTin scan fails.
                    If Trim(WATER_MARK_Online) <> "" Then
                        If Dir(Water_Mark, FileAttribute.Normal) <> "" Then
                            File_Anh_Nen = Water_Mark
                            View_HoaDon_9.Watermark.Image = Doc_Anh(Water_Mark)
                            View_HoaDon_9.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                            View_HoaDon_9.Watermark.ImageTransparency = 0
                        Else
                            MsgBox("Hóa đơn điện tử không tải được hoa văn nền.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                        End If
                    Else
                        View_HoaDon_9.Watermark.Image = Nothing
                    End If

                Catch ex As Exception
                    View_HoaDon_9.Watermark.Image = Nothing
                End Try
                '' TONG TIEN TRA

                Dim Have_KCT As Integer = 0
                ' Each Have_ flag becomes 1 when an LTSuat group with that rate is found. Groups
                ' that are never found have their totals row hidden afterwards.
                Dim Have_VAT_0 As Integer = 0
                Dim Have_VAT_5 As Integer = 0
                Dim Have_VAT_10 As Integer = 0
                Dim Have_VAT_8 As Integer = 0
                Dim Have_TienGiamGia As Integer = 0

                Dim Have_KKKNT As Integer = 0

                ' nCount counts matched LTSuat groups. A group whose TSuat matches none of the six
                ' labels is skipped and not counted. When there is more than one group, the count
                ' also lowers the number of filler rows added after the items.
                Dim nCount As Integer = 0
                ' ChieuCao_DongAn adds 24 for each totals row that gets hidden, and also when an 8%
                ' group is present. Only whether it is above zero is used, at the relayout below.
                Dim ChieuCao_DongAn As Integer = 0
                ' Tong_truoc_VAT5 is reused as the amount-plus-tax sum for the 5%, 10% and 8%
                ' groups. Each group resets it to zero before adding.
                Dim Tong_truoc_VAT5 As Double

                Try
                    mNode = mDoc.DocumentElement("DLHDon")
                    nodeList = mNode.GetElementsByTagName("LTSuat")
                    ' A group missing ThTien or TThue makes the loop throw, and the catch ends the
                    ' scan. Groups after it are left unfilled and their rows are hidden as if they
                    ' were absent.
                    For Each Node1 In nodeList
                        StrValue = Trim(Node1("TSuat").InnerText)

                        ''''''''     KHÔNG CHIU THUE
                        If Trim(StrValue) = "KCT" Then ''''
                            StrValue = Trim(Node1("ThTien").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            ' The zero test compares raw text, so only the exact string "0" leaves
                            ' the cell empty. A value such as "0.00" is still formatted and shown
                            ' as a zero amount.
                            If StrValue <> "0" Then
                                View_HoaDon_9.Txt_Tong_Tien_KCT.Text = FormatNumber(Double.Parse(StrValue), FTien)
                                View_HoaDon_9.Txt_Tong_Tien_Sau_KCT.Text = FormatNumber(Double.Parse(StrValue), FTien)
                            End If

                            ''TỔNG T
                            StrValue = Trim(Node1("TThue").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            If StrValue <> "0" Then
                                View_HoaDon_9.Txt_Tien_VAT_KCT.Text = FormatNumber(Double.Parse(StrValue), FTien)
                            End If
                            Have_KCT = 1
                            nCount = nCount + 1

                        End If
                        ''''''''     KHONG KE KHAI NOP THUE
                        StrValue = Trim(Node1("TSuat").InnerText)
                        If Trim(StrValue) = "KKKNT" Then ''''
                            StrValue = Trim(Node1("ThTien").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            If StrValue <> "0" Then
                                View_HoaDon_9.Txt_Tong_Truoc_VAT_KKKNT.Text = FormatNumber(Double.Parse(StrValue), FTien)
                                View_HoaDon_9.Txt_Tong_Sau_VAT_KKKNT.Text = FormatNumber(Double.Parse(StrValue), FTien)
                            End If

                            ''TỔNG T
                            StrValue = Trim(Node1("TThue").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            If StrValue <> "0" Then
                                View_HoaDon_9.Txt_Tien_VAT_KKKNT.Text = FormatNumber(Double.Parse(StrValue), FTien)
                                View_HoaDon_9.Txt_Tong_Sau_VAT_KKKNT.Text = FormatNumber(Double.Parse(StrValue), FTien)

                            End If
                            Have_KKKNT = 1
                            nCount = nCount + 1

                        End If

                        ''''''''    VAT 0
                        StrValue = Trim(Node1("TSuat").InnerText)
                        If Trim(StrValue) = "0%" Then ''''
                            StrValue = Trim(Node1("ThTien").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            If StrValue <> "0" Then
                                View_HoaDon_9.Txt_Tong_Truoc_VAT0.Text = FormatNumber(Double.Parse(StrValue), FTien)
                                View_HoaDon_9.Txt_Tong_Sau_VAT0.Text = FormatNumber(Double.Parse(StrValue), FTien)
                                ' For 0% the tax cell starts as "0" whenever the amount is
                                ' non-zero, and a non-zero TThue then replaces it.
                                View_HoaDon_9.Txt_Tong_VAT0.Text = "0"
                            End If

                            ''TỔNG THUE
                            StrValue = Trim(Node1("TThue").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            If StrValue <> "0" Then
                                View_HoaDon_9.Txt_Tong_VAT0.Text = FormatNumber(Double.Parse(StrValue), FTien)
                                View_HoaDon_9.Txt_Tong_Sau_VAT0.Text = FormatNumber(Double.Parse(StrValue), FTien)
                            End If
                            nCount = nCount + 1
                            Have_VAT_0 = 1
                        End If

                        ''''''''    VAT 5
                        StrValue = Trim(Node1("TSuat").InnerText)
                        If Trim(StrValue) = "5%" Then ''''
                            StrValue = Trim(Node1("ThTien").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            Tong_truoc_VAT5 = 0
                            If StrValue <> "0" Then
                                ' The after-tax cell is the parsed amount plus the parsed tax. For
                                ' example, ThTien 1000000 and TThue 50000 give 1050000, printed
                                ' with FTien decimals. When both are "0", the cell is left as
                                ' designed.
                                Tong_truoc_VAT5 = Double.Parse(StrValue)
                                View_HoaDon_9.Txt_Tong_Truoc_VAT5.Text = FormatNumber(Double.Parse(StrValue), FTien)
                            End If

                            ''TỔNG THUE
                            StrValue = Trim(Node1("TThue").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            If StrValue <> "0" Then
                                Tong_truoc_VAT5 = Tong_truoc_VAT5 + Double.Parse(StrValue)
                                View_HoaDon_9.Txt_Tong_VAT5.Text = FormatNumber(Double.Parse(StrValue), FTien)
                            End If
                            If Tong_truoc_VAT5 <> 0 Then View_HoaDon_9.Txt_Tong_Sau_VAT5.Text = FormatNumber(Tong_truoc_VAT5, FTien)

                            ''GIAM VAT
                            If Trim(Giam_Vat_Uudai) <> "" Then
                                ' The suffix is appended to whatever text the label already holds,
                                ' so the designer caption ends in " x 70%" when GIAM_VAT was
                                ' present.
                                View_HoaDon_9.Lbl_Tong_VAT5.Text = View_HoaDon_9.Lbl_Tong_VAT5.Text & Giam_Vat_Uudai
                            End If
                            Have_VAT_5 = 1
                            nCount = nCount + 1

                        End If

                        ' ''''''''    VAT 10
                        StrValue = Trim(Node1("TSuat").InnerText)
                        If Trim(StrValue) = "10%" Then ''''
                            StrValue = Trim(Node1("ThTien").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            Tong_truoc_VAT5 = 0
                            If StrValue <> "0" Then
                                Tong_truoc_VAT5 = Double.Parse(StrValue)
                                View_HoaDon_9.Txt_Tong_Truoc_VAT10.Text = FormatNumber(Double.Parse(StrValue), FTien)
                            End If

                            ''TỔNG THUE
                            StrValue = Trim(Node1("TThue").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            If StrValue <> "0" Then
                                Tong_truoc_VAT5 = Tong_truoc_VAT5 + Double.Parse(StrValue)
                                View_HoaDon_9.Txt_Tong_VAT10.Text = FormatNumber(Double.Parse(StrValue), FTien)
                            End If
                            If Tong_truoc_VAT5 <> 0 Then View_HoaDon_9.Txt_Tong_Sau_VAT10.Text = FormatNumber(Tong_truoc_VAT5, FTien)

                            ''GIAM VAT
                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_9.Lbl_Tong_VAT10.Text = View_HoaDon_9.Lbl_Tong_VAT10.Text & Giam_Vat_Uudai
                            End If
                            Have_VAT_10 = 1
                            nCount = nCount + 1
                        End If

                        ''''''''    VAT 8
                        StrValue = Trim(Node1("TSuat").InnerText)
                        If Trim(StrValue) = "8%" Then ''''
                            StrValue = Trim(Node1("ThTien").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            Tong_truoc_VAT5 = 0
                            If StrValue <> "0" Then
                                Tong_truoc_VAT5 = Double.Parse(StrValue)
                                View_HoaDon_9.Txt_Tong_Truoc_VAT8.Text = FormatNumber(Double.Parse(StrValue), FTien)
                            End If

                            ''TỔNG THUE
                            StrValue = Trim(Node1("TThue").InnerText)
                            StrValue = Replace(StrValue, ".", ",")
                            If StrValue <> "0" Then
                                Tong_truoc_VAT5 = Tong_truoc_VAT5 + Double.Parse(StrValue)
                                View_HoaDon_9.Txt_Tong_VAT8.Text = FormatNumber(Double.Parse(StrValue), FTien)
                            End If
                            If Tong_truoc_VAT5 <> 0 Then View_HoaDon_9.Txt_Tong_Sau_VAT_8.Text = FormatNumber(Tong_truoc_VAT5, FTien)

                            ''GIAM VAT
                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_9.Lbl_Tong_VAT8.Text = View_HoaDon_9.Lbl_Tong_VAT8.Text & Giam_Vat_Uudai
                            End If

                            ChieuCao_DongAn = ChieuCao_DongAn + 24

                            Have_VAT_8 = 1
                            nCount = nCount + 1


                        End If

                    Next
                Catch ex As Exception

                End Try
                ''''NẾU K CÓ TỶ LỆ NÀY THÌ HIDE ĐI
                If Have_KCT = 0 Then
                    ' Each missing rate hides its row and adds 24 to ChieuCao_DongAn. Any positive
                    ' total then triggers the footer relayout further down.
                    View_HoaDon_9.XrRow_TienKhongVAT.Visible = False
                    ChieuCao_DongAn = ChieuCao_DongAn + 24
                End If

                If Have_VAT_0 = 0 Then
                    View_HoaDon_9.XrRow_VAT0.Visible = False
                    ChieuCao_DongAn = ChieuCao_DongAn + 24
                End If

                If Have_VAT_5 = 0 Then
                    View_HoaDon_9.XrRow_VAT5.Visible = False
                    ChieuCao_DongAn = ChieuCao_DongAn + 24
                End If

                If Have_VAT_10 = 0 Then
                    View_HoaDon_9.XrRow_VAT10.Visible = False
                    ChieuCao_DongAn = ChieuCao_DongAn + 24
                End If

                If Have_KKKNT = 0 Then ''k kê khai nộp thuế
                    View_HoaDon_9.XrRow_VAT_KKKNT.Visible = False
                    ChieuCao_DongAn = ChieuCao_DongAn + 24
                End If

                Try
                    If Have_VAT_8 = 0 Then
                        View_HoaDon_9.XrRow_VAT8.Visible = False
                        ChieuCao_DongAn = ChieuCao_DongAn + 24
                    End If
                Catch ex As Exception

                End Try

                ' '' TỔNG CỘNG TIỀN
                Try
                    mNode = mDoc.DocumentElement("DLHDon")
                    nodeList = mNode.GetElementsByTagName("TToan")
                    ' TToan carries the invoice totals. The goods and VAT totals are shown only
                    ' for form "1". The grand total in figures, the amount in words and the
                    ' discount are shown for every form.
                    For Each mNode In nodeList

                        ''TỔNG TIỀN
                        If Mau_Full_HD = "1" Then

                            ''TỔNG TIỀN HÀNG
                            Try
                                StrValue = Trim(mNode("TgTCThue").InnerText)
                                StrValue = Replace(StrValue, ".", ",")
                                If StrValue <> "0" Then
                                    TongTienHang = Double.Parse(StrValue)
                                    View_HoaDon_9.Txt_Tong_TienHang.Text = FormatNumber(Double.Parse(StrValue), FTien)
                                End If

                                ''TỔNG T
                                StrValue = Trim(mNode("TgTThue").InnerText)
                                StrValue = Replace(StrValue, ".", ",")
                                If StrValue <> "0" Then
                                    View_HoaDon_9.Txt_Tong_VAT.Text = FormatNumber(Double.Parse(StrValue), FTien)
                                End If
                            Catch ex As Exception

                            End Try


                        End If

                        ' A missing TgTTTBSo throws here, outside any inner Try. The catch skips
                        ' the rest of the totals: the exchange rate, the amount in words and the
                        ' discount.
                        StrValue = Trim(mNode("TgTTTBSo").InnerText)
                        StrValue = Replace(StrValue, ".", ",")
                        If StrValue <> "0" Then
                            View_HoaDon_9.Txt_Tong_Cong_TT.Text = FormatNumber(Double.Parse(StrValue), FTien)
                        End If

                        ' The converted-amount row appears only when a non-VND currency with a
                        ' rate was read. For example, a rate of 24500, a whole number, prints with
                        ' no decimals as "24,500 VND/USD". A total of 100.5 then converts to 100.5
                        ' × 24500 = 2462250 VND.
                        If Tigia_VND <> 0 Then

                            If StrValue <> "0" Then
                                View_HoaDon_9.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), FTien) & " VND/" & View_HoaDon_9.Txt_DV_TIENTE.Text
                                Try
                                    If Tigia_VND = Math.Round(Tigia_VND, 0) Then
                                        View_HoaDon_9.Txt_TyGia.Text = FormatNumber(Double.Parse(Tigia_VND), 0) & " VND/" & View_HoaDon_9.Txt_DV_TIENTE.Text
                                    End If
                                Catch ex As Exception

                                End Try
                                View_HoaDon_9.Txt_Quydoi.Text = FormatNumber(Double.Parse(StrValue) * Tigia_VND, 0) & " VND"
                            Else
                                ' A total of "0" still shows the row, but with an empty converted
                                ' amount.
                                View_HoaDon_9.Txt_Quydoi.Text = ""

                            End If
                            View_HoaDon_9.XrRow_QuyDoi.Visible = True

                        Else

                            ' With no exchange rate the row is hidden and the amount-in-words
                            ' table is shortened by 45 so it does not leave a gap.
                            View_HoaDon_9.XrTable_TienBangChu.HeightF = View_HoaDon_9.XrTable_TienBangChu.HeightF - 45
                            View_HoaDon_9.XrRow_QuyDoi.Visible = False
                        End If


                        ' The amount in words is taken from TgTTTBChu as written in the file; it
                        ' is not computed from the figures.
                        View_HoaDon_9.ThanhTien_Text.Text = Convert_XMLData_Text(Trim(mNode("TgTTTBChu").InnerText))


                        ''TIEN CHIET KHAU
                        Try


                            StrValue = Trim(mNode("TTCKTMai").InnerText)
                            ' The discount is shown only when TTCKTMai is not the text "0" and
                            ' TThue_CKhau is still zero or below. A missing TTCKTMai throws inside
                            ' the Try, leaving Have_TienGiamGia at 0, so the row is hidden later.
                            If Trim(StrValue) <> "0" And TThue_CKhau <= 0 Then
                                StrValue = Replace(StrValue, ".", ",")
                                Mattram = Double.Parse(StrValue)

                                If TThue_CKhau <= 0 Then
                                    View_HoaDon_9.Txt_Tien_GiamGia.Text = FormatNumber(Double.Parse(StrValue), FTien)
                                    View_HoaDon_9.Txt_Tien_GiamGia_Truoc.Text = FormatNumber(Double.Parse(StrValue), FTien)
                                    Have_TienGiamGia = 1

                                End If

                            End If

                        Catch ex As Exception

                        End Try

                    Next

                Catch ex As Exception

                End Try
                If Mau_Full_HD = "1" Then
                    ' The goods and VAT totals become part of the QR text only for form "1",
                    ' matching where they were shown. THANHTOAN is always added.
                    MaBarcode = MaBarcode & "-TIENHANG:" & IIf(View_HoaDon_9.Txt_Tong_TienHang.Text <> "\", View_HoaDon_9.Txt_Tong_TienHang.Text, "")
                    MaBarcode = MaBarcode & "-VAT:" & IIf(View_HoaDon_9.Txt_Tong_VAT.Text <> "\", View_HoaDon_9.Txt_Tong_VAT.Text, "")

                End If
                MaBarcode = MaBarcode & "-THANHTOAN:" & IIf(View_HoaDon_9.Txt_Tong_Cong_TT.Text <> "\", View_HoaDon_9.Txt_Tong_Cong_TT.Text, "")
                ''BARCODE
                If Has_QRCode = False Then
                    ' Without a QR code, each seller line is stretched to end at XrLine5's left
                    ' edge. The width is measured from the left edge of the matching buyer field.
                    View_HoaDon_9.TEN_CONGTY.WidthF = View_HoaDon_9.XrLine5.LeftF - View_HoaDon_9.TEN_KHACHHANG.LeftF
                    View_HoaDon_9.DIACHI_CONGTY.WidthF = View_HoaDon_9.XrLine5.LeftF - View_HoaDon_9.DIACHI_KHACHHANG.LeftF
                    View_HoaDon_9.TEL_CONGTY.WidthF = View_HoaDon_9.XrLine5.LeftF - View_HoaDon_9.TEL_KHACHHANG.LeftF
                    View_HoaDon_9.TEN_NH_CONGTY.WidthF = View_HoaDon_9.XrLine5.LeftF - View_HoaDon_9.TEN_NH_KHACHHANG.LeftF
                Else
                    ' The accumulated MaBarcode text becomes the barcode content only when a
                    ' MA_QRCODE entry exists.
                    View_HoaDon_9.XrBarCode1.Text = MaBarcode
                End If

                View_HoaDon_9.XrBarCode1.Visible = Has_QRCode

                ' Form "2" always hides the discount row, whether or not a discount was read.
                If Have_TienGiamGia = 0 Or Mau_Full_HD = "2" Then
                    View_HoaDon_9.XrRow_TienGiamGia.Visible = False
                    ChieuCao_DongAn = ChieuCao_DongAn + 24
                End If

                ' When any totals row was hidden, the amount-in-words table is moved directly
                ' under the totals table, and the footer is sized to hold both. It also holds the
                ' related-invoice title label when that label has text; otherwise that label's
                ' height is left out.
                If ChieuCao_DongAn > 0 Then
                    View_HoaDon_9.XrTable_TienBangChu.TopF = View_HoaDon_9.XrTable_TongTien.TopF + View_HoaDon_9.XrTable_TongTien.HeightF

                    If Trim(View_HoaDon_9.Lbl_Title_ThayTheHD.Text) <> "" Then
                        View_HoaDon_9.GroupFooter1.HeightF = View_HoaDon_9.XrTable_TongTien.HeightF + View_HoaDon_9.XrTable_TienBangChu.HeightF
                    Else
                        View_HoaDon_9.GroupFooter1.HeightF = View_HoaDon_9.XrTable_TongTien.HeightF + View_HoaDon_9.XrTable_TienBangChu.HeightF - View_HoaDon_9.Lbl_Title_ThayTheHD.HeightF
                    End If
                End If
                ' The tax-authority signature text is built in two steps: the signing date is
                ' written first, then the signer line is put in front of it. Clearing it here
                ' keeps text from the previous invoice out.
                View_HoaDon_9.Txt_Sign_CQT.Text = ""

                Dim So_cybozo As Integer = 0
                Dim SoCN_QT As Integer = 0
                isSign_CQT = False
                Dim nSign_Time As String = ""
                ''HOA DON SIGN
                If Module1.Is_ChuKySo_HopLe = True Then
                    View_HoaDon_9.Txt_Sign.Visible = False
                    View_HoaDon_9.Img_Sign.Visible = False
                    View_HoaDon_9.Txt_Sign_KH.Visible = False
                    View_HoaDon_9.Img_Sign_KH.Visible = False
                    Try
                        ' The indexer chain returns Nothing when DSCKS or NBan is missing. The
                        ' call after it then throws, the catch swallows it, and the block stays
                        ' hidden.
                        mNode = mDoc.DocumentElement("DSCKS")("NBan")
                        nodeList = mNode.GetElementsByTagName("SignatureProperty")
                        For Each Node1 In nodeList
                            Try
                                StrValue = "Ký bởi : " & View_HoaDon_9.TEN_CONGTY.Text & vbNewLine


                                ' The "T" between date and time is replaced by a space so Day,
                                ' Month and Year can read the text. With GIOKY 0, the last nine
                                ' characters are appended, giving " 14:05:09" when SigningTime
                                ' ends in seconds. If several SignatureProperty elements exist,
                                ' the last one wins.
                                nSign_Time = Replace(Trim(Node1("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    nSign_Time = DateAndTime.Day(nSign_Time).ToString("00") & "/" & Month(nSign_Time).ToString("00") & "/" & Year(nSign_Time).ToString("0000") & Strings.Right(nSign_Time, 9)
                                Else

                                    nSign_Time = DateAndTime.Day(nSign_Time).ToString("00") & "/" & Month(nSign_Time).ToString("00") & "/" & Year(nSign_Time).ToString("0000")
                                End If
                                StrValue = StrValue & "Ký ngày : " & nSign_Time
                                View_HoaDon_9.Txt_Sign.Text = StrValue
                                View_HoaDon_9.Txt_Sign.Visible = True
                                View_HoaDon_9.Img_Sign.Visible = True
                                ' Is_chu_ky_so marks that at least one seller or buyer signature
                                ' was displayed. Together with an invoice number of zero, it
                                ' brings the sample watermark.
                                Is_chu_ky_so = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        mNode = mDoc.DocumentElement("DSCKS")("NMua")
                        nodeList = mNode.GetElementsByTagName("SignatureProperty")
                        For Each Node1 In nodeList
                            Try
                                ' The buyer signer line uses the company-name label as it stands.
                                ' That label may have been cleared earlier when it duplicated the
                                ' person's name.
                                StrValue = "Ký bởi : " & View_HoaDon_9.TEN_KHACHHANG.Text & vbNewLine
                                nSign_Time = Replace(Trim(Node1("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    nSign_Time = DateAndTime.Day(nSign_Time).ToString("00") & "/" & Month(nSign_Time).ToString("00") & "/" & Year(nSign_Time).ToString("0000") & Strings.Right(nSign_Time, 9)
                                Else
                                    nSign_Time = DateAndTime.Day(nSign_Time).ToString("00") & "/" & Month(nSign_Time).ToString("00") & "/" & Year(nSign_Time).ToString("0000")
                                End If

                                StrValue = StrValue & "Ký ngày : " & nSign_Time
                                View_HoaDon_9.Txt_Sign_KH.Text = StrValue
                                Is_chu_ky_so = True
                                View_HoaDon_9.Txt_Sign_KH.Visible = True
                                View_HoaDon_9.Img_Sign_KH.Visible = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    'CQT
                    Try
                        mNode = mDoc.DocumentElement("DSCKS")("CQT")
                        nodeList = mNode.GetElementsByTagName("SignatureProperty")
                        For Each Node1 In nodeList
                            Try

                                nSign_Time = Replace(Trim(Node1("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    nSign_Time = DateAndTime.Day(nSign_Time).ToString("00") & "/" & Month(nSign_Time).ToString("00") & "/" & Year(nSign_Time).ToString("0000") & Strings.Right(nSign_Time, 9)
                                Else
                                    nSign_Time = DateAndTime.Day(nSign_Time).ToString("00") & "/" & Month(nSign_Time).ToString("00") & "/" & Year(nSign_Time).ToString("0000")
                                End If
                                ' Only the date line is written here. The signer's name is put in
                                ' front of it by the certificate step further down, so this block
                                ' must run first.
                                View_HoaDon_9.Txt_Sign_CQT.Text = "Ký ngày : " & nSign_Time
                            Catch ex As Exception

                            End Try
                        Next

                    Catch ex As Exception

                    End Try


                    '' NGUOI BAN INFO
                    Try
                        mNode = mDoc.DocumentElement("DSCKS")("NBan")
                        nodeList = mNode.GetElementsByTagName("X509Data")
                        For Each Node1 In nodeList
                            Try
                                ' The raw certificate text goes into the label. With several
                                ' X509Data elements the last one wins, and a missing
                                ' X509Certificate leaves the label as it was.
                                View_HoaDon_9.Lbl_Key_CKSo_CTy.Text = Trim(Node1("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try
                    '' NGUOI MUA INFO
                    Try
                        mNode = mDoc.DocumentElement("DSCKS")("NMua")
                        nodeList = mNode.GetElementsByTagName("X509Data")
                        For Each Node1 In nodeList
                            Try
                                View_HoaDon_9.Lbl_Key_CKSo_KH.Text = Trim(Node1("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                    ''TỔ CHỨC CẤP DỊCH VỤ
                    Try
                        mNode = mDoc.DocumentElement("DSCKS")("CQT")
                        nodeList = mNode.GetElementsByTagName("X509Data")
                        For Each Node1 In nodeList
                            Try
                                ' The signer's name is cut out of the uppercased subject. For
                                ' example, "CN=Tong Cuc, O=Bo, C=VN" gives "TONG CUC": the text
                                ' after "CN=", up to the next comma. Without "CN=", the subject is
                                ' cut at its first comma.
                                StrValue = UCase(Trim(Node1("X509SubjectName").InnerText))
                                Dim zPoint As Integer = InStr(StrValue, "CN=")
                                If zPoint <> 0 Then StrValue = Mid(StrValue, zPoint + 3)
                                zPoint = InStr(StrValue, ",")
                                If zPoint <> 0 Then StrValue = Strings.Left(StrValue, zPoint - 1)
                                StrValue = "Ký bởi : " & StrValue & vbNewLine

                                ' Putting the signer line in front of the earlier date line gives
                                ' "Ký bởi : NAME" then "Ký ngày : date". The tax-authority block
                                ' and its captions become visible only here.
                                View_HoaDon_9.Txt_Sign_CQT.Text = StrValue & View_HoaDon_9.Txt_Sign_CQT.Text
                                View_HoaDon_9.Lbl_Key_CKSo_CQT.Text = Trim(Node1("X509Certificate").InnerText)
                                View_HoaDon_9.Txt_Sign_CQT.Visible = True
                                View_HoaDon_9.Img_Sign_CQT.Visible = True
                                View_HoaDon_9.Lbl_Title_Sign_CQT.Visible = True
                                View_HoaDon_9.Lbl_Title_CQT.Visible = True
                            Catch ex As Exception

                            End Try
                        Next
                    Catch ex As Exception

                    End Try

                End If

                ''GET THONG TIN NOI DUNG
                Dim Thue_Suat As String = ""
                Dim TongTien As Double = 0
                Dim TienTHue As Double = 0

                Try
                    Try
                        ' HHDVu is matched anywhere in the document, and each match becomes one
                        ' row. THHDVu has no guard, so a missing item name throws. The rethrow
                        ' reaches the outer handler, which shows the invalid-invoice message and
                        ' skips rendering. nodeList is later reused to count the items.
                        nodeList = mDoc.GetElementsByTagName("HHDVu")
                        For Each Node1 In nodeList
                            Mydr2 = Mydt_1.NewRow

                            Try
                                Mydr2("STT") = Trim(Node1("STT").InnerText)
                            Catch ex As Exception
                                Mydr2("STT") = ""
                            End Try


                            Try
                                Mydr2("COL_MA_VT") = Convert_XMLData_Text(Trim(Node1("MHHDVu").InnerText))
                            Catch ex As Exception
                                Mydr2("COL_MA_VT") = ""
                            End Try
                            Mydr2("COL_TEN_VT") = Convert_XMLData_Text(Trim(Node1("THHDVu").InnerText))
                            Try
                                Mydr2("COL_DV_TINH") = Convert_XMLData_Text(Trim(Node1("DVTinh").InnerText))
                            Catch ex As Exception
                                Mydr2("COL_DV_TINH") = ""
                            End Try

                            StrValue = "0"
                            ' A missing DGia counts as "0". A zero price leaves the cell blank,
                            ' except under the TChat 2 rule.
                            If Node1("DGia") IsNot Nothing Then StrValue = Trim(Node1("DGia").InnerText)
                            ' AndAlso binds tighter than OrElse, so the condition reads as
                            ' StrValue <> "0" OrElse (TIEN_TINHCHAT2 = 1 AndAlso TChat = "2"). A
                            ' zero price is printed only for lines of kind 2 when that option is
                            ' set. Otherwise a zero price leaves the cell blank.
                            If StrValue <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(Node1("TChat").InnerText) = "2" Then
                                StrValue = Replace(StrValue, ".", ",")
                                Mydr2("COL_DON_GIA") = FormatNumber(Double.Parse(StrValue), FGia)
                            Else
                                Mydr2("COL_DON_GIA") = ""
                            End If

                            StrValue = "0"
                            ' The quantity cell is blank when SLuong is missing or exactly "0".
                            If Node1("SLuong") IsNot Nothing Then StrValue = Trim(Node1("SLuong").InnerText)
                            If StrValue <> "0" Then
                                StrValue = Replace(StrValue, ".", ",")
                                Mydr2("COL_SO_LUONG") = FormatNumber(Double.Parse(StrValue), FLuong)
                            Else
                                Mydr2("COL_SO_LUONG") = ""
                            End If
                            TongTien = 0

                            StrValue = "0"
                            If Node1("ThTien") IsNot Nothing Then StrValue = Trim(Node1("ThTien").InnerText)
                            If StrValue <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(Node1("TChat").InnerText) = "2" Then
                                StrValue = Replace(StrValue, ".", ",")
                                Mydr2("COL_THANH_TIEN") = FormatNumber(Double.Parse(StrValue), FTien)
                                ' TongTien takes the formatted string, converted back to a number.
                                ' This rounds the amount to FTien decimals before tax is worked
                                ' out. For example, 1234.567 with FTien 2 becomes 1234.57.
                                TongTien = FormatNumber(Double.Parse(StrValue), FTien)
                            Else
                                Mydr2("COL_THANH_TIEN") = ""
                            End If

                            Try
                                ' STCKhau is optional, and its cell is blank when it is missing or
                                ' "0".
                                StrValue = Trim(Node1("STCKhau").InnerText)
                                If StrValue <> "0" Then
                                    StrValue = Replace(StrValue, ".", ",")
                                    Mydr2("COL_TIEN_GG") = FormatNumber(Double.Parse(StrValue), FTien)
                                Else
                                    Mydr2("COL_TIEN_GG") = ""
                                End If
                            Catch ex As Exception
                                Mydr2("COL_TIEN_GG") = ""
                            End Try
                            ''TÌM VAT

                            Thue_Suat = ""
                            ''TINH VAT
                            TienTHue = 0
                            Try
                                ' The raw TSuat goes into the rate column. For the tax, "KHAC:"
                                ' and "%" are removed and the rest is read as a percentage of the
                                ' rounded amount. For example, 1000000 at "10%" gives 100000, and
                                ' "KHAC:3.5%" gives 35000. If the rate cannot be read, the catch
                                ' blanks both cells and TienTHue stays 0.
                                Thue_Suat = Trim(Node1("TSuat").InnerText)
                                Mydr2("COL_THUE_SUAT") = Thue_Suat
                                Thue_Suat = Replace(Thue_Suat, "KHAC:", "")
                                Thue_Suat = Replace(Thue_Suat, "%", "")
                                If Thue_Suat = "KCT" Or Thue_Suat = "KKKNT" Then
                                    Mydr2("COL_TIEN_THUE") = ""
                                Else
                                    TienTHue = TongTien * Double.Parse(Replace(Thue_Suat, ".", ",")) / 100
                                    If TienTHue <> 0 Then
                                        Mydr2("COL_TIEN_THUE") = FormatNumber(TienTHue, FTien)
                                    Else
                                        Mydr2("COL_TIEN_THUE") = ""
                                    End If

                                End If
                            Catch ex As Exception
                                Mydr2("COL_THUE_SUAT") = ""
                                Mydr2("COL_TIEN_THUE") = ""
                            End Try


                            '' TỔNG TIỀN CÓ VAT

                            If TongTien + TienTHue <> 0 Then
                                ' The line total with tax is the rounded amount plus the computed
                                ' tax. For example, 1000000 plus 100000 prints 1100000 with FTien
                                ' decimals, and the cell is blank when both are zero.
                                Mydr2("COL_THANHTIEN_VAT") = FormatNumber(TongTien + TienTHue, FTien)
                            Else
                                Mydr2("COL_THANHTIEN_VAT") = ""
                            End If

                            '' SO KHUNG , SO MAY

                            If Node1("TChat") IsNot Nothing AndAlso Trim(Node1("TChat").InnerText) = "5" Then
                                Try
                                    For Each sNodeList In Node1("TTHHDTrung").ChildNodes
                                        Try
                                            StrValue = Trim(sNodeList("TTruong").InnerText)
                                            If Trim(StrValue) = "SKhung" Then
                                                Mydr2("COL_SKHUNG") = Trim(sNodeList("DLieu").InnerText)
                                            ElseIf Trim(StrValue) = "SMay" Then
                                                Mydr2("COL_SMAY") = Trim(sNodeList("DLieu").InnerText)
                                            ElseIf Trim(StrValue) = "BKSPTVChuyen" Then
                                                Mydr2("COL_BIEN_KS") = Trim(sNodeList("DLieu").InnerText)
                                            End If
                                        Catch ex As Exception

                                        End Try
                                    Next
                                Catch ex As Exception

                                End Try
                            End If

                            Mydt_1.Rows.Add(Mydr2)
                        Next
                    Catch ex As Exception
                        Throw
                    End Try

                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    GoTo KetThuc
                End Try

                ''TỔNG SỐ DÒNG TRỐNG CẦN THÊM
                Dim TTS As Integer = 10
                ' TTS is the row count the grid is padded up to: 10 by default and 6 for form "1".
                ' With more than one tax group, it is 4 when there are no items and 4 minus the
                ' group count when there are. For example, form "1" with one item and one group
                ' adds five blank rows. Three items with two groups give TTS 2, so nothing is
                ' added.
                If Mau_Full_HD = "1" Then TTS = 6
                If nodeList.Count = 0 And nCount > 1 Then TTS = 4

                If nCount > 1 And nodeList.Count > 0 Then TTS = 4 - nCount
                '''NẾU K CÓ CHECK BỎ DÒNG TRANG
                If nodeList.Count < TTS And BO_DONGTRANG = 0 Then
                    For i = 1 To TTS - nodeList.Count
                        Mydr2 = Mydt_1.NewRow
                        Mydr2("STT") = ""
                        Mydr2("COL_KHOHANG") = ""
                        Mydr2("COL_MA_VT") = ""
                        Mydr2("COL_TEN_VT") = ""

                        Mydr2("COL_DV_TINH") = ""

                        Mydr2("COL_DON_GIA") = ""

                        Mydr2("COL_SO_LUONG") = ""

                        Mydr2("COL_THANH_TIEN") = ""

                        Mydr2("COL_TIEN_GG") = ""

                        Mydr2("COL_THUE_SUAT") = ""
                        Mydr2("COL_TIEN_THUE") = ""

                        Mydr2("COL_THANHTIEN_VAT") = ""

                        Try
                            Mydr2("COL_SKHUNG") = ""
                            Mydr2("COL_SMAY") = ""

                        Catch ex As Exception

                        End Try
                        Mydt_1.Rows.Add(Mydr2)
                    Next
                End If
            Catch ex As Exception
                MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                GoTo  Ketthuc
            End Try

            ''''''''CREATE QRCODE 

            If Has_QRCode = True Then
                ' The QR image is created only when a MA_QRCODE entry exists. Create_Img_QRCode
                ' receives the displayed grand total and the source file path.
                Create_Img_QRCode(9, View_HoaDon_9.Txt_Tong_Cong_TT.Text, File_XML)
            End If
            View_HoaDon_9.ThamSo(File_XML, Pin)
            ' The report is bound to the item table only after every label and layout change
            ' above, so the first CreateDocument sees the finished state.
            Me.View_HoaDon_9.DataSource = Mydt_1
            Me.View_HoaDon_9.DataMember = "DM_HANGHOA"
            ''''''
            View_HoaDon_9.ShowPreviewMarginLines = True
            View_HoaDon_9.GroupHeader2.RepeatEveryPage = True

            View_HoaDon_9.Txt_Tongtrang.Visible = True
            View_HoaDon_9.Lbl_SoTrang.Visible = True
            ' A zero invoice number on a signed invoice replaces any earlier text watermark,
            ' including a cancelled or replaced caption, with "HÓA ĐƠN MẪU".
            If Val(View_HoaDon_9.So_HoaDon.Text) = 0 And Is_chu_ky_so = True Then

                View_HoaDon_9.Watermark.Text = "HÓA ĐƠN MẪU"
                View_HoaDon_9.Watermark.TextTransparency = 100
                View_HoaDon_9.Watermark.Font = New Font("TAHOMA", 36)

            ElseIf Val(View_HoaDon_9.So_HoaDon.Text) = 0 Or Is_chu_ky_so = False Then
            End If

            ''IN 3
            If Pin = 3 Then

                ' For Pin 3, a zero number adds Loai_HoaDon to the sample caption.
                If Val(View_HoaDon_9.So_HoaDon.Text) = 0 Then
                    View_HoaDon_9.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon
                End If

            ElseIf Pin = 1 Or Pin = 11 Then
                ' Pin 1 and 11 add the conversion caption, move the date label to a top of 37, and
                ' show the converter's sign lines. The conversion date is today's date, rebuilt
                ' through Now.ToString in the current culture.
                View_HoaDon_9.LBL_LIENHOADON.Text = "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                View_HoaDon_9.LBL_LIENHOADON.Visible = True
                View_HoaDon_9.NGAY_HOADON.TopF = 37

                View_HoaDon_9.Lbl_NguoiChuyenDoi.Visible = True
                View_HoaDon_9.Lbl_Ky_NguoiChuyenDoi.Visible = True
                View_HoaDon_9.Lbl_NgayChuyenDoi.Visible = True
                View_HoaDon_9.Lbl_NgayChuyenDoi.Text = "Ngày " & DateAndTime.Day(Now.ToString).ToString("00") & " tháng " & Month(Now.ToString).ToString("00") & " năm " & Year(Now.ToString).ToString("0000")
            End If

            ' The document is built once. When Is_Hien_NgatTrang is set, the preview is closed and
            ' the document rebuilt with GroupFooter1 starting on a new page. The flag is cleared
            ' so the next call starts from a single build.
            PrintControl1.PrintingSystem = Me.View_HoaDon_9.PrintingSystem
            Me.View_HoaDon_9.CreateDocument()
            If Is_Hien_NgatTrang = True Then
                Me.View_HoaDon_9.ClosePreview()
                Is_Hien_NgatTrang = False
                Me.View_HoaDon_9.GroupFooter1.PageBreak = PageBreak.BeforeBand
                Me.View_HoaDon_9.CreateDocument()
            End If
            ' The PDF name replaces ".XML" and ".ACP" in the source path. Replace here is
            ' case-sensitive, so "invoice.XML" becomes "invoice.PDF" while "invoice.xml" becomes
            ' "invoice.xml.PDF".
            StrValue = Replace(File_XML, ".XML", "")
            StrValue = Replace(StrValue, ".ACP", "")
            StrValue = StrValue & ".PDF"
            ' Pin 0 and 2 export the PDF, deleting any file of the same name first, and a failure
            ' only shows its message. Pin 1 and 4 print to TenMayIn. Other values, such as 3 and
            ' 11, only build the preview.
            If Pin = 2 Or Pin = 0 Then ''PDF OR PRINT

                Try
                    If Dir(StrValue, FileAttribute.Normal) <> "" Then
                        Kill(StrValue)
                    End If
                    Me.View_HoaDon_9.ExportToPdf(StrValue)

                Catch ex As Exception
                    MsgBox("Không xuất được file PDF hóa đơn: " & ex.Message, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                End Try
            ElseIf Pin = 1 Then
                Me.View_HoaDon_9.Print(TenMayIn)
            ElseIf Pin = 4 Then
                Me.View_HoaDon_9.Print(TenMayIn)
            End If
' Every validation failure jumps here, so no preview, export or print happens for an invalid file.
' The row table and last row are released either way.
KetThuc:
            Mydt_1 = Nothing
            Mydr2 = Nothing
        Catch ex As Exception
            MsgBox("Hóa đơn điện tử không hợp lệ.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try
    End Sub

    ''' <summary>
    ''' Both paths go through GetFullPath, which resolves ".." segments, and the root gets a
    ''' trailing separator. Without it, "...\SO_BAOCAO_DIENTU2\x" would pass as inside
    ''' "...\SO_BAOCAO_DIENTU". The match ignores case. Any exception, such as invalid path
    ''' characters, counts as outside.
    ''' </summary>
    Private Function Nam_Trong_ThuMuc(ByVal Duong_Dan As String, ByVal Thu_Muc_Goc As String) As Boolean
        Try
            Dim Goc As String = Path.GetFullPath(Thu_Muc_Goc)
            If Not Goc.EndsWith(Path.DirectorySeparatorChar.ToString()) Then Goc = Goc & Path.DirectorySeparatorChar
            Return Path.GetFullPath(Duong_Dan).StartsWith(Goc, StringComparison.OrdinalIgnoreCase)
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Image.FromStream needs its stream to stay readable for as long as the image is used, so the
    ''' MemoryStream is not disposed here. A missing file throws, and each caller handles that in
    ''' its own Try.
    ''' </summary>
    Private Function Doc_Anh(ByVal Duong_Dan As String) As Image
        Return Image.FromStream(New MemoryStream(File.ReadAllBytes(Duong_Dan)))
    End Function
End Class
