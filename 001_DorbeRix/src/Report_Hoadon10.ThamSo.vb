' A partial DevExpress report class that reacts to preview clicks and page printing. Clicking any
' of the three signature fields passes the text of its matching key label to
' Frm_HoaDon.Hien_ChuKySo. The page-number labels are hidden when the report has only one page.
' The title, date and seller-signature print handlers record page indexes in shared fields and
' call Ngat_TrangKy. Ngat_TrangKy calls Frm_HoaDon.Hien_NgatTrang when the signature prints on a
' different page from the title.
Partial Public Class Report_Hoadon10
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents Img_Sign_CQT As DevExpress.XtraReports.UI.XRPictureBox
    ''' <summary>
    ''' Only Txt_Sign_PrintOnPage sets this, so the page check in Ngat_TrangKy stays off until the
    ''' seller's signature has printed.
    ''' </summary>
    Private Da_In_ChuKy As Boolean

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

    Private Sub Lbl_SoTrang_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' Continuation pages get the "continued" prefix. On page 0 the label is hidden only when
        ' the report has a single page.
        If e.PageIndex > 0 Then
            TryCast(sender, DevExpress.XtraReports.UI.XRLabel).Text = "Tiep theo trang truoc - Trang : "
        Else
            If Me.Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False
            End If
        End If
    End Sub

   
    Private Sub Txt_Tongtrang_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        If e.PageIndex > 0 Then
            Exit Sub
        End If
        If Me.Pages.Count = 1 Then
            Txt_Tongtrang.Visible = False
        End If
    End Sub

    Private Sub Lbl_Title_NguoiBan_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        ' The three title and date handlers all overwrite Trang_nguoiky, so the page compared is
        ' the one printed last. For example, a signature on page 1 with a title on page 0 gives 1
        ' ≠ 0, and the warning is shown.
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_NgayChuyenDoi.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Txt_Sign_PrintOnPage(sender As System.Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        Trang_ky = e.PageIndex
        Da_In_ChuKy = True
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Ngat_TrangKy()
        ' Every title or signature print adds one to LanChay, so the first call returns early.
        ' Until two prints have happened, one of the two page fields may still hold its default 0,
        ' and comparing would give a false warning. The seller's signature must also have printed.
        If LanChay < 2 OrElse Not Da_In_ChuKy Then Exit Sub
        If Trang_ky <> Trang_nguoiky Then
            Frm_HoaDon.Hien_NgatTrang()
        End If
    End Sub

    Private Sub Txt_Sign_CQT_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
    End Sub
End Class
