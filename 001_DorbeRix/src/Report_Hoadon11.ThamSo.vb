' Handles events on an invoice report. Clicks on the signature boxes for the seller, customer and
' CQT show a digital signature looked up by a label's text. Page-number labels are hidden when the
' report has only one page. The signature's page index is checked against the page of the seller
' title, replacement-invoice title or conversion-date label. Each of these PrintOnPage handlers
' records a page index and increments the shared LanChay counter, then calls Ngat_TrangKy, which
' asks Frm_HoaDon to warn when the two indexes differ.
Partial Public Class Report_Hoadon11
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents Img_Sign_CQT As DevExpress.XtraReports.UI.XRPictureBox
    Private Da_GhiTrangKy As Boolean

    ''' <summary>
    ''' Copies both arguments into the report's FileXml and Pin fields.
    ''' </summary>
    Public Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub

    Private Sub Txt_Sign_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub
    Private Sub Txt_Sign_KH_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
    End Sub
    Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' Later pages get a continuation caption. On the first page, the label is hidden only when
        ' the whole report is one page.
        If e.PageIndex > 0 Then
            TryCast(sender, DevExpress.XtraReports.UI.XRLabel).Text = "Tiep theo trang truoc - Trang : "
        Else
            If Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False
            End If
        End If
    End Sub

    Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        ' Later pages need no change. Only a single-page report hides the total-pages box.
        If e.PageIndex > 0 Then
        Else
            If Pages.Count = 1 Then
                Txt_Tongtrang.Visible = False
            End If
        End If
    End Sub
    Private Sub Lbl_Title_NguoiBan_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        ' The three title and date handlers all overwrite Trang_nguoiky, so whichever prints last
        ' decides the page that is compared.
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_NgayChuyenDoi.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Txt_Sign_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        ' Only this handler sets Da_GhiTrangKy, so the page check stays off until the signature
        ' has printed.
        Trang_ky = e.PageIndex
        Da_GhiTrangKy = True
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Ngat_TrangKy()
        ' Fewer than two print events, or none from the signature, means at most one of the two page
        ' indexes has been recorded, so a comparison against the default 0 could give a false
        ' warning. The counter is not reset here, so every later print event compares again.
        If LanChay < 2 OrElse Not Da_GhiTrangKy Then Exit Sub
        ' For example, with the signature on page index 1 and the seller title on index 0 after
        ' two events, the indexes differ and the warning is shown.
        If Trang_ky <> Trang_nguoiky Then
            Frm_HoaDon.Hien_NgatTrang()
        End If
    End Sub

    Private Sub Txt_Sign_CQT_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
    End Sub
End Class
