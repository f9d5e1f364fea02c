' Handles print and preview events of an invoice report. Page-number labels change text after the
' first page and are hidden when the report has only one page. The page indices of the seller
' title and the signature box are recorded as they print, and Ngat_TrangKy calls
' Frm_HoaDon.Hien_NgatTrang when the two land on different pages. Clicking a signature box in
' preview passes the matching key label's text to Frm_HoaDon.Hien_ChuKySo.
Imports DevExpress.XtraReports.UI
Public Class BB_SS04_Hoadon
    Dim FileXml As String
    Dim Trang_ky As Integer
    Dim Trang_nguoiky As Integer
    Dim Trang_nguoiky_Chuyendoi As Integer
    Dim Pin As Integer
    ''' <summary>
    ''' Counts PrintOnPage calls from the tracked controls, so Ngat_TrangKy compares pages only once
    ''' at least two prints have been recorded.
    ''' </summary>
    Dim LanChay As Integer = 0
    Public Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub
#Region "Chu so"

    Private Sub Txt_Sign_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub
    
#End Region

    Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' The first page keeps the designer text, and later pages read as a continuation.
        If e.PageIndex > 0 Then
            TryCast(sender, XRLabel).Text = "Tiep theo trang truoc - Trang : "
        Else
            If Me.Pages.Count = 1 Then
                Me.Lbl_SoTrang.Visible = False
            End If
        End If
    End Sub

    Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        If e.PageIndex > 0 Then
            Exit Sub
        End If
        ' Only the first page reaches this check, so the label disappears only when there is a
        ' single page.
        If Me.Pages.Count = 1 Then
            Me.Txt_Tongtrang.Visible = False
        End If
    End Sub

#Region "Kiem tra trang ki"
    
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
        ' Example: the seller title prints on page 0 (LanChay becomes 1, so the method exits).
        ' Txt_Sign then prints on page 1 (LanChay becomes 2). Because 1 <> 0, Hien_NgatTrang is
        ' called.
        If LanChay < 2 Then Exit Sub
        If Trang_ky <> Trang_nguoiky Then
            Frm_HoaDon.Hien_NgatTrang()
        End If
    End Sub
#End Region
    Private Sub Txt_Sign_Thue_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_Thue.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_Thue.Text)
    End Sub
End Class
