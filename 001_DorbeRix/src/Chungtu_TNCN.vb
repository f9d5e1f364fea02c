' Lays out a DevExpress tax-withholding report whose labels are filled elsewhere, and tracks which
' pages certain labels land on while the report prints. ThamSo stores an XML path and a number
' before printing. The PrintOnPage handlers record the page index of the signature label
' (Txt_Sign) and of a title label in shared fields, and each bumps a shared call counter. Each
' handler then calls Ngat_TrangKy, which compares the two page indexes once at least two print
' events have occurred. Clicking the signature in preview passes the text of Lbl_Key_CKSo_CTy to
' Frm_HoaDon.Hien_ChuKySo.
Partial Public Class Chungtu_TNCN
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents MST_NT_0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents MST_NT_1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents MST_NT_6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents MST_NT_3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Khong_CuTru As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_CuTru As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_NoiCap_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_NgayCap_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Khoan_ThuNhap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel67 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel66 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TuThang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel64 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_BHiem_BatBuoc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Nam As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel69 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel68 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_ThuNhap_KhauTru As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel72 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel71 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tong_TinhThue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel75 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel74 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Thue_DaKhauTru As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel78 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel77 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel82 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel81 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Ngay_HD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Ma_TraCuu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_TraCuu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Tit_BQ_Footer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Gach_Cheo2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Gach_Cheo1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents Txt_QuocTich As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_ThayTheHD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tien_Conlai As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_19_English As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_19_1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Set only through ThamSo; the code shown here stores FileXml and Pin but never reads them.
    ''' </summary>
    Dim FileXml As String
    ''' <summary>
    ''' Zero-based page index where Txt_Sign last printed, or 0 if it has not printed yet.
    ''' </summary>
    Dim Trang_ky As Integer
    ''' <summary>
    ''' Zero-based page index where the title-label handlers last fired, or 0 if none has fired yet.
    ''' </summary>
    Dim Trang_nguoiky As Integer
    Dim Pin As Integer
    ''' <summary>
    ''' Counts PrintOnPage calls across every handler that increments it. Nothing here resets it, so
    ''' it keeps growing across repeated renders of the same report instance.
    ''' </summary>
    Dim LanChay As Integer = 0

    ''' <summary>
    ''' Call before the report is printed, so the stored values are in place when it renders.
    ''' </summary>
    Public Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub

    ''' <summary>
    ''' Fires only when the preview is clicked, so it has no effect on printed or exported output.
    ''' </summary>
    Private Sub Txt_Sign_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub

    ''' <summary>
    ''' Same as the Lbl_Title_ThayTheHD handler: records the title's page and then re-runs the page
    ''' comparison.
    ''' </summary>
    Private Sub Lbl_Title_NguoiBan_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    ''' <summary>
    ''' The title's page lands in Trang_nguoiky, the field that Ngat_TrangKy compares with the
    ''' signature's page.
    ''' </summary>
    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    ''' <summary>
    ''' Same body as the other title handlers, so whichever of them fires last sets Trang_nguoiky.
    ''' </summary>
    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    ''' <summary>
    ''' Records the page where the signature block prints.
    ''' </summary>
    Private Sub Txt_Sign_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        Trang_ky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    ''' <summary>
    ''' Acts only from the second print event onward, so both pages have a chance to be recorded
    ''' before they are compared.
    ''' </summary>
    Private Sub Ngat_TrangKy()
        If LanChay < 2 Then   'Xử lý in 2 lần và thống kê số lần đã gọi trong biến Lanchay.

        Else
            ' Unset fields stay 0, which affects the result. Example: Txt_Sign fires twice on page
            ' 2 and no title handler fires. LanChay reaches 2, and Trang_ky 2 differs from
            ' Trang_nguoiky 0, so the break is requested. Every later event repeats the check, so
            ' Hien_NgatTrang can be called more than once.
            If Trang_ky <> Trang_nguoiky Then 'Neu trang ky khong phai la trang dau tien trong file se in ngat trang
                Frm_HoaDon.Hien_NgatTrang()
            End If
        End If
    End Sub
End Class
