' Extends the report class with parameter setup and event handlers for preview and printing.
' Clicking either signature box in preview passes a key label's text to Frm_HoaDon.Hien_ChuKySo.
' Page handlers change the page-number caption on later pages and hide page labels in single-page
' documents. Two title labels record their page index and a run count, then call Ngat_TrangKy.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BarCode
Imports System
Imports System.Math
Imports DevExpress.XtraEditors.Mask

Partial Public Class Report_Hoadon9
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents Img_Sign_CQT As DevExpress.XtraReports.UI.XRPictureBox

    ''' <summary>
    ''' Only copies both arguments into the FileXml and Pin fields.
    ''' </summary>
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

    ''' <summary>
    ''' Pages after the first get a continuation caption. A one-page document hides the label on its
    ''' only page.
    ''' </summary>
    Private Sub Lbl_SoTrang_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
        If e.PageIndex > 0 Then
            TryCast(sender, DevExpress.XtraReports.UI.XRLabel).Text = "Tiep theo trang truoc - Trang : "
        Else
            If Pages.Count = 1 Then
                Lbl_SoTrang.Visible = False

            End If
        End If

    End Sub


    ''' <summary>
    ''' Later pages return early and stay unchanged.
    ''' </summary>
    Private Sub Txt_Tongtrang_PrintOnPage(sender As Object, e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
        If e.PageIndex > 0 Then

            Return
        End If
        If Pages.Count = 1 Then
            Txt_Tongtrang.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Each print increments LanChay by one. For example, printing on page index 2 sets
    ''' Trang_nguoiky to 2 before Ngat_TrangKy runs.
    ''' </summary>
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
End Class
