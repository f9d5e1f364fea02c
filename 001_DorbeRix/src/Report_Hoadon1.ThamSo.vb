' Handles print-time and preview events of an invoice report. Clicking a signature box passes the
' text of its matching key label to Frm_HoaDon.Hien_ChuKySo. Page-count labels are hidden when the
' document has a single page. The title labels, the conversion-date label and the signature box
' each record the page they print on and raise a shared counter, and Ngat_TrangKy compares the
' signature page with the last recorded label page, calling Frm_HoaDon.Hien_NgatTrang when they
' differ.
Imports DevExpress.XtraReports.UI

Partial Public Class Report_Hoadon1
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents Img_Sign_CQT As DevExpress.XtraReports.UI.XRPictureBox
    ''' <summary>
    ''' Set only by Txt_Sign's print handler; until then Ngat_TrangKy returns early whatever the
    ''' counter says.
    ''' </summary>
    Private Da_GhiTrangKy As Boolean

    Public Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub

    Private Sub Txt_Sign_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub
    Private Sub Txt_Sign_KH_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
    End Sub

    Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' Later pages get the continuation caption; on the first page the label is hidden only
        ' when the whole document has exactly one page.
        If e.PageIndex > 0 Then
            TryCast(sender, XRLabel).Text = "Tiep theo trang truoc - Trang : "
        Else
            If Me.Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False
            End If

        End If

    End Sub

    Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        If e.PageIndex > 0 Then
            Exit Sub
        Else
            If Me.Pages.Count = 1 Then
                Txt_Tongtrang.Visible = False
            End If
        End If

    End Sub

    Private Sub Lbl_Title_NguoiBan_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        ' These three handlers write the same page field, so whichever label printed last is the
        ' one compared.
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles Lbl_NgayChuyenDoi.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub

    Private Sub Txt_Sign_PrintOnPage(sender As Object, e As PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        Trang_ky = e.PageIndex
        Da_GhiTrangKy = True
        LanChay += 1
        Ngat_TrangKy()

    End Sub
    Private Sub Ngat_TrangKy()
        ' With fewer than two recorded positions, or no signature page recorded yet, one of the two
        ' pages still holds its default 0 and would give a false match or mismatch.
        If LanChay < 2 OrElse Not Da_GhiTrangKy Then Exit Sub
        ' For example, signature on page index 1 and seller title on index 0 differ, so the form
        ' is told the signature block fell on another page.
        If Trang_ky <> Trang_nguoiky Then
            Frm_HoaDon.Hien_NgatTrang()
        End If
    End Sub
    Private Sub Txt_Sign_CQT_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
    End Sub
End Class
