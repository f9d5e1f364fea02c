Public Class BB_DC_Hoadon
    Dim FileXml As String
    Dim Trang_ky As Integer
    Dim Trang_nguoiky As Integer
    Dim Trang_nguoiky_Chuyendoi As Integer
    Dim Pin As Integer
    Dim LanChay As Integer = 0
    Dim Da_GhiTrangKy As Boolean

    Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub
    ''' <summary>
    ''' The key comes from the hidden label in the same signature cell.
    ''' </summary>
    Private Sub Txt_Sign_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub

    Private Sub Txt_Sign_KH_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
    End Sub

    Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        If e.PageIndex > 0 Then
            TryCast(sender, DevExpress.XtraReports.UI.XRLabel).Text = "Trang : "
        Else
            ' On the first page the page-number label shows only for multi-page documents.
            If Me.Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False
            End If
        End If
    End Sub

    Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        If e.PageIndex > 0 Then
            Exit Sub
        Else
            If Me.Pages.Count = 1 Then
                Txt_Tongtrang.Visible = False
            End If
        End If
    End Sub

    Private Sub Lbl_Title_NguoiBan_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Lbl_NgayChuyenDoi_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Txt_Sign_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
        Trang_ky = e.PageIndex
        Da_GhiTrangKy = True
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    ''' <summary>
    ''' Runs after each tracked label prints. Below two events, or before Txt_Sign has printed, one
    ''' page index may still be unset at 0, so nothing is compared. LanChay is never reset, so
    ''' repeated print passes of this instance always compare.
    ''' </summary>
    Private Sub Ngat_TrangKy()
        '----------TĂNG LÊN ĐÚNG Ở BẢN IN CHUYỂN ĐỔI -1 (In nhiều hơn 1 lần, trang vùng ký thay đổi)
        If LanChay < 2 OrElse Not Da_GhiTrangKy Then Exit Sub
        ' Differing page indexes for Txt_Sign and the last title label mean the signing area spans
        ' two pages.
        If Not Trang_ky = Trang_nguoiky Then
            'Báo màn hình Cha ngắt trang tại đây
            Frm_HoaDon.Hien_NgatTrang()
        End If
    End Sub
End Class
