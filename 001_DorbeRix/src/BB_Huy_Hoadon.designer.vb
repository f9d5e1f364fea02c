Partial Class BB_Huy_Hoadon
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BB_Huy_Hoadon))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTab_TenHangHoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Lbl_SoTrang = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Tongtrang = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.DataSet11 = New DataSet_HoaDon()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_ChuKy = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Img_Sign = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.Img_Sign_KH = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrTable_TongTien = New DevExpress.XtraReports.UI.XRTable()
        Me.XrRow_TienHang = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tong_TienHang = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_TienGiamGia = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tien_GiamGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_TienKhongVAT = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Tien_ChietKhau = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.XrRow_TongCong = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_TyGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_TyGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Txt_Tong_Cong_TT = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_HoaDon_Huy = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_ChucVu_Ban = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_DaiDien_Ban = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_NgayHuy = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_ChucVu_Mua = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_DaiDien_Mua = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_So_BienBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_ThongTu = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_NghiDinh = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Ten_BienBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_DV_TIENTE = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_DV_TIENTE = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Diachi_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.LBL_LIENHOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEL_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.DIACHI_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.NGAY_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEL_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DIACHI_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_KHACHHANG = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel36 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.ForeColor = System.Drawing.Color.Black
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(756.9998!, 26.5!)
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
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTab_TenHangHoa, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell42})
        Me.XrTableRow4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.StylePriority.UseFont = False
        Me.XrTableRow4.Weight = 0.46153823710653075R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrTableCell19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.STT")})
        Me.XrTableCell19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBorderDashStyle = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell19.Weight = 0.17675312196661536R
        '
        'XrTab_TenHangHoa
        '
        Me.XrTab_TenHangHoa.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_TEN_VT")})
        Me.XrTab_TenHangHoa.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTab_TenHangHoa.Multiline = True
        Me.XrTab_TenHangHoa.Name = "XrTab_TenHangHoa"
        Me.XrTab_TenHangHoa.StylePriority.UseFont = False
        Me.XrTab_TenHangHoa.Text = "B"
        Me.XrTab_TenHangHoa.Weight = 1.7517392766265554R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_DV_TINH")})
        Me.XrTableCell21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Multiline = True
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "C"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell21.Weight = 0.2525044663507807R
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
        Me.XrTableCell22.Weight = 0.5050089329922831R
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
        Me.XrTableCell23.Weight = 0.505008934485237R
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
        Me.XrTableCell42.Weight = 0.631901832519934R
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
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_SoTrang, Me.Txt_Tongtrang})
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.StylePriority.UseBorders = False
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Lbl_SoTrang
        '
        Me.Lbl_SoTrang.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_SoTrang.ForeColor = System.Drawing.Color.Black
        Me.Lbl_SoTrang.LocationFloat = New DevExpress.Utils.PointFloat(434.0454!, 2.99996!)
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
        Me.Txt_Tongtrang.LocationFloat = New DevExpress.Utils.PointFloat(715.0599!, 2.99998!)
        Me.Txt_Tongtrang.Name = "Txt_Tongtrang"
        Me.Txt_Tongtrang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tongtrang.SizeF = New System.Drawing.SizeF(38.94006!, 15.0!)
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
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.ForeColor = System.Drawing.Color.Black
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(756.9999!, 72.91666!)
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
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell34})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseTextAlignment = False
        Me.XrTableRow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow1.Weight = 1.2072608286641815R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell1.Weight = 0.1722115511371037R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.Text = "Tên hàng hóa dịch vụ"
        Me.XrTableCell2.Weight = 1.6658873710583837R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Multiline = True
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Đơn vị tính"
        Me.XrTableCell3.Weight = 0.24066892473983761R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Số lượng"
        Me.XrTableCell4.Weight = 0.4813378532553911R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Đơn giá"
        Me.XrTableCell5.Weight = 0.48133784501808335R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Text = "Thành tiền"
        Me.XrTableCell34.Weight = 0.6022833665647933R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell36})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseTextAlignment = False
        Me.XrTableRow2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow2.Weight = 0.6989403921682785R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "1"
        Me.XrTableCell7.Weight = 0.17675312196661536R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "2"
        Me.XrTableCell8.Weight = 1.7098202847897266R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "3"
        Me.XrTableCell9.Weight = 0.2470158492034658R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.Text = "4"
        Me.XrTableCell10.Weight = 0.49403169355610493R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "5"
        Me.XrTableCell11.Weight = 0.4940316950490589R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Text = "6=4x5"
        Me.XrTableCell36.Weight = 0.6181667746716395R
        '
        'Lbl_Key_CKSo_CTy
        '
        Me.Lbl_Key_CKSo_CTy.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CTy.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Key_CKSo_CTy.BorderWidth = 0
        Me.Lbl_Key_CKSo_CTy.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_CTy.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CTy.LocationFloat = New DevExpress.Utils.PointFloat(494.7234!, 92.17168!)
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
        Me.Lbl_Key_CKSo_KH.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Key_CKSo_KH.BorderWidth = 0
        Me.Lbl_Key_CKSo_KH.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_KH.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_KH.LocationFloat = New DevExpress.Utils.PointFloat(31.13516!, 87.17168!)
        Me.Lbl_Key_CKSo_KH.Multiline = True
        Me.Lbl_Key_CKSo_KH.Name = "Lbl_Key_CKSo_KH"
        Me.Lbl_Key_CKSo_KH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_KH.SizeF = New System.Drawing.SizeF(215.7501!, 24.04156!)
        Me.Lbl_Key_CKSo_KH.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseBorders = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseBorderWidth = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseFont = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseForeColor = False
        Me.Lbl_Key_CKSo_KH.StylePriority.UseTextAlignment = False
        Me.Lbl_Key_CKSo_KH.Text = "Key_CKSo"
        Me.Lbl_Key_CKSo_KH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Key_CKSo_KH.Visible = False
        '
        'Lbl_Title_ThayTheHD
        '
        Me.Lbl_Title_ThayTheHD.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_Title_ThayTheHD.BorderWidth = 0
        Me.Lbl_Title_ThayTheHD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_ThayTheHD.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Title_ThayTheHD.LocationFloat = New DevExpress.Utils.PointFloat(10.42402!, 23.02346!)
        Me.Lbl_Title_ThayTheHD.Multiline = True
        Me.Lbl_Title_ThayTheHD.Name = "Lbl_Title_ThayTheHD"
        Me.Lbl_Title_ThayTheHD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_ThayTheHD.SizeF = New System.Drawing.SizeF(743.4898!, 34.00003!)
        Me.Lbl_Title_ThayTheHD.StylePriority.UseBorders = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseBorderWidth = False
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
        Me.Txt_Sign_KH.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_KH.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(12.88656!, 62.13005!)
        Me.Txt_Sign_KH.Multiline = True
        Me.Txt_Sign_KH.Name = "Txt_Sign_KH"
        Me.Txt_Sign_KH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_KH.SizeF = New System.Drawing.SizeF(258.0656!, 24.04156!)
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
        'Lbl_Title_Sign_NguoiBan
        '
        Me.Lbl_Title_Sign_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_Sign_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(526.6888!, 30.71333!)
        Me.Lbl_Title_Sign_NguoiBan.Name = "Lbl_Title_Sign_NguoiBan"
        Me.Lbl_Title_Sign_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_NguoiBan.SizeF = New System.Drawing.SizeF(200.0827!, 16.75002!)
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_NguoiBan.Text = "(Chữ ký điện tử, chữ ký số)"
        Me.Lbl_Title_Sign_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Lbl_Title_NguoiBan
        '
        Me.Lbl_Title_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(526.6888!, 11.96342!)
        Me.Lbl_Title_NguoiBan.Name = "Lbl_Title_NguoiBan"
        Me.Lbl_Title_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_NguoiBan.SizeF = New System.Drawing.SizeF(200.0827!, 16.75002!)
        Me.Lbl_Title_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_NguoiBan.Text = "NGƯỜI BÁN HÀNG"
        Me.Lbl_Title_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Lbl_Title_NguoiBan.WordWrap = False
        '
        'Lbl_Ky_NguoiMua
        '
        Me.Lbl_Ky_NguoiMua.BorderWidth = 0
        Me.Lbl_Ky_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ky_NguoiMua.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Ky_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(44.5377!, 30.71333!)
        Me.Lbl_Ky_NguoiMua.Name = "Lbl_Ky_NguoiMua"
        Me.Lbl_Ky_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ky_NguoiMua.SizeF = New System.Drawing.SizeF(178.7953!, 18.0!)
        Me.Lbl_Ky_NguoiMua.StylePriority.UseBorderWidth = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_Ky_NguoiMua.Text = "(Chữ ký số (nếu có))"
        Me.Lbl_Ky_NguoiMua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Lbl_NguoiMua
        '
        Me.Lbl_NguoiMua.BorderWidth = 0
        Me.Lbl_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NguoiMua.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(44.5377!, 11.96342!)
        Me.Lbl_NguoiMua.Name = "Lbl_NguoiMua"
        Me.Lbl_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NguoiMua.SizeF = New System.Drawing.SizeF(178.7953!, 18.0!)
        Me.Lbl_NguoiMua.StylePriority.UseBorderWidth = False
        Me.Lbl_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_NguoiMua.Text = "NGƯỜI MUA HÀNG"
        Me.Lbl_NguoiMua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Lbl_NguoiMua.WordWrap = False
        '
        'Txt_Sign
        '
        Me.Txt_Sign.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign.BorderWidth = 1
        Me.Txt_Sign.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign.LocationFloat = New DevExpress.Utils.PointFloat(494.7234!, 62.13007!)
        Me.Txt_Sign.Multiline = True
        Me.Txt_Sign.Name = "Txt_Sign"
        Me.Txt_Sign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign.SizeF = New System.Drawing.SizeF(258.0656!, 24.04156!)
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
        'XrTable_TienBangChu
        '
        Me.XrTable_TienBangChu.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable_TienBangChu.BorderWidth = 1
        Me.XrTable_TienBangChu.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 216.0!)
        Me.XrTable_TienBangChu.Name = "XrTable_TienBangChu"
        Me.XrTable_TienBangChu.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrRow_TienBangChu, Me.XrTableRow5, Me.XrTableRow3, Me.XrRow_ChuKy})
        Me.XrTable_TienBangChu.SizeF = New System.Drawing.SizeF(756.9998!, 297.0234!)
        Me.XrTable_TienBangChu.StylePriority.UseBorders = False
        Me.XrTable_TienBangChu.StylePriority.UseBorderWidth = False
        '
        'XrRow_TienBangChu
        '
        Me.XrRow_TienBangChu.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell35, Me.XrTableCell38})
        Me.XrRow_TienBangChu.Name = "XrRow_TienBangChu"
        Me.XrRow_TienBangChu.Weight = 1.0R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell35.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tien_bangchu1})
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.Weight = 0.6571748624310841R
        '
        'Lbl_Tien_bangchu1
        '
        Me.Lbl_Tien_bangchu1.BorderWidth = 0
        Me.Lbl_Tien_bangchu1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tien_bangchu1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tien_bangchu1.LocationFloat = New DevExpress.Utils.PointFloat(2.424288!, 3.166763!)
        Me.Lbl_Tien_bangchu1.Name = "Lbl_Tien_bangchu1"
        Me.Lbl_Tien_bangchu1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tien_bangchu1.SizeF = New System.Drawing.SizeF(160.6587!, 27.83318!)
        Me.Lbl_Tien_bangchu1.StylePriority.UseBorderWidth = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseFont = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseForeColor = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseTextAlignment = False
        Me.Lbl_Tien_bangchu1.Text = "Số tiền viết bằng chữ:"
        Me.Lbl_Tien_bangchu1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell38.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.ThanhTien_Text})
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.StylePriority.UseBorders = False
        Me.XrTableCell38.Weight = 2.3428251375689153R
        '
        'ThanhTien_Text
        '
        Me.ThanhTien_Text.BorderWidth = 0
        Me.ThanhTien_Text.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThanhTien_Text.ForeColor = System.Drawing.Color.Black
        Me.ThanhTien_Text.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 3.166786!)
        Me.ThanhTien_Text.Name = "ThanhTien_Text"
        Me.ThanhTien_Text.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.ThanhTien_Text.SizeF = New System.Drawing.SizeF(585.6625!, 27.83318!)
        Me.ThanhTien_Text.StylePriority.UseBorderWidth = False
        Me.ThanhTien_Text.StylePriority.UseFont = False
        Me.ThanhTien_Text.StylePriority.UseForeColor = False
        Me.ThanhTien_Text.StylePriority.UsePadding = False
        Me.ThanhTien_Text.StylePriority.UseTextAlignment = False
        Me.ThanhTien_Text.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.BorderWidth = 0
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.StylePriority.UseBorderWidth = False
        Me.XrTableRow5.Weight = 1.65603620352177R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.Lbl_Title_ThayTheHD})
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Weight = 2.9999999999999996R
        '
        'XrLabel3
        '
        Me.XrLabel3.AutoWidth = True
        Me.XrLabel3.BorderWidth = 0
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.ForeColor = System.Drawing.Color.Black
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1.424288!, 2.023384!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(756.9418!, 20.0!)
        Me.XrLabel3.StylePriority.UseBorderWidth = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "3. Lý do huỷ hoá đơn: "
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow3
        '
        Me.XrTableRow3.BorderWidth = 0
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.StylePriority.UseBorderWidth = False
        Me.XrTableRow3.Weight = 2.3983976945882133R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel29, Me.XrLabel28, Me.XrLabel21})
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Weight = 2.9999999999999996R
        '
        'XrLabel29
        '
        Me.XrLabel29.AutoWidth = True
        Me.XrLabel29.BorderWidth = 0
        Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel29.ForeColor = System.Drawing.Color.Black
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 62.02338!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(754.7458!, 20.0!)
        Me.XrLabel29.StylePriority.UseBorderWidth = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseForeColor = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "Chúng tôi cam kết và hoàn toàn chịu trách nhiệm về việc thu hồi và xóa bỏ hóa đơn này."
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel28
        '
        Me.XrLabel28.AutoWidth = True
        Me.XrLabel28.BorderWidth = 0
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.ForeColor = System.Drawing.Color.Black
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(0.9999999!, 41.02349!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(754.7458!, 20.0!)
        Me.XrLabel28.StylePriority.UseBorderWidth = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseForeColor = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "Biên bản được hai bên nhất trí và lập thành 02 bản, mỗi bên giữ 01 bản và có giá trị pháp lý như nhau."
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel21
        '
        Me.XrLabel21.AutoWidth = True
        Me.XrLabel21.BorderWidth = 0
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel21.ForeColor = System.Drawing.Color.Black
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(0.9999999!, 0.0!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(754.7458!, 40.0!)
        Me.XrLabel21.StylePriority.UseBorderWidth = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseForeColor = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = " Vậy chúng tôi lập biên bản này để làm cơ sở huỷ hoá đơn viết sai trên và cam kết không sử dụng hoá đơn trên để kê khai thuế GTGT."
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrRow_ChuKy
        '
        Me.XrRow_ChuKy.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell54})
        Me.XrRow_ChuKy.Name = "XrRow_ChuKy"
        Me.XrRow_ChuKy.Weight = 3.4262820201384434R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.BorderWidth = 0
        Me.XrTableCell54.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Key_CKSo_KH, Me.Lbl_Key_CKSo_CTy, Me.Txt_Sign_KH, Me.Lbl_Title_Sign_NguoiBan, Me.Lbl_Title_NguoiBan, Me.Lbl_NguoiMua, Me.Txt_Sign, Me.Lbl_Ky_NguoiMua, Me.Img_Sign, Me.Img_Sign_KH})
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.StylePriority.UseBorderWidth = False
        Me.XrTableCell54.Weight = 2.9999999999999996R
        '
        'Img_Sign
        '
        Me.Img_Sign.BorderWidth = 0
        Me.Img_Sign.Image = CType(resources.GetObject("Img_Sign.Image"), System.Drawing.Image)
        Me.Img_Sign.LocationFloat = New DevExpress.Utils.PointFloat(497.4356!, 64.13007!)
        Me.Img_Sign.Name = "Img_Sign"
        Me.Img_Sign.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign.StylePriority.UseBorderWidth = False
        Me.Img_Sign.Visible = False
        '
        'Img_Sign_KH
        '
        Me.Img_Sign_KH.BorderWidth = 0
        Me.Img_Sign_KH.Image = CType(resources.GetObject("Img_Sign_KH.Image"), System.Drawing.Image)
        Me.Img_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(15.99971!, 64.13007!)
        Me.Img_Sign_KH.Name = "Img_Sign_KH"
        Me.Img_Sign_KH.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_KH.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_KH.StylePriority.UseBorderWidth = False
        Me.Img_Sign_KH.Visible = False
        '
        'XrTable_TongTien
        '
        Me.XrTable_TongTien.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable_TongTien.ForeColor = System.Drawing.Color.Black
        Me.XrTable_TongTien.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable_TongTien.Name = "XrTable_TongTien"
        Me.XrTable_TongTien.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrRow_TienHang, Me.XrRow_TienGiamGia, Me.XrRow_TienKhongVAT, Me.XrRow_VAT0, Me.XrRow_VAT5, Me.XrRow_VAT10, Me.XrRow_VATKhac, Me.XrRow_TongThue, Me.XrRow_TongCong})
        Me.XrTable_TongTien.SizeF = New System.Drawing.SizeF(756.9998!, 216.0!)
        Me.XrTable_TongTien.StylePriority.UseBorders = False
        Me.XrTable_TongTien.StylePriority.UseForeColor = False
        '
        'XrRow_TienHang
        '
        Me.XrRow_TienHang.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.XrTableCell45})
        Me.XrRow_TienHang.Name = "XrRow_TienHang"
        Me.XrRow_TienHang.Weight = 1.0R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel49})
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.Weight = 2.475152467305413R
        '
        'XrLabel49
        '
        Me.XrLabel49.BorderWidth = 0
        Me.XrLabel49.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel49.ForeColor = System.Drawing.Color.Black
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(397.6348!, 1.249972!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(225.9583!, 20.0!)
        Me.XrLabel49.StylePriority.UseBorderWidth = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UseForeColor = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        Me.XrLabel49.Text = "Tổng cộng tiền hàng"
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel49.WordWrap = False
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_TienHang})
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Weight = 0.49014293260581154R
        '
        'Txt_Tong_TienHang
        '
        Me.Txt_Tong_TienHang.BorderWidth = 0
        Me.Txt_Tong_TienHang.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_TienHang.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_TienHang.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.249972!)
        Me.Txt_Tong_TienHang.Name = "Txt_Tong_TienHang"
        Me.Txt_Tong_TienHang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_TienHang.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_Tong_TienHang.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_TienHang.StylePriority.UseFont = False
        Me.Txt_Tong_TienHang.StylePriority.UseForeColor = False
        Me.Txt_Tong_TienHang.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_TienHang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TienGiamGia
        '
        Me.XrRow_TienGiamGia.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell14})
        Me.XrRow_TienGiamGia.Name = "XrRow_TienGiamGia"
        Me.XrRow_TienGiamGia.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel15})
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Weight = 2.47515246543999R
        '
        'XrLabel15
        '
        Me.XrLabel15.BorderWidth = 0
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.ForeColor = System.Drawing.Color.Black
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(397.6348!, 2.000046!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(225.9583!, 20.0!)
        Me.XrLabel15.StylePriority.UseBorderWidth = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseForeColor = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Tiền giảm giá, chiết khấu"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel15.WordWrap = False
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_GiamGia})
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Weight = 0.49014293447123425R
        '
        'Txt_Tien_GiamGia
        '
        Me.Txt_Tien_GiamGia.BorderWidth = 0
        Me.Txt_Tien_GiamGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tien_GiamGia.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tien_GiamGia.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.000032!)
        Me.Txt_Tien_GiamGia.Name = "Txt_Tien_GiamGia"
        Me.Txt_Tien_GiamGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_GiamGia.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_Tien_GiamGia.StylePriority.UseBorderWidth = False
        Me.Txt_Tien_GiamGia.StylePriority.UseFont = False
        Me.Txt_Tien_GiamGia.StylePriority.UseForeColor = False
        Me.Txt_Tien_GiamGia.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_GiamGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TienKhongVAT
        '
        Me.XrRow_TienKhongVAT.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell50, Me.XrTableCell61})
        Me.XrRow_TienKhongVAT.Name = "XrRow_TienKhongVAT"
        Me.XrRow_TienKhongVAT.Weight = 1.0R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tien_ChietKhau})
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Weight = 2.475152948188475R
        '
        'Lbl_Tien_ChietKhau
        '
        Me.Lbl_Tien_ChietKhau.BorderWidth = 0
        Me.Lbl_Tien_ChietKhau.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tien_ChietKhau.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tien_ChietKhau.LocationFloat = New DevExpress.Utils.PointFloat(376.5722!, 1.999958!)
        Me.Lbl_Tien_ChietKhau.Name = "Lbl_Tien_ChietKhau"
        Me.Lbl_Tien_ChietKhau.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tien_ChietKhau.SizeF = New System.Drawing.SizeF(247.0209!, 20.00001!)
        Me.Lbl_Tien_ChietKhau.StylePriority.UseBorderWidth = False
        Me.Lbl_Tien_ChietKhau.StylePriority.UseFont = False
        Me.Lbl_Tien_ChietKhau.StylePriority.UseForeColor = False
        Me.Lbl_Tien_ChietKhau.StylePriority.UseTextAlignment = False
        Me.Lbl_Tien_ChietKhau.Text = "Hàng hóa không chịu thuế GTGT"
        Me.Lbl_Tien_ChietKhau.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Tien_ChietKhau.WordWrap = False
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Weight = 0.4901424517227493R
        '
        'XrRow_VAT0
        '
        Me.XrRow_VAT0.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell17})
        Me.XrRow_VAT0.Name = "XrRow_VAT0"
        Me.XrRow_VAT0.Weight = 1.0R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4})
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Weight = 2.4751517987762983R
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderWidth = 0
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.ForeColor = System.Drawing.Color.Black
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(397.6348!, 0.999977!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(225.9583!, 20.0!)
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Tiền thuế GTGT 0%"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel4.WordWrap = False
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_VAT0})
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.Text = " "
        Me.XrTableCell17.Weight = 0.49014360113492605R
        '
        'Txt_Tong_VAT0
        '
        Me.Txt_Tong_VAT0.BorderWidth = 0
        Me.Txt_Tong_VAT0.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VAT0.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.9999771!)
        Me.Txt_Tong_VAT0.Name = "Txt_Tong_VAT0"
        Me.Txt_Tong_VAT0.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT0.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_Tong_VAT0.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT0.StylePriority.UseFont = False
        Me.Txt_Tong_VAT0.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT0.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT0.Text = "0"
        Me.Txt_Tong_VAT0.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VAT5
        '
        Me.XrRow_VAT5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27, Me.XrTableCell47})
        Me.XrRow_VAT5.Name = "XrRow_VAT5"
        Me.XrRow_VAT5.Weight = 1.0R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell27.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tong_VAT5})
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.Text = " "
        Me.XrTableCell27.Weight = 2.4751519910009234R
        '
        'Lbl_Tong_VAT5
        '
        Me.Lbl_Tong_VAT5.BorderWidth = 0
        Me.Lbl_Tong_VAT5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tong_VAT5.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tong_VAT5.LocationFloat = New DevExpress.Utils.PointFloat(397.6348!, 1.749985!)
        Me.Lbl_Tong_VAT5.Name = "Lbl_Tong_VAT5"
        Me.Lbl_Tong_VAT5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tong_VAT5.SizeF = New System.Drawing.SizeF(225.9583!, 20.0!)
        Me.Lbl_Tong_VAT5.StylePriority.UseBorderWidth = False
        Me.Lbl_Tong_VAT5.StylePriority.UseFont = False
        Me.Lbl_Tong_VAT5.StylePriority.UseForeColor = False
        Me.Lbl_Tong_VAT5.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_VAT5.Text = "Tiền thuế GTGT 5%"
        Me.Lbl_Tong_VAT5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Tong_VAT5.WordWrap = False
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_VAT5})
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Weight = 0.49014340891030106R
        '
        'Txt_Tong_VAT5
        '
        Me.Txt_Tong_VAT5.BorderWidth = 0
        Me.Txt_Tong_VAT5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VAT5.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT5.LocationFloat = New DevExpress.Utils.PointFloat(0.0001052618!, 1.749977!)
        Me.Txt_Tong_VAT5.Name = "Txt_Tong_VAT5"
        Me.Txt_Tong_VAT5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT5.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_Tong_VAT5.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT5.StylePriority.UseFont = False
        Me.Txt_Tong_VAT5.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT5.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VAT10
        '
        Me.XrRow_VAT10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell30, Me.XrTableCell48})
        Me.XrRow_VAT10.Name = "XrRow_VAT10"
        Me.XrRow_VAT10.Weight = 1.0R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tong_VAT10})
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.Text = " "
        Me.XrTableCell30.Weight = 2.4751519910009234R
        '
        'Lbl_Tong_VAT10
        '
        Me.Lbl_Tong_VAT10.BorderWidth = 0
        Me.Lbl_Tong_VAT10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tong_VAT10.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tong_VAT10.LocationFloat = New DevExpress.Utils.PointFloat(397.6348!, 1.499977!)
        Me.Lbl_Tong_VAT10.Name = "Lbl_Tong_VAT10"
        Me.Lbl_Tong_VAT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tong_VAT10.SizeF = New System.Drawing.SizeF(225.9583!, 20.00001!)
        Me.Lbl_Tong_VAT10.StylePriority.UseBorderWidth = False
        Me.Lbl_Tong_VAT10.StylePriority.UseFont = False
        Me.Lbl_Tong_VAT10.StylePriority.UseForeColor = False
        Me.Lbl_Tong_VAT10.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_VAT10.Text = "Tiền thuế GTGT 10%"
        Me.Lbl_Tong_VAT10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Tong_VAT10.WordWrap = False
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_VAT10})
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Weight = 0.49014340891030106R
        '
        'Txt_Tong_VAT10
        '
        Me.Txt_Tong_VAT10.BorderWidth = 0
        Me.Txt_Tong_VAT10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VAT10.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT10.LocationFloat = New DevExpress.Utils.PointFloat(0.0001052618!, 1.499985!)
        Me.Txt_Tong_VAT10.Name = "Txt_Tong_VAT10"
        Me.Txt_Tong_VAT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT10.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_Tong_VAT10.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT10.StylePriority.UseFont = False
        Me.Txt_Tong_VAT10.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT10.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VATKhac
        '
        Me.XrRow_VATKhac.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell33, Me.XrTableCell49})
        Me.XrRow_VATKhac.Name = "XrRow_VATKhac"
        Me.XrRow_VATKhac.Weight = 1.0R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel12})
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = " "
        Me.XrTableCell33.Weight = 2.4751519910009234R
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderWidth = 0
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.ForeColor = System.Drawing.Color.Black
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(397.6348!, 0.999908!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(225.9583!, 20.0!)
        Me.XrLabel12.StylePriority.UseBorderWidth = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseForeColor = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Tiền thuế GTGT Khác"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel12.WordWrap = False
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_VATKhac})
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Weight = 0.49014340891030106R
        '
        'Txt_Tong_VATKhac
        '
        Me.Txt_Tong_VATKhac.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tong_VATKhac.BorderWidth = 0
        Me.Txt_Tong_VATKhac.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VATKhac.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VATKhac.LocationFloat = New DevExpress.Utils.PointFloat(0.0001052618!, 1.999939!)
        Me.Txt_Tong_VATKhac.Name = "Txt_Tong_VATKhac"
        Me.Txt_Tong_VATKhac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VATKhac.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_Tong_VATKhac.StylePriority.UseBorders = False
        Me.Txt_Tong_VATKhac.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VATKhac.StylePriority.UseFont = False
        Me.Txt_Tong_VATKhac.StylePriority.UseForeColor = False
        Me.Txt_Tong_VATKhac.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VATKhac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TongThue
        '
        Me.XrRow_TongThue.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell52, Me.XrTableCell53})
        Me.XrRow_TongThue.Name = "XrRow_TongThue"
        Me.XrRow_TongThue.Weight = 1.0R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel14})
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Weight = 2.4751519910009234R
        '
        'XrLabel14
        '
        Me.XrLabel14.BorderWidth = 0
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.ForeColor = System.Drawing.Color.Black
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(397.6348!, 0.0!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(225.9583!, 20.0!)
        Me.XrLabel14.StylePriority.UseBorderWidth = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseForeColor = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "Tổng tiền thuế GTGT"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel14.WordWrap = False
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_VAT})
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Weight = 0.49014340891030106R
        '
        'Txt_Tong_VAT
        '
        Me.Txt_Tong_VAT.BorderWidth = 0
        Me.Txt_Tong_VAT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VAT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT.LocationFloat = New DevExpress.Utils.PointFloat(0.0001052618!, 0.0!)
        Me.Txt_Tong_VAT.Name = "Txt_Tong_VAT"
        Me.Txt_Tong_VAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_Tong_VAT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT.StylePriority.UseFont = False
        Me.Txt_Tong_VAT.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TongCong
        '
        Me.XrRow_TongCong.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell56, Me.XrTableCell57})
        Me.XrRow_TongCong.Name = "XrRow_TongCong"
        Me.XrRow_TongCong.Weight = 1.0R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel11, Me.Lbl_TyGia, Me.Txt_TyGia})
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Weight = 2.4751519910009234R
        '
        'XrLabel11
        '
        Me.XrLabel11.BorderWidth = 0
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.ForeColor = System.Drawing.Color.Black
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(397.6348!, 0.999985!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(225.9583!, 20.0!)
        Me.XrLabel11.StylePriority.UseBorderWidth = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseForeColor = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "Tổng tiền thanh toán"
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel11.WordWrap = False
        '
        'Lbl_TyGia
        '
        Me.Lbl_TyGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TyGia.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(7.999706!, 1.999959!)
        Me.Lbl_TyGia.Name = "Lbl_TyGia"
        Me.Lbl_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_TyGia.SizeF = New System.Drawing.SizeF(55.0!, 20.0!)
        Me.Lbl_TyGia.StylePriority.UseFont = False
        Me.Lbl_TyGia.StylePriority.UseForeColor = False
        Me.Lbl_TyGia.StylePriority.UseTextAlignment = False
        Me.Lbl_TyGia.Text = "Tỷ giá:"
        Me.Lbl_TyGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_TyGia.Visible = False
        '
        'Txt_TyGia
        '
        Me.Txt_TyGia.AutoWidth = True
        Me.Txt_TyGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TyGia.ForeColor = System.Drawing.Color.Black
        Me.Txt_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(57.81552!, 1.999959!)
        Me.Txt_TyGia.Name = "Txt_TyGia"
        Me.Txt_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TyGia.SizeF = New System.Drawing.SizeF(140.0!, 20.0!)
        Me.Txt_TyGia.StylePriority.UseFont = False
        Me.Txt_TyGia.StylePriority.UseForeColor = False
        Me.Txt_TyGia.StylePriority.UseTextAlignment = False
        Me.Txt_TyGia.Text = "21.500 VNĐ/1USD"
        Me.Txt_TyGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_TyGia.Visible = False
        Me.Txt_TyGia.WordWrap = False
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Cong_TT})
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Weight = 0.49014340891030106R
        '
        'Txt_Tong_Cong_TT
        '
        Me.Txt_Tong_Cong_TT.BorderWidth = 0
        Me.Txt_Tong_Cong_TT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_Cong_TT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Cong_TT.LocationFloat = New DevExpress.Utils.PointFloat(0.0001052618!, 1.0!)
        Me.Txt_Tong_Cong_TT.Name = "Txt_Tong_Cong_TT"
        Me.Txt_Tong_Cong_TT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Cong_TT.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_Tong_Cong_TT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Cong_TT.StylePriority.UseFont = False
        Me.Txt_Tong_Cong_TT.StylePriority.UseForeColor = False
        Me.Txt_Tong_Cong_TT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Cong_TT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader1.HeightF = 72.91666!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupHeader2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel27, Me.Txt_HoaDon_Huy, Me.XrLabel26, Me.XrLabel25, Me.Txt_ChucVu_Ban, Me.XrLabel23, Me.Txt_DaiDien_Ban, Me.Txt_NgayHuy, Me.XrLabel19, Me.Txt_ChucVu_Mua, Me.XrLabel17, Me.Txt_DaiDien_Mua, Me.Txt_So_BienBan, Me.Txt_ThongTu, Me.Txt_NghiDinh, Me.Lbl_Ten_BienBan, Me.Txt_DV_TIENTE, Me.Lbl_DV_TIENTE, Me.XrLabel16, Me.Lbl_Diachi_CTy, Me.TEN_CONGTY, Me.LBL_LIENHOADON, Me.TEL_CONGTY, Me.MST_CONGTY, Me.DIACHI_CONGTY, Me.XrLabel13, Me.XrLabel1, Me.TEN_HOADON, Me.NGAY_HOADON, Me.XrLabel2, Me.TEL_KHACHHANG, Me.XrLabel34, Me.DIACHI_KHACHHANG, Me.MST_KHACHHANG, Me.XrLabel38, Me.TEN_KHACHHANG, Me.XrLabel36})
        Me.GroupHeader2.HeightF = 494.6249!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StylePriority.UseBorderDashStyle = False
        Me.GroupHeader2.StylePriority.UseBorders = False
        '
        'XrLabel27
        '
        Me.XrLabel27.AutoWidth = True
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.ForeColor = System.Drawing.Color.Black
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(1.058253!, 474.6249!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(246.8272!, 20.0!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseForeColor = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "2. Hàng hoá ghi trên hoá đơn gồm:"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Txt_HoaDon_Huy
        '
        Me.Txt_HoaDon_Huy.AutoWidth = True
        Me.Txt_HoaDon_Huy.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_HoaDon_Huy.ForeColor = System.Drawing.Color.Black
        Me.Txt_HoaDon_Huy.LocationFloat = New DevExpress.Utils.PointFloat(1.000245!, 451.6249!)
        Me.Txt_HoaDon_Huy.Name = "Txt_HoaDon_Huy"
        Me.Txt_HoaDon_Huy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_HoaDon_Huy.SizeF = New System.Drawing.SizeF(756.9418!, 20.0!)
        Me.Txt_HoaDon_Huy.StylePriority.UseFont = False
        Me.Txt_HoaDon_Huy.StylePriority.UseForeColor = False
        Me.Txt_HoaDon_Huy.StylePriority.UseTextAlignment = False
        Me.Txt_HoaDon_Huy.Text = "1. Hoá đơn bị huỷ Mẫu số: 1 Ký hiệu: K21TAV số : 00000001 phát hành: 11/11/2021"
        Me.Txt_HoaDon_Huy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel26
        '
        Me.XrLabel26.AutoWidth = True
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.ForeColor = System.Drawing.Color.Black
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(1.058269!, 429.625!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(756.9418!, 20.0!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseForeColor = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "Chúng tôi cùng tiến hành lập bên bản về việc xin huỷ hoá đơn như sau:"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.ForeColor = System.Drawing.Color.Black
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(0.9999514!, 217.7918!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(110.0!, 17.25!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseForeColor = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "Người đại diện:"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel25.Visible = False
        Me.XrLabel25.WordWrap = False
        '
        'Txt_ChucVu_Ban
        '
        Me.Txt_ChucVu_Ban.AutoWidth = True
        Me.Txt_ChucVu_Ban.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ChucVu_Ban.ForeColor = System.Drawing.Color.Black
        Me.Txt_ChucVu_Ban.LocationFloat = New DevExpress.Utils.PointFloat(491.6997!, 217.7918!)
        Me.Txt_ChucVu_Ban.Name = "Txt_ChucVu_Ban"
        Me.Txt_ChucVu_Ban.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_ChucVu_Ban.SizeF = New System.Drawing.SizeF(260.79!, 17.25!)
        Me.Txt_ChucVu_Ban.StylePriority.UseFont = False
        Me.Txt_ChucVu_Ban.StylePriority.UseForeColor = False
        Me.Txt_ChucVu_Ban.StylePriority.UseTextAlignment = False
        Me.Txt_ChucVu_Ban.Text = " "
        Me.Txt_ChucVu_Ban.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_ChucVu_Ban.Visible = False
        Me.Txt_ChucVu_Ban.WordWrap = False
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel23.ForeColor = System.Drawing.Color.Black
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(421.6996!, 217.7918!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(70.0!, 17.25!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseForeColor = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "Chức vụ:"
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel23.Visible = False
        '
        'Txt_DaiDien_Ban
        '
        Me.Txt_DaiDien_Ban.AutoWidth = True
        Me.Txt_DaiDien_Ban.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DaiDien_Ban.ForeColor = System.Drawing.Color.Black
        Me.Txt_DaiDien_Ban.LocationFloat = New DevExpress.Utils.PointFloat(110.6032!, 217.7918!)
        Me.Txt_DaiDien_Ban.Name = "Txt_DaiDien_Ban"
        Me.Txt_DaiDien_Ban.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_DaiDien_Ban.SizeF = New System.Drawing.SizeF(301.0965!, 17.25!)
        Me.Txt_DaiDien_Ban.StylePriority.UseFont = False
        Me.Txt_DaiDien_Ban.StylePriority.UseForeColor = False
        Me.Txt_DaiDien_Ban.StylePriority.UseTextAlignment = False
        Me.Txt_DaiDien_Ban.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_DaiDien_Ban.Visible = False
        '
        'Txt_NgayHuy
        '
        Me.Txt_NgayHuy.AutoWidth = True
        Me.Txt_NgayHuy.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_NgayHuy.ForeColor = System.Drawing.Color.Black
        Me.Txt_NgayHuy.LocationFloat = New DevExpress.Utils.PointFloat(1.254024!, 235.0418!)
        Me.Txt_NgayHuy.Name = "Txt_NgayHuy"
        Me.Txt_NgayHuy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_NgayHuy.SizeF = New System.Drawing.SizeF(756.9418!, 20.0!)
        Me.Txt_NgayHuy.StylePriority.UseFont = False
        Me.Txt_NgayHuy.StylePriority.UseForeColor = False
        Me.Txt_NgayHuy.StylePriority.UseTextAlignment = False
        Me.Txt_NgayHuy.Text = "Hôm nay, ngày [NGAY] chúng tôi gồm có:"
        Me.Txt_NgayHuy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel19.ForeColor = System.Drawing.Color.Black
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(421.6996!, 119.9585!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(70.0!, 17.25!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseForeColor = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Chức vụ:"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel19.Visible = False
        '
        'Txt_ChucVu_Mua
        '
        Me.Txt_ChucVu_Mua.AutoWidth = True
        Me.Txt_ChucVu_Mua.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ChucVu_Mua.ForeColor = System.Drawing.Color.Black
        Me.Txt_ChucVu_Mua.LocationFloat = New DevExpress.Utils.PointFloat(491.6997!, 119.9585!)
        Me.Txt_ChucVu_Mua.Name = "Txt_ChucVu_Mua"
        Me.Txt_ChucVu_Mua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_ChucVu_Mua.SizeF = New System.Drawing.SizeF(260.79!, 17.25!)
        Me.Txt_ChucVu_Mua.StylePriority.UseFont = False
        Me.Txt_ChucVu_Mua.StylePriority.UseForeColor = False
        Me.Txt_ChucVu_Mua.StylePriority.UseTextAlignment = False
        Me.Txt_ChucVu_Mua.Text = " "
        Me.Txt_ChucVu_Mua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_ChucVu_Mua.Visible = False
        Me.Txt_ChucVu_Mua.WordWrap = False
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.ForeColor = System.Drawing.Color.Black
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(2.384186E-05!, 119.9585!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(110.0!, 17.25!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseForeColor = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "Người đại diện:"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel17.Visible = False
        Me.XrLabel17.WordWrap = False
        '
        'Txt_DaiDien_Mua
        '
        Me.Txt_DaiDien_Mua.AutoWidth = True
        Me.Txt_DaiDien_Mua.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DaiDien_Mua.ForeColor = System.Drawing.Color.Black
        Me.Txt_DaiDien_Mua.LocationFloat = New DevExpress.Utils.PointFloat(110.6032!, 119.9585!)
        Me.Txt_DaiDien_Mua.Name = "Txt_DaiDien_Mua"
        Me.Txt_DaiDien_Mua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_DaiDien_Mua.SizeF = New System.Drawing.SizeF(301.0964!, 17.25!)
        Me.Txt_DaiDien_Mua.StylePriority.UseFont = False
        Me.Txt_DaiDien_Mua.StylePriority.UseForeColor = False
        Me.Txt_DaiDien_Mua.StylePriority.UseTextAlignment = False
        Me.Txt_DaiDien_Mua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_DaiDien_Mua.Visible = False
        '
        'Txt_So_BienBan
        '
        Me.Txt_So_BienBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_So_BienBan.ForeColor = System.Drawing.Color.Black
        Me.Txt_So_BienBan.LocationFloat = New DevExpress.Utils.PointFloat(154.1665!, 110.2085!)
        Me.Txt_So_BienBan.Name = "Txt_So_BienBan"
        Me.Txt_So_BienBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_So_BienBan.SizeF = New System.Drawing.SizeF(419.6552!, 18.0!)
        Me.Txt_So_BienBan.StylePriority.UseFont = False
        Me.Txt_So_BienBan.StylePriority.UseForeColor = False
        Me.Txt_So_BienBan.StylePriority.UseTextAlignment = False
        Me.Txt_So_BienBan.Text = "Số...../BBTHHĐ"
        Me.Txt_So_BienBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_So_BienBan.WordWrap = False
        '
        'Txt_ThongTu
        '
        Me.Txt_ThongTu.AutoWidth = True
        Me.Txt_ThongTu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ThongTu.ForeColor = System.Drawing.Color.Black
        Me.Txt_ThongTu.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 158.0418!)
        Me.Txt_ThongTu.Name = "Txt_ThongTu"
        Me.Txt_ThongTu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_ThongTu.SizeF = New System.Drawing.SizeF(756.9418!, 60.0!)
        Me.Txt_ThongTu.StylePriority.UseFont = False
        Me.Txt_ThongTu.StylePriority.UseForeColor = False
        Me.Txt_ThongTu.StylePriority.UseTextAlignment = False
        Me.Txt_ThongTu.Text = resources.GetString("Txt_ThongTu.Text")
        Me.Txt_ThongTu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Txt_NghiDinh
        '
        Me.Txt_NghiDinh.AutoWidth = True
        Me.Txt_NghiDinh.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_NghiDinh.ForeColor = System.Drawing.Color.Black
        Me.Txt_NghiDinh.LocationFloat = New DevExpress.Utils.PointFloat(1.058348!, 137.2085!)
        Me.Txt_NghiDinh.Name = "Txt_NghiDinh"
        Me.Txt_NghiDinh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_NghiDinh.SizeF = New System.Drawing.SizeF(756.9418!, 20.0!)
        Me.Txt_NghiDinh.StylePriority.UseFont = False
        Me.Txt_NghiDinh.StylePriority.UseForeColor = False
        Me.Txt_NghiDinh.StylePriority.UseTextAlignment = False
        Me.Txt_NghiDinh.Text = "Căn cứ Nghị định số 123/2020/NĐ-CP ngày 19 tháng 10 năm 2020 của Chính phủ quy định về hóa đơn, chứng từ;"
        Me.Txt_NghiDinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl_Ten_BienBan
        '
        Me.Lbl_Ten_BienBan.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ten_BienBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Ten_BienBan.LocationFloat = New DevExpress.Utils.PointFloat(154.1665!, 85.29175!)
        Me.Lbl_Ten_BienBan.Name = "Lbl_Ten_BienBan"
        Me.Lbl_Ten_BienBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ten_BienBan.SizeF = New System.Drawing.SizeF(419.6552!, 24.91671!)
        Me.Lbl_Ten_BienBan.StylePriority.UseFont = False
        Me.Lbl_Ten_BienBan.StylePriority.UseForeColor = False
        Me.Lbl_Ten_BienBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Ten_BienBan.Text = "BIÊN BẢN HỦY HÓA ĐƠN"
        Me.Lbl_Ten_BienBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Txt_DV_TIENTE
        '
        Me.Txt_DV_TIENTE.AutoWidth = True
        Me.Txt_DV_TIENTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DV_TIENTE.ForeColor = System.Drawing.Color.Black
        Me.Txt_DV_TIENTE.LocationFloat = New DevExpress.Utils.PointFloat(703.0598!, 474.6249!)
        Me.Txt_DV_TIENTE.Name = "Txt_DV_TIENTE"
        Me.Txt_DV_TIENTE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_DV_TIENTE.SizeF = New System.Drawing.SizeF(50.60516!, 20.0!)
        Me.Txt_DV_TIENTE.StylePriority.UseFont = False
        Me.Txt_DV_TIENTE.StylePriority.UseForeColor = False
        Me.Txt_DV_TIENTE.StylePriority.UseTextAlignment = False
        Me.Txt_DV_TIENTE.Text = " VNĐ"
        Me.Txt_DV_TIENTE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_DV_TIENTE.WordWrap = False
        '
        'Lbl_DV_TIENTE
        '
        Me.Lbl_DV_TIENTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DV_TIENTE.ForeColor = System.Drawing.Color.Black
        Me.Lbl_DV_TIENTE.LocationFloat = New DevExpress.Utils.PointFloat(563.0598!, 474.6249!)
        Me.Lbl_DV_TIENTE.Name = "Lbl_DV_TIENTE"
        Me.Lbl_DV_TIENTE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_DV_TIENTE.SizeF = New System.Drawing.SizeF(140.0!, 20.0!)
        Me.Lbl_DV_TIENTE.StylePriority.UseFont = False
        Me.Lbl_DV_TIENTE.StylePriority.UseForeColor = False
        Me.Lbl_DV_TIENTE.StylePriority.UseTextAlignment = False
        Me.Lbl_DV_TIENTE.Text = "Đồng tiền thanh toán:"
        Me.Lbl_DV_TIENTE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.ForeColor = System.Drawing.Color.Black
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(0.999999!, 403.5627!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(85.0!, 25.58334!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Mã số thuế:"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel16.WordWrap = False
        '
        'Lbl_Diachi_CTy
        '
        Me.Lbl_Diachi_CTy.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Diachi_CTy.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Diachi_CTy.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 371.5626!)
        Me.Lbl_Diachi_CTy.Name = "Lbl_Diachi_CTy"
        Me.Lbl_Diachi_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Diachi_CTy.SizeF = New System.Drawing.SizeF(60.0!, 36.0!)
        Me.Lbl_Diachi_CTy.StylePriority.UseFont = False
        Me.Lbl_Diachi_CTy.StylePriority.UseForeColor = False
        Me.Lbl_Diachi_CTy.StylePriority.UseTextAlignment = False
        Me.Lbl_Diachi_CTy.Text = "Địa chỉ:"
        Me.Lbl_Diachi_CTy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Diachi_CTy.WordWrap = False
        '
        'TEN_CONGTY
        '
        Me.TEN_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.TEN_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(65.17051!, 339.5625!)
        Me.TEN_CONGTY.Name = "TEN_CONGTY"
        Me.TEN_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_CONGTY.SizeF = New System.Drawing.SizeF(690.5756!, 36.00003!)
        Me.TEN_CONGTY.StylePriority.UseFont = False
        Me.TEN_CONGTY.StylePriority.UseForeColor = False
        Me.TEN_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEN_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'LBL_LIENHOADON
        '
        Me.LBL_LIENHOADON.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_LIENHOADON.ForeColor = System.Drawing.Color.Black
        Me.LBL_LIENHOADON.LocationFloat = New DevExpress.Utils.PointFloat(154.1665!, 44.33338!)
        Me.LBL_LIENHOADON.Name = "LBL_LIENHOADON"
        Me.LBL_LIENHOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LBL_LIENHOADON.SizeF = New System.Drawing.SizeF(419.6552!, 15.00003!)
        Me.LBL_LIENHOADON.StylePriority.UseFont = False
        Me.LBL_LIENHOADON.StylePriority.UseForeColor = False
        Me.LBL_LIENHOADON.StylePriority.UseTextAlignment = False
        Me.LBL_LIENHOADON.Text = "oOo"
        Me.LBL_LIENHOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TEL_CONGTY
        '
        Me.TEL_CONGTY.AutoWidth = True
        Me.TEL_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.TEL_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(494.3029!, 403.5627!)
        Me.TEL_CONGTY.Name = "TEL_CONGTY"
        Me.TEL_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEL_CONGTY.SizeF = New System.Drawing.SizeF(260.79!, 25.58334!)
        Me.TEL_CONGTY.StylePriority.UseFont = False
        Me.TEL_CONGTY.StylePriority.UseForeColor = False
        Me.TEL_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEL_CONGTY.Text = " "
        Me.TEL_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.TEL_CONGTY.Visible = False
        Me.TEL_CONGTY.WordWrap = False
        '
        'MST_CONGTY
        '
        Me.MST_CONGTY.AutoWidth = True
        Me.MST_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MST_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.MST_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(86.25403!, 403.5627!)
        Me.MST_CONGTY.Name = "MST_CONGTY"
        Me.MST_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_CONGTY.SizeF = New System.Drawing.SizeF(306.4585!, 25.58334!)
        Me.MST_CONGTY.StylePriority.UseFont = False
        Me.MST_CONGTY.StylePriority.UseForeColor = False
        Me.MST_CONGTY.StylePriority.UseTextAlignment = False
        Me.MST_CONGTY.Text = " 0123456789-001"
        Me.MST_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.MST_CONGTY.WordWrap = False
        '
        'DIACHI_CONGTY
        '
        Me.DIACHI_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIACHI_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.DIACHI_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(58.00002!, 371.5626!)
        Me.DIACHI_CONGTY.Name = "DIACHI_CONGTY"
        Me.DIACHI_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DIACHI_CONGTY.SizeF = New System.Drawing.SizeF(697.1769!, 36.0!)
        Me.DIACHI_CONGTY.StylePriority.UseFont = False
        Me.DIACHI_CONGTY.StylePriority.UseForeColor = False
        Me.DIACHI_CONGTY.StylePriority.UseTextAlignment = False
        Me.DIACHI_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.ForeColor = System.Drawing.Color.Black
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 339.5625!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(65.0!, 36.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Bên bán:"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel13.WordWrap = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.ForeColor = System.Drawing.Color.Black
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(414.3029!, 403.5627!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(80.0!, 25.58334!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Điện thoại:"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel1.Visible = False
        '
        'TEN_HOADON
        '
        Me.TEN_HOADON.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_HOADON.ForeColor = System.Drawing.Color.Black
        Me.TEN_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(154.1665!, 6.16674!)
        Me.TEN_HOADON.Name = "TEN_HOADON"
        Me.TEN_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_HOADON.SizeF = New System.Drawing.SizeF(419.6552!, 24.91671!)
        Me.TEN_HOADON.StylePriority.UseFont = False
        Me.TEN_HOADON.StylePriority.UseForeColor = False
        Me.TEN_HOADON.StylePriority.UseTextAlignment = False
        Me.TEN_HOADON.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.TEN_HOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'NGAY_HOADON
        '
        Me.NGAY_HOADON.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NGAY_HOADON.ForeColor = System.Drawing.Color.Black
        Me.NGAY_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(154.1665!, 28.08346!)
        Me.NGAY_HOADON.Name = "NGAY_HOADON"
        Me.NGAY_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.NGAY_HOADON.SizeF = New System.Drawing.SizeF(419.6552!, 18.0!)
        Me.NGAY_HOADON.StylePriority.UseFont = False
        Me.NGAY_HOADON.StylePriority.UseForeColor = False
        Me.NGAY_HOADON.StylePriority.UseTextAlignment = False
        Me.NGAY_HOADON.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.NGAY_HOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.ForeColor = System.Drawing.Color.Black
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(414.3029!, 316.1668!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(80.0!, 25.58334!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Điện thoại:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel2.Visible = False
        '
        'TEL_KHACHHANG
        '
        Me.TEL_KHACHHANG.AutoWidth = True
        Me.TEL_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.TEL_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(494.3029!, 316.1668!)
        Me.TEL_KHACHHANG.Name = "TEL_KHACHHANG"
        Me.TEL_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEL_KHACHHANG.SizeF = New System.Drawing.SizeF(260.79!, 25.58334!)
        Me.TEL_KHACHHANG.StylePriority.UseFont = False
        Me.TEL_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEL_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEL_KHACHHANG.Text = " "
        Me.TEL_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.TEL_KHACHHANG.Visible = False
        Me.TEL_KHACHHANG.WordWrap = False
        '
        'XrLabel34
        '
        Me.XrLabel34.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel34.ForeColor = System.Drawing.Color.Black
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 316.1668!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(85.0!, 25.58334!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseForeColor = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = "Mã số thuế:"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel34.WordWrap = False
        '
        'DIACHI_KHACHHANG
        '
        Me.DIACHI_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIACHI_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.DIACHI_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(58.00002!, 284.1668!)
        Me.DIACHI_KHACHHANG.Name = "DIACHI_KHACHHANG"
        Me.DIACHI_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.DIACHI_KHACHHANG.SizeF = New System.Drawing.SizeF(697.1769!, 36.0!)
        Me.DIACHI_KHACHHANG.StylePriority.UseFont = False
        Me.DIACHI_KHACHHANG.StylePriority.UseForeColor = False
        Me.DIACHI_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.DIACHI_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'MST_KHACHHANG
        '
        Me.MST_KHACHHANG.AutoWidth = True
        Me.MST_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MST_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.MST_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(86.60321!, 316.1668!)
        Me.MST_KHACHHANG.Name = "MST_KHACHHANG"
        Me.MST_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_KHACHHANG.SizeF = New System.Drawing.SizeF(306.4585!, 25.58334!)
        Me.MST_KHACHHANG.StylePriority.UseFont = False
        Me.MST_KHACHHANG.StylePriority.UseForeColor = False
        Me.MST_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.MST_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel38
        '
        Me.XrLabel38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel38.ForeColor = System.Drawing.Color.Black
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 253.1668!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(70.0!, 36.0!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseForeColor = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "Bên mua:"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel38.WordWrap = False
        '
        'TEN_KHACHHANG
        '
        Me.TEN_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.TEN_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(70.0!, 253.1667!)
        Me.TEN_KHACHHANG.Name = "TEN_KHACHHANG"
        Me.TEN_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_KHACHHANG.SizeF = New System.Drawing.SizeF(685.7461!, 36.0!)
        Me.TEN_KHACHHANG.StylePriority.UseFont = False
        Me.TEN_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEN_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEN_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel36
        '
        Me.XrLabel36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel36.ForeColor = System.Drawing.Color.Black
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(1.0!, 284.1668!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(60.0!, 36.0!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseForeColor = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "Địa chỉ:"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel36.WordWrap = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupFooter1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable_TongTien, Me.XrTable_TienBangChu})
        Me.GroupFooter1.HeightF = 513.0234!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.StylePriority.UseBorderDashStyle = False
        Me.GroupFooter1.StylePriority.UseBorders = False
        '
        'BB_Huy_Hoadon
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1})
        Me.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.DashDotDot
        Me.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.DataMember = "DM_HANGHOA"
        Me.DataSource = Me.DataSet11
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(34, 34, 34, 50)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "12.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable_TienBangChu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable_TongTien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTab_TenHangHoa As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents Lbl_SoTrang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Tongtrang As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents DataSet11 As DataSet_HoaDon
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand

    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell36 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Key_CKSo_CTy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Key_CKSo_KH As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_ThayTheHD As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Sign_KH As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_Sign_NguoiBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Title_NguoiBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Ky_NguoiMua As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_NguoiMua As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_Sign As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable_TienBangChu As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrRow_TienBangChu As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell35 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Tien_bangchu1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell38 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ThanhTien_Text As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_ChuKy As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell54 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Img_Sign As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents Img_Sign_KH As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrTable_TongTien As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrRow_TienHang As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_TienHang As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_TienGiamGia As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tien_GiamGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_TienKhongVAT As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell50 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Tien_ChietKhau As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell61 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrRow_VAT0 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_VAT0 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_VAT5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Tong_VAT5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell47 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_VAT5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_VAT10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Lbl_Tong_VAT10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell48 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_VAT10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_VATKhac As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_VATKhac As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_TongThue As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell52 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell53 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_VAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrRow_TongCong As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell56 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_TyGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_TyGia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell57 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Txt_Tong_Cong_TT As DevExpress.XtraReports.UI.XRLabel

    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_HoaDon_Huy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_ChucVu_Ban As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_DaiDien_Ban As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_NgayHuy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_ChucVu_Mua As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_DaiDien_Mua As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_So_BienBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_ThongTu As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_NghiDinh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Ten_BienBan As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Txt_DV_TIENTE As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_DV_TIENTE As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Lbl_Diachi_CTy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEN_CONGTY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents LBL_LIENHOADON As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEL_CONGTY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents MST_CONGTY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DIACHI_CONGTY As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEN_HOADON As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents NGAY_HOADON As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEL_KHACHHANG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DIACHI_KHACHHANG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents MST_KHACHHANG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TEN_KHACHHANG As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
End Class
