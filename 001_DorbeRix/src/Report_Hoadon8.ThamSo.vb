' Supplies the print-time and preview-time behaviour of a DevExpress invoice report. ThamSo stores
' the XML file path and PIN that it is given. Clicking a signature box in preview passes the
' matching key label's text to Frm_HoaDon.Hien_ChuKySo. The PrintOnPage handlers share LanChay,
' Trang_ky, Trang_nguoiky and Da_GhiTrangKy: three title labels record one page index, the
' signature box records another, and Ngat_TrangKy calls Frm_HoaDon.Hien_NgatTrang when the two
' pages differ.
Imports DevExpress.XtraReports.UI

Partial Public Class Report_Hoadon8
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents Img_Sign_CQT As DevExpress.XtraReports.UI.XRPictureBox
    ''' <summary>
    ''' Only the signature handler sets this, so Ngat_TrangKy skips the comparison until the
    ''' signature's page is known.
    ''' </summary>
    Private Da_GhiTrangKy As Boolean

    Public Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub

    Private Sub Txt_Sign_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub

    Private Sub Txt_Sign_KH_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick

        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
    End Sub

    Private Sub Lbl_SoTrang_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' Pages after the first get continuation wording, while on the first page the label is
        ' hidden if the document has only one page.
        If e.PageIndex > 0 Then
            TryCast(sender, DevExpress.XtraReports.UI.XRLabel).Text = "Tiep theo trang truoc - Trang : "
        Else
            If Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False

            End If
        End If
    End Sub

    Private Sub Txt_Tongtrang_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        If e.PageIndex > 0 Then Return
        If Pages.Count = 1 Then
            Txt_Tongtrang.Visible = False
        End If
    End Sub


    Private Sub Lbl_Title_NguoiBan_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        ' Each of the three title handlers overwrites Trang_nguoiky, so the one printed last sets
        ' the page that is compared.
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles Lbl_NgayChuyenDoi.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Txt_Sign_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        Trang_ky = e.PageIndex
        Da_GhiTrangKy = True
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Ngat_TrangKy()
        ' The comparison waits until at least two page-recording handlers, the signature's among
        ' them, have run, so one side's page is never checked against an index that has not been
        ' set yet.
        If LanChay < 2 OrElse Not Da_GhiTrangKy Then Return
        ' For example, a signature on page index 1 and a seller title on index 0 gives 1 ≠ 0, so
        ' Hien_NgatTrang is called.
        If Trang_ky <> Trang_nguoiky Then
            Frm_HoaDon.Hien_NgatTrang()
        End If
    End Sub

    Private Sub Txt_Sign_CQT_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick

        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
    End Sub

End Class
