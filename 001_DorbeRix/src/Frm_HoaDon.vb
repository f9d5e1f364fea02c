' Tham_So loads an XML file, reads the TTin name/value entries under DLHDon (or under DLCTu when
' that pass fails) to set the shared Loai_HoaDon and Loai_PM values, and adjusts captions and
' visibility on Main_Hoadon. It then hands the file path and Pin to exactly one Hien_* routine,
' chosen first by Loai_PM, then by Pin, then by Loai_HoaDon. The report objects and fields below
' are class-level, so every member of this partial class shares them. Tham_So must run for each
' file before anything reads the values it sets.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Xml
Imports System.Security.Cryptography.Xml
Imports iTextSharp
Imports iTextSharp.text
Imports iTextSharp.text.pdf
Imports System.Security.Cryptography.X509Certificates

Partial Public Class Frm_HoaDon
    ''' <summary>
    ''' Each report layout gets one instance, created with the form and reused for every file shown,
    ''' so state left from one file stays on the object until overwritten.
    ''' </summary>
    Dim View_BB_Huy As New BB_Huy_Hoadon
    Dim View_BB_SS As New BB_SS04_Hoadon
    Dim View_BB_Huy2 As New BB_Huy_Hoadon2
    Dim View_BB_DC As New BB_DC_Hoadon
    Dim View_HoaDon_2 As New Report_Hoadon2
    Dim View_HoaDon_1 As New Report_Hoadon1
    Dim View_HoaDon_3 As New Report_Hoadon3
    Dim View_HoaDon_4 As New Report_Hoadon4
    Dim View_HoaDon_5 As New Report_Hoadon5
    Dim View_HoaDon_6 As New Report_Hoadon6
    Dim View_HoaDon_7 As New Report_Hoadon7
    Dim View_HoaDon_8 As New Report_Hoadon8
    Dim View_HoaDon_9 As New Report_Hoadon9
    Dim View_HoaDon_10 As New Report_Hoadon10
    Dim View_HoaDon_11 As New Report_Hoadon11
    Dim View_ToKhai As New ToKhai_HDDT
    Dim View_ToKhai_CTDT As New ToKhai_CTDT
    Dim View_ChungTu_TNCN As New Chungtu_TNCN
    Dim View_ChungTu_TNCN701 As New Chungtu_TNCN701
    Dim View_HoaDon_Nuoc_1 As New Report_Hoadon_Nuoc_1
    Dim View_HoaDon_Nuoc_2 As New Report_Hoadon_Nuoc_2
    Dim Title_Page2 As Integer = 0
    Dim Font_KOREA As String = ""
    Dim BO_DONGTRANG As Integer = 0
    Dim BQ_FOOTER As Integer = 0
    Dim GIOKY As Integer = 0
    Dim TIEN_TINHCHAT2 As Integer = 0
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    Private Sub Frm_HoaDon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Tham_So takes parameters with these same names, which hide these fields inside it, so
    ''' Tham_So never assigns them.
    ''' </summary>
    Dim File_XML As String
    Dim Pin As Integer
    Dim Chuoi_CData As String = ""
    Dim TT_68 As String = ""
    Dim Vitri As Integer = 0
    Dim Vitri2 As Integer = 0
    Dim Ten_Head As String = ""
    Dim FGia As String = "0"
    Dim FLuong As String = "0"
    Dim FTien As String = "0"

    Dim Is_Hien_NgatTrang As Boolean
    Dim Mau_Full_HD As String = ""
    Dim KyHieu_Full_HD As String = ""
    Dim So_HD As String = "0"
    Dim MST_Ban As String = ""
    Dim MST_Mua As String = ""
    Dim Giam_Vat_Uudai As String = ""
    Dim Tigia_VND As Double = 0
    Dim Height_DoCao As Integer = 0
    Dim Ten_GiamThue20 As String = ""
    Dim Is_DieuChinhHD As Integer = 0
    Dim BankName As String = ""
    Dim BankCode As String = ""
    Dim AccountNumber As String = ""
    Dim AccountName As String = ""
    Dim LogoPath As String = ""
    Dim Water_Mark As String = ""
    ''' <summary>
    ''' Sets the type and software values from the file and then routes to the matching display
    ''' routine.
    ''' </summary>
    Public Sub Tham_So(ByVal File_XML As String, ByVal Pin As Integer)
        Dim xml As New System.Xml.XmlDocument
        Dim Loop_Tag As String = ""

        ' Resetting these shared values stops a previous file's type from carrying over when the
        ' new file lacks the entries.
        Loai_PM = ""
        Dim MST_HDon As String = ""
        Dim Is_HDon78 As String = ""
        Dim Xml_Rows As XmlElement
        Dim Xml_ToKhai As String = ""
        Loai_HoaDon = 0
        ' Load sits outside every Try, so a missing or malformed file raises to the caller before
        ' any state beyond the two resets changes.
        xml.Load(File_XML)

        Dim chk As Integer = 0
        ' If DLHDon is absent, Item returns Nothing and the next call throws; the empty Catch
        ' leaves chk at 0. A TTin missing TTruong or DLieu also throws mid-loop, keeping whatever
        ' values were read before it.
        Try
            Xml_Rows = xml.DocumentElement.Item("DLHDon")
            Dim Xml_Tag As XmlNodeList = Xml_Rows.GetElementsByTagName("TTin")
            For Each node In Xml_Tag
                Loop_Tag = Trim(node.Item("TTruong").InnerText)
                If Trim(Loop_Tag) = "LOAI_HOADON78" Then
                    ' Val reads only a leading number: "3" gives 3, while an empty or non-numeric
                    ' value gives 0, which the fallback branch later treats as layout 1.
                    Loai_HoaDon = Val(Trim(node.Item("DLieu").InnerText))
                End If
                If Trim(Loop_Tag) = "LOAI_PM" Then
                    Loai_PM = Trim(node.Item("DLieu").InnerText)
                End If

                ' The flag is only ever turned on here, never off, and only while
                ' KhongHien_So_0000_GOC is False.
                If Trim(Loop_Tag) = "HD_BOSO0" Then
                    If KhongHien_So_0000_GOC = False Then
                        If Val(Trim(node.Item("DLieu").InnerText)) = 1 Then
                            KhongHien_So_0000 = True
                        End If
                    End If
                End If
                ' This runs once per TTin entry, so the caption reflects the flag after the last
                ' entry; a file with no TTin entries leaves the caption unchanged.
                If NgonNgu_VietNam_English <> "VIETNAMESSE" Then
                    Main_Hoadon.Cmd_Xuat_PDF_KhongSoKhong.Caption = Language(1286)
                Else
                    If KhongHien_So_0000 Then
                        Main_Hoadon.Cmd_Xuat_PDF_KhongSoKhong.Caption = "Số hóa đơn hiển thị số 000000"
                    Else
                        Main_Hoadon.Cmd_Xuat_PDF_KhongSoKhong.Caption = "Số hóa đơn không hiển thị số 000000"
                    End If
                End If
            Next
            ' chk = 1 marks a completed DLHDon pass and selects the TTChung read below instead of
            ' the DLCTu pass.
            chk = 1
        Catch ex As Exception

        End Try
        If chk = 0 Then
            Try
                ' Same scan on DLCTu; if this also throws, chk stays 0 and Loai_PM stays empty, so
                ' routing falls through to the Pin and Loai_HoaDon checks.
                Xml_Rows = xml.DocumentElement.Item("DLCTu")
                Dim Xml_Tag As XmlNodeList = Xml_Rows.GetElementsByTagName("TTin")
                For Each node In Xml_Tag
                    Loop_Tag = Trim(node.Item("TTruong").InnerText)
                    If Trim(Loop_Tag) = "LOAI_HOADON78" Then
                        Loai_HoaDon = Val(Trim(node.Item("DLieu").InnerText))
                    End If
                    If Trim(Loop_Tag) = "LOAI_PM" Then
                        Loai_PM = Trim(node.Item("DLieu").InnerText)
                    End If
                Next
                ' Reached only after a full DLCTu scan, so the zero-number export button is hidden
                ' only for those files.
                Main_Hoadon.Cmd_Xuat_PDF_KhongSoKhong.Visibility = DevExpress.XtraBars.BarItemVisibility.Never

                chk = 2
            Catch ex As Exception

            End Try
        Else
            Try
                Xml_Rows = xml.DocumentElement.Item("DLHDon")
                Dim Xml_Tag As XmlNodeList = Xml_Rows.GetElementsByTagName("TTChung")
                ' Only the first TTChung element is read, because of Exit For.
                For Each node In Xml_Tag
                    MST_HDon = Trim(node.Item("MSTTCGP").InnerText)
                    Is_HDon78 = Trim(node.Item("KHMSHDon").InnerText)
                    Exit For
                Next
            Catch ex As Exception

            End Try
        End If

        Xml_Rows = Nothing
        xml = Nothing
        xml = Nothing
        Mau_Full_HD = ""
        KyHieu_Full_HD = ""
        ' Applies only after the DLHDon pass, because otherwise both values stay "" and "" = "1"
        ' is false. Example: MSTTCGP "0100000000" with KHMSHDon "1" forces layout 2 even when
        ' LOAI_HOADON78 said 5.
        If MST_HDon <> "0104908371" And Is_HDon78 = "1" Then
            Loai_HoaDon = 2
        End If
        ' A non-empty Loai_View_PM replaces whatever software type the file declared.
        If Loai_View_PM <> "" Then
            Loai_PM = Loai_View_PM
        End If
        ' Loai_PM is tested before Pin, so a file whose Loai_PM is TNCN is shown as TNCN even when
        ' Pin is 100.
        If Loai_PM = "NUOC" Or Loai_PM = "DIEN" Then
            ' Values of Loai_HoaDon above 2 match neither branch, so nothing is shown for these
            ' types.
            If Loai_HoaDon <= 1 Then
                Call Hien_Hoadon_Nuoc_1(File_XML, Pin)
            ElseIf Loai_HoaDon = 2 Then
                Call Hien_Hoadon_Nuoc_2(File_XML, Pin)
            End If
        ElseIf Loai_PM = "TNCN" Then
            Call Hien_ChungTu_TNCN(File_XML, Pin)
        ElseIf Loai_PM = "TNCN70" Then
            Main_Hoadon.Text = "Chứng từ TNCN điện tử"
            Main_Hoadon.Rib_Dulieu.Text = "Chứng từ TNCN điện tử"
            Main_Hoadon.Button_Open.Caption = "Mở chứng từ TNCN"
            Main_Hoadon.Cmd_Close.Caption = "Đóng chứng từ TNCN"
            Main_Hoadon.Cmd_Xuat_PDF.Caption = "Xuất chứng từ PDF"
            Main_Hoadon.Cmd_View_PDF.Caption = "View chứng từ PDF"
            Main_Hoadon.Cmd_Print_HDDT.Caption = "In chứng từ TNCN"
            Main_Hoadon.Cmd_Xuat_PDF_KhongSoKhong.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Main_Hoadon.Cmd_Xuat_PDF_ChuyenDoi.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Main_Hoadon.Rib_KyDienTu.Visible = False
            ' After the captions are relabelled, a display call is made only when Loai_HoaDon is 1
            ' or lower.
            If Loai_HoaDon <= 1 Then
                Call Hien_ChungTu_TNCN701(File_XML, Pin)
            End If
        ElseIf Loai_PM = "TOKHAI_HD" Then
            Main_Hoadon.Text = "Tờ khai đăng ký/thay đổi hóa đơn"
            Main_Hoadon.Rib_Dulieu.Text = "Tờ khai đăng ký/thay đổi hóa đơn"
            Main_Hoadon.Button_Open.Caption = "Mở tờ khai"
            Main_Hoadon.Cmd_Close.Caption = "Đóng tờ khai"
            Main_Hoadon.Cmd_Xuat_PDF.Caption = "Xuất tờ khai PDF"
            Main_Hoadon.Cmd_View_PDF.Caption = "View tờ khai PDF"
            Main_Hoadon.Cmd_Print_HDDT.Caption = "In tờ khai"
            Main_Hoadon.Cmd_Xuat_PDF_KhongSoKhong.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Main_Hoadon.Cmd_Xuat_PDF_ChuyenDoi.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Main_Hoadon.Rib_KyDienTu.Visible = False
            Call Hien_ToKhai_HD(File_XML, Pin, "")
        ElseIf Loai_PM = "TOKHAI_TNCN" Then
            Main_Hoadon.Text = "Tờ khai đăng ký/thay đổi chứng từ"
            Main_Hoadon.Rib_Dulieu.Text = "Tờ khai đăng ký/thay đổi chứng từ"
            Main_Hoadon.Button_Open.Caption = "Mở tờ khai"
            Main_Hoadon.Cmd_Close.Caption = "Đóng tờ khai"
            Main_Hoadon.Cmd_Xuat_PDF.Caption = "Xuất tờ khai PDF"
            Main_Hoadon.Cmd_View_PDF.Caption = "View tờ khai PDF"
            Main_Hoadon.Cmd_Print_HDDT.Caption = "In tờ khai"
            Main_Hoadon.Cmd_Xuat_PDF_KhongSoKhong.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Main_Hoadon.Cmd_Xuat_PDF_ChuyenDoi.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Main_Hoadon.Rib_KyDienTu.Visible = False


            Call Hien_ToKhai_TNCN(File_XML, Pin, "")
        ElseIf Loai_PM = "DICHVU" Then
            If Loai_HoaDon <= 1 Then
            End If
        ElseIf Pin = 100 Or Pin = 101 Then
            If Loai_HoaDon = 2 Then
                Call Hien_BienBan_Huy2(File_XML, Pin, "")
            Else
                Call Hien_BienBan_Huy(File_XML, Pin, "")
            End If
        ElseIf Pin = 200 Or Pin = 201 Then
            Call Hien_BienBan_DieuChinh(File_XML, Pin, "")
        ElseIf Pin = 300 Or Pin = 301 Then
            Call Hien_BienBan_04SaiSot(File_XML, Pin, "")
        Else
            ' The fallback rewrites 0 or negative values to 1 before the call, so those later read
            ' as layout 1; values above 11 match no branch and no display routine runs.
            If Loai_HoaDon <= 1 Then
                Loai_HoaDon = 1
                Call Hien_Hoadon_1(File_XML, Pin)
            ElseIf Loai_HoaDon = 2 Then
                Call Hien_Hoadon_2(File_XML, Pin)
            ElseIf Loai_HoaDon = 3 Then
                Call Hien_Hoadon_3(File_XML, Pin)
            ElseIf Loai_HoaDon = 4 Then
                Call Hien_Hoadon_4(File_XML, Pin)
            ElseIf Loai_HoaDon = 5 Then
                Call Hien_Hoadon_5(File_XML, Pin)
            ElseIf Loai_HoaDon = 6 Then
                Call Hien_Hoadon_6(File_XML, Pin)
            ElseIf Loai_HoaDon = 7 Then
                Call Hien_Hoadon_7(File_XML, Pin)
            ElseIf Loai_HoaDon = 8 Then
                Call Hien_Hoadon_8(File_XML, Pin)
            ElseIf Loai_HoaDon = 9 Then
                Call Hien_Hoadon_9(File_XML, Pin)
            ElseIf Loai_HoaDon = 10 Then
                Call Hien_Hoadon_10(File_XML, Pin)
            ElseIf Loai_HoaDon = 11 Then
                Call Hien_Hoadon_11(File_XML, Pin)
            End If
        End If
    End Sub

End Class
