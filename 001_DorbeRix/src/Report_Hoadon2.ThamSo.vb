Imports DevExpress.XtraReports.UI

Partial Public Class Report_Hoadon2
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents Img_Sign_CQT As DevExpress.XtraReports.UI.XRPictureBox
    Private Da_GhiTrangKy As Boolean

    ''' <summary>
    ''' Stores the XML file path and Pin given by the caller in the report's fields.
    ''' </summary>
    Public Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub
    Private Sub Txt_Sign_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        ' The hidden label holds the seller's signature key. Its text is passed to the form, not
        ' the label itself.
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub

    Private Sub Txt_Sign_KH_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick
        ' Passes the buyer's signature key in the same way.
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
    End Sub

    Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' Pages after the first get the "continued from previous page" text in front of the page
        ' number.
        If e.PageIndex > 0 Then
            Dim Ngay As XRLabel = TryCast(sender, XRLabel)
            Ngay.Text = "Tiep theo trang truoc - Trang : "
        Else
            ' On the first page the label is hidden only when the document has a single page, so a
            ' one-page invoice shows no page number.
            If Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False
            End If

        End If
    End Sub

    Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        ' Later pages leave the total page count as it is.
        If e.PageIndex > 0 Then
            Return
        Else
            ' Hidden together with Lbl_SoTrang on a one-page invoice.
            If Pages.Count = 1 Then
                Txt_Tongtrang.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Records the page of the seller title block, in the same way as
    ''' Lbl_Title_ThayTheHD_PrintOnPage.
    ''' </summary>
    Private Sub Lbl_Title_NguoiBan_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        'Rắc rối khi in chuyển đổi có thể in 2 trang ký hoặc 1 trang ký
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        'Rắc rối khi in chuyển đổi có thể in 2 trang ký hoặc 1 trang ký
        Trang_nguoiky = e.PageIndex
        ' Counts toward the two events Ngat_TrangKy waits for. It does not matter which of the two
        ' handlers runs first.
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_NgayChuyenDoi.PrintOnPage
        'Rắc rối khi in chuyển đổi có thể in 2 trang ký hoặc 1 trang ký
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Txt_Sign_PrintOnPage(ByVal sender As Object, ByVal e As PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        ' Page index of the seller's signature, compared with Trang_nguoiky in Ngat_TrangKy.
        Trang_ky = e.PageIndex
        Da_GhiTrangKy = True
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    ''' <summary>
    ''' Warns through Frm_HoaDon.Hien_NgatTrang when the seller's signature and the signer title
    ''' block print on different pages. Each caller stores its own page index before calling, so the
    ''' comparison always uses the latest values.
    ''' </summary>
    Private Sub Ngat_TrangKy()
        ' A single print event leaves the other page index unset, so no comparison is made until
        ' at least two events, the signature's among them, have run.
        If LanChay < 2 OrElse Not Da_GhiTrangKy Then
            Return
        End If
        ' Once LanChay reaches 2, every later print event compares again, so the warning can be
        ' raised more than once in one render.
        If Trang_ky <> Trang_nguoiky Then
            Frm_HoaDon.Hien_NgatTrang()
        End If
    End Sub

    Private Sub Txt_Sign_CQT_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
        ' Passes the tax authority's signature key in the same way.
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
    End Sub
End Class
