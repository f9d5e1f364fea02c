' Lays out page-number labels and watches, while pages print, whether the signature block lands on
' the same page as the labels before it. ThamSo stores the two values the report works from. Three
' label handlers write their page index into Trang_nguoiky, and the Txt_Sign handler writes its
' index into Trang_ky. Each of these handlers also counts a run in LanChay and calls Ngat_TrangKy,
' which calls Frm_HoaDon.Hien_NgatTrang when the two pages differ. Clicking a signature box in
' preview passes the matching key label's text to Frm_HoaDon.Hien_ChuKySo.
Imports DevExpress.XtraPrinting
Imports System.Windows.Forms
Imports DevExpress.XtraPrinting.KeepTogether


Partial Public Class Report_Hoadon4
    Inherits DevExpress.XtraReports.UI.XtraReport
    ''' <summary>
    ''' Set only by the Txt_Sign handler and never cleared here, so Ngat_TrangKy makes no comparison
    ''' until the signature has printed.
    ''' </summary>
    Private Da_GhiTrangKy As Boolean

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
        ' PageIndex is zero-based, so pages after the first get the continuation text, and a
        ' single-page report hides the label on page one.
        If e.PageIndex > 0 Then
            TryCast(sender, DevExpress.XtraReports.UI.XRLabel).Text = "Tiep theo trang truoc - Trang : "
        Else
            If Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False
            End If
        End If
    End Sub

    Private Sub Txt_Tongtrang_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        If e.PageIndex > 0 Then
            Exit Sub
        End If

        ' Hidden only when page one is also the last page.
        If Pages.Count = 1 Then
            Txt_Tongtrang.Visible = False
        End If

    End Sub


    Private Sub Lbl_Title_NguoiBan_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        ' All three label handlers overwrite Trang_nguoiky, so the comparison uses whichever of
        ' them printed most recently.
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub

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
        ' Both page indexes start at 0, so no comparison is made until at least two position
        ' handlers, the signature's among them, have run. Otherwise an index that was never set
        ' could raise a false page-break warning.
        If LanChay < 2 OrElse Not Da_GhiTrangKy Then Exit Sub
        ' If Txt_Sign prints on index 1 and the last label printed on index 0, then 1 <> 0 and the
        ' page-break notice is shown.
        If Trang_ky <> Trang_nguoiky Then
            Frm_HoaDon.Hien_NgatTrang()
        End If
    End Sub

    Private Sub Txt_Sign_CQT_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
    End Sub


End Class
