' Extends a DevExpress report so that preview clicks show signature details, page-number labels
' adapt to the page count, and a split between the title labels and the signature box is reported.
' Each click handler passes the text of a key label to Frm_HoaDon.Hien_ChuKySo. The title
' PrintOnPage handlers record Trang_nguoiky, and the signature handler records Trang_ky and sets
' Da_InChuKy. Each of them increments the shared LanChay counter and then calls Ngat_TrangKy,
' which may call Frm_HoaDon.Hien_NgatTrang.
Partial Public Class Report_Hoadon7
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents Img_Sign_CQT As DevExpress.XtraReports.UI.XRPictureBox

    ''' <summary>
    ''' Set only in Txt_Sign_PrintOnPage, so Ngat_TrangKy compares pages only once Trang_ky holds a
    ''' printed page index.
    ''' </summary>
    Private Da_InChuKy As Boolean = False

    ''' <summary>
    ''' Only copies the arguments into FileXml and Pin; nothing here reads them.
    ''' </summary>
    Public Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub
    Private Sub Txt_Sign_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        'Chu Ky Cty
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub


    Private Sub Txt_Sign_KH_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick
        'Chu Ky Khach
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
    End Sub

    Private Sub Lbl_SoTrang_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' Later pages show a continuation caption; on the first page the label is hidden when the
        ' report has a single page.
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

        Else
            If Pages.Count = 1 Then
                Txt_Tongtrang.Visible = False
            End If
        End If
    End Sub

    Private Sub Lbl_Title_NguoiBan_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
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
        Da_InChuKy = True
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Ngat_TrangKy()
        ' The counter is shared by all the title and signature handlers; the comparison also
        ' waits until the signature box itself has printed.
        If LanChay < 2 OrElse Not Da_InChuKy Then
        Else
            ' Example: a title printed on page index 0 and the signature on index 1 with LanChay
            ' at 2, so Hien_NgatTrang is called. If both are on the same page, nothing happens.
            If Trang_ky <> Trang_nguoiky Then
                Frm_HoaDon.Hien_NgatTrang()

            End If
        End If

    End Sub

    Private Sub Txt_Sign_CQT_PreviewClick(sender As Object, e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
    End Sub

End Class
