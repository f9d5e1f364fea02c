Partial Class Report_Hoadon11
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Designer generated code "

  Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
  Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
  Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
  Friend WithEvents DataSet11 As DorbeRix.DataSet_HoaDon
  Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
  Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
  Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
  Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Col_DVTinh1 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Col_DVTinh2 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTab_TenHangHoa As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Row_DVTinh As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Lbl_Ky_NguoiMua As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents Lbl_NguoiMua As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents Lbl_Title_Sign_NguoiBan As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents Lbl_Title_NguoiBan As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
  Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
  Friend WithEvents Txt_Sign As DevExpress.XtraReports.UI.XRLabel
  Public WithEvents Img_Sign As DevExpress.XtraReports.UI.XRPictureBox
  Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Txt_Sign_KH As DevExpress.XtraReports.UI.XRLabel
  Public WithEvents Img_Sign_KH As DevExpress.XtraReports.UI.XRPictureBox
  Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents Txt_Tong_TienHang As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrTable_TienBangChu As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrRow_TienBangChu As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents Lbl_Tien_bangchu1 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents ThanhTien_Text As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrTable_TongTien As DevExpress.XtraReports.UI.XRTable
  Friend WithEvents XrRow_TienHang As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrRow_VAT0 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrRow_VAT5 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents XrRow_VAT10 As DevExpress.XtraReports.UI.XRTableRow
  Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
  Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
  Friend WithEvents Lbl_Title_ThayTheHD As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
  Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
  Friend WithEvents Lbl_SoTrang As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents Txt_Tongtrang As DevExpress.XtraReports.UI.XRPageInfo
  Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents Lbl_Diachi_CTy As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents TEN_CONGTY As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents LBL_LIENHOADON As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents Lbl_TaiKhoan_CTy As DevExpress.XtraReports.UI.XRLabel
#End Region

End Class
