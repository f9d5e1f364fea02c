' Configures a report that stores its input parameters, sends preview clicks on two signature
' boxes to Frm_HoaDon.Hien_ChuKySo with the matching key label's text, and hides page-count labels
' when the document has only one page. The title-label and signature print handlers share the same
' steps: each records a page index, increments LanChay and calls Ngat_TrangKy. Once enough
' handlers have run, Ngat_TrangKy compares the signature page with the title page and calls
' Frm_HoaDon.Hien_NgatTrang when they differ.
Partial Public Class BB_Huy_Hoadon2
    Inherits DevExpress.XtraReports.UI.XtraReport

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
    Private Sub Lbl_SoTrang_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        If e.PageIndex > 0 Then
            TryCast(sender, DevExpress.XtraReports.UI.XRLabel).Text = "Trang : "
        Else

            ' Both label handlers act only on the first page, so a one-page document (Pages.Count
            ' = 1) shows neither label.
            If Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False
            End If
        End If
    End Sub
    Private Sub Txt_Tongtrang_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        ' Pages after the first need no change to this label.
        If e.PageIndex > 0 Then

        Else
            If Pages.Count = 1 Then
                Txt_Tongtrang.Visible = False
            End If
        End If
    End Sub
    Private Sub Lbl_Title_NguoiBan_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        ' Whichever title label printed last sets Trang_nguoiky.
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Txt_Sign_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        Trang_ky = e.PageIndex
        ' Until the signature box has printed, Ngat_TrangKy makes no comparison.
        Da_Co_TrangKy = True
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Da_Co_TrangKy As Boolean = False

    Private Sub Ngat_TrangKy()
        ' Before two of the print handlers have run, at most one of the two page indexes has been
        ' recorded, so no comparison is made. No comparison is made either until the signature
        ' page has been recorded.
        If LanChay < 2 OrElse Not Da_Co_TrangKy Then Exit Sub
        ' For example, a signature at index 1 and a title at index 0 calls Hien_NgatTrang. Every
        ' later print handler repeats this check, so the call can happen more than once.
        If Trang_ky <> Trang_nguoiky Then Frm_HoaDon.Hien_NgatTrang()
    End Sub

End Class
