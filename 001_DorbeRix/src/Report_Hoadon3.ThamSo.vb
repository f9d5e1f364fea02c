' Adds runtime behavior to a DevExpress report. It stores two values passed in, sends preview
' clicks on three signature fields to Frm_HoaDon.Hien_ChuKySo with the text of each field's key
' label, and adjusts the page-number labels. Several print handlers record the page index of a
' signer block and of the signature box and increase a shared counter. Each then calls
' Ngat_TrangKy, which compares the two recorded pages.
Imports DevExpress.XtraReports.UI

Partial Public Class Report_Hoadon3
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents Img_Sign_CQT As DevExpress.XtraReports.UI.XRPictureBox
    ''' <summary>
    ''' Set only when the signature box prints, so the page check stays off until Trang_ky holds a
    ''' real page index.
    ''' </summary>
    Private Da_GhiTrangKy As Boolean

    ''' <summary>
    ''' Only copies the two arguments into FileXml and Pin.
    ''' </summary>
    Sub ThamSo(ByVal Filexml1 As String,
               ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub
    Private Sub Txt_Sign_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub

    Private Sub Txt_Sign_KH_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
    End Sub

    Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' Pages after the first get continuation text. On the first page, the label is hidden when
        ' the document has a single page.
        If e.PageIndex > 0 Then
            TryCast(sender, XRLabel).Text = "Tiep theo trang truoc - Trang : "
        Else
            If Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False
            End If
        End If
    End Sub

    Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        ' Only the first page decides visibility, and a one-page document hides the total.
        If e.PageIndex > 0 Then Exit Sub
        If Pages.Count = 1 Then
            Txt_Tongtrang.Visible = False
            Exit Sub
        End If
    End Sub

    Private Sub Lbl_Title_NguoiBan_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        ' This handler and the next two follow the same pattern. Whichever of these blocks prints
        ' last sets the signer page used in the comparison.
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_NgayChuyenDoi.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay += 1
        Ngat_TrangKy()
    End Sub
    Private Sub Txt_Sign_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        ' Suppose the signer block printed on page index 0 and this box on index 1. LanChay is
        ' then at least 2, so Ngat_TrangKy calls Hien_NgatTrang.
        Trang_ky = e.PageIndex
        Da_GhiTrangKy = True
        LanChay += 1
        Ngat_TrangKy()
    End Sub
    ''' <summary>
    ''' Waits until at least two positions, the signature's among them, have been recorded so that it
    ''' does not compare against an unset page. It then warns when the signature and signer block
    ''' sit on different pages.
    ''' </summary>
    Private Sub Ngat_TrangKy()
        If LanChay < 2 OrElse Not Da_GhiTrangKy Then Exit Sub
        If Trang_ky <> Trang_nguoiky Then
            Frm_HoaDon.Hien_NgatTrang()
        End If
    End Sub

    ''' <summary>
    ''' Works like the other signature clicks, using the third key label.
    ''' </summary>
    Private Sub Txt_Sign_CQT_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
    End Sub
End Class
