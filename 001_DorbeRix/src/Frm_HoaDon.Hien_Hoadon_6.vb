' Reads one electronic invoice XML file and fills the View_HoaDon_6 report from it, then builds
' the document and exports or prints it according to Pin. The report gets seller and header data,
' cancellation or related-invoice notes, buyer data, extra TTKhac fields, tax-rate groups, totals,
' signatures and item lines. The sections run in a fixed order over one XmlDocument, and later
' sections read values that earlier ones leave in form-level fields such as Mau_Full_HD, FTien,
' FGia, GIOKY and BO_DONGTRANG, so the TTKhac section has to run before the totals and the items.
' A text Bien grows section by section and becomes the barcode text when a MA_QRCODE field exists.
' Each summary row that gets hidden adds 24 to Tong_Bo_Dong, and a positive sum moves the
' amount-in-words table up and shrinks the footer; errors in the seller, header, buyer and item
' sections show a message and stop the method, while most other fields fail quietly one by one.
Imports System.Xml
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Public Class Frm_HoaDon
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Pin picks the output. 2 or 0 writes a PDF next to the XML file, and 1 or 4 prints to
    ''' TenMayIn. 3 adds Loai_HoaDon to the watermark when the invoice number is 0. 1 and 11 add the
    ''' "converted invoice" caption, date and signer labels. Pin is also passed on to
    ''' View_HoaDon_6.ThamSo before the data is bound.
    ''' </summary>
    Private Sub Hien_Hoadon_6(ByVal File_XML As String, ByVal Pin As Integer)

        ' This outer handler only catches what escapes the inner one: the data binding, document
        ' creation, QR image and the print calls after the main parsing block. It shows the "ALL"
        ' message.
        Try

            ' Bien collects "MSTBAN:…-KIHEU:…-SO:…-NGAY:…-MSTMUA:…" and later the totals, in the
            ' order the sections run. M_CO_MA_QRCODE becomes True only when a TTKhac entry named
            ' MA_QRCODE is present, and its value is ignored.
            Dim Bien As String = "", M_CO_MA_QRCODE As Boolean = False
            ' Tam is the scratch string that every section reuses. CO_Ky_HD turns True once a
            ' seller or buyer signature line is filled. Together with an invoice number of 0, it
            ' later selects the sample watermark.
            Dim Tam As String = "", CO_Ky_HD As Boolean = False

            ' This table becomes the report's DataSource at the end. Item rows come first,
            ' followed by any blank filler rows.
            Dim tb_findHH As New DataSet_HoaDon.DM_HANGHOADataTable
            tb_findHH.Clear()

            ' Chiet_khau_3 stays -1 unless a CHIETKHAU_TINHCHAT3 field sets it. Any value of 0 or
            ' less lets the discount row show. A value of 1 shows the goods total as the amount
            ' before discount. Tien_CK and Tien_Hang2 keep the raw TTCKTMai and TgTCThue numbers
            ' for that sum.
            Dim Chiet_khau_3 As Integer = -1, Tien_CK As Double = 0, Tien_Hang2 As Double = 0
            Dim i As Integer

            Dim REP_MH As DataRow
            Dim Myxml As XmlDocument
            Dim oNodeList As XmlNodeList
            Dim ns As XmlNamespaceManager
            Dim oEle As XmlElement, ViTri As Integer
            Dim M_NgayKy_PDF As String
            Dim TSuat As String
            Dim MS_DtaI As Integer
            Dim M_SHD_DieuChinh As String
            ' One flag per tax group found in LTSuat: P_1 for KCT, P_3 for KKKNT, P_4 for 0%, P_6
            ' for 5%, P_10 for 10% or 8%, and P_5 for rates starting with "KHAC:". A flag still 0
            ' hides that group's summary row.
            Dim P_1 As Integer, P_3 As Integer, P_4 As Integer, P_5 As Integer, P_6 As Integer, P_10 As Integer
            ' Set to 1 only when the invoice-level discount amount is shown, which keeps the
            ' discount row visible.
            Dim CO_TL_CK As Integer
            ' Counts LTSuat entries that matched a known rate, not distinct rows. A 10% entry and
            ' an 8% entry both add to it even though they share a row. A count of 1 or less hides
            ' the total-tax row, and the count also feeds the filler-row target.
            Dim Bo_dong As Integer
            ' Tong_Bo_Dong sums 24 for each hidden summary row. So_Dong_BD is the number of item
            ' rows the table should reach with filler.
            Dim Tong_Bo_Dong As Integer, So_Dong_BD As Integer

            'LAY THIEU NGUOI BAN
            Try
                ' Everything from the load to the filler rows sits inside this Try. A file that is
                ' missing or not well-formed XML ends up in the "HH1" message.
                Myxml = New XmlDocument()
                ' With no resolver, the document does not fetch external DTDs or entities while it
                ' loads.
                Myxml.XmlResolver = Nothing
                Myxml.Load(File_XML)

                ns = New XmlNamespaceManager(Myxml.NameTable)
                ns.AddNamespace("HDon", "http://laphoadon.gdt.gov.vn/2014/09/invoicexml/v1")
                Dim namespace_Uri As String = Myxml.DocumentElement.NamespaceURI
                Try
                    ' The element indexer returns the first child element named DLHDon, or
                    ' Nothing. If it is Nothing, GetElementsByTagName throws here and the catch
                    ' reports invalid seller data and exits. GetElementsByTagName matches
                    ' descendants at any depth.
                    oEle = Myxml.DocumentElement("DLHDon")
                    oNodeList = oEle.GetElementsByTagName("NBan")
                    For Each oNode As Object In oNodeList
                        ' oNode("Ten") returns Nothing when the child is absent, and .InnerText
                        ' then throws. Ten, MST and DChi are therefore required, and losing any of
                        ' them ends the method through the catch. The phone and bank fields each
                        ' have their own Try.
                        View_HoaDon_6.TEN_CONGTY.Text = Me.Convert_XMLData_Text(Trim(oNode("Ten").InnerText))
                        View_HoaDon_6.MST_CONGTY.Text = Trim(oNode("MST").InnerText)
                        ' The seller tax code goes into both the report and the form-level
                        ' MST_Ban. It also becomes the seller folder in the logo and watermark
                        ' paths below.
                        MST_Ban = Trim(oNode("MST").InnerText)
                        Bien = Bien & "MSTBAN:" & Trim(oNode("MST").InnerText)
                        View_HoaDon_6.DIACHI_CONGTY.Text = Me.Convert_XMLData_Text(Trim(oNode("DChi").InnerText))
                        Try
                            View_HoaDon_6.TEL_CONGTY.Text = Trim(oNode("SDThoai").InnerText)
                        Catch ex As Exception

                        End Try

                        ' The bank line reads "account - bank name" and is set only when STKNHang
                        ' is not blank. A missing TNHang throws inside this Try, and the earlier
                        ' text stays.
                        Try
                            Tam = Trim(oNode("STKNHang").InnerText)
                            If Trim(Tam) <> "" Then
                                View_HoaDon_6.TEN_NH_CONGTY.Text = Tam & " - " & Me.Convert_XMLData_Text(Trim(oNode("TNHang").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                    Next

                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try


                Try
                    oEle = Myxml.DocumentElement("DLHDon")
                    oNodeList = oEle.GetElementsByTagName("TTChung")
                    For Each oNode As Object In oNodeList
                        ' Mau_Full_HD and KyHieu_Full_HD are kept for the rest of the method. "1"
                        ' or "2" in Mau_Full_HD picks how tax columns and summary rows are filled,
                        ' and a leading "C" in the symbol adds the tax-authority code line.
                        View_HoaDon_6.TEN_HOADON.Text = UCase(Me.Convert_XMLData_Text(Trim(oNode("THDon").InnerText)))
                        Mau_Full_HD = Trim(oNode("KHMSHDon").InnerText)
                        KyHieu_Full_HD = Trim(oNode("KHHDon").InnerText)
                        Bien = Bien & "-KIHEU:" & Mau_Full_HD & KyHieu_Full_HD
                        View_HoaDon_6.KyHieu_HoaDon.Text = KyHieu_Full_HD
                        View_HoaDon_6.Mau_HoaDon.Text = Mau_Full_HD
                        Tam = Trim(oNode("SHDon").InnerText)
                        So_HD = Tam
                        ' The number is padded to eight digits unless KhongHien_So_0000 is set;
                        ' "123" becomes "00000123". Val reads only the leading digits, so text
                        ' that is not numeric shows as 0, which later counts as a sample invoice.
                        If Not KhongHien_So_0000 Then
                            View_HoaDon_6.So_HoaDon.Text = Val(Tam).ToString("00000000")
                        Else
                            View_HoaDon_6.So_HoaDon.Text = Val(Tam)
                        End If
                        ' Bien takes the displayed number, so padding or no padding changes the
                        ' barcode text.
                        Bien = Bien & "-SO:" & View_HoaDon_6.So_HoaDon.Text

                        Tam = Trim(oNode("NLap").InnerText)
                        ' Day, Month and Year convert the NLap text to a date using the current
                        ' culture. The value goes to TenNghiQuyet_GiamThue_HKD as dd/MM/yyyy
                        ' before the label is written.
                        TenNghiQuyet_GiamThue_HKD(Microsoft.VisualBasic.Day(Tam).ToString("00") & "/" & Microsoft.VisualBasic.Month(Tam).ToString("00") & "/" & Microsoft.VisualBasic.Year(Tam).ToString("0000"))
                        View_HoaDon_6.NGAY_HOADON.Text = "Ngày " & Microsoft.VisualBasic.Day(Tam).ToString("00") & " tháng " & Microsoft.VisualBasic.Month(Tam).ToString("00") & " năm " & Microsoft.VisualBasic.Year(Tam).ToString("0000")

                        ' The same dd/MM/yyyy form is appended to Bien. A NLap that cannot convert
                        ' throws and ends the method through the header catch.
                        Bien = Bien & "-NGAY:" & Microsoft.VisualBasic.Day(Tam).ToString("00") & "/" & Microsoft.VisualBasic.Month(Tam).ToString("00") & "/" & Microsoft.VisualBasic.Year(Tam).ToString("0000")

                        Try
                            View_HoaDon_6.Txt_DV_TIENTE.Text = Trim(oNode("DVTTe").InnerText)
                            ' Only currencies other than VND get the exchange-rate row. Without a
                            ' DVTTe child, the Try skips the whole block and the currency text
                            ' stays as designed.
                            If View_HoaDon_6.Txt_DV_TIENTE.Text <> "VND" Then
                                Try
                                    Tam = Trim(oNode("TGia").InnerText)
                                    ' The XML decimal point is swapped for a comma before CDbl.
                                    ' CDbl parses with the current culture, so this expects a
                                    ' culture whose decimal separator is the comma; "24500.5"
                                    ' becomes "24500,5".
                                    Tam = Replace(Tam, ".", ",")
                                    ' Each rate control is placed under the currency control: its
                                    ' top becomes the currency control's top plus the rate
                                    ' control's own height plus 2.
                                    View_HoaDon_6.Lbl_TyGia.TopF = View_HoaDon_6.Lbl_TyGia.HeightF + View_HoaDon_6.Lbl_DV_TIENTE.TopF + 2
                                    View_HoaDon_6.Txt_TyGia.TopF = View_HoaDon_6.Txt_TyGia.HeightF + View_HoaDon_6.Txt_DV_TIENTE.TopF + 2

                                    View_HoaDon_6.Lbl_TyGia.Visible = True
                                    View_HoaDon_6.Txt_TyGia.Visible = True
                                    ' FTien here is the value from before this invoice's TTKhac
                                    ' fields are read, since FTIEN is only picked up further down.
                                    View_HoaDon_6.Txt_TyGia.Text = FormatNumber(CDbl(Tam), FTien) & " VND/" & View_HoaDon_6.Txt_DV_TIENTE.Text
                                Catch ex As Exception

                                End Try
                            End If
                        Catch ex As Exception

                        End Try

                        Try
                            ' Codes 1, 2, 3, 4 and 9 map to fixed Vietnamese labels, and any other
                            ' value shows as it is. A TTKhac field named HTTToan later replaces
                            ' this text.
                            Tam = Trim(oNode("HTTToan").InnerText)
                            If Trim(Tam) = "1" Then
                                View_HoaDon_6.Txt_HT_THANHTOAN.Text = "Tiền mặt"
                            ElseIf Trim(Tam) = "2" Then
                                View_HoaDon_6.Txt_HT_THANHTOAN.Text = "Chuyển khoản"
                            ElseIf Trim(Tam) = "3" Then
                                View_HoaDon_6.Txt_HT_THANHTOAN.Text = "Tiền mặt/Chuyển khoản"
                            ElseIf Trim(Tam) = "4" Then
                                View_HoaDon_6.Txt_HT_THANHTOAN.Text = "Đối trừ công nợ"
                            ElseIf Trim(Tam) = "9" Then
                                View_HoaDon_6.Txt_HT_THANHTOAN.Text = "Khác"
                            Else
                                View_HoaDon_6.Txt_HT_THANHTOAN.Text = Tam
                            End If
                        Catch ex As Exception

                        End Try
                    Next

                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người bán." & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try

                ' Only symbols starting with "C" get the tax-authority line. Its prefix shows even
                ' when MCCQT is missing or blank.
                If Microsoft.VisualBasic.Left(KyHieu_Full_HD, 1) = "C" Then
                    Tam = ""
                    View_HoaDon_6.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: "
                    View_HoaDon_6.Txt_Ma_Hoadon.Visible = True

                    Try
                        ' MCCQT is looked up as a direct child of the root. When it is absent, the
                        ' InnerText call throws and the label keeps only its prefix.
                        oEle = Myxml.DocumentElement("MCCQT")
                        Tam = oEle.InnerText
                        If Trim(Tam) <> "" Then
                            View_HoaDon_6.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: " & Tam
                            View_HoaDon_6.Txt_Ma_Hoadon.Visible = True
                        End If
                    Catch ex As Exception

                    End Try

                End If

                'HUY HOA DON


                Try
                    ' HUY_HOADON78 is searched anywhere in the document. A blank LYDO_HUY leaves
                    ' the invoice marked as normal, and a missing one is swallowed by the catch.
                    oNodeList = Myxml.GetElementsByTagName("HUY_HOADON78")
                    For Each oNode As Object In oNodeList
                        Tam = Trim(oNode("LYDO_HUY").InnerText)
                        If Trim(Tam) <> "" Then
                            ' The two diagonal lines take the height of GroupHeader2 so that they
                            ' cross the whole header band.
                            View_HoaDon_6.Gach_Cheo1.Visible = True
                            View_HoaDon_6.Gach_Cheo2.Visible = True
                            View_HoaDon_6.Gach_Cheo1.HeightF = View_HoaDon_6.GroupHeader2.HeightF
                            View_HoaDon_6.Gach_Cheo2.HeightF = View_HoaDon_6.GroupHeader2.HeightF
                            ' A reason containing "bị thay thế" picks the replaced wording for the
                            ' watermark; any other reason picks the cancelled wording.
                            If InStr(Tam, "bị thay thế") <> 0 Then
                                View_HoaDon_6.Watermark.Text = "HÓA ĐƠN ĐÃ BỊ THAY THẾ"
                            Else
                                View_HoaDon_6.Watermark.Text = "HÓA ĐƠN ĐÃ HỦY"
                            End If

                            View_HoaDon_6.Watermark.TextTransparency = 100
                            View_HoaDon_6.Watermark.Font = New System.Drawing.Font("TAHOMA", 36)

                            ' The reason text itself is shown in the same title label that the
                            ' related-invoice section writes. If both exist, the later section's
                            ' text wins.
                            View_HoaDon_6.Lbl_Title_ThayTheHD.Text = Convert_XMLData_Text(Tam)
                            View_HoaDon_6.Lbl_Title_ThayTheHD.Visible = True


                            ' The main form's button for viewing minutes is shown, and
                            ' Hien_BienBan gets 100 here, while the related-invoice section passes
                            ' 200.
                            Main_Hoadon.Rib_XemBienBan.Visible = True

                            Main_Hoadon.Hien_BienBan(10 * 10)

                        End If
                    Next

                Catch ex As Exception

                End Try

                '----------------------THONG TIN MUA HANG
                Try
                    oEle = Myxml.DocumentElement("DLHDon")
                    oNodeList = oEle.GetElementsByTagName("NMua")
                    For Each oNode As Object In oNodeList
                        Try
                            ' Each buyer field has its own Try and falls back to an empty text.
                            ' The outer catch is reached only when DLHDon or the NMua list itself
                            ' cannot be read.
                            View_HoaDon_6.TEN_NGUOIMUA.Text = Me.Convert_XMLData_Text(Trim(oNode("HVTNMHang").InnerText))
                        Catch ex As Exception
                            View_HoaDon_6.TEN_NGUOIMUA.Text = ""
                        End Try

                        Try
                            View_HoaDon_6.TEN_KHACHHANG.Text = Me.Convert_XMLData_Text(Trim(oNode("Ten").InnerText))
                        Catch ex As Exception
                            View_HoaDon_6.TEN_KHACHHANG.Text = ""
                        End Try


                        Tam = "" : MS_DtaI = 0
                        Try
                            ' The company name is read a second time so its length can be checked.
                            ' At 64 characters or more it gets right padding of 4 (PaddingInfo
                            ' takes left, right, top, bottom).
                            Tam = Me.Convert_XMLData_Text(Trim(oNode("Ten").InnerText))
                            MS_DtaI = Len(Tam)
                            If MS_DtaI >= 64 Then
                                View_HoaDon_6.TEN_KHACHHANG.Padding = New PaddingInfo(1, 4, 1, 1)
                            End If
                            View_HoaDon_6.TEN_KHACHHANG.Text = Tam
                        Catch ex As Exception
                            View_HoaDon_6.TEN_KHACHHANG.Text = ""
                        End Try


                        ' MST_Mua is cleared first so that a missing buyer tax code does not keep
                        ' the previous invoice's value.
                        MST_Mua = ""
                        Try
                            MST_Mua = Trim(oNode("MST").InnerText)
                        Catch ex As Exception

                        End Try
                        View_HoaDon_6.MST_KHACHHANG.Text = MST_Mua

                        ' When the company name equals the person's name (ignoring case) and there
                        ' is no tax code, the company name is blanked so the same name is not
                        ' printed twice, as for an individual buyer.
                        If UCase(View_HoaDon_6.TEN_KHACHHANG.Text) = UCase(View_HoaDon_6.TEN_NGUOIMUA.Text) And View_HoaDon_6.MST_KHACHHANG.Text = "" Then
                            View_HoaDon_6.TEN_KHACHHANG.Text = ""
                        End If

                        ' The displayed buyer tax code, which may be empty, goes into Bien.
                        Bien = Bien & "-MSTMUA:" & View_HoaDon_6.MST_KHACHHANG.Text

                        Try
                            ' An address of 90 characters or more gets right padding of 10. A
                            ' NMua_DChi field in TTKhac may replace this text later.
                            Tam = Me.Convert_XMLData_Text(Trim(oNode("DChi").InnerText))
                            MS_DtaI = Len(Tam)
                            If MS_DtaI >= 90 Then
                                View_HoaDon_6.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 10, 1, 1)
                            End If
                            View_HoaDon_6.DIACHI_KHACHHANG.Text = Tam
                        Catch ex As Exception
                            View_HoaDon_6.DIACHI_KHACHHANG.Text = ""
                        End Try


                        Try
                            View_HoaDon_6.TEL_KHACHHANG.Text = Trim(oNode("SDThoai").InnerText)
                        Catch ex As Exception
                            View_HoaDon_6.TEL_KHACHHANG.Text = ""
                        End Try


                        Try
                            ' Same rule as for the seller: the bank line is written only when an
                            ' account number is present, and a missing TNHang leaves the earlier
                            ' text.
                            Tam = Trim(oNode("STKNHang").InnerText)
                            If Trim(Tam) <> "" Then
                                View_HoaDon_6.TEN_NH_KHACHHANG.Text = Tam & " - " & Me.Convert_XMLData_Text(Trim(oNode("TNHang").InnerText))
                            End If
                        Catch ex As Exception
                        End Try


                        'MA DVQHNS
                        Try
                            ' When MDVQHNSach has a value, its text and label become visible.
                            ' Otherwise, or when the element is missing, the buyer-name field is
                            ' widened up to the left edge of XrLine5 to use the space the code
                            ' would take.
                            Tam = Trim(oNode("MDVQHNSach").InnerText)
                            If Trim(Tam) <> "" Then
                                View_HoaDon_6.Txt_MDVQHNSach.Text = Trim(oNode("MDVQHNSach").InnerText)
                                View_HoaDon_6.Txt_MDVQHNSach.Visible = True

                                View_HoaDon_6.Lbl_MDVQHNSach.Visible = True
                            Else
                                View_HoaDon_6.TEN_NGUOIMUA.WidthF = View_HoaDon_6.XrLine5.LeftF - View_HoaDon_6.TEN_NGUOIMUA.LeftF
                            End If
                        Catch ex As Exception
                            View_HoaDon_6.TEN_NGUOIMUA.WidthF = View_HoaDon_6.XrLine5.LeftF - View_HoaDon_6.TEN_NGUOIMUA.LeftF
                        End Try

                        '-------------------------------

                        'CAN CUOC CONG DAN
                        Try
                            ' The citizen ID and the passport number share Txt_CCCD. Passport runs
                            ' second, so it wins when both are present.
                            Tam = Trim(oNode("CCCDan").InnerText)
                            If Trim(Tam) <> "" Then
                                View_HoaDon_6.Txt_CCCD.Text = Trim(oNode("CCCDan").InnerText)
                                View_HoaDon_6.Lbl_CCCD.Visible = True
                                View_HoaDon_6.Txt_CCCD.Visible = True
                            End If
                        Catch ex As Exception

                        End Try

                        'HO CHIEU
                        Try
                            Tam = Trim(oNode("SHChieu").InnerText)
                            If Trim(Tam) <> "" Then
                                View_HoaDon_6.Txt_CCCD.Text = Trim(oNode("SHChieu").InnerText)
                                View_HoaDon_6.Lbl_CCCD.Visible = True
                                View_HoaDon_6.Txt_CCCD.Visible = True
                            End If
                        Catch ex As Exception

                        End Try

                        ' With no ID or passport shown, the buyer bank line is widened up to
                        ' XrLine5.
                        If Trim(View_HoaDon_6.Txt_CCCD.Text) = "" Then
                            View_HoaDon_6.TEN_NH_KHACHHANG.WidthF = View_HoaDon_6.XrLine5.LeftF - View_HoaDon_6.TEN_NH_KHACHHANG.LeftF
                        End If

                    Next
                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ. Thông tin người mua." & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try

                '-----HOA DON DIEN TU DIEU CHINH
                Try
                    ' TTHDLQuan describes the invoice this one adjusts or replaces. Any error for
                    ' one node only skips that node's title.
                    oEle = Myxml.DocumentElement("DLHDon")
                    oNodeList = oEle.GetElementsByTagName("TTHDLQuan")
                    For Each oNode As Object In oNodeList

                        Try
                            Tam = Trim(oNode("NLHDCLQuan").InnerText)

                            ' The related invoice's date is turned into dd/MM/yyyy, passed to
                            ' TenNghiQuyet_GiamThue_HKD, and reused in the title text.
                            Tam = Microsoft.VisualBasic.Day(Tam).ToString("00") & "/" & Microsoft.VisualBasic.Month(Tam).ToString("00") & "/" & Microsoft.VisualBasic.Year(Tam).ToString("0000")
                            TenNghiQuyet_GiamThue_HKD(Tam)
                            M_SHD_DieuChinh = ""

                            If Not KhongHien_So_0000 Then
                                ' The related number is padded the same way as this invoice's own
                                ' number.
                                M_SHD_DieuChinh = Val(Trim(oNode("SHDCLQuan").InnerText)).ToString("00000000")
                            Else
                                M_SHD_DieuChinh = Val(Trim(oNode("SHDCLQuan").InnerText))
                            End If


                            ' The text is compared with the number 2, so VB converts it to a
                            ' number first. Text that is not numeric throws into the node's catch
                            ' and leaves the title unset.
                            If Trim(oNode("TCHDon").InnerText) = 2 Then
                                ' Is_DieuChinhHD = 2 later makes a zero 5%, 10% or 8% tax show as
                                ' "0" rather than keeping the designed text.
                                Is_DieuChinhHD = 2 'dieu chinh tang luong
                                View_HoaDon_6.Lbl_Title_ThayTheHD.Text = Me.Convert_XMLData_Text("Điều chỉnh cho hóa đơn: Mẫu số " & Trim(oNode("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(oNode("KHHDCLQuan").InnerText) & ", số hóa đơn " & M_SHD_DieuChinh & ", ngày " & Tam & "")

                            Else
                                Is_DieuChinhHD = 1

                                View_HoaDon_6.Lbl_Title_ThayTheHD.Text = Me.Convert_XMLData_Text("Thay thế cho hóa đơn: Mẫu số " & Trim(oNode("KHMSHDCLQuan").InnerText) & ", ký hiệu " & Trim(oNode("KHHDCLQuan").InnerText) & ", số hóa đơn " & M_SHD_DieuChinh & ", ngày " & Tam & "")
                            End If

                            View_HoaDon_6.Lbl_Title_ThayTheHD.Visible = True

                            ' Both branches set 1 or 2, so every readable TTHDLQuan node shows the
                            ' minutes button and calls Hien_BienBan with 200.
                            If Is_DieuChinhHD >= 1 Then
                                Main_Hoadon.Rib_XemBienBan.Visible = True
                                Main_Hoadon.Hien_BienBan(20 * 10)
                            End If

                        Catch ex As Exception
                        End Try

                    Next

                Catch ex As Exception

                End Try



                'Build Logo
                Dim Thu_Muc_Goc As String = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\"
                ' Logo and watermark files sit under the application folder at
                ' SO_BAOCAO_DIENTU\<seller MST>\HOADON_DIENTU\<form>\<symbol with "/" as "_">\.
                ' The MST, form and symbol all come from the XML.
                LogoPath = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_6.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Logo.png"
                Water_Mark = My.Application.Info.DirectoryPath & "\Rep_Form\SO_BAOCAO_DIENTU\" & View_HoaDon_6.MST_CONGTY.Text & "\HOADON_DIENTU\" & Mau_Full_HD & "\" & Replace(KyHieu_Full_HD, "/", "_") & "\Water_Mark.png"
                ' The result of Nam_Trong_ThuMuc for both paths against Thu_Muc_Goc decides
                ' whether the folder is created and whether either download is tried.
                Dim Duong_Dan_HopLe As Boolean = Nam_Trong_ThuMuc(LogoPath, Thu_Muc_Goc) And Nam_Trong_ThuMuc(Water_Mark, Thu_Muc_Goc)
                Dim Check_Logo_Sign As Boolean = False

                Dim CO_PhiDV As Integer = 0

                If Duong_Dan_HopLe Then Create_Dir(LogoPath)

                ' These form-level online paths and QR bank fields are cleared so that values from
                ' a previous invoice do not carry over when this one lacks them.
                Path_FTP_Online = "" : LogoPath_Online = "" : WATER_MARK_Online = ""
                BankCode = ""
                AccountNumber = ""
                AccountName = ""
                BankName = ""

                'XU LY TAI FILE VE
                Try
                    ' TTKhac directly under DLHDon holds name/value pairs. If it is missing, the
                    ' catch at the end of this block clears the watermark image and both downloads
                    ' are skipped.
                    oEle = Myxml.DocumentElement("DLHDon")("TTKhac")
                    oNodeList = oEle.GetElementsByTagName("TTin")
                    For Each oNode As Object In oNodeList
                        ' Each TTin entry is tested against every known TTruong name, and a name
                        ' that matches none is ignored. A name that appears twice keeps the later
                        ' value. A TTin without TTruong throws out of the loop and skips all
                        ' remaining entries.
                        Tam = Trim(oNode("TTruong").InnerText)

                        If Trim(Tam) = "LOGO" Then
                            LogoPath_Online = Me.Convert_XMLData_Text(Trim(oNode("DLieu").InnerText))
                            If Trim(LogoPath_Online) <> "" Then
                                LogoPath_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(LogoPath_Online)))
                                If InStr(UCase(LogoPath_Online), UCase("Ftp://")) = 0 Then
                                    LogoPath_Online = "Ftp://" & FTP_SERVER_HD & "/" & LogoPath_Online
                                End If
                            End If

                        End If

                        Tam = Trim(oNode("TTruong").InnerText)
                        If Trim(Tam) = "WATER_MARK" Then
                            ' WATER_MARK follows the same decode and prefix steps as LOGO. These
                            ' three path blocks have no Try of their own, so a decode failure
                            ' leaves the loop.
                            WATER_MARK_Online = Me.Convert_XMLData_Text(Trim(oNode("DLieu").InnerText))
                            If Trim(WATER_MARK_Online) <> "" Then
                                WATER_MARK_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(WATER_MARK_Online)))
                                If InStr(UCase(WATER_MARK_Online), UCase("Ftp://")) = 0 Then
                                    WATER_MARK_Online = "Ftp://" & FTP_SERVER_HD & "/" & WATER_MARK_Online
                                End If
                            End If

                        End If

                        Tam = Trim(oNode("TTruong").InnerText)
                        If Trim(Tam) = "PATH" Then
                            ' PATH is decoded and prefixed the same way and kept in
                            ' Path_FTP_Online. Nothing else in this method reads it.
                            Path_FTP_Online = Me.Convert_XMLData_Text(Trim(oNode("DLieu").InnerText))
                            If Trim(Path_FTP_Online) <> "" Then
                                Path_FTP_Online = Trim(System.Text.Encoding.UTF8.GetString(giaimaBase64(Path_FTP_Online)))
                                If InStr(UCase(Path_FTP_Online), UCase("Ftp://")) = 0 Then
                                    Path_FTP_Online = "Ftp://" & FTP_SERVER_HD & "/" & Path_FTP_Online
                                End If
                            End If
                        End If

                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "FONT_KOREA" Then
                                ' A FONT_KOREA value of 1 switches the item-name column to the
                                ' Arial Unicode MS font at size 10.
                                Font_KOREA = Trim(oNode("DLieu").InnerText)
                                If Val(Font_KOREA) = 1 Then
                                    View_HoaDon_6.XrTab_TenHangHoa.Font = New System.Drawing.Font("Arial Unicode MS", 10)
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                        '-------------
                        'MA TRA CUU HDDT
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "MA_TRA_CUU" Then
                                ' The lookup code and its label are shown only when a MA_TRA_CUU
                                ' entry exists.
                                View_HoaDon_6.Txt_Ma_TraCuu.Text = Trim(oNode("DLieu").InnerText)
                                View_HoaDon_6.Lbl_TraCuu.Visible = True
                                View_HoaDon_6.Txt_Ma_TraCuu.Visible = True
                            End If
                        Catch ex As Exception

                        End Try


                        ' MA QR CODE HDDT
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "MA_QRCODE" Then
                                M_CO_MA_QRCODE = True
                            End If
                        Catch ex As Exception

                        End Try

                        'SO_TK_QRCODE
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "TK_QRCODE" Then
                                ' The account number, bank code, bank name and account name for
                                ' the QR code go into form-level fields that were cleared above.
                                AccountNumber = Trim(oNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        'NH_QRCODE
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "NH_QRCODE" Then
                                BankCode = Trim(oNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        'NH_NAME_QRCODE
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "NH_NAME_QRCODE" Then
                                BankName = Trim(oNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try
                        'TEN_TK_QRCODE
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "TEN_TK_QRCODE" Then
                                AccountName = Trim(oNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        'GIAM VAT UU DAI SP BEER
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "GIAM_VAT" Then
                                ' GIAM_VAT only needs to be present: its value is ignored, and " x
                                ' 70%" is appended to the 5% and 10% rate labels in the tax
                                ' section.
                                Giam_Vat_Uudai = " x 70%"
                            End If
                        Catch ex As Exception

                        End Try

                        'SO DONG CO DINH
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "BO_DONGTRANG" Then
                                ' A nonzero BO_DONGTRANG stops blank filler rows from being added
                                ' to the item table.
                                BO_DONGTRANG = Val(Trim(oNode("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        'TIEN TINH CHAT
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "TIEN_TINHCHAT2" Then
                                ' A TIEN_TINHCHAT2 of 1 makes item lines with TChat "2" show a
                                ' zero price or amount instead of a blank.
                                TIEN_TINHCHAT2 = Val(Trim(oNode("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        'GIO KY
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "GIOKY" Then
                                ' A GIOKY of 0 keeps the time in the signing dates, and any other
                                ' value shows the date only.
                                GIOKY = Val(Trim(oNode("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        'PHI DICH VUE
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "PHI_DICHVU" Then
                                ' Either fee entry sets CO_PhiDV, which keeps the service-fee row
                                ' visible. TLPHI_DICHVU is appended with a space, so its place
                                ' relative to PHI_DICHVU in the list matters.
                                CO_PhiDV = 1
                                View_HoaDon_6.Lbl_Title_PhiDVu.Text = Trim(oNode("DLieu").InnerText)
                            End If

                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "TLPHI_DICHVU" Then
                                CO_PhiDV = 1
                                View_HoaDon_6.Lbl_Title_PhiDVu.Text = View_HoaDon_6.Lbl_Title_PhiDVu.Text & " " & Trim(oNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try


                        'GIAM 20% MUC THUE
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "GIAM_NQ15_20" Then
                                ' The reduction note is shown with the DLieu amount and
                                ' Ten_GiamThue20. The total label moves to the left edge and the
                                ' total row grows to 40 to make room. An item whose name equals
                                ' this label's text is later left out of the item table.
                                View_HoaDon_6.Lbl_Tong_Tien_TT.LeftF = 0
                                View_HoaDon_6.Lbl_Giam20_HKD.Text = "Đã giảm " & Trim(oNode("DLieu").InnerText) & " đồng tương ứng 20% mức tỷ lệ % để tính thuế giá trị gia tăng theo Nghị quyết số " & Ten_GiamThue20
                                View_HoaDon_6.Lbl_Giam20_HKD.Visible = True
                                View_HoaDon_6.XrRow_TongCong.HeightF = 40
                            End If
                        Catch ex As Exception

                        End Try

                        'FGIA KGIA va FLUONG
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "FGIA" Then
                                ' FGia, FLuong and FTien are the digit counts after the decimal
                                ' point that FormatNumber uses for price, quantity and money. From
                                ' here on they shape every amount this method formats.
                                FGia = Trim(oNode("DLieu").InnerText)
                            End If

                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "FLUONG" Then
                                FLuong = Trim(oNode("DLieu").InnerText)
                            End If
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "FTIEN" Then
                                FTien = Trim(oNode("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try

                        'dvttien
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "DVTTe" Then
                                ' This replaces the currency text shown on the report, but the
                                ' exchange-rate row has already been decided from DVTTe in the
                                ' header.
                                View_HoaDon_6.Txt_DV_TIENTE.Text = Trim(oNode("DLieu").InnerText)
                            End If

                        Catch ex As Exception

                        End Try

                        'HINH THUC THANH TOAN
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "HTTToan" Then
                                View_HoaDon_6.Txt_HT_THANHTOAN.Text = Trim(oNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try


                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "NBan_STKNHang" Then
                                ' NBan_STKNHang and NMua_STKNHang replace the seller and buyer
                                ' bank lines built from NBan and NMua.
                                View_HoaDon_6.TEN_NH_CONGTY.Text = Trim(oNode("DLieu").InnerText)

                            End If

                        Catch ex As Exception

                        End Try

                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "NMua_STKNHang" Then
                                View_HoaDon_6.TEN_NH_KHACHHANG.Text = Trim(oNode("DLieu").InnerText)
                            End If
                        Catch ex As Exception

                        End Try

                        'DIA CHI KHACH HANG KHI IN CHUYEN DOI
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "NMua_DChi" Then
                                Tam = Me.Convert_XMLData_Text(Trim(oNode("DLieu").InnerText))
                                ' An address of 100 to 104 characters also gets extra right
                                ' padding. Any length replaces the address from NMua.
                                If Len(Tam) >= 100 And Len(Tam) <= 104 Then
                                    View_HoaDon_6.DIACHI_KHACHHANG.Padding = New PaddingInfo(1, 10, 1, 1)
                                End If
                                View_HoaDon_6.DIACHI_KHACHHANG.Text = Tam

                            End If
                        Catch ex As Exception

                        End Try


                        'CHIET_KHAU_3
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "CHIETKHAU_TINHCHAT3" Then
                                ' Val turns text that is not numeric into 0, which counts the same
                                ' as "not set" where Chiet_khau_3 <= 0 is tested.
                                Chiet_khau_3 = Val(Trim(oNode("DLieu").InnerText))
                            End If
                        Catch ex As Exception

                        End Try

                        'SO_TK_NGANHANG_2
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "SOTK_NGANHANG_2" Then
                                ' The second account fills an empty seller bank line or is added
                                ' below it as a second line. An NBan_STKNHang that comes later in
                                ' the list replaces both.
                                If Trim(View_HoaDon_6.TEN_NH_CONGTY.Text) = "" Then
                                    View_HoaDon_6.TEN_NH_CONGTY.Text = Trim(oNode("DLieu").InnerText)
                                Else
                                    View_HoaDon_6.TEN_NH_CONGTY.Multiline = True
                                    View_HoaDon_6.TEN_NH_CONGTY.Text = View_HoaDon_6.TEN_NH_CONGTY.Text & vbCrLf & Trim(oNode("DLieu").InnerText)
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                        '----
                        Try
                            Tam = Trim(oNode("TTruong").InnerText)
                            If Trim(Tam) = "TENNGUOI_MUABAN" Then
                                ' The value "1" renames the two signature captions for seller and
                                ' buyer; any other value leaves them unchanged.
                                If Trim(oNode("DLieu").InnerText) = "1" Then ' NGUOI MUA BAN
                                    View_HoaDon_6.Lbl_Title_NguoiBan.Text = "NGƯỜI BÁN HÀNG" : View_HoaDon_6.Lbl_NguoiMua.Text = "NGƯỜI MUA HÀNG"
                                End If
                            End If
                        Catch ex As Exception

                        End Try



                    Next

                    ' A download is attempted only when the path is valid, no local file exists
                    ' yet, an online path on the configured FTP server was given and an FTP user is set. There are up to five
                    ' attempts, stopping at the first success. A logo already saved locally is
                    ' reused on later runs.
                    If Duong_Dan_HopLe AndAlso Dir(LogoPath) = "" And Trim(LogoPath_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And LogoPath_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then

                        ' The wait cursor is set and DoEvents runs so that the form repaints
                        ' before the blocking FTP calls.
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()
                        Try
                            For Ik As Integer = 1 To 5
                                Check_Logo_Sign = FTP_DowndloadFile(LogoPath, LogoPath_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Check_Logo_Sign = True Then Exit For
                            Next
                            Check_Logo_Sign = False
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default

                    End If

                    ' The logo is hidden first and shown only when an online logo path was given
                    ' and a local file now exists. Without a LOGO entry, any file already saved
                    ' locally is not shown.
                    View_HoaDon_6.Img_Logo.Visible = False
                    Try
                        If Trim(LogoPath_Online) <> "" Then
                            If Dir(LogoPath) <> "" Then
                                View_HoaDon_6.Img_Logo.Image = Image.FromFile(LogoPath)
                                View_HoaDon_6.Img_Logo.Visible = True
                            Else
                                MsgBox("Hóa đơn điện tử không tải được Logo.", MsgBoxStyle.Information, TieuDe_ElroRexPro)
                            End If

                        End If
                    Catch ex As Exception

                    End Try

                    ' The watermark download uses the same rules as the logo download, with up to
                    ' five attempts stopping at the first success.
                    If Duong_Dan_HopLe AndAlso Dir(Water_Mark) = "" And Trim(WATER_MARK_Online) <> "" And Trim(DANGNHAP_FTP_SERVER) <> "" And WATER_MARK_Online.StartsWith("Ftp://" & FTP_SERVER_HD & "/", StringComparison.OrdinalIgnoreCase) Then
                        Me.Cursor = Cursors.WaitCursor
                        Application.DoEvents()
                        Try
                            For Ik As Integer = 1 To 5
                                Check_Logo_Sign = FTP_DowndloadFile(Water_Mark, WATER_MARK_Online, DANGNHAP_FTP_SERVER, MATKHAU_FTP_SERVER, True, 0, False)
                                If Check_Logo_Sign = True Then Exit For
                            Next
                        Catch ex As Exception

                        End Try
                        Me.Cursor = Cursors.Default

                    End If

                    ' A local watermark becomes a zoomed, fully opaque background image, and its
                    ' path is kept in File_Anh_Nen. Without a WATER_MARK entry the background
                    ' image is cleared.
                    If Trim(WATER_MARK_Online) <> "" Then
                        If Dir(Water_Mark) <> "" Then
                            File_Anh_Nen = Water_Mark
                            View_HoaDon_6.Watermark.Image = Image.FromFile(Water_Mark)
                            View_HoaDon_6.Watermark.ImageViewMode = DevExpress.XtraPrinting.Drawing.ImageViewMode.Zoom
                            View_HoaDon_6.Watermark.ImageTransparency = 0
                        Else
                            MsgBox("Hóa đơn điện tử không tải được hoa văn nền.", MsgBoxStyle.Information, TieuDe_ElroRexPro)

                        End If
                    Else
                        View_HoaDon_6.Watermark.Image = Nothing
                    End If
                Catch ex As Exception
                    View_HoaDon_6.Watermark.Image = Nothing
                End Try


                ' All rate flags and counters start at 0 before the LTSuat groups are read.
                P_1 = 0 : P_4 = 0 : P_6 = 0 : P_10 = 0 : P_5 = 0 : CO_TL_CK = 0 : P_3 = 0 : Bo_dong = 0 : Tong_Bo_Dong = 0

                Try
                    oEle = Myxml.DocumentElement("DLHDon")
                    oNodeList = oEle.GetElementsByTagName("LTSuat")
                    For Each oNode As Object In oNodeList
                        ' Each LTSuat entry is matched against every rate check in turn. A missing
                        ' TSuat or TThue throws and ends the loop quietly, leaving the flags
                        ' counted so far.
                        TSuat = Trim(oNode("TSuat").InnerText)
                        If Trim(TSuat) = "KCT" Then
                            Tam = Trim(oNode("TThue").InnerText)
                            Tam = Replace(Tam, ".", ",")
                            ' "0" as exact text keeps the designed content of the cell. Values
                            ' like "0.00" are formatted as 0.
                            If Tam <> "0" Then
                                View_HoaDon_6.Txt_KhongVAT.Text = FormatNumber(CDbl(Tam), FTien)
                            End If
                            P_1 = 1 : Bo_dong = Bo_dong + 1
                        End If

                        TSuat = Trim(oNode("TSuat").InnerText)
                        If Trim(TSuat) = "KKKNT" Then
                            View_HoaDon_6.Lbl_Title_KhongVAT.Text = "Không kê khai, tính nộp thuế GTGT (KKKNT)"
                            Tam = Trim(oNode("TThue").InnerText)
                            Tam = Replace(Tam, ".", ",")
                            If Tam <> "0" Then
                                View_HoaDon_6.Txt_KhongVAT.Text = FormatNumber(CDbl(Tam), FTien)
                            Else
                                ' "\" is the marker that the Bien building below treats as empty.
                                View_HoaDon_6.Txt_KhongVAT.Text = "\"
                            End If

                            P_3 = 1 : Bo_dong = Bo_dong + 1
                        End If

                        TSuat = Trim(oNode("TSuat").InnerText)
                        If Trim(TSuat) = "0%" Then
                            Tam = Trim(oNode("TThue").InnerText)
                            Tam = Replace(Tam, ".", ",")
                            If Tam <> "0" Then
                                View_HoaDon_6.Txt_Tong_VAT0.Text = FormatNumber(CDbl(Tam), FTien)
                            End If
                            P_4 = 1 : Bo_dong = Bo_dong + 1
                        End If

                        TSuat = Trim(oNode("TSuat").InnerText)
                        If Trim(TSuat) = "5%" Then
                            Tam = Trim(oNode("TThue").InnerText)
                            Tam = Replace(Tam, ".", ",")
                            If Tam <> "0" Then
                                View_HoaDon_6.Txt_Tong_VAT5.Text = FormatNumber(CDbl(Tam), FTien)
                            Else
                                ' A zero tax shows as "0" only on adjustment invoices
                                ' (Is_DieuChinhHD = 2); other invoices keep the designed cell
                                ' text.
                                If Is_DieuChinhHD = 2 Then
                                    View_HoaDon_6.Txt_Tong_VAT5.Text = "0"
                                End If
                            End If

                            'GIAM_VAT_BEER
                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_6.Lbl_Tong_VAT5.Text = View_HoaDon_6.Lbl_Tong_VAT5.Text & Giam_Vat_Uudai
                            End If
                            P_6 = 1 : Bo_dong = Bo_dong + 1
                        End If

                        ' TSuat still holds the value read for the 5% check, so these later checks
                        ' need no fresh read.
                        If Trim(TSuat) = "10%" Then
                            Tam = Trim(oNode("TThue").InnerText)
                            Tam = Replace(Tam, ".", ",")
                            If Tam <> "0" Then
                                View_HoaDon_6.Txt_Tong_VAT10.Text = FormatNumber(CDbl(Tam), FTien)
                            Else
                                If Is_DieuChinhHD = 2 Then
                                    View_HoaDon_6.Txt_Tong_VAT10.Text = "0"
                                End If
                            End If

                            'GIAM_VAT_BEER
                            If Trim(Giam_Vat_Uudai) <> "" Then
                                View_HoaDon_6.Lbl_Tong_VAT10.Text = View_HoaDon_6.Lbl_Tong_VAT10.Text & Giam_Vat_Uudai
                            End If

                            P_10 = 1 : Bo_dong = Bo_dong + 1
                        End If
                        'GIAM VAT THUE GT GIA TANG 8%
                        If Trim(TSuat) = "8%" Then
                            Tam = Trim(oNode("TThue").InnerText)
                            Tam = Replace(Tam, ".", ",")
                            If Tam <> "0" Then
                                View_HoaDon_6.Txt_Tong_VAT10.Text = FormatNumber(CDbl(Tam), FTien)
                            Else
                                If Is_DieuChinhHD = 2 Then
                                    View_HoaDon_6.Txt_Tong_VAT10.Text = "0"
                                End If
                            End If
                            View_HoaDon_6.Lbl_Tong_VAT10.Text = "Tiền thuế GTGT 8%"
                            P_10 = 1 : Bo_dong = Bo_dong + 1
                        End If

                        ' Any rate text starting with "KHAC:" fills the other-rate row.
                        If Microsoft.VisualBasic.Left(Trim(TSuat), 5) = "KHAC:" Then
                            Tam = Trim(oNode("TThue").InnerText)
                            Tam = Replace(Tam, ".", ",")
                            If Tam <> "0" Then
                                View_HoaDon_6.Txt_Tong_VATKhac.Text = FormatNumber(CDbl(Tam), FTien)
                            End If
                            P_5 = 1 : Bo_dong = Bo_dong + 1
                        End If


                    Next
                Catch ex As Exception

                End Try


                'TONG TIEN HANG  TONG TT SO
                Try
                    oEle = Myxml.DocumentElement("DLHDon")
                    oNodeList = oEle.GetElementsByTagName("TToan")
                    For Each oNode As Object In oNodeList
                        Try
                            ' TgTCThue is the goods total. Tien_Hang2 stays 0 when it is "0", and
                            ' the designed text stays in that case.
                            Tam = Trim(oNode("TgTCThue").InnerText)
                            Tam = Replace(Tam, ".", ",")

                            If Tam <> "0" Then
                                Tien_Hang2 = CDbl(Tam)
                                View_HoaDon_6.Txt_Tong_TienHang.Text = FormatNumber(CDbl(Tam), FTien)
                            End If

                        Catch ex As Exception

                        End Try


                        'TONG TIEN THUE
                        If Mau_Full_HD = "1" Then
                            Try
                                Tam = Trim(oNode("TgTThue").InnerText)
                                Tam = Replace(Tam, ".", ",")
                                If Tam <> "0" Then
                                    View_HoaDon_6.Txt_Tong_VAT.Text = FormatNumber(CDbl(Tam), FTien)
                                End If
                            Catch ex As Exception

                            End Try

                        End If
                        ' TgTTTBSo and TgTTTBChu have no Try of their own. If either is missing,
                        ' the section stops before the discount and the Chiet_khau_3 step.
                        Tam = Trim(oNode("TgTTTBSo").InnerText)
                        Tam = Replace(Tam, ".", ",")
                        If Tam <> "0" Then
                            View_HoaDon_6.Txt_Tong_Cong_TT.Text = FormatNumber(CDbl(Tam), FTien)
                        Else
                            View_HoaDon_6.Txt_Tong_Cong_TT.Text = "0"
                        End If
                        View_HoaDon_6.ThanhTien_Text.Text = Me.Convert_XMLData_Text(Trim(oNode("TgTTTBChu").InnerText))

                        'CHIET KHAU 1 cot
                        Try

                            ' The TTCKTMai amount is always kept in Tien_CK, but the discount row
                            ' gets the amount only when Chiet_khau_3 is 0 or less.
                            Tam = Trim(oNode("TTCKTMai").InnerText)
                            If Tam <> "0" Then
                                Tam = Replace(Tam, ".", ",")
                                Tien_CK = CDbl(Tam)
                                If Chiet_khau_3 <= 0 Then
                                    View_HoaDon_6.Txt_Tien_GiamGia.Text = FormatNumber(CDbl(Tam), FTien)
                                    CO_TL_CK = 1
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                    Next

                    ' With Chiet_khau_3 = 1 the goods total becomes TgTCThue plus the discount,
                    ' for example 900000 + 100000 = 1,000,000. The discount row stays hidden
                    ' because CO_TL_CK is still 0.
                    If Chiet_khau_3 = 1 Then
                        View_HoaDon_6.Txt_Tong_TienHang.Text = FormatNumber(Tien_Hang2 + Tien_CK, FTien)
                    End If
                Catch ex As Exception

                End Try


                'HIEN THI TIEN THU PHI DV
                Try
                    oEle = Myxml.DocumentElement("DLHDon")
                    oNodeList = oEle.GetElementsByTagName("LPhi")
                    For Each oNode As Object In oNodeList

                        Try
                            ' A fee line is used when its TLPhi text appears in the fee title,
                            ' ignoring case. InStr with an empty search text returns 1, so a blank
                            ' TLPhi also matches. A later match replaces an earlier one.
                            Tam = Trim(oNode("TLPhi").InnerText)
                            If InStr(UCase(View_HoaDon_6.Lbl_Title_PhiDVu.Text), UCase(Tam)) <> 0 Then
                                Tam = Trim(oNode("TPhi").InnerText)
                                Tam = Replace(Tam, ".", ",")
                                If Tam <> "0" Then
                                    View_HoaDon_6.Txt_TienDichvu.Text = FormatNumber(CDbl(Tam), FTien)
                                End If
                            End If
                        Catch ex As Exception

                        End Try

                    Next

                Catch ex As Exception

                End Try


                If Mau_Full_HD = "1" Then
                    ' Form "1" adds the goods total and VAT to Bien, and form "2" adds only the
                    ' grand total. The "\" marker is turned into an empty value.
                    Bien = Bien & "-TIENHANG:" & IIf(View_HoaDon_6.Txt_Tong_TienHang.Text <> "\", View_HoaDon_6.Txt_Tong_TienHang.Text, "")
                    Bien = Bien & "-VAT:" & IIf(View_HoaDon_6.Txt_Tong_VAT.Text <> "\", View_HoaDon_6.Txt_Tong_VAT.Text, "")
                End If

                Bien = Bien & "-THANHTOAN:" & IIf(View_HoaDon_6.Txt_Tong_Cong_TT.Text <> "\", View_HoaDon_6.Txt_Tong_Cong_TT.Text, "")

                '-----------
                If M_CO_MA_QRCODE = False Then
                    ' Without a QR code the seller lines are widened up to XrLine5, taking the
                    ' space the barcode would use.
                    View_HoaDon_6.TEN_CONGTY.WidthF = View_HoaDon_6.XrLine5.LeftF - View_HoaDon_6.TEN_CONGTY.LeftF
                    View_HoaDon_6.DIACHI_CONGTY.WidthF = View_HoaDon_6.XrLine5.LeftF - View_HoaDon_6.DIACHI_CONGTY.LeftF

                    View_HoaDon_6.TEL_CONGTY.WidthF = View_HoaDon_6.XrLine5.LeftF - View_HoaDon_6.TEL_CONGTY.LeftF
                    View_HoaDon_6.TEN_NH_CONGTY.WidthF = View_HoaDon_6.XrLine5.LeftF - View_HoaDon_6.TEN_NH_CONGTY.LeftF

                Else
                    ' The barcode encodes the whole Bien text built so far.
                    View_HoaDon_6.XrBarCode1.Text = Bien

                End If
                View_HoaDon_6.XrBarCode1.Visible = M_CO_MA_QRCODE


                If CO_TL_CK = 0 Then
                    ' Each hidden summary row adds 24 to Tong_Bo_Dong. For example, a form "1"
                    ' invoice with only a 10% group, no discount and no fee hides discount, fee,
                    ' no-VAT, 0%, 5%, other and total-tax, which is 7 × 24 = 168.
                    View_HoaDon_6.XrRow_TienGiamGia.Visible = False
                    Tong_Bo_Dong = Tong_Bo_Dong + 24
                End If
                If CO_PhiDV = 0 Then
                    View_HoaDon_6.XrRow_TienDichVu.Visible = False
                    Tong_Bo_Dong = Tong_Bo_Dong + 24
                End If

                ' For form "2" the goods-total row stays only when a discount is shown.
                If Mau_Full_HD = "2" And CO_TL_CK = 0 Then
                    View_HoaDon_6.XrRow_TienHang.Visible = False
                    Tong_Bo_Dong = Tong_Bo_Dong + 24
                End If

                ' The no-VAT row serves both KCT and KKKNT, so it hides only when neither was
                ' found.
                If P_1 = 0 And P_3 = 0 Then
                    View_HoaDon_6.XrRow_TienKhongVAT.Visible = False
                    Tong_Bo_Dong = Tong_Bo_Dong + 24
                End If
                If P_4 = 0 Then
                    View_HoaDon_6.XrRow_VAT0.Visible = False
                    Tong_Bo_Dong = Tong_Bo_Dong + 24
                End If
                If P_6 = 0 Then
                    View_HoaDon_6.XrRow_VAT5.Visible = False
                    Tong_Bo_Dong = Tong_Bo_Dong + 24
                End If
                If P_10 = 0 Then
                    View_HoaDon_6.XrRow_VAT10.Visible = False
                    Tong_Bo_Dong = Tong_Bo_Dong + 24
                End If

                If P_5 = 0 Then
                    View_HoaDon_6.XrRow_VATKhac.Visible = False
                    Tong_Bo_Dong = Tong_Bo_Dong + 24
                End If

                ' With one rate group or none the total-tax row repeats nothing, so it is hidden.
                If Bo_dong <= 1 Then
                    View_HoaDon_6.XrRow_TongThue.Visible = False
                    Tong_Bo_Dong = Tong_Bo_Dong + 24
                End If

                If Tong_Bo_Dong > 0 Then
                    ' The amount-in-words table is moved directly under the totals table, since
                    ' the hidden rows leave a gap. The footer height is set again in the next
                    ' step.
                    View_HoaDon_6.XrTable_TienBangChu.TopF = View_HoaDon_6.XrTable_TongTien.TopF + View_HoaDon_6.XrTable_TongTien.HeightF
                    View_HoaDon_6.GroupFooter1.HeightF = View_HoaDon_6.XrTable_TongTien.HeightF + View_HoaDon_6.XrTable_TienBangChu.HeightF

                    If Trim(View_HoaDon_6.Lbl_Title_ThayTheHD.Text) <> "" Then
                        View_HoaDon_6.GroupFooter1.HeightF = View_HoaDon_6.XrTable_TongTien.HeightF + View_HoaDon_6.XrTable_TienBangChu.HeightF
                    Else
                        ' When no replace/adjust title is set, the footer shrinks by that label's
                        ' height as well.
                        View_HoaDon_6.GroupFooter1.HeightF = View_HoaDon_6.XrTable_TongTien.HeightF + View_HoaDon_6.XrTable_TienBangChu.HeightF - View_HoaDon_6.Lbl_Title_ThayTheHD.HeightF
                    End If
                End If

                ' The tax-authority text is cleared because the X509 step below puts the signer
                ' name in front of the date written here.
                View_HoaDon_6.Txt_Sign_CQT.Text = ""


                'LAY THoi gian ky


                M_NgayKy_PDF = ""


                ' Signatures are read only when Is_ChuKySo_HopLe is True. The seller and buyer
                ' blocks are hidden first and come back only for a SignatureProperty with a
                ' readable SigningTime.
                If Is_ChuKySo_HopLe = True Then

                    View_HoaDon_6.Txt_Sign.Visible = False
                    View_HoaDon_6.Img_Sign.Visible = False
                    View_HoaDon_6.Txt_Sign_KH.Visible = False
                    View_HoaDon_6.Img_Sign_KH.Visible = False

                    'LAY THONG TIN KY
                    Try
                        oEle = Myxml.DocumentElement("DSCKS")("NBan")
                        oNodeList = oEle.GetElementsByTagName("SignatureProperty")
                        For Each oNode As XmlNode In oNodeList

                            Try
                                Tam = "Ký bởi : " & View_HoaDon_6.TEN_CONGTY.Text & vbCrLf
                                ' The "T" between date and time becomes a space so that Day, Month
                                ' and Year can convert the text. Right(…, 9) then takes "
                                ' hh:mm:ss" with its leading space, so "…T10:15:30" keeps "
                                ' 10:15:30". This holds only when the time ends in seconds.
                                M_NgayKy_PDF = Replace(Trim(oNode("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    M_NgayKy_PDF = Microsoft.VisualBasic.Day(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Month(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Year(M_NgayKy_PDF).ToString("0000") & Microsoft.VisualBasic.Right(M_NgayKy_PDF, 9)
                                Else
                                    M_NgayKy_PDF = Microsoft.VisualBasic.Day(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Month(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Year(M_NgayKy_PDF).ToString("0000")
                                End If

                                Tam = Tam & "Ký ngày : " & M_NgayKy_PDF
                                View_HoaDon_6.Txt_Sign.Text = Tam
                                View_HoaDon_6.Txt_Sign.Visible = True
                                View_HoaDon_6.Img_Sign.Visible = True
                                ' Any seller or buyer signature sets CO_Ky_HD, which later allows
                                ' the sample watermark.
                                CO_Ky_HD = True
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        oEle = Myxml.DocumentElement("DSCKS")("NMua")
                        oNodeList = oEle.GetElementsByTagName("SignatureProperty")
                        For Each oNode As XmlNode In oNodeList
                            Try
                                ' The buyer block uses the company name shown, which may have been
                                ' blanked when it equalled the buyer's personal name.
                                Tam = "Ký bởi : " & View_HoaDon_6.TEN_KHACHHANG.Text & vbCrLf
                                M_NgayKy_PDF = Replace(Trim(oNode("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    M_NgayKy_PDF = Microsoft.VisualBasic.Day(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Month(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Year(M_NgayKy_PDF).ToString("0000") & Microsoft.VisualBasic.Right(M_NgayKy_PDF, 9)
                                Else
                                    M_NgayKy_PDF = Microsoft.VisualBasic.Day(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Month(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Year(M_NgayKy_PDF).ToString("0000")
                                End If
                                Tam = Tam & "Ký ngày : " & M_NgayKy_PDF

                                View_HoaDon_6.Txt_Sign_KH.Text = Tam
                                CO_Ky_HD = True

                                View_HoaDon_6.Txt_Sign_KH.Visible = True
                                View_HoaDon_6.Img_Sign_KH.Visible = True
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        oEle = Myxml.DocumentElement("DSCKS")("CQT")
                        oNodeList = oEle.GetElementsByTagName("SignatureProperty")
                        For Each oNode As XmlNode In oNodeList
                            Try
                                ' The tax-authority signing date is written here but not made
                                ' visible. Visibility is set only by the X509 step, which needs an
                                ' X509Data element.
                                M_NgayKy_PDF = Replace(Trim(oNode("SigningTime").InnerText), "T", " ")
                                If GIOKY = 0 Then
                                    M_NgayKy_PDF = Microsoft.VisualBasic.Day(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Month(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Year(M_NgayKy_PDF).ToString("0000") & Microsoft.VisualBasic.Right(M_NgayKy_PDF, 9)
                                Else
                                    M_NgayKy_PDF = Microsoft.VisualBasic.Day(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Month(M_NgayKy_PDF).ToString("00") & "/" & Microsoft.VisualBasic.Year(M_NgayKy_PDF).ToString("0000")
                                End If
                                View_HoaDon_6.Txt_Sign_CQT.Text = "Ký ngày : " & M_NgayKy_PDF
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try
                    '----------------------------------------------------------


                    '---DEROGATE CA
                    Try
                        oEle = Myxml.DocumentElement("DSCKS")("NBan")
                        oNodeList = oEle.GetElementsByTagName("X509Data")
                        For Each oNode As XmlNode In oNodeList

                            Try
                                ' Each party's certificate text goes into its own label, and the
                                ' last X509Data element found wins.
                                View_HoaDon_6.Lbl_Key_CKSo_CTy.Text = Trim(oNode("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        oEle = Myxml.DocumentElement("DSCKS")("NMua")
                        oNodeList = oEle.GetElementsByTagName("X509Data")
                        For Each oNode As XmlNode In oNodeList

                            Try
                                View_HoaDon_6.Lbl_Key_CKSo_KH.Text = Trim(oNode("X509Certificate").InnerText)
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                    Try
                        oEle = Myxml.DocumentElement("DSCKS")("CQT")
                        oNodeList = oEle.GetElementsByTagName("X509Data")
                        For Each oNode As XmlNode In oNodeList
                            Try
                                ' The CN value is cut from the subject up to the first comma, so
                                ' "CN=ABC, O=X" gives "ABC". It is put in front of the signing
                                ' date and the tax-authority signature block is shown.
                                Tam = UCase(Trim(oNode("X509SubjectName").InnerText))
                                ViTri = InStr(Tam, "CN=") : If ViTri <> 0 Then Tam = Mid(Tam, ViTri + 3)
                                ViTri = InStr(Tam, ",") : If ViTri <> 0 Then Tam = Microsoft.VisualBasic.Left(Tam, ViTri - 1)
                                Tam = "Ký bởi : " & Tam & vbCrLf
                                View_HoaDon_6.Txt_Sign_CQT.Text = Tam & View_HoaDon_6.Txt_Sign_CQT.Text
                                View_HoaDon_6.Lbl_Key_CKSo_CQT.Text = Trim(oNode("X509Certificate").InnerText)

                                View_HoaDon_6.Txt_Sign_CQT.Visible = True
                                View_HoaDon_6.Img_Sign_CQT.Visible = True
                                View_HoaDon_6.Lbl_Title_Sign_CQT.Visible = True
                                View_HoaDon_6.Lbl_Title_CQT.Visible = True
                            Catch ex As Exception

                            End Try

                        Next
                    Catch ex As Exception

                    End Try

                End If

                'CHI TIET HANG HOA
                Dim Tsuat_0 As String = "", ThTien_0 As Double = 0, Thue_0 As Double = 0, Tong_Thue_0 As Double = 0, Thue_suat As String = ""
                ' The inner catch rethrows and this one shows the "HH" message and exits. A line
                ' missing THHDVu, a CDbl on bad text, or the TChat case stops the whole render
                ' before binding.
                Try
                    Try

                        'BAT DAU LAY MAT HANG CHA
                        oNodeList = Myxml.GetElementsByTagName("HHDVu")
                        ' oNodeList now holds every HHDVu in the document. Its count, which
                        ' includes skipped lines, drives the filler rows later.
                        For Each oNode As Object In oNodeList
                            ' A line whose name equals the reduction note's text (trimmed,
                            ' ignoring case) is left out of the table, because the note already
                            ' shows that amount.
                            If Trim(UCase(View_HoaDon_6.Lbl_Giam20_HKD.Text)) = Trim(UCase(Trim(oNode("THHDVu").InnerText))) Then

                            Else

                                'LAY DON GIA VA SO LUONG TAI LIEU HOA DON

                                REP_MH = tb_findHH.NewRow

                                Try
                                    ' STT, code and unit fall back to an empty text when absent,
                                    ' but THHDVu has no Try, so a line without a name ends the
                                    ' render.
                                    REP_MH("STT") = Trim(oNode("STT").InnerText)
                                Catch ex As Exception
                                    REP_MH("STT") = ""

                                End Try

                                Try
                                    REP_MH("COL_MA_VT") = Me.Convert_XMLData_Text(Trim(oNode("MHHDVu").InnerText))
                                Catch ex As Exception
                                    REP_MH("COL_MA_VT") = ""
                                End Try
                                REP_MH("COL_TEN_VT") = Me.Convert_XMLData_Text(Trim(oNode("THHDVu").InnerText))

                                Try
                                    REP_MH("COL_DV_TINH") = Me.Convert_XMLData_Text(Trim(oNode("DVTinh").InnerText))
                                Catch ex As Exception
                                    REP_MH("COL_DV_TINH") = ""

                                End Try

                                'DON GIA VA SO LUONG
                                Try
                                    Tam = Trim(oNode("DGia").InnerText)
                                Catch ex As Exception
                                    Tam = "0"
                                End Try
                                ' AndAlso binds tighter than OrElse. This reads as "price is not
                                ' "0", or (flag is 1 and TChat is "2")", and TChat is read only
                                ' for a "0" price when the flag is 1. Such a line missing TChat
                                ' throws, and the invoice is reported as not valid.
                                If Tam <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(oNode("TChat").InnerText) = "2" Then
                                    Tam = Replace(Tam, ".", ",")
                                    ' The price is formatted with FGia digits. A missing DGia
                                    ' counts as "0" and shows blank unless the TChat rule above
                                    ' applies.
                                    REP_MH("COL_DON_GIA") = FormatNumber(CDbl(Tam), FGia)

                                Else
                                    REP_MH("COL_DON_GIA") = ""
                                End If

                                Try
                                    Tam = Trim(oNode("SLuong").InnerText)
                                Catch ex As Exception
                                    Tam = "0"
                                End Try
                                ' Quantity follows the price rule without the TChat exception: an
                                ' exact "0" or a missing SLuong shows blank.
                                If Tam <> "0" Then
                                    Tam = Replace(Tam, ".", ",")
                                    REP_MH("COL_SO_LUONG") = FormatNumber(CDbl(Tam), FLuong)
                                Else
                                    REP_MH("COL_SO_LUONG") = ""
                                End If


                                ' ThTien_0 is reset for each line so that a blank amount adds no
                                ' tax.
                                ThTien_0 = 0
                                Try
                                    Tam = Trim(oNode("ThTien").InnerText)
                                Catch ex As Exception
                                    Tam = "0"
                                End Try

                                If Tam <> "0" OrElse TIEN_TINHCHAT2 = 1 AndAlso Trim(oNode("TChat").InnerText) = "2" Then
                                    Tam = Replace(Tam, ".", ",")
                                    REP_MH("COL_THANH_TIEN") = FormatNumber(CDbl(Tam), FTien)
                                    ' ThTien_0 takes the amount after FormatNumber rounds it to
                                    ' FTien digits, so the tax below is computed from the rounded
                                    ' amount.
                                    ThTien_0 = FormatNumber(CDbl(Tam), FTien)
                                Else
                                    REP_MH("COL_THANH_TIEN") = ""
                                End If

                                'STCKhau
                                Try
                                    ' The line discount shows blank when it is "0" or missing.
                                    Tam = Trim(oNode("STCKhau").InnerText)
                                    If Tam <> "0" Then
                                        Tam = Replace(Tam, ".", ",")
                                        REP_MH("COL_TIEN_GG") = FormatNumber(CDbl(Tam), FTien)
                                    Else
                                        REP_MH("COL_TIEN_GG") = ""
                                    End If
                                Catch ex As Exception
                                    REP_MH("COL_TIEN_GG") = ""
                                End Try


                                'THUE SUAT VA TIEN THUE
                                Tsuat_0 = ""
                                Thue_0 = 0

                                If Mau_Full_HD = "1" Then
                                    Try
                                        Tsuat_0 = Trim(oNode("TSuat").InnerText)
                                        ' The raw rate text, such as "10%" or "KHAC:3.5%", is
                                        ' shown. The copy used for the math loses "KHAC:" and "%"
                                        ' and gets a comma as decimal separator.
                                        REP_MH("COL_THUE_SUAT") = Tsuat_0

                                        Tsuat_0 = Replace(Tsuat_0, "KHAC:", "")
                                        Tsuat_0 = Replace(Tsuat_0, "%", "")
                                        Tsuat_0 = Replace(Tsuat_0, ".", ",")

                                        If Tsuat_0 = "KCT" Or Tsuat_0 = "KKKNT" Then
                                            REP_MH("COL_TIEN_THUE") = ""
                                        Else
                                            ' Tax is amount × rate / 100, for example 1,000,000 ×
                                            ' 10 / 100 = 100,000. A rate that is not numeric makes
                                            ' CDbl throw; the catch blanks both columns and
                                            ' Thue_suat and Tong_Thue_0 stay unchanged.
                                            Thue_0 = ThTien_0 * CDbl(Tsuat_0) / 100

                                            If Thue_0 <> 0 Then
                                                REP_MH("COL_TIEN_THUE") = FormatNumber(Thue_0, FTien)
                                            Else
                                                REP_MH("COL_TIEN_THUE") = ""
                                            End If
                                        End If

                                        'tong tien thu
                                        Thue_suat = Tsuat_0
                                        Tong_Thue_0 = Tong_Thue_0 + Thue_0
                                    Catch ex As Exception
                                        REP_MH("COL_THUE_SUAT") = ""
                                        REP_MH("COL_TIEN_THUE") = ""
                                    End Try
                                ElseIf Mau_Full_HD = "2" Then
                                    Thue_0 = 0
                                    Try
                                        ' Form "2" lines read their own TTKhac: TILE_GIAMTHUE
                                        ' gives the rate text and THANHTIEN_GIAMTHUE the
                                        ' reduction. The reduction is stored negative, so the last
                                        ' column shows the amount minus it, for example 2,000,000
                                        ' − 20,000 = 1,980,000.
                                        For Each oNodeX As Object In oNode("TTKhac").ChildNodes
                                            Try
                                                Tam = Trim(oNodeX("TTruong").InnerText)
                                                If Tam = "TILE_GIAMTHUE" Then
                                                    Tam = Trim(oNodeX("DLieu").InnerText)
                                                    REP_MH("COL_THUE_SUAT") = Tam
                                                End If

                                                Tam = Trim(oNodeX("TTruong").InnerText)
                                                If Tam = "THANHTIEN_GIAMTHUE" Then
                                                    Tam = Trim(oNodeX("DLieu").InnerText)
                                                    If Tam <> "0" Then
                                                        Tam = Replace(Tam, ".", ",")
                                                        REP_MH("COL_TIEN_THUE") = FormatNumber(CDbl(Tam), FTien)
                                                        Thue_0 = CDbl(Tam) * -1
                                                    Else
                                                        REP_MH("COL_TIEN_THUE") = ""
                                                    End If
                                                End If
                                            Catch ex As Exception

                                            End Try


                                        Next
                                    Catch ex As Exception

                                    End Try

                                End If

                                ' The amount-plus-tax column shows blank when the sum is 0.
                                If ThTien_0 + Thue_0 <> 0 Then
                                    REP_MH("COL_THANHTIEN_VAT") = FormatNumber(ThTien_0 + Thue_0, FTien)
                                Else
                                    REP_MH("COL_THANHTIEN_VAT") = ""
                                End If

                                tb_findHH.Rows.Add(REP_MH)
                            End If
                        Next

                    Catch ex As Exception
                        Throw
                    End Try

                Catch ex As Exception
                    MsgBox("Hóa đơn điện tử không hợp lệ.HH" & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                    Exit Sub
                End Try


                ' This is a fallback when LTSuat gave no group (Bo_dong = 0) but form "1" lines
                ' had a rate. The last line's rate re-shows one row and takes back its 24. The 5%
                ' and 10% rows get Tong_Thue_0 as their amount.
                If Bo_dong = 0 And Thue_suat <> "" And Mau_Full_HD = "1" Then
                    If P_1 = 0 And Thue_suat = "KCT" Then
                        View_HoaDon_6.XrRow_TienKhongVAT.Visible = True
                        Tong_Bo_Dong = Tong_Bo_Dong - 24
                    End If
                    If P_4 = 0 And Thue_suat = "0" Then
                        View_HoaDon_6.XrRow_VAT0.Visible = True
                        Tong_Bo_Dong = Tong_Bo_Dong - 24
                    End If
                    If P_6 = 0 And Thue_suat = "5" Then
                        View_HoaDon_6.XrRow_VAT5.Visible = True
                        View_HoaDon_6.Txt_Tong_VAT5.Text = FormatNumber(Tong_Thue_0, FTien)
                        Tong_Bo_Dong = Tong_Bo_Dong - 24
                        P_6 = 1
                    End If

                    If P_10 = 0 And Thue_suat = "10" Then
                        View_HoaDon_6.XrRow_VAT10.Visible = True
                        View_HoaDon_6.Txt_Tong_VAT10.Text = FormatNumber(Tong_Thue_0, FTien)
                        P_10 = 1
                        Tong_Bo_Dong = Tong_Bo_Dong - 24
                    End If

                    ' If other rows are still hidden, the words table and footer are laid out
                    ' again the same way as above.
                    If Tong_Bo_Dong > 0 Then
                        View_HoaDon_6.XrTable_TienBangChu.TopF = View_HoaDon_6.XrTable_TongTien.TopF + View_HoaDon_6.XrTable_TongTien.HeightF
                        View_HoaDon_6.GroupFooter1.HeightF = View_HoaDon_6.XrTable_TongTien.HeightF + View_HoaDon_6.XrTable_TienBangChu.HeightF
                    End If
                End If


                ' This is the number of rows the item table should reach with blank filler. It is
                ' 10 for form "2", 6 for form "1", 4 with no items, and 4 − Bo_dong when items
                ' exist and there are two or more rate groups. oNodeList here is the HHDVu list and
                ' its count includes any line skipped as the reduction note. For example, form "1"
                ' with 2 items and one rate group adds 6 − 2 = 4 blank rows. A nonzero
                ' BO_DONGTRANG adds none.
                So_Dong_BD = 10
                If Mau_Full_HD = "1" Then
                    So_Dong_BD = 6
                End If
                If oNodeList.Count = 0 Then
                    So_Dong_BD = 4
                End If
                If Bo_dong > 1 And oNodeList.Count > 0 Then
                    So_Dong_BD = 4 - Bo_dong
                End If

                ' Each filler row sets every column, including COL_KHOHANG, to an empty text. No
                ' rows are added when the target is at or below the line count, for example when
                ' Bo_dong is 4 or more.
                If oNodeList.Count < So_Dong_BD And BO_DONGTRANG = 0 Then
                    For i = 1 To So_Dong_BD - oNodeList.Count
                        REP_MH = tb_findHH.NewRow
                        REP_MH("STT") = "" : REP_MH("COL_KHOHANG") = "" : REP_MH("COL_MA_VT") = "" : REP_MH("COL_TEN_VT") = ""
                        REP_MH("COL_DV_TINH") = "" : REP_MH("COL_DON_GIA") = "" : REP_MH("COL_SO_LUONG") = "" : REP_MH("COL_THANH_TIEN") = "" : REP_MH("COL_TIEN_GG") = ""
                        REP_MH("COL_THUE_SUAT") = "" : REP_MH("COL_TIEN_THUE") = "" : REP_MH("COL_THANHTIEN_VAT") = ""


                        tb_findHH.Rows.Add(REP_MH)
                    Next
                End If

            Catch ex As Exception
                MsgBox("Hóa đơn điện tử không hợp lệ.HH1" & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
                Exit Sub
            End Try


            If M_CO_MA_QRCODE = True Then
                ' The QR image is built from 6, the displayed total and the XML path.
                Create_Img_QRCode(6, View_HoaDon_6.Txt_Tong_Cong_TT.Text, File_XML)
            End If

            View_HoaDon_6.ThamSo(File_XML, Pin)
            ' DataMember has to name the bound table, "DM_HANGHOA", for the report's fields to
            ' bind.
            View_HoaDon_6.DataSource = tb_findHH
            View_HoaDon_6.DataMember = "DM_HANGHOA"

            View_HoaDon_6.ShowPreviewMarginLines = True
            ' The header band repeats on every page of a long invoice.
            View_HoaDon_6.GroupHeader2.RepeatEveryPage = True

            'BO DONG TRANG

            View_HoaDon_6.Txt_Tongtrang.Visible = True
            View_HoaDon_6.Lbl_SoTrang.Visible = True

            ' An invoice number that reads as 0 on a signed invoice gets the sample watermark
            ' text.
            If Val(View_HoaDon_6.So_HoaDon.Text) = 0 And CO_Ky_HD = True Then
                View_HoaDon_6.Watermark.Text = "HÓA ĐƠN MẪU"
                View_HoaDon_6.Watermark.TextTransparency = 100
                View_HoaDon_6.Watermark.Font = New System.Drawing.Font("TAHOMA", 36)
            End If

            If Pin = 3 Then
                If Val(View_HoaDon_6.So_HoaDon.Text) = 0 Then
                    ' For Pin 3 with number 0, Loai_HoaDon is added to the watermark text,
                    ' replacing the text set just above.
                    View_HoaDon_6.Watermark.Text = "HÓA ĐƠN MẪU " & Loai_HoaDon
                End If
            ElseIf Pin = 1 Or Pin = 11 Then
                View_HoaDon_6.LBL_LIENHOADON.Text = "(Hóa đơn chuyển đổi từ hóa đơn điện tử)"
                View_HoaDon_6.LBL_LIENHOADON.Visible = True
                ' The date label moves to top 37 so that it sits below the conversion caption.
                View_HoaDon_6.NGAY_HOADON.TopF = 37
                View_HoaDon_6.Lbl_NguoiChuyenDoi.Visible = True : View_HoaDon_6.Lbl_Ky_NguoiChuyenDoi.Visible = True : View_HoaDon_6.Lbl_NgayChuyenDoi.Visible = True

                ' The conversion date is today's date, turned into text and read back through Day,
                ' Month and Year.
                View_HoaDon_6.Lbl_NgayChuyenDoi.Text = "Ngày " & Microsoft.VisualBasic.Day(Now.ToString).ToString("00") & " tháng " & Microsoft.VisualBasic.Month(Now.ToString).ToString("00") & " năm " & Microsoft.VisualBasic.Year(Now.ToString).ToString("0000")
            End If


            ' The print control shows this report's printing system. CreateDocument then builds
            ' the pages from the bound data.
            PrintControl1.PrintingSystem = View_HoaDon_6.PrintingSystem
            View_HoaDon_6.CreateDocument()

            ' Is_Hien_NgatTrang is a one-shot request: it is cleared here, the footer is forced
            ' onto a new page, and the document is built again.
            If Is_Hien_NgatTrang = True Then
                View_HoaDon_6.ClosePreview()
                Is_Hien_NgatTrang = False
                View_HoaDon_6.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
                View_HoaDon_6.CreateDocument()
            End If



            'CHAY DC RA FILE LAY THONG TIN IN
            Tam = Replace(File_XML, ".XML", "")
            ' The PDF path is the XML path with ".XML" and ".ACP" removed and ".PDF" added, so
            ' "INV1.XML" becomes "INV1.PDF".
            Tam = Replace(Tam, ".ACP", "")
            Tam = Tam & ".PDF"
            ' An existing PDF is deleted before export, and any export error is ignored. Pin 1 and
            ' 4 print to TenMayIn, while Pin 3 and 11 neither print nor export here.
            If Pin = 2 Or Pin = 0 Then
                Try
                    If Dir(Tam) <> "" Then Kill(Tam)
                    View_HoaDon_6.ExportToPdf(Tam)

                Catch ex As Exception

                End Try

            ElseIf Pin = 1 Then
                View_HoaDon_6.Print(TenMayIn)
            ElseIf Pin = 4 Then
                View_HoaDon_6.Print(TenMayIn)
            End If

            ' Only the local references are released; the report stays bound to the table it was
            ' given.
            tb_findHH = Nothing
            REP_MH = Nothing

        Catch ex As Exception
            MsgBox("Hóa đơn điện tử không hợp lệ.ALL" & vbCrLf & ex.ToString, MsgBoxStyle.Information, TieuDe_ElroRexPro)
        End Try

    End Sub

End Class
