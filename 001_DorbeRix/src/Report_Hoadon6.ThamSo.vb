' A DevExpress report that takes an XML file name and an integer through ThamSo, opens
' digital-signature details when a signature box is clicked in preview, and hides the page-count
' labels when the document has a single page. Several PrintOnPage handlers each record a page
' index and bump the shared LanChay counter before calling Ngat_TrangKy. Ngat_TrangKy calls
' Frm_HoaDon.Hien_NgatTrang when the signature box and the last title block print on different
' pages.
Partial Public Class Report_Hoadon6
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public WithEvents Img_Sign_CQT As DevExpress.XtraReports.UI.XRPictureBox
    ''' <summary>
    ''' Set only by the signature box's PrintOnPage handler; until then Ngat_TrangKy returns without
    ''' comparing.
    ''' </summary>
    Private Da_GhiTrangKy As Boolean

   ''' <summary>
   ''' Copies the arguments into the report's FileXml and Pin fields.
   ''' </summary>
   Sub ThamSo(ByVal Filexml1 As String, ByVal Pin1 As Integer)
      FileXml = Filexml1
      Pin = Pin1
   End Sub
   Private Sub Txt_Sign_PreviewClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign.PreviewClick
      ' Sends this label's key text to the form; the Txt_Sign_KH and Txt_Sign_CQT handlers do the
      ' same with their own key labels.
      Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CTy.Text)
   End Sub

   Private Sub Txt_Sign_KH_PreviewClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_KH.PreviewClick
      Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_KH.Text)
   End Sub

   Private Sub Lbl_SoTrang_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_SoTrang.PrintOnPage
      ' Pages after the first get continuation wording; on the first page the label is hidden only
      ' when Pages.Count is 1.
      If e.PageIndex > 0 Then
         TryCast(sender, DevExpress.XtraReports.UI.XRLabel).Text = "Tiep theo trang truoc - Trang : "
      Else
         If Pages.Count = 1 Then
            Lbl_SoTrang.Visible = False
         End If
      End If
   End Sub

   Private Sub Txt_Tongtrang_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Tongtrang.PrintOnPage
      ' Only the first page decides; the total label is hidden when the document has just one
      ' page.
      If e.PageIndex > 0 Then Exit Sub
      If Pages.Count = 1 Then
         Txt_Tongtrang.Visible = False
      End If
   End Sub

   Private Sub Lbl_Title_NguoiBan_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_NguoiBan.PrintOnPage
      ' All three title handlers overwrite Trang_nguoiky, so the comparison uses whichever of them
      ' printed last.
      Trang_nguoiky = e.PageIndex
      LanChay = LanChay + 1
      Ngat_TrangKy()
   End Sub

   Private Sub Lbl_Title_ThayTheHD_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_Title_ThayTheHD.PrintOnPage
      Trang_nguoiky = e.PageIndex
      LanChay = LanChay + 1
      Ngat_TrangKy()
   End Sub

   Private Sub Lbl_NgayChuyenDoi_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Lbl_NgayChuyenDoi.PrintOnPage
      Trang_nguoiky = e.PageIndex
      LanChay = LanChay + 1
      Ngat_TrangKy()
   End Sub

   Private Sub Txt_Sign_PrintOnPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraReports.UI.PrintOnPageEventArgs) Handles Txt_Sign.PrintOnPage
      ' Records the signature's page and enables the check in Ngat_TrangKy.
      Trang_ky = e.PageIndex
      Da_GhiTrangKy = True
      LanChay = LanChay + 1
      Ngat_TrangKy()
   End Sub
   Private Sub Ngat_TrangKy()
      ' LanChay counts every PrintOnPage call that feeds this check and is not reset here, so the
      ' comparison begins at the second call once the signature has printed; before that one of
      ' the two page indexes would still hold its default.
      If LanChay < 2 OrElse Not Da_GhiTrangKy Then Exit Sub
      ' Example: signature at page index 1 and last title at index 0 differ, so the form's handler
      ' is called.
      If Trang_ky <> Trang_nguoiky Then
         Frm_HoaDon.Hien_NgatTrang()
      End If
   End Sub

   Private Sub Txt_Sign_CQT_PreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraReports.UI.PreviewMouseEventArgs) Handles Txt_Sign_CQT.PreviewClick
      Frm_HoaDon.Hien_ChuKySo(Lbl_Key_CKSo_CQT.Text)
   End Sub

End Class
