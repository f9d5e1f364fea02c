Partial Class Report_Hoadon_Nuoc_1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Hoadon_Nuoc_1))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Txt_Ma_TraCuu = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_TraCuu = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Tit_BQ_Footer = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_SoTrang = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Tongtrang = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.KyHieu_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEL_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.TEN_NH_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.DIACHI_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.TEN_NH_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEL_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.DIACHI_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_KySuDung = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
        Me.Mau_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Gach_Cheo1 = New DevExpress.XtraReports.UI.XRLine()
        Me.Gach_Cheo2 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable_Cot_SoLuong = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Key_CKSo_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Key_CKSo_KH = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_NgayChuyenDoi = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Ky_NguoiChuyenDoi = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_NguoiChuyenDoi = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_ThayTheHD = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign_KH = New DevExpress.XtraReports.UI.XRLabel()
        Me.Img_Sign_KH = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel69 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel67 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Ky_NguoiMua = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_NguoiMua = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign = New DevExpress.XtraReports.UI.XRLabel()
        Me.Img_Sign = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Lbl_Tien_bangchu1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ThanhTien_Text = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow_TienHang = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_TongTienHang = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow_GiamGia = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_GiamGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_GiamGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow_Thue = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Tile_Thue = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tien_ThueVAT = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow_Thue_TNMT = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Thue_TN_MoiTruong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Thue_TN_MoiTruong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow_Phi_DV = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Phi_DichVu = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tien_Phi_DichVu = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow_Thue_Phi_BVMT = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Thue_Moitruong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tien_Thue_Moitruong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow_TongCong = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Tien_Thanhtoan1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_TongCong = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Pic_QRCode = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Img_Logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Txt_MaCongTo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_NgayHoadon = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_SoDauky = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_SoCuoiKy = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_SoSuDung = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_MST_CCCD_Mua = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Ma_Hoadon = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.DataSet_HoaDon2 = New DorbeRix.DataSet_HoaDon()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_HoaDon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Detail.HeightF = 17.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrTable2.ForeColor = System.Drawing.Color.Navy
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(756.9998!, 17.0!)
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
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24})
        Me.XrTableRow4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.StylePriority.UseFont = False
        Me.XrTableRow4.Weight = 0.43589722393394572R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTableCell19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.STT")})
        Me.XrTableCell19.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBorderDashStyle = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "XrTableCell19"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell19.Weight = 0.15866841873541193R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_TEN_VT")})
        Me.XrTableCell20.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.Text = "B"
        Me.XrTableCell20.Weight = 1.9834092461504518R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_SO_LUONG", "{0:n0}")})
        Me.XrTableCell22.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 3, 1, 1, 100.0!)
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UsePadding = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:n0}"
        Me.XrTableCell22.Summary = XrSummary1
        Me.XrTableCell22.Text = "XrTableCell22"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell22.Weight = 0.5302596571132155R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_DON_GIA", "{0:n0}")})
        Me.XrTableCell23.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 3, 1, 1, 100.0!)
        Me.XrTableCell23.StylePriority.UseFont = False
        Me.XrTableCell23.StylePriority.UsePadding = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "2"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell23.Weight = 0.5076668660060377R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_THANH_TIEN", "{0:n0}")})
        Me.XrTableCell24.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 3, 1, 1, 100.0!)
        Me.XrTableCell24.StylePriority.UseFont = False
        Me.XrTableCell24.StylePriority.UsePadding = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "3 =1x2"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell24.Weight = 0.642912376936289R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 24.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Ma_TraCuu, Me.Lbl_TraCuu, Me.Lbl_Tit_BQ_Footer, Me.Lbl_SoTrang, Me.Txt_Tongtrang})
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.StylePriority.UseBorders = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Txt_Ma_TraCuu
        '
        Me.Txt_Ma_TraCuu.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ma_TraCuu.ForeColor = System.Drawing.Color.Navy
        Me.Txt_Ma_TraCuu.LocationFloat = New DevExpress.Utils.PointFloat(292.9204!, 12.00001!)
        Me.Txt_Ma_TraCuu.Multiline = True
        Me.Txt_Ma_TraCuu.Name = "Txt_Ma_TraCuu"
        Me.Txt_Ma_TraCuu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Ma_TraCuu.SizeF = New System.Drawing.SizeF(143.125!, 12.99998!)
        Me.Txt_Ma_TraCuu.StylePriority.UseFont = False
        Me.Txt_Ma_TraCuu.StylePriority.UseForeColor = False
        Me.Txt_Ma_TraCuu.StylePriority.UseTextAlignment = False
        Me.Txt_Ma_TraCuu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Ma_TraCuu.Visible = False
        '
        'Lbl_TraCuu
        '
        Me.Lbl_TraCuu.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TraCuu.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_TraCuu.LocationFloat = New DevExpress.Utils.PointFloat(8.0!, 12.00001!)
        Me.Lbl_TraCuu.Multiline = True
        Me.Lbl_TraCuu.Name = "Lbl_TraCuu"
        Me.Lbl_TraCuu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_TraCuu.SizeF = New System.Drawing.SizeF(285.5725!, 12.99998!)
        Me.Lbl_TraCuu.StylePriority.UseFont = False
        Me.Lbl_TraCuu.StylePriority.UseForeColor = False
        Me.Lbl_TraCuu.StylePriority.UseTextAlignment = False
        Me.Lbl_TraCuu.Text = "- Tra cứu hóa đơn tại https://tracuu.example - mã tra cứu: "
        Me.Lbl_TraCuu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_TraCuu.Visible = False
        '
        'Lbl_Tit_BQ_Footer
        '
        Me.Lbl_Tit_BQ_Footer.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tit_BQ_Footer.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Tit_BQ_Footer.LocationFloat = New DevExpress.Utils.PointFloat(8.0!, 2.000014!)
        Me.Lbl_Tit_BQ_Footer.Multiline = True
        Me.Lbl_Tit_BQ_Footer.Name = "Lbl_Tit_BQ_Footer"
        Me.Lbl_Tit_BQ_Footer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tit_BQ_Footer.SizeF = New System.Drawing.SizeF(743.0!, 12.99998!)
        Me.Lbl_Tit_BQ_Footer.StylePriority.UseFont = False
        Me.Lbl_Tit_BQ_Footer.StylePriority.UseForeColor = False
        Me.Lbl_Tit_BQ_Footer.Text = "- Giải pháp Hóa đơn điện tử Công ty Cổ phần Phát triển Công nghệ ELROREX - MST : 0100000000 - Tel : 1900 00 00 00 - Hotline : 0900 00 00 00 - https://www.vendor.example"
        '
        'Lbl_SoTrang
        '
        Me.Lbl_SoTrang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SoTrang.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_SoTrang.LocationFloat = New DevExpress.Utils.PointFloat(462.4147!, 11.99996!)
        Me.Lbl_SoTrang.Name = "Lbl_SoTrang"
        Me.Lbl_SoTrang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_SoTrang.SizeF = New System.Drawing.SizeF(259.6451!, 15.00003!)
        Me.Lbl_SoTrang.StylePriority.UseFont = False
        Me.Lbl_SoTrang.StylePriority.UseForeColor = False
        Me.Lbl_SoTrang.StylePriority.UseTextAlignment = False
        Me.Lbl_SoTrang.Text = "Trang :"
        Me.Lbl_SoTrang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_SoTrang.Visible = False
        '
        'Txt_Tongtrang
        '
        Me.Txt_Tongtrang.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tongtrang.ForeColor = System.Drawing.Color.Navy
        Me.Txt_Tongtrang.LocationFloat = New DevExpress.Utils.PointFloat(719.0599!, 11.99998!)
        Me.Txt_Tongtrang.Name = "Txt_Tongtrang"
        Me.Txt_Tongtrang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tongtrang.SizeF = New System.Drawing.SizeF(34.48193!, 15.00003!)
        Me.Txt_Tongtrang.StylePriority.UseFont = False
        Me.Txt_Tongtrang.StylePriority.UseForeColor = False
        Me.Txt_Tongtrang.Visible = False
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
        'KyHieu_HoaDon
        '
        Me.KyHieu_HoaDon.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KyHieu_HoaDon.ForeColor = System.Drawing.Color.Navy
        Me.KyHieu_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(657.2256!, 26.58334!)
        Me.KyHieu_HoaDon.Name = "KyHieu_HoaDon"
        Me.KyHieu_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.KyHieu_HoaDon.SizeF = New System.Drawing.SizeF(96.31628!, 16.75001!)
        Me.KyHieu_HoaDon.StylePriority.UseFont = False
        Me.KyHieu_HoaDon.StylePriority.UseForeColor = False
        Me.KyHieu_HoaDon.StylePriority.UseTextAlignment = False
        Me.KyHieu_HoaDon.Text = "WM/18E"
        Me.KyHieu_HoaDon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TEL_KHACHHANG
        '
        Me.TEL_KHACHHANG.AutoWidth = True
        Me.TEL_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_KHACHHANG.ForeColor = System.Drawing.Color.Navy
        Me.TEL_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(652.9249!, 161.0417!)
        Me.TEL_KHACHHANG.Name = "TEL_KHACHHANG"
        Me.TEL_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEL_KHACHHANG.SizeF = New System.Drawing.SizeF(99.5672!, 16.0!)
        Me.TEL_KHACHHANG.StylePriority.UseFont = False
        Me.TEL_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEL_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEL_KHACHHANG.Text = " "
        Me.TEL_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.TEL_KHACHHANG.WordWrap = False
        '
        'XrLine5
        '
        Me.XrLine5.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLine5.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(756.9167!, 3.999996!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(2.083313!, 208.0417!)
        '
        'XrLine4
        '
        Me.XrLine4.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLine4.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.374802!, 3.999996!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(2.083333!, 208.0417!)
        '
        'TEN_NH_KHACHHANG
        '
        Me.TEN_NH_KHACHHANG.AutoWidth = True
        Me.TEN_NH_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_NH_KHACHHANG.ForeColor = System.Drawing.Color.Navy
        Me.TEN_NH_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(81.70815!, 161.0417!)
        Me.TEN_NH_KHACHHANG.Name = "TEN_NH_KHACHHANG"
        Me.TEN_NH_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_NH_KHACHHANG.SizeF = New System.Drawing.SizeF(496.3957!, 16.0!)
        Me.TEN_NH_KHACHHANG.StylePriority.UseFont = False
        Me.TEN_NH_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEN_NH_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEN_NH_KHACHHANG.Text = " "
        Me.TEN_NH_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'DIACHI_KHACHHANG
        '
        Me.DIACHI_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIACHI_KHACHHANG.ForeColor = System.Drawing.Color.Navy
        Me.DIACHI_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(63.08312!, 144.9167!)
        Me.DIACHI_KHACHHANG.Name = "DIACHI_KHACHHANG"
        Me.DIACHI_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DIACHI_KHACHHANG.SizeF = New System.Drawing.SizeF(516.0208!, 15.99998!)
        Me.DIACHI_KHACHHANG.StylePriority.UseFont = False
        Me.DIACHI_KHACHHANG.StylePriority.UseForeColor = False
        Me.DIACHI_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.DIACHI_KHACHHANG.Text = " "
        Me.DIACHI_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'MST_KHACHHANG
        '
        Me.MST_KHACHHANG.AutoWidth = True
        Me.MST_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MST_KHACHHANG.ForeColor = System.Drawing.Color.Navy
        Me.MST_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(654.9249!, 144.9166!)
        Me.MST_KHACHHANG.Name = "MST_KHACHHANG"
        Me.MST_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_KHACHHANG.SizeF = New System.Drawing.SizeF(98.44977!, 16.0!)
        Me.MST_KHACHHANG.StylePriority.UseFont = False
        Me.MST_KHACHHANG.StylePriority.UseForeColor = False
        Me.MST_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.MST_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TEN_KHACHHANG
        '
        Me.TEN_KHACHHANG.AutoWidth = True
        Me.TEN_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_KHACHHANG.ForeColor = System.Drawing.Color.Navy
        Me.TEN_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(116.5831!, 127.9167!)
        Me.TEN_KHACHHANG.Name = "TEN_KHACHHANG"
        Me.TEN_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_KHACHHANG.SizeF = New System.Drawing.SizeF(638.9589!, 16.99998!)
        Me.TEN_KHACHHANG.StylePriority.UseFont = False
        Me.TEN_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEN_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEN_KHACHHANG.Text = " "
        Me.TEN_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(1.374802!, 121.7917!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(757.167!, 6.000015!)
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(1.374802!, 69.49995!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(757.167!, 6.000008!)
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1.374803!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(757.6252!, 6.000002!)
        '
        'TEN_NH_CONGTY
        '
        Me.TEN_NH_CONGTY.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_NH_CONGTY.ForeColor = System.Drawing.Color.Navy
        Me.TEN_NH_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(80.70815!, 107.5416!)
        Me.TEN_NH_CONGTY.Name = "TEN_NH_CONGTY"
        Me.TEN_NH_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_NH_CONGTY.SizeF = New System.Drawing.SizeF(498.1595!, 16.0!)
        Me.TEN_NH_CONGTY.StylePriority.UseFont = False
        Me.TEN_NH_CONGTY.StylePriority.UseForeColor = False
        Me.TEN_NH_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEN_NH_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(9.3748!, 107.5416!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(71.33335!, 16.0!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseForeColor = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "Tài khoản : "
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel25.WordWrap = False
        '
        'TEL_CONGTY
        '
        Me.TEL_CONGTY.AutoWidth = True
        Me.TEL_CONGTY.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_CONGTY.ForeColor = System.Drawing.Color.Navy
        Me.TEL_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(652.9249!, 107.5416!)
        Me.TEL_CONGTY.Name = "TEL_CONGTY"
        Me.TEL_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEL_CONGTY.SizeF = New System.Drawing.SizeF(100.4498!, 16.0!)
        Me.TEL_CONGTY.StylePriority.UseFont = False
        Me.TEL_CONGTY.StylePriority.UseForeColor = False
        Me.TEL_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEL_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.TEL_CONGTY.WordWrap = False
        '
        'DIACHI_CONGTY
        '
        Me.DIACHI_CONGTY.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIACHI_CONGTY.ForeColor = System.Drawing.Color.Navy
        Me.DIACHI_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(64.08312!, 91.5416!)
        Me.DIACHI_CONGTY.Name = "DIACHI_CONGTY"
        Me.DIACHI_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DIACHI_CONGTY.SizeF = New System.Drawing.SizeF(515.0208!, 16.0!)
        Me.DIACHI_CONGTY.StylePriority.UseFont = False
        Me.DIACHI_CONGTY.StylePriority.UseForeColor = False
        Me.DIACHI_CONGTY.StylePriority.UseTextAlignment = False
        Me.DIACHI_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'MST_CONGTY
        '
        Me.MST_CONGTY.AutoWidth = True
        Me.MST_CONGTY.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MST_CONGTY.ForeColor = System.Drawing.Color.Navy
        Me.MST_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(654.9249!, 91.5416!)
        Me.MST_CONGTY.Name = "MST_CONGTY"
        Me.MST_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_CONGTY.SizeF = New System.Drawing.SizeF(98.44983!, 16.0!)
        Me.MST_CONGTY.StylePriority.UseFont = False
        Me.MST_CONGTY.StylePriority.UseForeColor = False
        Me.MST_CONGTY.StylePriority.UseTextAlignment = False
        Me.MST_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.MST_CONGTY.WordWrap = False
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(9.3748!, 91.5416!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(54.70832!, 16.0!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseForeColor = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Địa chỉ :"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel18.WordWrap = False
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(578.1039!, 91.5416!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(80.20831!, 16.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Mã số thuế : "
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel16.WordWrap = False
        '
        'TEN_CONGTY
        '
        Me.TEN_CONGTY.AutoWidth = True
        Me.TEN_CONGTY.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_CONGTY.ForeColor = System.Drawing.Color.Navy
        Me.TEN_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(9.3748!, 75.49995!)
        Me.TEN_CONGTY.Name = "TEN_CONGTY"
        Me.TEN_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_CONGTY.SizeF = New System.Drawing.SizeF(743.1173!, 17.0!)
        Me.TEN_CONGTY.StylePriority.UseFont = False
        Me.TEN_CONGTY.StylePriority.UseForeColor = False
        Me.TEN_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEN_CONGTY.Text = "ĐƠN VỊ CẤP THỦY MẪU"
        Me.TEN_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(571.6871!, 44.33335!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(84.23785!, 19.00001!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseForeColor = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Số hóa đơn :"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(571.6871!, 26.58334!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(84.23785!, 16.75001!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseForeColor = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Ký hiệu :"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'TEN_HOADON
        '
        Me.TEN_HOADON.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_HOADON.ForeColor = System.Drawing.Color.Navy
        Me.TEN_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(172.7023!, 5.833322!)
        Me.TEN_HOADON.Multiline = True
        Me.TEN_HOADON.Name = "TEN_HOADON"
        Me.TEN_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_HOADON.SizeF = New System.Drawing.SizeF(410.1652!, 33.0!)
        Me.TEN_HOADON.StylePriority.UseFont = False
        Me.TEN_HOADON.StylePriority.UseForeColor = False
        Me.TEN_HOADON.StylePriority.UseTextAlignment = False
        Me.TEN_HOADON.Text = "HÓA ĐƠN GIÁ TRỊ GIA TĂNG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(THU TIỀN NƯỚC)"
        Me.TEN_HOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Txt_KySuDung
        '
        Me.Txt_KySuDung.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_KySuDung.ForeColor = System.Drawing.Color.Navy
        Me.Txt_KySuDung.LocationFloat = New DevExpress.Utils.PointFloat(298.2708!, 176.3749!)
        Me.Txt_KySuDung.Name = "Txt_KySuDung"
        Me.Txt_KySuDung.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_KySuDung.SizeF = New System.Drawing.SizeF(455.1039!, 14.66674!)
        Me.Txt_KySuDung.StylePriority.UseFont = False
        Me.Txt_KySuDung.StylePriority.UseForeColor = False
        Me.Txt_KySuDung.StylePriority.UseTextAlignment = False
        Me.Txt_KySuDung.Text = "Kỳ sử dụng : Tháng  … - Năm  ……  ( từ ngày ……  đến  …… )"
        Me.Txt_KySuDung.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'So_HoaDon
        '
        Me.So_HoaDon.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.So_HoaDon.ForeColor = System.Drawing.Color.Navy
        Me.So_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(657.2256!, 44.33335!)
        Me.So_HoaDon.Name = "So_HoaDon"
        Me.So_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_HoaDon.SizeF = New System.Drawing.SizeF(96.31628!, 19.00001!)
        Me.So_HoaDon.StylePriority.UseFont = False
        Me.So_HoaDon.StylePriority.UseForeColor = False
        Me.So_HoaDon.StylePriority.UseTextAlignment = False
        Me.So_HoaDon.Text = "0000000"
        Me.So_HoaDon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Mau_HoaDon
        '
        Me.Mau_HoaDon.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mau_HoaDon.ForeColor = System.Drawing.Color.Navy
        Me.Mau_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(657.2256!, 8.833349!)
        Me.Mau_HoaDon.Name = "Mau_HoaDon"
        Me.Mau_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Mau_HoaDon.SizeF = New System.Drawing.SizeF(96.31628!, 16.75001!)
        Me.Mau_HoaDon.StylePriority.UseFont = False
        Me.Mau_HoaDon.StylePriority.UseForeColor = False
        Me.Mau_HoaDon.StylePriority.UseTextAlignment = False
        Me.Mau_HoaDon.Text = "01GTKT1/001"
        Me.Mau_HoaDon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(571.6871!, 8.833349!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(84.23785!, 16.75001!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Mẫu số :"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Gach_Cheo1
        '
        Me.Gach_Cheo1.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo1.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Gach_Cheo1.LineWidth = 2
        Me.Gach_Cheo1.LocationFloat = New DevExpress.Utils.PointFloat(4.374806!, 6.00001!)
        Me.Gach_Cheo1.Name = "Gach_Cheo1"
        Me.Gach_Cheo1.SizeF = New System.Drawing.SizeF(748.9999!, 19.58335!)
        Me.Gach_Cheo1.StylePriority.UseForeColor = False
        Me.Gach_Cheo1.Visible = False
        '
        'Gach_Cheo2
        '
        Me.Gach_Cheo2.BorderColor = System.Drawing.Color.Black
        Me.Gach_Cheo2.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Horizontal
        Me.Gach_Cheo2.LineWidth = 2
        Me.Gach_Cheo2.LocationFloat = New DevExpress.Utils.PointFloat(5.458132!, 5.833322!)
        Me.Gach_Cheo2.Name = "Gach_Cheo2"
        Me.Gach_Cheo2.SizeF = New System.Drawing.SizeF(748.0837!, 20.58334!)
        Me.Gach_Cheo2.StylePriority.UseBorderColor = False
        Me.Gach_Cheo2.StylePriority.UseForeColor = False
        Me.Gach_Cheo2.Visible = False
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
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.ForeColor = System.Drawing.Color.Navy
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(756.9998!, 22.0!)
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
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTable_Cot_SoLuong, Me.XrTableCell5, Me.XrTableCell6})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseTextAlignment = False
        Me.XrTableRow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow1.Weight = 0.6501335332697121R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "STT "
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell1.Weight = 0.15459152394647918R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.Text = "Nội dung (Diễn giải)"
        Me.XrTableCell2.Weight = 1.9324466966038265R
        '
        'XrTable_Cot_SoLuong
        '
        Me.XrTable_Cot_SoLuong.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable_Cot_SoLuong.Multiline = True
        Me.XrTable_Cot_SoLuong.Name = "XrTable_Cot_SoLuong"
        Me.XrTable_Cot_SoLuong.StylePriority.UseFont = False
        Me.XrTable_Cot_SoLuong.Text = "Số lượng (m3)"
        Me.XrTable_Cot_SoLuong.Weight = 0.5166346654350282R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.Text = "Đơn giá (VND)"
        Me.XrTableCell5.Weight = 0.49462274399952205R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Multiline = True
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.Text = "Thành tiền (VND)"
        Me.XrTableCell6.Weight = 0.6263932941625691R
        '
        'Lbl_Key_CKSo_CTy
        '
        Me.Lbl_Key_CKSo_CTy.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CTy.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Key_CKSo_CTy.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_CTy.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CTy.LocationFloat = New DevExpress.Utils.PointFloat(498.5351!, 38.62503!)
        Me.Lbl_Key_CKSo_CTy.Multiline = True
        Me.Lbl_Key_CKSo_CTy.Name = "Lbl_Key_CKSo_CTy"
        Me.Lbl_Key_CKSo_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_CTy.SizeF = New System.Drawing.SizeF(241.0481!, 24.04156!)
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_CTy.StylePriority.UseBorders = False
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
        Me.Lbl_Key_CKSo_KH.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Key_CKSo_KH.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_KH.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_KH.LocationFloat = New DevExpress.Utils.PointFloat(112.432!, 42.62506!)
        Me.Lbl_Key_CKSo_KH.Multiline = True
        Me.Lbl_Key_CKSo_KH.Name = "Lbl_Key_CKSo_KH"
        Me.Lbl_Key_CKSo_KH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_KH.SizeF = New System.Drawing.SizeF(215.7501!, 24.04156!)
        Me.Lbl_Key_CKSo_KH.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseBorders = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseFont = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseForeColor = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseTextAlignment = False
        Me.Lbl_Key_CKSo_KH.Text = "Key_CKSo"
        Me.Lbl_Key_CKSo_KH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Key_CKSo_KH.Visible = False
        '
        'Lbl_NgayChuyenDoi
        '
        Me.Lbl_NgayChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NgayChuyenDoi.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_NgayChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(256.7079!, 3.0!)
        Me.Lbl_NgayChuyenDoi.Name = "Lbl_NgayChuyenDoi"
        Me.Lbl_NgayChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NgayChuyenDoi.SizeF = New System.Drawing.SizeF(201.8335!, 16.75002!)
        Me.Lbl_NgayChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_NgayChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_NgayChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_NgayChuyenDoi.Text = "Ngày 01 tháng 01 năm 2018"
        Me.Lbl_NgayChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_NgayChuyenDoi.Visible = False
        '
        'Lbl_Ky_NguoiChuyenDoi
        '
        Me.Lbl_Ky_NguoiChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ky_NguoiChuyenDoi.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Ky_NguoiChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(258.7497!, 35.45837!)
        Me.Lbl_Ky_NguoiChuyenDoi.Name = "Lbl_Ky_NguoiChuyenDoi"
        Me.Lbl_Ky_NguoiChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ky_NguoiChuyenDoi.SizeF = New System.Drawing.SizeF(199.7917!, 16.75002!)
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_Ky_NguoiChuyenDoi.Text = "(Ký, ghi rõ họ tên)"
        Me.Lbl_Ky_NguoiChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_Ky_NguoiChuyenDoi.Visible = False
        '
        'Lbl_NguoiChuyenDoi
        '
        Me.Lbl_NguoiChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NguoiChuyenDoi.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_NguoiChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(258.7497!, 19.50003!)
        Me.Lbl_NguoiChuyenDoi.Name = "Lbl_NguoiChuyenDoi"
        Me.Lbl_NguoiChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NguoiChuyenDoi.SizeF = New System.Drawing.SizeF(199.7917!, 16.75002!)
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_NguoiChuyenDoi.Text = "Người chuyển đổi"
        Me.Lbl_NguoiChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_NguoiChuyenDoi.Visible = False
        Me.Lbl_NguoiChuyenDoi.WordWrap = False
        '
        'Lbl_Title_ThayTheHD
        '
        Me.Lbl_Title_ThayTheHD.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_Title_ThayTheHD.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_ThayTheHD.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Title_ThayTheHD.LocationFloat = New DevExpress.Utils.PointFloat(94.04134!, 60.2916!)
        Me.Lbl_Title_ThayTheHD.Multiline = True
        Me.Lbl_Title_ThayTheHD.Name = "Lbl_Title_ThayTheHD"
        Me.Lbl_Title_ThayTheHD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_ThayTheHD.SizeF = New System.Drawing.SizeF(658.4921!, 10.37502!)
        Me.Lbl_Title_ThayTheHD.StylePriority.UseBorders = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseFont = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseForeColor = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_ThayTheHD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Title_ThayTheHD.Visible = False
        '
        'Txt_Sign_KH
        '
        Me.Txt_Sign_KH.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign_KH.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign_KH.BorderWidth = 1
        Me.Txt_Sign_KH.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_KH.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(86.80714!, 32.25008!)
        Me.Txt_Sign_KH.Multiline = True
        Me.Txt_Sign_KH.Name = "Txt_Sign_KH"
        Me.Txt_Sign_KH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_KH.SizeF = New System.Drawing.SizeF(171.9426!, 24.04155!)
        Me.Txt_Sign_KH.StylePriority.UseBorderColor = False
        Me.Txt_Sign_KH.StylePriority.UseBorders = False
        Me.Txt_Sign_KH.StylePriority.UseBorderWidth = False
        Me.Txt_Sign_KH.StylePriority.UseFont = False
        Me.Txt_Sign_KH.StylePriority.UseForeColor = False
        Me.Txt_Sign_KH.StylePriority.UseTextAlignment = False
        Me.Txt_Sign_KH.Text = "Ký bởi : Công ty cổ phần Phát triển công nghệ ELROREX "
        Me.Txt_Sign_KH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Sign_KH.Visible = False
        '
        'Img_Sign_KH
        '
        Me.Img_Sign_KH.Image = CType(resources.GetObject("Img_Sign_KH.Image"), System.Drawing.Image)
        Me.Img_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(89.51944!, 32.25004!)
        Me.Img_Sign_KH.Name = "Img_Sign_KH"
        Me.Img_Sign_KH.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_KH.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_KH.Visible = False
        '
        'XrLabel69
        '
        Me.XrLabel69.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel69.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel69.LocationFloat = New DevExpress.Utils.PointFloat(524.4074!, 15.83334!)
        Me.XrLabel69.Name = "XrLabel69"
        Me.XrLabel69.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel69.SizeF = New System.Drawing.SizeF(155.3213!, 16.75002!)
        Me.XrLabel69.StylePriority.UseFont = False
        Me.XrLabel69.StylePriority.UseForeColor = False
        Me.XrLabel69.StylePriority.UseTextAlignment = False
        Me.XrLabel69.Text = "(Ký, ghi rõ họ tên)"
        Me.XrLabel69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel67
        '
        Me.XrLabel67.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel67.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel67.LocationFloat = New DevExpress.Utils.PointFloat(524.4074!, 2.875!)
        Me.XrLabel67.Name = "XrLabel67"
        Me.XrLabel67.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel67.SizeF = New System.Drawing.SizeF(155.3213!, 16.75002!)
        Me.XrLabel67.StylePriority.UseFont = False
        Me.XrLabel67.StylePriority.UseForeColor = False
        Me.XrLabel67.StylePriority.UseTextAlignment = False
        Me.XrLabel67.Text = "Người bán hàng"
        Me.XrLabel67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel67.WordWrap = False
        '
        'Lbl_Ky_NguoiMua
        '
        Me.Lbl_Ky_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ky_NguoiMua.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Ky_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(93.05703!, 15.83334!)
        Me.Lbl_Ky_NguoiMua.Name = "Lbl_Ky_NguoiMua"
        Me.Lbl_Ky_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ky_NguoiMua.SizeF = New System.Drawing.SizeF(150.6667!, 16.75002!)
        Me.Lbl_Ky_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_Ky_NguoiMua.Text = "(Ký, ghi rõ họ tên )"
        Me.Lbl_Ky_NguoiMua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl_NguoiMua
        '
        Me.Lbl_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NguoiMua.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(93.05703!, 2.875!)
        Me.Lbl_NguoiMua.Name = "Lbl_NguoiMua"
        Me.Lbl_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NguoiMua.SizeF = New System.Drawing.SizeF(150.6667!, 16.75002!)
        Me.Lbl_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_NguoiMua.Text = "Người mua hàng"
        Me.Lbl_NguoiMua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_NguoiMua.WordWrap = False
        '
        'Txt_Sign
        '
        Me.Txt_Sign.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign.BorderWidth = 1
        Me.Txt_Sign.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign.LocationFloat = New DevExpress.Utils.PointFloat(454.7439!, 32.25004!)
        Me.Txt_Sign.Multiline = True
        Me.Txt_Sign.Name = "Txt_Sign"
        Me.Txt_Sign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign.SizeF = New System.Drawing.SizeF(299.8392!, 24.04156!)
        Me.Txt_Sign.StylePriority.UseBorderColor = False
        Me.Txt_Sign.StylePriority.UseBorders = False
        Me.Txt_Sign.StylePriority.UseBorderWidth = False
        Me.Txt_Sign.StylePriority.UseFont = False
        Me.Txt_Sign.StylePriority.UseForeColor = False
        Me.Txt_Sign.StylePriority.UseTextAlignment = False
        Me.Txt_Sign.Text = "Ký bởi : Công ty cổ phần Phát triển công nghệ ELROREX "
        Me.Txt_Sign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Sign.Visible = False
        '
        'Img_Sign
        '
        Me.Img_Sign.Image = CType(resources.GetObject("Img_Sign.Image"), System.Drawing.Image)
        Me.Img_Sign.LocationFloat = New DevExpress.Utils.PointFloat(457.4561!, 32.25004!)
        Me.Img_Sign.Name = "Img_Sign"
        Me.Img_Sign.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign.Visible = False
        '
        'Lbl_Tien_bangchu1
        '
        Me.Lbl_Tien_bangchu1.BorderWidth = 0
        Me.Lbl_Tien_bangchu1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tien_bangchu1.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Tien_bangchu1.LocationFloat = New DevExpress.Utils.PointFloat(2.0!, 2.0!)
        Me.Lbl_Tien_bangchu1.Name = "Lbl_Tien_bangchu1"
        Me.Lbl_Tien_bangchu1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tien_bangchu1.SizeF = New System.Drawing.SizeF(146.7083!, 14.0!)
        Me.Lbl_Tien_bangchu1.StylePriority.UseBorderWidth = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseFont = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseForeColor = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseTextAlignment = False
        Me.Lbl_Tien_bangchu1.Text = "Số tiền viết bằng chữ:"
        Me.Lbl_Tien_bangchu1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ThanhTien_Text
        '
        Me.ThanhTien_Text.BorderWidth = 0
        Me.ThanhTien_Text.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThanhTien_Text.ForeColor = System.Drawing.Color.Navy
        Me.ThanhTien_Text.LocationFloat = New DevExpress.Utils.PointFloat(2.896786E-05!, 2.0!)
        Me.ThanhTien_Text.Name = "ThanhTien_Text"
        Me.ThanhTien_Text.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.ThanhTien_Text.SizeF = New System.Drawing.SizeF(601.298!, 14.0!)
        Me.ThanhTien_Text.StylePriority.UseBorderWidth = False
        Me.ThanhTien_Text.StylePriority.UseFont = False
        Me.ThanhTien_Text.StylePriority.UseForeColor = False
        Me.ThanhTien_Text.StylePriority.UsePadding = False
        Me.ThanhTien_Text.StylePriority.UseTextAlignment = False
        Me.ThanhTien_Text.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.ForeColor = System.Drawing.Color.Navy
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow_TienHang, Me.XrTableRow_GiamGia, Me.XrTableRow_Thue, Me.XrTableRow_Thue_TNMT, Me.XrTableRow_Phi_DV, Me.XrTableRow_Thue_Phi_BVMT, Me.XrTableRow_TongCong, Me.XrTableRow3, Me.XrTableRow5})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(756.9998!, 206.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseForeColor = False
        '
        'XrTableRow_TienHang
        '
        Me.XrTableRow_TienHang.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell15})
        Me.XrTableRow_TienHang.Name = "XrTableRow_TienHang"
        Me.XrTableRow_TienHang.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel49})
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.Weight = 2.4666120427684883R
        '
        'XrLabel49
        '
        Me.XrLabel49.BorderWidth = 0
        Me.XrLabel49.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel49.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(314.1035!, 1.0!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(312.5891!, 15.0!)
        Me.XrLabel49.StylePriority.UseBorderWidth = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UseForeColor = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        Me.XrLabel49.Text = "Tổng cộng tiền hàng :"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel49.WordWrap = False
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_TongTienHang})
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.Weight = 0.49868335714273637R
        '
        'Txt_TongTienHang
        '
        Me.Txt_TongTienHang.BorderWidth = 0
        Me.Txt_TongTienHang.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TongTienHang.ForeColor = System.Drawing.Color.Navy
        Me.Txt_TongTienHang.LocationFloat = New DevExpress.Utils.PointFloat(3.828108!, 1.0!)
        Me.Txt_TongTienHang.Name = "Txt_TongTienHang"
        Me.Txt_TongTienHang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TongTienHang.SizeF = New System.Drawing.SizeF(119.0208!, 15.0!)
        Me.Txt_TongTienHang.StylePriority.UseBorderWidth = False
        Me.Txt_TongTienHang.StylePriority.UseFont = False
        Me.Txt_TongTienHang.StylePriority.UseForeColor = False
        Me.Txt_TongTienHang.StylePriority.UseTextAlignment = False
        Me.Txt_TongTienHang.Text = "0"
        Me.Txt_TongTienHang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow_GiamGia
        '
        Me.XrTableRow_GiamGia.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27, Me.XrTableCell29})
        Me.XrTableRow_GiamGia.Name = "XrTableRow_GiamGia"
        Me.XrTableRow_GiamGia.Weight = 1.0R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_GiamGia})
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Weight = 2.4666120427684883R
        '
        'Lbl_GiamGia
        '
        Me.Lbl_GiamGia.BorderWidth = 0
        Me.Lbl_GiamGia.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_GiamGia.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_GiamGia.LocationFloat = New DevExpress.Utils.PointFloat(314.1035!, 2.0!)
        Me.Lbl_GiamGia.Name = "Lbl_GiamGia"
        Me.Lbl_GiamGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_GiamGia.SizeF = New System.Drawing.SizeF(312.5891!, 15.0!)
        Me.Lbl_GiamGia.StylePriority.UseBorderWidth = False
        Me.Lbl_GiamGia.StylePriority.UseFont = False
        Me.Lbl_GiamGia.StylePriority.UseForeColor = False
        Me.Lbl_GiamGia.StylePriority.UseTextAlignment = False
        Me.Lbl_GiamGia.Text = "Tiền giảm giá :"
        Me.Lbl_GiamGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_GiamGia})
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Weight = 0.49868335714273615R
        '
        'Txt_GiamGia
        '
        Me.Txt_GiamGia.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_GiamGia.BorderWidth = 0
        Me.Txt_GiamGia.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_GiamGia.ForeColor = System.Drawing.Color.Navy
        Me.Txt_GiamGia.LocationFloat = New DevExpress.Utils.PointFloat(3.827986!, 2.0!)
        Me.Txt_GiamGia.Name = "Txt_GiamGia"
        Me.Txt_GiamGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_GiamGia.SizeF = New System.Drawing.SizeF(119.0208!, 15.0!)
        Me.Txt_GiamGia.StylePriority.UseBorders = False
        Me.Txt_GiamGia.StylePriority.UseBorderWidth = False
        Me.Txt_GiamGia.StylePriority.UseFont = False
        Me.Txt_GiamGia.StylePriority.UseForeColor = False
        Me.Txt_GiamGia.StylePriority.UseTextAlignment = False
        Me.Txt_GiamGia.Text = "0"
        Me.Txt_GiamGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableRow_Thue
        '
        Me.XrTableRow_Thue.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell18})
        Me.XrTableRow_Thue.Name = "XrTableRow_Thue"
        Me.XrTableRow_Thue.Weight = 1.0R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tile_Thue})
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Weight = 2.4666120427684883R
        '
        'Lbl_Tile_Thue
        '
        Me.Lbl_Tile_Thue.BorderWidth = 0
        Me.Lbl_Tile_Thue.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tile_Thue.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Tile_Thue.LocationFloat = New DevExpress.Utils.PointFloat(314.1035!, 2.000071!)
        Me.Lbl_Tile_Thue.Name = "Lbl_Tile_Thue"
        Me.Lbl_Tile_Thue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tile_Thue.SizeF = New System.Drawing.SizeF(312.5891!, 15.0!)
        Me.Lbl_Tile_Thue.StylePriority.UseBorderWidth = False
        Me.Lbl_Tile_Thue.StylePriority.UseFont = False
        Me.Lbl_Tile_Thue.StylePriority.UseForeColor = False
        Me.Lbl_Tile_Thue.StylePriority.UseTextAlignment = False
        Me.Lbl_Tile_Thue.Text = "Thuế suất GTGT :"
        Me.Lbl_Tile_Thue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_ThueVAT})
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.Text = " "
        Me.XrTableCell18.Weight = 0.49868335714273615R
        '
        'Txt_Tien_ThueVAT
        '
        Me.Txt_Tien_ThueVAT.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tien_ThueVAT.BorderWidth = 0
        Me.Txt_Tien_ThueVAT.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tien_ThueVAT.ForeColor = System.Drawing.Color.Navy
        Me.Txt_Tien_ThueVAT.LocationFloat = New DevExpress.Utils.PointFloat(3.827986!, 1.000071!)
        Me.Txt_Tien_ThueVAT.Name = "Txt_Tien_ThueVAT"
        Me.Txt_Tien_ThueVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_ThueVAT.SizeF = New System.Drawing.SizeF(119.0208!, 15.0!)
        Me.Txt_Tien_ThueVAT.StylePriority.UseBorders = False
        Me.Txt_Tien_ThueVAT.StylePriority.UseBorderWidth = False
        Me.Txt_Tien_ThueVAT.StylePriority.UseFont = False
        Me.Txt_Tien_ThueVAT.StylePriority.UseForeColor = False
        Me.Txt_Tien_ThueVAT.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_ThueVAT.Text = "0"
        Me.Txt_Tien_ThueVAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTableRow_Thue_TNMT
        '
        Me.XrTableRow_Thue_TNMT.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell26})
        Me.XrTableRow_Thue_TNMT.Name = "XrTableRow_Thue_TNMT"
        Me.XrTableRow_Thue_TNMT.Weight = 1.0R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Thue_TN_MoiTruong})
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Weight = 2.4666120427684883R
        '
        'Lbl_Thue_TN_MoiTruong
        '
        Me.Lbl_Thue_TN_MoiTruong.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_Thue_TN_MoiTruong.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Thue_TN_MoiTruong.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Thue_TN_MoiTruong.LocationFloat = New DevExpress.Utils.PointFloat(219.3118!, 1.0!)
        Me.Lbl_Thue_TN_MoiTruong.Name = "Lbl_Thue_TN_MoiTruong"
        Me.Lbl_Thue_TN_MoiTruong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Thue_TN_MoiTruong.SizeF = New System.Drawing.SizeF(407.3808!, 15.0!)
        Me.Lbl_Thue_TN_MoiTruong.StylePriority.UseBorders = False
        Me.Lbl_Thue_TN_MoiTruong.StylePriority.UseFont = False
        Me.Lbl_Thue_TN_MoiTruong.StylePriority.UseForeColor = False
        Me.Lbl_Thue_TN_MoiTruong.StylePriority.UseTextAlignment = False
        Me.Lbl_Thue_TN_MoiTruong.Text = "Thuế tài nguyên môi trường :"
        Me.Lbl_Thue_TN_MoiTruong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Thue_TN_MoiTruong.WordWrap = False
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Thue_TN_MoiTruong})
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Weight = 0.49868335714273615R
        '
        'Txt_Thue_TN_MoiTruong
        '
        Me.Txt_Thue_TN_MoiTruong.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Thue_TN_MoiTruong.BorderWidth = 0
        Me.Txt_Thue_TN_MoiTruong.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Thue_TN_MoiTruong.ForeColor = System.Drawing.Color.Navy
        Me.Txt_Thue_TN_MoiTruong.LocationFloat = New DevExpress.Utils.PointFloat(3.828108!, 0.0!)
        Me.Txt_Thue_TN_MoiTruong.Name = "Txt_Thue_TN_MoiTruong"
        Me.Txt_Thue_TN_MoiTruong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Thue_TN_MoiTruong.SizeF = New System.Drawing.SizeF(119.0208!, 15.0!)
        Me.Txt_Thue_TN_MoiTruong.StylePriority.UseBorders = False
        Me.Txt_Thue_TN_MoiTruong.StylePriority.UseBorderWidth = False
        Me.Txt_Thue_TN_MoiTruong.StylePriority.UseFont = False
        Me.Txt_Thue_TN_MoiTruong.StylePriority.UseForeColor = False
        Me.Txt_Thue_TN_MoiTruong.StylePriority.UseTextAlignment = False
        Me.Txt_Thue_TN_MoiTruong.Text = "0"
        Me.Txt_Thue_TN_MoiTruong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow_Phi_DV
        '
        Me.XrTableRow_Phi_DV.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell28, Me.XrTableCell30})
        Me.XrTableRow_Phi_DV.Name = "XrTableRow_Phi_DV"
        Me.XrTableRow_Phi_DV.Visible = False
        Me.XrTableRow_Phi_DV.Weight = 1.0R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Phi_DichVu})
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = " "
        Me.XrTableCell28.Weight = 2.4666120427684883R
        '
        'Lbl_Phi_DichVu
        '
        Me.Lbl_Phi_DichVu.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_Phi_DichVu.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Phi_DichVu.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Phi_DichVu.LocationFloat = New DevExpress.Utils.PointFloat(219.3118!, 1.000015!)
        Me.Lbl_Phi_DichVu.Name = "Lbl_Phi_DichVu"
        Me.Lbl_Phi_DichVu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Phi_DichVu.SizeF = New System.Drawing.SizeF(407.3808!, 15.0!)
        Me.Lbl_Phi_DichVu.StylePriority.UseBorders = False
        Me.Lbl_Phi_DichVu.StylePriority.UseFont = False
        Me.Lbl_Phi_DichVu.StylePriority.UseForeColor = False
        Me.Lbl_Phi_DichVu.StylePriority.UseTextAlignment = False
        Me.Lbl_Phi_DichVu.Text = "Phí bảo vệ môi trường :"
        Me.Lbl_Phi_DichVu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Phi_DichVu.WordWrap = False
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_Phi_DichVu})
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.Text = " "
        Me.XrTableCell30.Weight = 0.49868335714273637R
        '
        'Txt_Tien_Phi_DichVu
        '
        Me.Txt_Tien_Phi_DichVu.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tien_Phi_DichVu.BorderWidth = 0
        Me.Txt_Tien_Phi_DichVu.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tien_Phi_DichVu.ForeColor = System.Drawing.Color.Navy
        Me.Txt_Tien_Phi_DichVu.LocationFloat = New DevExpress.Utils.PointFloat(3.828108!, 1.000015!)
        Me.Txt_Tien_Phi_DichVu.Name = "Txt_Tien_Phi_DichVu"
        Me.Txt_Tien_Phi_DichVu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_Phi_DichVu.SizeF = New System.Drawing.SizeF(119.0208!, 15.0!)
        Me.Txt_Tien_Phi_DichVu.StylePriority.UseBorders = False
        Me.Txt_Tien_Phi_DichVu.StylePriority.UseBorderWidth = False
        Me.Txt_Tien_Phi_DichVu.StylePriority.UseFont = False
        Me.Txt_Tien_Phi_DichVu.StylePriority.UseForeColor = False
        Me.Txt_Tien_Phi_DichVu.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_Phi_DichVu.Text = "0"
        Me.Txt_Tien_Phi_DichVu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow_Thue_Phi_BVMT
        '
        Me.XrTableRow_Thue_Phi_BVMT.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12, Me.XrTableCell25})
        Me.XrTableRow_Thue_Phi_BVMT.Name = "XrTableRow_Thue_Phi_BVMT"
        Me.XrTableRow_Thue_Phi_BVMT.Visible = False
        Me.XrTableRow_Thue_Phi_BVMT.Weight = 1.0R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Thue_Moitruong})
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Weight = 2.4666120427684883R
        '
        'Lbl_Thue_Moitruong
        '
        Me.Lbl_Thue_Moitruong.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_Thue_Moitruong.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Thue_Moitruong.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Thue_Moitruong.LocationFloat = New DevExpress.Utils.PointFloat(219.3118!, 2.0!)
        Me.Lbl_Thue_Moitruong.Name = "Lbl_Thue_Moitruong"
        Me.Lbl_Thue_Moitruong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Thue_Moitruong.SizeF = New System.Drawing.SizeF(407.3808!, 14.0!)
        Me.Lbl_Thue_Moitruong.StylePriority.UseBorders = False
        Me.Lbl_Thue_Moitruong.StylePriority.UseFont = False
        Me.Lbl_Thue_Moitruong.StylePriority.UseForeColor = False
        Me.Lbl_Thue_Moitruong.StylePriority.UseTextAlignment = False
        Me.Lbl_Thue_Moitruong.Text = "Thuế của phí bảo vệ môi trường :"
        Me.Lbl_Thue_Moitruong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Thue_Moitruong.WordWrap = False
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_Thue_Moitruong})
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Weight = 0.49868335714273637R
        '
        'Txt_Tien_Thue_Moitruong
        '
        Me.Txt_Tien_Thue_Moitruong.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tien_Thue_Moitruong.BorderWidth = 0
        Me.Txt_Tien_Thue_Moitruong.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tien_Thue_Moitruong.ForeColor = System.Drawing.Color.Navy
        Me.Txt_Tien_Thue_Moitruong.LocationFloat = New DevExpress.Utils.PointFloat(3.828108!, 2.0!)
        Me.Txt_Tien_Thue_Moitruong.Name = "Txt_Tien_Thue_Moitruong"
        Me.Txt_Tien_Thue_Moitruong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_Thue_Moitruong.SizeF = New System.Drawing.SizeF(119.0208!, 15.0!)
        Me.Txt_Tien_Thue_Moitruong.StylePriority.UseBorders = False
        Me.Txt_Tien_Thue_Moitruong.StylePriority.UseBorderWidth = False
        Me.Txt_Tien_Thue_Moitruong.StylePriority.UseFont = False
        Me.Txt_Tien_Thue_Moitruong.StylePriority.UseForeColor = False
        Me.Txt_Tien_Thue_Moitruong.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_Thue_Moitruong.Text = "0"
        Me.Txt_Tien_Thue_Moitruong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow_TongCong
        '
        Me.XrTableRow_TongCong.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell31, Me.XrTableCell33})
        Me.XrTableRow_TongCong.Name = "XrTableRow_TongCong"
        Me.XrTableRow_TongCong.Weight = 1.0R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell31.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tien_Thanhtoan1})
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.Text = " "
        Me.XrTableCell31.Weight = 2.4666120427684883R
        '
        'Lbl_Tien_Thanhtoan1
        '
        Me.Lbl_Tien_Thanhtoan1.BorderWidth = 0
        Me.Lbl_Tien_Thanhtoan1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tien_Thanhtoan1.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Tien_Thanhtoan1.LocationFloat = New DevExpress.Utils.PointFloat(314.1035!, 1.00003!)
        Me.Lbl_Tien_Thanhtoan1.Name = "Lbl_Tien_Thanhtoan1"
        Me.Lbl_Tien_Thanhtoan1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tien_Thanhtoan1.SizeF = New System.Drawing.SizeF(312.5891!, 15.0!)
        Me.Lbl_Tien_Thanhtoan1.StylePriority.UseBorderWidth = False
        Me.Lbl_Tien_Thanhtoan1.StylePriority.UseFont = False
        Me.Lbl_Tien_Thanhtoan1.StylePriority.UseForeColor = False
        Me.Lbl_Tien_Thanhtoan1.StylePriority.UseTextAlignment = False
        Me.Lbl_Tien_Thanhtoan1.Text = "Tổng số tiền thanh toán :"
        Me.Lbl_Tien_Thanhtoan1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Tien_Thanhtoan1.WordWrap = False
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_TongCong})
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = " "
        Me.XrTableCell33.Weight = 0.49868335714273637R
        '
        'Txt_TongCong
        '
        Me.Txt_TongCong.BorderWidth = 0
        Me.Txt_TongCong.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TongCong.ForeColor = System.Drawing.Color.Navy
        Me.Txt_TongCong.LocationFloat = New DevExpress.Utils.PointFloat(3.828108!, 1.000031!)
        Me.Txt_TongCong.Name = "Txt_TongCong"
        Me.Txt_TongCong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TongCong.SizeF = New System.Drawing.SizeF(119.0208!, 15.0!)
        Me.Txt_TongCong.StylePriority.UseBorderWidth = False
        Me.Txt_TongCong.StylePriority.UseFont = False
        Me.Txt_TongCong.StylePriority.UseForeColor = False
        Me.Txt_TongCong.StylePriority.UseTextAlignment = False
        Me.Txt_TongCong.Text = "0"
        Me.Txt_TongCong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.XrTableCell17})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tien_bangchu1})
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Weight = 0.59244694743832401R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.ThanhTien_Text})
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Weight = 2.3728484524729003R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell32})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 4.117646237726048R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.BorderWidth = 0
        Me.XrTableCell32.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Ky_NguoiMua, Me.Txt_Sign, Me.Lbl_NguoiMua, Me.Img_Sign, Me.XrLabel67, Me.XrLabel69, Me.Img_Sign_KH, Me.Txt_Sign_KH, Me.Lbl_Title_ThayTheHD, Me.Lbl_NguoiChuyenDoi, Me.Lbl_Ky_NguoiChuyenDoi, Me.Lbl_NgayChuyenDoi, Me.Lbl_Key_CKSo_KH, Me.Lbl_Key_CKSo_CTy, Me.Pic_QRCode})
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseBorderWidth = False
        Me.XrTableCell32.Weight = 2.9652953999112244R
        '
        'Pic_QRCode
        '
        Me.Pic_QRCode.LocationFloat = New DevExpress.Utils.PointFloat(4.041324!, 4.0!)
        Me.Pic_QRCode.Name = "Pic_QRCode"
        Me.Pic_QRCode.SizeF = New System.Drawing.SizeF(90.0!, 90.0!)
        Me.Pic_QRCode.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.Pic_QRCode.Visible = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader1.HeightF = 22.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupHeader2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Gach_Cheo2, Me.Gach_Cheo1, Me.Img_Logo, Me.Txt_MaCongTo, Me.XrLabel3, Me.Txt_NgayHoadon, Me.XrTable4, Me.XrLabel7, Me.XrLabel13, Me.Lbl_MST_CCCD_Mua, Me.XrLabel2, Me.XrLabel5, Me.XrLabel1, Me.XrLabel6, Me.Mau_HoaDon, Me.So_HoaDon, Me.Txt_KySuDung, Me.TEN_HOADON, Me.XrLabel8, Me.XrLabel10, Me.TEN_CONGTY, Me.XrLabel16, Me.XrLabel18, Me.MST_CONGTY, Me.DIACHI_CONGTY, Me.TEL_CONGTY, Me.XrLabel25, Me.TEN_NH_CONGTY, Me.XrLine1, Me.XrLine2, Me.XrLine3, Me.TEN_KHACHHANG, Me.MST_KHACHHANG, Me.DIACHI_KHACHHANG, Me.TEN_NH_KHACHHANG, Me.XrLine4, Me.XrLine5, Me.TEL_KHACHHANG, Me.KyHieu_HoaDon, Me.Txt_Ma_Hoadon})
        Me.GroupHeader2.HeightF = 212.0417!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StylePriority.UseBorderDashStyle = False
        Me.GroupHeader2.StylePriority.UseBorders = False
        '
        'Img_Logo
        '
        Me.Img_Logo.LocationFloat = New DevExpress.Utils.PointFloat(5.374806!, 5.833299!)
        Me.Img_Logo.Name = "Img_Logo"
        Me.Img_Logo.SizeF = New System.Drawing.SizeF(168.3275!, 68.0!)
        Me.Img_Logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'Txt_MaCongTo
        '
        Me.Txt_MaCongTo.AutoWidth = True
        Me.Txt_MaCongTo.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MaCongTo.ForeColor = System.Drawing.Color.Navy
        Me.Txt_MaCongTo.LocationFloat = New DevExpress.Utils.PointFloat(90.05729!, 176.3749!)
        Me.Txt_MaCongTo.Name = "Txt_MaCongTo"
        Me.Txt_MaCongTo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_MaCongTo.SizeF = New System.Drawing.SizeF(145.3117!, 15.99998!)
        Me.Txt_MaCongTo.StylePriority.UseFont = False
        Me.Txt_MaCongTo.StylePriority.UseForeColor = False
        Me.Txt_MaCongTo.StylePriority.UseTextAlignment = False
        Me.Txt_MaCongTo.Text = " "
        Me.Txt_MaCongTo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_MaCongTo.WordWrap = False
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(9.3748!, 176.3749!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(85.0!, 16.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Mã công tơ:"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Txt_NgayHoadon
        '
        Me.Txt_NgayHoadon.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_NgayHoadon.ForeColor = System.Drawing.Color.Navy
        Me.Txt_NgayHoadon.LocationFloat = New DevExpress.Utils.PointFloat(172.7023!, 35.00005!)
        Me.Txt_NgayHoadon.Multiline = True
        Me.Txt_NgayHoadon.Name = "Txt_NgayHoadon"
        Me.Txt_NgayHoadon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_NgayHoadon.SizeF = New System.Drawing.SizeF(410.1652!, 21.66651!)
        Me.Txt_NgayHoadon.StylePriority.UseFont = False
        Me.Txt_NgayHoadon.StylePriority.UseForeColor = False
        Me.Txt_NgayHoadon.StylePriority.UseTextAlignment = False
        Me.Txt_NgayHoadon.Text = "Ngày ... tháng .... năm"
        Me.Txt_NgayHoadon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable4
        '
        Me.XrTable4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTable4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable4.ForeColor = System.Drawing.Color.Navy
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 194.0417!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(756.9998!, 18.0!)
        Me.XrTable4.StylePriority.UseBorderDashStyle = False
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseForeColor = False
        Me.XrTable4.StylePriority.UsePadding = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell3, Me.XrTableCell10, Me.XrTableCell11})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseTextAlignment = False
        Me.XrTableRow2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow2.Weight = 1.093406298043059R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell7.Multiline = True
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.Text = "Chỉ số cũ:"
        Me.XrTableCell7.Weight = 0.5460471451114439R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_SoDauky})
        Me.XrTableCell8.Multiline = True
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Weight = 0.5810323256694551R
        '
        'Txt_SoDauky
        '
        Me.Txt_SoDauky.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_SoDauky.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_SoDauky.ForeColor = System.Drawing.Color.Navy
        Me.Txt_SoDauky.LocationFloat = New DevExpress.Utils.PointFloat(4.483795!, 1.0!)
        Me.Txt_SoDauky.Name = "Txt_SoDauky"
        Me.Txt_SoDauky.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_SoDauky.SizeF = New System.Drawing.SizeF(99.26642!, 16.0!)
        Me.Txt_SoDauky.StylePriority.UseBorders = False
        Me.Txt_SoDauky.StylePriority.UseFont = False
        Me.Txt_SoDauky.StylePriority.UseForeColor = False
        Me.Txt_SoDauky.StylePriority.UseTextAlignment = False
        Me.Txt_SoDauky.Text = "0000000"
        Me.Txt_SoDauky.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_SoDauky.WordWrap = False
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Multiline = True
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.Text = "Chỉ số mới :"
        Me.XrTableCell9.Weight = 0.55365529563111863R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_SoCuoiKy})
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Weight = 0.5673413088956665R
        '
        'Txt_SoCuoiKy
        '
        Me.Txt_SoCuoiKy.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_SoCuoiKy.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_SoCuoiKy.ForeColor = System.Drawing.Color.Navy
        Me.Txt_SoCuoiKy.LocationFloat = New DevExpress.Utils.PointFloat(7.000014!, 1.0!)
        Me.Txt_SoCuoiKy.Name = "Txt_SoCuoiKy"
        Me.Txt_SoCuoiKy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_SoCuoiKy.SizeF = New System.Drawing.SizeF(104.458!, 16.0!)
        Me.Txt_SoCuoiKy.StylePriority.UseBorders = False
        Me.Txt_SoCuoiKy.StylePriority.UseFont = False
        Me.Txt_SoCuoiKy.StylePriority.UseForeColor = False
        Me.Txt_SoCuoiKy.StylePriority.UseTextAlignment = False
        Me.Txt_SoCuoiKy.Text = "0000000"
        Me.Txt_SoCuoiKy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_SoCuoiKy.WordWrap = False
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Multiline = True
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Số sử dụng :"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell10.Weight = 0.846127457734764R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_SoSuDung})
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Weight = 0.62556596202438173R
        '
        'Txt_SoSuDung
        '
        Me.Txt_SoSuDung.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_SoSuDung.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_SoSuDung.ForeColor = System.Drawing.Color.Navy
        Me.Txt_SoSuDung.LocationFloat = New DevExpress.Utils.PointFloat(8.626205!, 1.0!)
        Me.Txt_SoSuDung.Name = "Txt_SoSuDung"
        Me.Txt_SoSuDung.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_SoSuDung.SizeF = New System.Drawing.SizeF(109.6808!, 16.0!)
        Me.Txt_SoSuDung.StylePriority.UseBorders = False
        Me.Txt_SoSuDung.StylePriority.UseFont = False
        Me.Txt_SoSuDung.StylePriority.UseForeColor = False
        Me.Txt_SoSuDung.StylePriority.UseTextAlignment = False
        Me.Txt_SoSuDung.Text = "000000"
        Me.Txt_SoSuDung.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_SoSuDung.WordWrap = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(9.374802!, 127.9167!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(108.2083!, 17.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Tên khách hàng :"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel7.WordWrap = False
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(9.3748!, 161.0417!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(72.33335!, 16.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Tài khoản : "
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel13.WordWrap = False
        '
        'Lbl_MST_CCCD_Mua
        '
        Me.Lbl_MST_CCCD_Mua.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MST_CCCD_Mua.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_MST_CCCD_Mua.LocationFloat = New DevExpress.Utils.PointFloat(579.1039!, 144.9166!)
        Me.Lbl_MST_CCCD_Mua.Name = "Lbl_MST_CCCD_Mua"
        Me.Lbl_MST_CCCD_Mua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_MST_CCCD_Mua.SizeF = New System.Drawing.SizeF(79.20831!, 16.0!)
        Me.Lbl_MST_CCCD_Mua.StylePriority.UseFont = False
        Me.Lbl_MST_CCCD_Mua.StylePriority.UseForeColor = False
        Me.Lbl_MST_CCCD_Mua.StylePriority.UseTextAlignment = False
        Me.Lbl_MST_CCCD_Mua.Text = "Mã số thuế : "
        Me.Lbl_MST_CCCD_Mua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_MST_CCCD_Mua.WordWrap = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(578.8676!, 161.0417!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(74.05731!, 16.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Điện thoại : "
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(9.3748!, 144.9167!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(58.70835!, 16.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Địa chỉ :"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel5.WordWrap = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(578.8676!, 107.5416!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(74.05731!, 16.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Điện thoại : "
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Txt_Ma_Hoadon
        '
        Me.Txt_Ma_Hoadon.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ma_Hoadon.ForeColor = System.Drawing.Color.DarkRed
        Me.Txt_Ma_Hoadon.LocationFloat = New DevExpress.Utils.PointFloat(172.7023!, 56.66656!)
        Me.Txt_Ma_Hoadon.Name = "Txt_Ma_Hoadon"
        Me.Txt_Ma_Hoadon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Ma_Hoadon.SizeF = New System.Drawing.SizeF(410.1652!, 15.99998!)
        Me.Txt_Ma_Hoadon.StylePriority.UseFont = False
        Me.Txt_Ma_Hoadon.StylePriority.UseForeColor = False
        Me.Txt_Ma_Hoadon.StylePriority.UseTextAlignment = False
        Me.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: "
        Me.Txt_Ma_Hoadon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_Ma_Hoadon.Visible = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupFooter1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupFooter1.HeightF = 206.0!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.StylePriority.UseBorderDashStyle = False
        Me.GroupFooter1.StylePriority.UseBorders = False
        '
        'DataSet_HoaDon2
        '
        Me.DataSet_HoaDon2.DataSetName = "DataSet_HoaDon"
        Me.DataSet_HoaDon2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Report_Hoadon_Nuoc_1
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1})
        Me.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.DashDotDot
        Me.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.DataMember = "KHACH_HANG"
        Me.DataSource = Me.DataSet_HoaDon2
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(34, 34, 24, 50)
        Me.PageHeight = 583
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A5
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "12.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_HoaDon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
