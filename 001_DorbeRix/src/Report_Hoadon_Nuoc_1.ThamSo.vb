' Stores an XML path for the report, sends the company or customer key label text to
' Frm_HoaDon.Hien_ChuKySo when a signature field is clicked in preview, and adjusts the page
' labels for single-page output.
Imports DevExpress.XtraReports.UI

Partial Public Class Report_Hoadon_Nuoc_1
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub ThamSo(ByVal Filexml1 As String)
        FileXml = Filexml1
    End Sub

    Private Sub Txt_Sign_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        ' Only the preview click triggers this, so printed or exported output is unaffected.
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub
    Private Sub Txt_Sign_KH_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
    End Sub
    Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' Show many pages
        If e.PageIndex > 0 Then
            ' Every page after the first gets this continuation prefix, while on the first page
            ' the label is hidden when the report has exactly one page.
            TryCast(sender, XRLabel).Text = "Tiep theo trang truoc - Trang : "
        Else
            ' show one page
            If Pages.Count = 1 Then Lbl_SoTrang.Visible = False
        End If
    End Sub
    Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        ' Later pages are left alone, so the total stays visible on them.
        If e.PageIndex > 0 Then Exit Sub
        ' Page Y/Y 
        If Pages.Count = 1 Then Txt_Tongtrang.Visible = False
    End Sub


End Class
