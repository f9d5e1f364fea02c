Partial Public Class Report_Hoadon9
    Inherits DevExpress.XtraReports.UI.XtraReport
    ''' <summary>
    ''' Set only by Txt_Sign_PrintOnPage; until it is True, Ngat_TrangKy never compares pages,
    ''' whatever LanChay holds.
    ''' </summary>
    Private Da_GhiTrangKy As Boolean


#Region "2. Ngat trang chu ky khong la nguoi ky"

    ''' <summary>
    ''' Same bookkeeping as the title handlers: if this label prints after them, its page becomes
    ''' the one compared.
    ''' </summary>
    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_NgayChuyenDoi.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub

    Private Sub Txt_Sign_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        Trang_ky = e.PageIndex
        Da_GhiTrangKy = True
        LanChay += 1
        Ngat_TrangKy()
    End Sub


    Private Sub Ngat_TrangKy()
        ' Both signature pages must be recorded first; before that, one index still holds its
        ' default zero and could give a false mismatch.
        If LanChay < 2 OrElse Not Da_GhiTrangKy Then Exit Sub
        ' For example, signature on page index 1 and date label on index 0 shows the warning; each
        ' later call that passes the guard while the pages still differ shows it again.
        If Trang_ky <> Trang_nguoiky Then Frm_HoaDon.Hien_NgatTrang()
    End Sub

#End Region


    Private Sub Txt_Sign_CQT_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
    End Sub
End Class
