' Holds the values passed in through ThamSo, opens a signature display when a signature box is
' clicked in preview, and hides the page-number labels on a one-page report. It also records the
' pages on which the signer titles and the signature box print. After each of those prints it
' checks whether the signature fell on a different page from its title.
Imports DevExpress.XtraReports.UI
Partial Public Class BB_Huy_Hoadon
    Inherits DevExpress.XtraReports.UI.XtraReport
    ''' <summary>
    ''' Set only when the signature box prints; until then Ngat_TrangKy skips its check, because
    ''' Trang_ky holds no page yet.
    ''' </summary>
    Private Da_GhiTrangKy As Boolean

    ''' <summary>
    ''' Copies the arguments into the report's FileXml and Pin members.
    ''' </summary>
    Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub

    ''' <summary>
    ''' The company box passes the key text in Lbl_Key_CKSo_CTy to Frm_HoaDon.Hien_ChuKySo; the
    ''' customer box below does the same with Lbl_Key_CKSo_KH.
    ''' </summary>
    Private Sub Txt_Sign_PreviewClick(ByVal sender As Object, _
        ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub
    Private Sub Txt_Sign_KH_PreviewClick(ByVal sender As Object, _
    ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
    End Sub

#Region "Ngắt trang ký"
    ''' <summary>
    ''' From the second page on, the label text becomes "Trang : ". On the first page the text is
    ''' left as is, and the label is hidden only when the document has a single page.
    ''' </summary>
    Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        If (e.PageIndex > 0) Then
            TryCast(sender, XRLabel).Text = "Trang : "
        Else
            If Me.Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False

            End If
        End If
    End Sub
    ''' <summary>
    ''' Follows the same rule as the page label: only the first page acts, and it hides the total on
    ''' a one-page document.
    ''' </summary>
    Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        If e.PageIndex > 0 Then Return
        If Me.Pages.Count = 1 Then Txt_Tongtrang.Visible = False

    End Sub

    ''' <summary>
    ''' Each title print overwrites Trang_nguoiky, so the check uses whichever title printed last.
    ''' </summary>
    Private Sub Lbl_Title_NguoiBan_PrintOnPage(ByVal sender As Object, _
         ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(ByVal sender As Object, _
         ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(ByVal sender As Object, _
       ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    ''' <summary>
    ''' Example: a title on page index 0 and the signature on index 1 make LanChay 2 with
    ''' Da_GhiTrangKy set, so the indexes differ and Hien_NgatTrang is called.
    ''' </summary>
    Private Sub Txt_Sign_PrintOnPage(ByVal sender As Object, _
        ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        Trang_ky = e.PageIndex
        Da_GhiTrangKy = True
        LanChay = LanChay + 1
        Ngat_TrangKy()

    End Sub
    ''' <summary>
    ''' Called after each title or signature box prints. It waits until at least two prints, the
    ''' signature box among them, have set both page indexes, then warns if the signature lands on
    ''' a different page from the signer's title. LanChay is never reset, so every later print
    ''' compares again.
    ''' </summary>
    Private Sub Ngat_TrangKy()
        If LanChay < 2 OrElse Not Da_GhiTrangKy Then Exit Sub
        If Trang_ky = Trang_nguoiky Then Exit Sub
        Frm_HoaDon.Hien_NgatTrang()
        Exit Sub
    End Sub
#End Region


End Class
