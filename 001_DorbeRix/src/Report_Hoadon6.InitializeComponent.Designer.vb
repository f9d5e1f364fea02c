Partial Class Report_Hoadon6
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTab_TenHangHoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Row_DVTinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Txt_Ma_TraCuu = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_TraCuu = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Tit_BQ_Footer = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_SoTrang = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Tongtrang = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.DataSet11 = New DorbeRix.DataSet_HoaDon()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Col_DVTinh1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Col_DVTinh2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Key_CKSo_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Key_CKSo_KH = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_ThayTheHD = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign_KH = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_Sign_NguoiBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_NguoiBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Ky_NguoiMua = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_NguoiMua = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable_TienBangChu = New DevExpress.XtraReports.UI.XRTable()
        Me.XrRow_TienBangChu = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Tien_bangchu1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ThanhTien_Text = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_ChuKy = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_NguoiChuyenDoi = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Ky_NguoiChuyenDoi = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_NgayChuyenDoi = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_Sign_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Key_CKSo_CQT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Img_Sign_KH = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Img_Sign = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Img_Sign_CQT = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrTable_TongTien = New DevExpress.XtraReports.UI.XRTable()
        Me.XrRow_TienHang = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tong_TienHang = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_TienGiamGia = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Title_GiamGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tien_GiamGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_TienKhongVAT = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Title_KhongVAT = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_KhongVAT = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_VAT0 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tong_VAT0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_VAT5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Tong_VAT5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tong_VAT5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_VAT10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Tong_VAT10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tong_VAT10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_VATKhac = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tong_VATKhac = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_TongThue = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tong_VAT = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_TienDichVu = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Title_PhiDVu = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_TienDichvu = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_TongCong = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Tong_Tien_TT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Giam20_HKD = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tong_Cong_TT = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Pic_QRCode = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Lbl_CCCD = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_CCCD = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_MDVQHNSach = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_MDVQHNSach = New DevExpress.XtraReports.UI.XRLabel()
        Me.Mau_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Ma_Hoadon = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_TyGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_TyGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBarCode1 = New DevExpress.XtraReports.UI.XRBarCode()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Diachi_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.LBL_LIENHOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_TaiKhoan_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_NH_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEL_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.DIACHI_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.NGAY_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.Txt_HT_THANHTOAN = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_NH_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.KyHieu_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEL_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_NGUOIMUA = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DIACHI_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_DV_TIENTE = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_DV_TIENTE = New DevExpress.XtraReports.UI.XRLabel()
        Me.Gach_Cheo1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Gach_Cheo2 = New DevExpress.XtraReports.UI.XRLine()
        Me.Img_Logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable_TienBangChu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable_TongTien, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Detail.HeightF = 26.50001!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.ForeColor = System.Drawing.Color.Black
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(757.9997!, 26.5!)
        Me.XrTable2.StylePriority.UseBorderDashStyle = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseForeColor = False
        Me.XrTable2.StylePriority.UsePadding = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTab_TenHangHoa, Me.Row_DVTinh, Me.XrTableCell28, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell42, Me.XrTableCell21, Me.XrTableCell24})
        Me.XrTableRow4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.StylePriority.UseFont = False
        Me.XrTableRow4.Weight = 0.46153823710653075R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTableCell19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.STT")})
        Me.XrTableCell19.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 1, 2, 2, 100.0!)
        Me.XrTableCell19.StylePriority.UseBorderDashStyle = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UsePadding = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell19.Weight = 0.17170303281253302R
        '
        'XrTab_TenHangHoa
        '
        Me.XrTab_TenHangHoa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_TEN_VT")})
        Me.XrTab_TenHangHoa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTab_TenHangHoa.Multiline = True
        Me.XrTab_TenHangHoa.Name = "XrTab_TenHangHoa"
        Me.XrTab_TenHangHoa.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 4, 2, 2, 100.0!)
        Me.XrTab_TenHangHoa.StylePriority.UseFont = False
        Me.XrTab_TenHangHoa.StylePriority.UsePadding = False
        Me.XrTab_TenHangHoa.Text = "B"
        Me.XrTab_TenHangHoa.Weight = 1.2220650957615684R
        '
        'Row_DVTinh
        '
        Me.Row_DVTinh.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_DV_TINH")})
        Me.Row_DVTinh.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row_DVTinh.Multiline = True
        Me.Row_DVTinh.Name = "Row_DVTinh"
        Me.Row_DVTinh.StylePriority.UseFont = False
        Me.Row_DVTinh.StylePriority.UseTextAlignment = False
        Me.Row_DVTinh.Text = "C"
        Me.Row_DVTinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Row_DVTinh.Weight = 0.22725401625703756R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_THUE_SUAT")})
        Me.XrTableCell28.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseFont = False
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.Text = "XrTableCell28"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell28.Weight = 0.22725432449001814R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_SO_LUONG", "{0:n0}")})
        Me.XrTableCell22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 3, 1, 1, 100.0!)
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UsePadding = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n0}"
        Me.XrTableCell22.Summary = XrSummary1
        Me.XrTableCell22.Text = "XrTableCell22"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell22.Weight = 0.3535062583698123R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_DON_GIA", "{0:n0}")})
        Me.XrTableCell23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 3, 1, 1, 100.0!)
        Me.XrTableCell23.StylePriority.UseFont = False
        Me.XrTableCell23.StylePriority.UsePadding = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "2"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell23.Weight = 0.4040071514035896R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_THANH_TIEN", "{0:n1}")})
        Me.XrTableCell42.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.StylePriority.UseFont = False
        Me.XrTableCell42.StylePriority.UseTextAlignment = False
        Me.XrTableCell42.Text = "XrTableCell42"
        Me.XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell42.Weight = 0.4292575718371745R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_TIEN_THUE", "{0:n1}")})
        Me.XrTableCell21.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "XrTableCell21"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell21.Weight = 0.31819014530338313R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_THANHTIEN_VAT", "{0:n1}")})
        Me.XrTableCell24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseFont = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "XrTableCell24"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell24.Weight = 0.4747284413944095R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 34.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Ma_TraCuu, Me.Lbl_TraCuu, Me.Lbl_Tit_BQ_Footer, Me.Lbl_SoTrang, Me.Txt_Tongtrang})
        Me.BottomMargin.HeightF = 65.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.StylePriority.UseBorders = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Txt_Ma_TraCuu
        '
        Me.Txt_Ma_TraCuu.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ma_TraCuu.ForeColor = System.Drawing.Color.Black
        Me.Txt_Ma_TraCuu.LocationFloat = New DevExpress.Utils.PointFloat(288.9204!, 11.99998!)
        Me.Txt_Ma_TraCuu.Multiline = True
        Me.Txt_Ma_TraCuu.Name = "Txt_Ma_TraCuu"
        Me.Txt_Ma_TraCuu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Ma_TraCuu.SizeF = New System.Drawing.SizeF(133.6667!, 12.99998!)
        Me.Txt_Ma_TraCuu.StylePriority.UseFont = False
        Me.Txt_Ma_TraCuu.StylePriority.UseForeColor = False
        Me.Txt_Ma_TraCuu.StylePriority.UseTextAlignment = False
        Me.Txt_Ma_TraCuu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Ma_TraCuu.Visible = False
        '
        'Lbl_TraCuu
        '
        Me.Lbl_TraCuu.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TraCuu.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TraCuu.LocationFloat = New DevExpress.Utils.PointFloat(3.254028!, 11.99998!)
        Me.Lbl_TraCuu.Multiline = True
        Me.Lbl_TraCuu.Name = "Lbl_TraCuu"
        Me.Lbl_TraCuu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_TraCuu.SizeF = New System.Drawing.SizeF(288.3185!, 12.99998!)
        Me.Lbl_TraCuu.StylePriority.UseFont = False
        Me.Lbl_TraCuu.StylePriority.UseForeColor = False
        Me.Lbl_TraCuu.StylePriority.UseTextAlignment = False
        Me.Lbl_TraCuu.Text = "- Tra cứu hóa đơn tại Https://hoadondientu.example - mã tra cứu: "
        Me.Lbl_TraCuu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_TraCuu.Visible = False
        '
        'Lbl_Tit_BQ_Footer
        '
        Me.Lbl_Tit_BQ_Footer.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tit_BQ_Footer.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tit_BQ_Footer.LocationFloat = New DevExpress.Utils.PointFloat(3.254028!, 0.9999599!)
        Me.Lbl_Tit_BQ_Footer.Multiline = True
        Me.Lbl_Tit_BQ_Footer.Name = "Lbl_Tit_BQ_Footer"
        Me.Lbl_Tit_BQ_Footer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tit_BQ_Footer.SizeF = New System.Drawing.SizeF(752.492!, 12.99998!)
        Me.Lbl_Tit_BQ_Footer.StylePriority.UseFont = False
        Me.Lbl_Tit_BQ_Footer.StylePriority.UseForeColor = False
        Me.Lbl_Tit_BQ_Footer.Text = "- Giải pháp Hóa đơn điện tử Công ty Cổ phần Phát triển Công nghệ ELROREX - MST : 010" & _
            "0000001 - Hotline : 0900 00 00 00 - https://einvoice.example"
        '
        'Lbl_SoTrang
        '
        Me.Lbl_SoTrang.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SoTrang.ForeColor = System.Drawing.Color.Black
        Me.Lbl_SoTrang.LocationFloat = New DevExpress.Utils.PointFloat(434.0454!, 11.99998!)
        Me.Lbl_SoTrang.Name = "Lbl_SoTrang"
        Me.Lbl_SoTrang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_SoTrang.SizeF = New System.Drawing.SizeF(281.0144!, 15.00002!)
        Me.Lbl_SoTrang.StylePriority.UseFont = False
        Me.Lbl_SoTrang.StylePriority.UseForeColor = False
        Me.Lbl_SoTrang.StylePriority.UseTextAlignment = False
        Me.Lbl_SoTrang.Text = "Trang :"
        Me.Lbl_SoTrang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Lbl_SoTrang.Visible = False
        '
        'Txt_Tongtrang
        '
        Me.Txt_Tongtrang.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tongtrang.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tongtrang.LocationFloat = New DevExpress.Utils.PointFloat(715.0599!, 11.99998!)
        Me.Txt_Tongtrang.Name = "Txt_Tongtrang"
        Me.Txt_Tongtrang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tongtrang.SizeF = New System.Drawing.SizeF(38.94006!, 15.00003!)
        Me.Txt_Tongtrang.StylePriority.UseFont = False
        Me.Txt_Tongtrang.StylePriority.UseForeColor = False
        Me.Txt_Tongtrang.Visible = False
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet_Hoadon"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHeader
        '
        Me.ReportHeader.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ReportHeader.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ReportHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportHeader.HeightF = 0.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.StylePriority.UseBorderDashStyle = False
        Me.ReportHeader.StylePriority.UseBorders = False
        Me.ReportHeader.StylePriority.UseFont = False
        '
        'XrLine5
        '
        Me.XrLine5.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLine5.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(756.9167!, 3.999996!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(2.083313!, 360.4583!)
        '
        'XrLine4
        '
        Me.XrLine4.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLine4.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.374802!, 3.999996!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(2.083333!, 360.4583!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1.374803!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(757.6252!, 6.000002!)
        '
        'PageHeader
        '
        Me.PageHeader.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PageHeader.HeightF = 0.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.StylePriority.UseBorders = False
        Me.PageHeader.StylePriority.UseTextAlignment = False
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable1
        '
        Me.XrTable1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.ForeColor = System.Drawing.Color.Black
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(756.9999!, 80.0!)
        Me.XrTable1.StylePriority.UseBorderDashStyle = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseForeColor = False
        Me.XrTable1.StylePriority.UsePadding = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.Col_DVTinh1, Me.XrTableCell25, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell34, Me.XrTableCell3, Me.XrTableCell18})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseTextAlignment = False
        Me.XrTableRow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow1.Weight = 1.5685315512828297R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell1.Weight = 0.16365487046045626R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.Text = "Tên hàng hóa, dịch vụ"
        Me.XrTableCell2.Weight = 1.1647841263404453R
        '
        'Col_DVTinh1
        '
        Me.Col_DVTinh1.Multiline = True
        Me.Col_DVTinh1.Name = "Col_DVTinh1"
        Me.Col_DVTinh1.Text = "Đơn" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vị" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " tính"
        Me.Col_DVTinh1.Weight = 0.21660203170530068R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell25.Multiline = True
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseFont = False
        Me.XrTableCell25.Text = "Tỷ lệ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "% thuế"
        Me.XrTableCell25.Weight = 0.2166020317053007R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Số lượng"
        Me.XrTableCell4.Weight = 0.336936499252318R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Đơn giá"
        Me.XrTableCell5.Weight = 0.38507027568270136R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Text = "Thành tiền"
        Me.XrTableCell34.Weight = 0.4091371620656194R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Multiline = True
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Giảm 20% tỷ lệ thuế"
        Me.XrTableCell3.Weight = 0.3032763311265525R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Multiline = True
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Text = "Thành tiền sau giảm"
        Me.XrTableCell18.Weight = 0.44766358343489837R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8, Me.Col_DVTinh2, Me.XrTableCell26, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell36, Me.XrTableCell9, Me.XrTableCell20})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseTextAlignment = False
        Me.XrTableRow2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow2.Weight = 0.5228437941960314R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "A"
        Me.XrTableCell7.Weight = 0.1679707841752367R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "B"
        Me.XrTableCell8.Weight = 1.1955017750970154R
        '
        'Col_DVTinh2
        '
        Me.Col_DVTinh2.Name = "Col_DVTinh2"
        Me.Col_DVTinh2.Text = "C"
        Me.Col_DVTinh2.Weight = 0.22231426600999338R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Text = "1"
        Me.XrTableCell26.Weight = 0.22231426600999343R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.Text = "2"
        Me.XrTableCell10.Weight = 0.3458221814437141R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "3"
        Me.XrTableCell11.Weight = 0.39522535364079847R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "4=2x3"
        Me.XrTableCell36.Weight = 0.4199269647664509R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "5"
        Me.XrTableCell9.Weight = 0.31127405555844034R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "6=4-5"
        Me.XrTableCell20.Weight = 0.45946977253496857R
        '
        'Lbl_Key_CKSo_CTy
        '
        Me.Lbl_Key_CKSo_CTy.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CTy.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Lbl_Key_CKSo_CTy.BorderWidth = 0
        Me.Lbl_Key_CKSo_CTy.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_CTy.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CTy.LocationFloat = New DevExpress.Utils.PointFloat(512.7234!, 104.1717!)
        Me.Lbl_Key_CKSo_CTy.Multiline = True
        Me.Lbl_Key_CKSo_CTy.Name = "Lbl_Key_CKSo_CTy"
        Me.Lbl_Key_CKSo_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_CTy.SizeF = New System.Drawing.SizeF(241.0481!, 24.04156!)
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseBorders = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseBorderWidth = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseFont = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseForeColor = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseTextAlignment = False
        Me.Lbl_Key_CKSo_CTy.Text = "Key_CKSo"
        Me.Lbl_Key_CKSo_CTy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Key_CKSo_CTy.Visible = False
        '
        'Lbl_Key_CKSo_KH
        '
        Me.Lbl_Key_CKSo_KH.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_KH.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Lbl_Key_CKSo_KH.BorderWidth = 0
        Me.Lbl_Key_CKSo_KH.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_KH.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_KH.LocationFloat = New DevExpress.Utils.PointFloat(16.37454!, 88.17154!)
        Me.Lbl_Key_CKSo_KH.Multiline = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
