' Handles the report's print-time and preview events. As the signature control and the
' seller-title label print, each records its page index in a shared field and increments LanChay,
' then calls Ngat_TrangKy. Once both have been counted, Ngat_TrangKy asks
' Frm_HoaDon.Hien_NgatTrang to react if the two landed on different pages. Other handlers hide the
' page-number labels on a one-page document and pass key-label text to the form on preview clicks.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Public Class ToKhai_CTDT
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents Chk_BLTPLPKIn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chk_BLTPLPIn As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Chk_CDLQTCTNUT As DevExpress.XtraReports.UI.XRLabel

    Dim FileXml As String
    Dim Trang_ky As Integer
    Dim Trang_nguoiky As Integer
    Dim Pin As Integer
    ''' <summary>
    ''' Copies its arguments into the FileXml and Pin fields.
    ''' </summary>
    Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
        FileXml = Filexml1
        Pin = Pin1
    End Sub
    Private Sub Txt_Sign_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
    End Sub

    Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        ' Pages after the first get the "Trang : " prefix, while the first page hides the label
        ' only when the document has exactly one page.
        If e.PageIndex > 0 Then
            TryCast(sender, XRLabel).Text = "Trang : "
        Else
            If Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False
            End If
        End If
    End Sub
    Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        ' Uses the same one-page hiding rule as Lbl_SoTrang but never changes the text.
        If e.PageIndex > 0 Then
            Return
        Else
            If Pages.Count = 1 Then
                Txt_Tongtrang.Visible = False
            End If
        End If
    End Sub
    Private Sub Lbl_Title_NguoiBan_PrintOnPage(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
        ' Records the page where this title printed so Ngat_TrangKy can compare it with Trang_ky.
        Trang_nguoiky = e.PageIndex
        LanChay = LanChay + 1
        Ngat_TrangKy()
    End Sub

    Private Sub Lbl_Title_ThayTheHD_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs)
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
        ' With fewer than two counted events, one of the two page fields may not be set yet. For
        ' example, if the signature prints on page 0 and the title on page 1, LanChay becomes 2
        ' and 0 <> 1, so Hien_NgatTrang runs.
        If LanChay < 2 Then
            Return
        End If

        If Trang_ky <> Trang_nguoiky Then
            Frm_HoaDon.Hien_NgatTrang()
        End If
    End Sub
    Private Sub Txt_Sign_CQT_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
        Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
    End Sub

End Class
