' Tracks which page the signature label and a title label print on, and reacts when those pages
' differ. Each print-on-page handler saves its page index in a shared field, adds one to a shared
' counter and then calls Ngat_TrangKy. Ngat_TrangKy compares the two saved pages and calls
' Frm_HoaDon.Hien_NgatTrang when they do not match. Clicking the signature label in preview passes
' the key label's text to Frm_HoaDon.Hien_ChuKySo. ThamSo stores a file path and a number that the
' caller supplies.
Imports DevExpress.XtraReports.UI
Partial Public Class Chungtu_TNCN701
    Inherits DevExpress.XtraReports.UI.XtraReport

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
    Friend WithEvents Txt_CCCD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents Txt_ThuNhap_Phai_KhauTru As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tel_KhachHang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TuThien As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_DenThang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_NoiDung_UyQuyenQT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_CQT As XRLabel
    Public WithEvents Img_Sign_CQT As XRPictureBox
    Friend WithEvents Lbl_Title_Sign_CQT As XRLabel
    Friend WithEvents Txt_Sign_CQT As XRLabel
    Friend WithEvents Lbl_Title_CQT As XRLabel
    Dim FileXml As String
    ''' <summary>
    ''' Page index where Txt_Sign last printed; it holds 0 until Txt_Sign_PrintOnPage runs.
    ''' </summary>
    Dim Trang_ky As Integer
    ''' <summary>
    ''' Page index last reported by any title handler; Ngat_TrangKy compares it against Trang_ky.
    ''' </summary>
    Dim Trang_nguoiky As Integer
    Dim Pin As Integer
    ''' <summary>
    ''' Counts print-on-page events from all handlers together; nothing here resets it, so it keeps
    ''' growing if the same instance is rendered again.
    ''' </summary>
    Dim LanChay As Integer = 0

    ''' <summary>
    ''' Copies the caller's XML file path and number into FileXml and Pin; a second call overwrites
    ''' both.
    ''' </summary>
    Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Int32)
        FileXml = Filexml1
        Pin = Pin1
    End Sub

    ' Hàm xử lý cho lời hiển thị các nội dung

    Private Sub Txt_Sign_PreviewClick(ByVal sender As Object, ByVal e As PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        ' Takes the serial from the text the key label shows at click time, so the label must
        ' already hold it when the preview is displayed.
        Dim serial As String = Lbl_Key_CKSo_CTy.Text
        Frm_HoaDon.Hien_ChuKySo(serial)
    End Sub

    ''' <summary>
    ''' Each title handler overwrites Trang_nguoiky, so whichever title handler fires last sets the
    ''' page that is compared with the signature page.
    ''' </summary>
    Private Sub Lbl_Title_NguoiBan_PrintOnPage(ByVal sender As Object, ByVal e As PrintOnPageEventArgs)
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    ''' <summary>
    ''' Runs when Lbl_Title_ThayTheHD is placed on a page; e.PageIndex is the zero-based page it
    ''' lands on.
    ''' </summary>
    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(ByVal sender As Object, ByVal e As PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(ByVal sender As Object, ByVal e As PrintOnPageEventArgs)
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub


    ''' <summary>
    ''' Saves its page in Trang_ky rather than Trang_nguoiky, because it supplies the other side of
    ''' the comparison in Ngat_TrangKy.
    ''' </summary>
    Private Sub Txt_Sign_PrintOnPage(ByVal sender As Object, ByVal e As PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        Trang_ky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    ''' <summary>
    ''' Shared end step of every print handler; it runs after each field update, so the comparison
    ''' always uses the newest pair of page indexes.
    ''' </summary>
    Private Sub Ngat_TrangKy()
        ' If fewer than two events have been counted, one of the page fields may still hold its
        ' default 0, and comparing it could give a false match or a false mismatch.
        If LanChay < 2 Then Exit Sub
        ' Example: Txt_Sign prints on page index 1 and the title label on index 0. The second
        ' event raises LanChay to 2, and since 1 <> 0, Hien_NgatTrang is called. If both print on
        ' index 0, nothing is called. Each later event repeats the check and may call it again.
        If Trang_ky <> Trang_nguoiky Then Frm_HoaDon.Hien_NgatTrang()
    End Sub

End Class
