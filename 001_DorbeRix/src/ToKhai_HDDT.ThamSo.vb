' Adds behaviour to a DevExpress report: taking an XML path and PIN, hiding page-number labels on
' a single-page report, and opening signature details on preview clicks. It also checks whether
' the signature box prints on a different page from the seller title. PrintOnPage handlers record
' page indexes in Trang_nguoiky and Trang_ky and increment LanChay, then call Ngat_TrangKy to
' compare them.
Imports DevExpress.XtraReports.UI


Partial Public Class ToKhai_HDDT
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents XrPictureBox3 As DevExpress.XtraReports.UI.XRPictureBox
    Public WithEvents XrPictureBox4 As DevExpress.XtraReports.UI.XRPictureBox


    ''' <summary>
    ''' Copies the arguments into the report's FileXml and Pin fields.
    ''' </summary>
    Public Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub


    Private Sub Txt_Sign_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Me.Lbl_Key_CKSo_CTy.Text)
    End Sub
    Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage

        ' After the first page, the label text becomes "Trang : ". On the first page the label is
        ' hidden only when the report has one page in total.
        If e.PageIndex > 0 Then
            TryCast(sender, DevExpress.XtraReports.UI.XRLabel).Text = "Trang : "
        Else
            If Me.Pages.Count = 1 Then Me.Lbl_SoTrang.Visible = False

        End If
    End Sub

    Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        If e.PageIndex > 0 Then

        Else
            If Me.Pages.Count = 1 Then Me.Txt_Tongtrang.Visible = False
        End If
    End Sub

    Private Sub Lbl_Title_NguoiBan_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)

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
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub
    Private Sub Ngat_TrangKy()

        ' Nothing is compared until at least two PrintOnPage calls have been counted. After that,
        ' different indexes (e.g. title 0, signature 1) trigger Frm_HoaDon.Hien_NgatTrang.
        If LanChay < 2 Then

        ElseIf Trang_ky = Trang_nguoiky Then

        Else
            Frm_HoaDon.Hien_NgatTrang()
        End If

    End Sub

    Private Sub Txt_Sign_CQT_PreviewClick(sender As Object, e As PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Me.Lbl_Key_CKSo_CQT.Text)
    End Sub
End Class
