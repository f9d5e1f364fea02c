' Adds behaviour to an invoice report. Clicking a signature box in preview shows that signature's
' details from its key label, and the page-number labels are adjusted per page. The report also
' checks whether the signature box printed on a different page from the seller-title,
' replacement-title or conversion-date label. Each of those labels writes its page index to
' Trang_nguoiky, and the signature box writes Trang_ky. Every such print event increments LanChay
' and calls Ngat_TrangKy, which asks Frm_HoaDon to show a page-break notice when the two indexes
' differ. ThamSo only copies its two arguments into FileXml and Pin.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors

Partial Public Class Report_Hoadon5
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents Img_Sign_CQT As DevExpress.XtraReports.UI.XRPictureBox
    ''' <summary>
    ''' Set once the signature box has printed, telling Ngat_TrangKy that Trang_ky holds a current
    ''' page index.
    ''' </summary>
    Private Da_GhiTrangKy As Boolean

    Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub
    Private Sub Txt_Sign_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        ' Passes the company key label's text; the other two click handlers do the same with their
        ' own key labels.
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub
    Private Sub Txt_Sign_KH_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
    End Sub
    Private Sub Lbl_SoTrang_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' From the second page on, the label gets continuation text. On the first page it is
        ' hidden only when the report has a single page, and otherwise left as designed.
        If (e.PageIndex > 0) Then
            TryCast(sender, XRLabel).Text = "Tiep theo trang truoc - Trang : "
        ElseIf Pages.Count = 1 Then
            Lbl_SoTrang.Visible = False
        End If
    End Sub
    Private Sub Txt_Tongtrang_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        ' Later pages leave the total unchanged; only a one-page report hides it.
        If (e.PageIndex > 0) Then
            Return
        ElseIf Pages.Count = 1 Then
            Txt_Tongtrang.Visible = False
        End If
    End Sub
    Private Sub Lbl_Title_NguoiBan_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        ' Any of the three labels can mark the signer's page; the one that prints last decides
        ' Trang_nguoiky.
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub
    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub
    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_NgayChuyenDoi.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub
    Private Sub Txt_Sign_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        Trang_ky = e.PageIndex
        Da_GhiTrangKy = True
        LanChay += 1
        Ngat_TrangKy()
    End Sub
    Private Sub Ngat_TrangKy()
        ' With fewer than two recorded print events, or before the signature has printed, only one
        ' of the two page indexes is current.
        ' Comparing then could warn falsely, because the other index still holds its prior value.
        If LanChay < 2 OrElse Not Da_GhiTrangKy Then
            Return
        End If

        ' Example: the signature on page index 1 with the seller title on index 0 gives 1 <> 0, so
        ' the page-break notice appears.
        If Trang_ky <> Trang_nguoiky Then
            Frm_HoaDon.Hien_NgatTrang()
        End If
    End Sub
    Private Sub Txt_Sign_CQT_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
    End Sub
End Class
