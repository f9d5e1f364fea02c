' Adds behaviour to the report: ThamSo stores a file path in FileXml, clicking either signature
' box in preview passes the matching key label's text to Frm_HoaDon.Hien_ChuKySo, and both
' page-number labels are adjusted as each page prints.
Partial Public Class Report_Hoadon_Nuoc_2
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub ThamSo(ByVal Filexml1 As String)
        FileXml = Filexml1

    End Sub

    Private Sub Txt_Sign_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub

    Private Sub Txt_Sign_KH_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
    End Sub

    Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' PageIndex is zero-based, so every page after the first gets continuation text, while on
        ' the first page of a one-page report the label is hidden.
        If e.PageIndex > 0 Then
            TryCast(sender, DevExpress.XtraReports.UI.XRLabel).Text = "Tiep theo trang truoc - Trang : "
        Else
            If Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False
            End If
        End If
    End Sub

    Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        ' Later pages leave the total as it is; only a one-page report hides it.
        If e.PageIndex > 0 Then
            Return
        End If
        If Pages.Count = 1 Then
            Txt_Tongtrang.Visible = False
        End If
    End Sub
End Class
