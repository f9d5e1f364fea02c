Partial Class Report_Hoadon7
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Hoadon7))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTab_TenHangHoa = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Row_DVTinh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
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
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Col_DVTinh1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Col_DVTinh2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_Key_CKSo_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Key_CKSo_KH = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Ky_NguoiChuyenDoi = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_ThayTheHD = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign_KH = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_Sign_NguoiBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Title_NguoiBan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Ky_NguoiMua = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_NguoiMua = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Sign = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable_TienBangChu = New DevExpress.XtraReports.UI.XRTable()
        Me.XrRow_QuyDoi = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Lbl_TyGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_TyGia = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Quydoi = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Quydoi = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrRow_ChuKy = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Txt_HopDong_VC = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Mau_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_Ma_Hoadon = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Diachi_CTy = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Lbl_Lenh_DieuDong = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_LENH_DIEUDONG = New DevExpress.XtraReports.UI.XRLabel()
        Me.MST_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.DIACHI_CONGTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TEN_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.NGAY_HOADON = New DevExpress.XtraReports.UI.XRLabel()
        Me.So_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.Txt_TEN_NGUOI_VC = New DevExpress.XtraReports.UI.XRLabel()
        Me.Txt_PHUONGTIEN_VC = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.KyHieu_HoaDon = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTab_TenHangHoa, Me.XrTableCell13, Me.Row_DVTinh, Me.XrTableCell4, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell42})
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
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 1, 2, 2, 100.0!)
        Me.XrTableCell19.StylePriority.UseBorderDashStyle = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UsePadding = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell19.Weight = 0.1868533002747801R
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
        Me.XrTab_TenHangHoa.Weight = 1.197151122734934R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_MA_VT")})
        Me.XrTableCell13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.Text = "XrTableCell13"
        Me.XrTableCell13.Weight = 0.36360669088145375R
        '
        'Row_DVTinh
        '
        Me.Row_DVTinh.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DM_HANGHOA.COL_DV_TINH")})
        Me.Row_DVTinh.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Row_DVTinh.Multiline = True
        Me.Row_DVTinh.Name = "Row_DVTinh"
        Me.Row_DVTinh.StylePriority.UseFont = False
        Me.Row_DVTinh.StylePriority.UseTextAlignment = False
        Me.Row_DVTinh.Text = "C"
        Me.Row_DVTinh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Row_DVTinh.Weight = 0.27298516086296204R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Weight = 0.4080049228769405R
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
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrTableCell22.Weight = 0.4292582033549854R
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
        Me.XrTableCell23.Weight = 0.4545078888279229R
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
        Me.XrTableCell42.Weight = 0.5105492751274265R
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
        Me.Lbl_TraCuu.Text = "- Tra cứu hóa đơn tại https://tracuu.example - mã tra cứu: "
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
        Me.Lbl_Tit_BQ_Footer.Text = "- Giải pháp Hóa đơn điện tử Công ty Cổ phần Phát triển Công nghệ ELROREX - MST : 000" & _
    "0000000 - Hotline : 0900 00 00 00 - https://vendor.example"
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
        Me.XrLine5.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(756.9167!, 3.999996!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(2.083313!, 324.0!)
        '
        'XrLine4
        '
        Me.XrLine4.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Both
        Me.XrLine4.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.374802!, 3.999996!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(2.083333!, 324.0!)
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
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.ForeColor = System.Drawing.Color.Black
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(756.9999!, 52.0!)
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
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell9, Me.Col_DVTinh1, Me.XrTableCell3, Me.XrTableCell5, Me.XrTableCell34})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StylePriority.UseTextAlignment = False
        Me.XrTableRow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow1.Weight = 0.6796969795920398R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "STT"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell1.Weight = 0.17809500586076354R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Tên nhãn hiệu, quy cách, phẩm"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell2.Weight = 1.1410377506222473R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Mã số"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell9.Weight = 0.3465633996541099R
        '
        'Col_DVTinh1
        '
        Me.Col_DVTinh1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.Col_DVTinh1.Multiline = True
        Me.Col_DVTinh1.Name = "Col_DVTinh1"
        Me.Col_DVTinh1.StylePriority.UseBorders = False
        Me.Col_DVTinh1.StylePriority.UseTextAlignment = False
        Me.Col_DVTinh1.Text = "Đơn vị" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Col_DVTinh1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.Col_DVTinh1.Weight = 0.26018963634345726R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Số lượng"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell3.Weight = 0.7980182897026636R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Đơn giá"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell5.Weight = 0.4332037665650856R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.StylePriority.UseTextAlignment = False
        Me.XrTableCell34.Text = "Thành tiền"
        Me.XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        Me.XrTableCell34.Weight = 0.4866190630252652R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell12, Me.Col_DVTinh2, Me.XrTableCell10, Me.XrTableCell6, Me.XrTableCell11, Me.XrTableCell36})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseTextAlignment = False
        Me.XrTableRow2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableRow2.Weight = 0.6796969949692198R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Multiline = True
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell7.Weight = 0.18279173538647575R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Multiline = True
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "  chất vật tư (sản phẩm, hàng hóa)"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell8.Weight = 1.1711292761239918R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Weight = 0.35570282829511024R
        '
        'Col_DVTinh2
        '
        Me.Col_DVTinh2.Name = "Col_DVTinh2"
        Me.Col_DVTinh2.StylePriority.UseTextAlignment = False
        Me.Col_DVTinh2.Text = "tính"
        Me.Col_DVTinh2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Col_DVTinh2.Weight = 0.2670513994623625R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Thực nhập"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell10.Weight = 0.3991365437488616R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Thực xuất"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell6.Weight = 0.4199269442425083R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell11.Weight = 0.4446285243449286R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.StylePriority.UseTextAlignment = False
        Me.XrTableCell36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell36.Weight = 0.4994521676323723R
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
        Me.Lbl_Key_CKSo_CTy.LocationFloat = New DevExpress.Utils.PointFloat(512.7234!, 92.17168!)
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
        Me.Lbl_Key_CKSo_KH.LocationFloat = New DevExpress.Utils.PointFloat(16.37454!, 88.17163!)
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
        'Lbl_Ky_NguoiChuyenDoi
        '
        Me.Lbl_Ky_NguoiChuyenDoi.BorderWidth = 0
        Me.Lbl_Ky_NguoiChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ky_NguoiChuyenDoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Ky_NguoiChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(177.3151!, 32.71333!)
        Me.Lbl_Ky_NguoiChuyenDoi.Name = "Lbl_Ky_NguoiChuyenDoi"
        Me.Lbl_Ky_NguoiChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ky_NguoiChuyenDoi.SizeF = New System.Drawing.SizeF(132.004!, 16.75002!)
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseBorderWidth = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_Ky_NguoiChuyenDoi.Text = "(Ký, ghi rõ họ tên)"
        Me.Lbl_Ky_NguoiChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Lbl_Title_ThayTheHD
        '
        Me.Lbl_Title_ThayTheHD.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_Title_ThayTheHD.BorderWidth = 0
        Me.Lbl_Title_ThayTheHD.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_ThayTheHD.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Title_ThayTheHD.LocationFloat = New DevExpress.Utils.PointFloat(2.424288!, 116.2132!)
        Me.Lbl_Title_ThayTheHD.Multiline = True
        Me.Lbl_Title_ThayTheHD.Name = "Lbl_Title_ThayTheHD"
        Me.Lbl_Title_ThayTheHD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_ThayTheHD.SizeF = New System.Drawing.SizeF(750.4921!, 20.0!)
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
        Me.Txt_Sign_KH.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_KH.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(5.999995!, 58.13005!)
        Me.Txt_Sign_KH.Multiline = True
        Me.Txt_Sign_KH.Name = "Txt_Sign_KH"
        Me.Txt_Sign_KH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_KH.SizeF = New System.Drawing.SizeF(203.7699!, 24.04156!)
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
        Me.Lbl_Title_Sign_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(545.6888!, 30.96338!)
        Me.Lbl_Title_Sign_NguoiBan.Name = "Lbl_Title_Sign_NguoiBan"
        Me.Lbl_Title_Sign_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_NguoiBan.SizeF = New System.Drawing.SizeF(179.3708!, 16.75002!)
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_NguoiBan.Text = "(Chữ ký điện tử, chữ ký số)"
        Me.Lbl_Title_Sign_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl_Title_NguoiBan
        '
        Me.Lbl_Title_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(545.6888!, 11.96342!)
        Me.Lbl_Title_NguoiBan.Name = "Lbl_Title_NguoiBan"
        Me.Lbl_Title_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_NguoiBan.SizeF = New System.Drawing.SizeF(179.3708!, 17.99997!)
        Me.Lbl_Title_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_NguoiBan.Text = "ĐƠN VỊ XUẤT HÀNG"
        Me.Lbl_Title_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_Title_NguoiBan.WordWrap = False
        '
        'Lbl_Ky_NguoiMua
        '
        Me.Lbl_Ky_NguoiMua.BorderWidth = 0
        Me.Lbl_Ky_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ky_NguoiMua.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Ky_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(14.77708!, 30.96336!)
        Me.Lbl_Ky_NguoiMua.Name = "Lbl_Ky_NguoiMua"
        Me.Lbl_Ky_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ky_NguoiMua.SizeF = New System.Drawing.SizeF(140.0!, 16.75002!)
        Me.Lbl_Ky_NguoiMua.StylePriority.UseBorderWidth = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_Ky_NguoiMua.Text = "(Chữ ký số (nếu có))"
        Me.Lbl_Ky_NguoiMua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Lbl_NguoiMua
        '
        Me.Lbl_NguoiMua.BorderWidth = 0
        Me.Lbl_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NguoiMua.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(14.77708!, 11.96342!)
        Me.Lbl_NguoiMua.Name = "Lbl_NguoiMua"
        Me.Lbl_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NguoiMua.SizeF = New System.Drawing.SizeF(140.0!, 17.99997!)
        Me.Lbl_NguoiMua.StylePriority.UseBorderWidth = False
        Me.Lbl_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_NguoiMua.Text = "ĐƠN VỊ NHẬN HÀNG"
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
        Me.Txt_Sign.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign.LocationFloat = New DevExpress.Utils.PointFloat(530.7233!, 58.13005!)
        Me.Txt_Sign.Multiline = True
        Me.Txt_Sign.Name = "Txt_Sign"
        Me.Txt_Sign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign.SizeF = New System.Drawing.SizeF(223.2764!, 24.04156!)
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
        Me.XrTable_TienBangChu.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 24.0!)
        Me.XrTable_TienBangChu.Name = "XrTable_TienBangChu"
        Me.XrTable_TienBangChu.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrRow_QuyDoi, Me.XrRow_ChuKy})
        Me.XrTable_TienBangChu.SizeF = New System.Drawing.SizeF(756.9998!, 190.2083!)
        Me.XrTable_TienBangChu.StylePriority.UseBorders = False
        Me.XrTable_TienBangChu.StylePriority.UseBorderWidth = False
        '
        'XrRow_QuyDoi
        '
        Me.XrRow_QuyDoi.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14})
        Me.XrRow_QuyDoi.Name = "XrRow_QuyDoi"
        Me.XrRow_QuyDoi.Weight = 1.35580926651011R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_TyGia, Me.Txt_TyGia, Me.Txt_Quydoi, Me.Lbl_Quydoi})
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Text = "XrTableCell14"
        Me.XrTableCell14.Weight = 2.9999999999999996R
        '
        'Lbl_TyGia
        '
        Me.Lbl_TyGia.BorderWidth = 0
        Me.Lbl_TyGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TyGia.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(6.000002!, 1.0!)
        Me.Lbl_TyGia.Name = "Lbl_TyGia"
        Me.Lbl_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_TyGia.SizeF = New System.Drawing.SizeF(55.0!, 21.0!)
        Me.Lbl_TyGia.StylePriority.UseBorderWidth = False
        Me.Lbl_TyGia.StylePriority.UseFont = False
        Me.Lbl_TyGia.StylePriority.UseForeColor = False
        Me.Lbl_TyGia.StylePriority.UseTextAlignment = False
        Me.Lbl_TyGia.Text = "Tỷ giá:"
        Me.Lbl_TyGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Txt_TyGia
        '
        Me.Txt_TyGia.AutoWidth = True
        Me.Txt_TyGia.BorderWidth = 0
        Me.Txt_TyGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TyGia.ForeColor = System.Drawing.Color.Black
        Me.Txt_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(60.99999!, 1.0!)
        Me.Txt_TyGia.Name = "Txt_TyGia"
        Me.Txt_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TyGia.SizeF = New System.Drawing.SizeF(140.0!, 21.0!)
        Me.Txt_TyGia.StylePriority.UseBorderWidth = False
        Me.Txt_TyGia.StylePriority.UseFont = False
        Me.Txt_TyGia.StylePriority.UseForeColor = False
        Me.Txt_TyGia.StylePriority.UseTextAlignment = False
        Me.Txt_TyGia.Text = "21.500 VNĐ/1USD"
        Me.Txt_TyGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_TyGia.WordWrap = False
        '
        'Txt_Quydoi
        '
        Me.Txt_Quydoi.AutoWidth = True
        Me.Txt_Quydoi.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Quydoi.BorderWidth = 0
        Me.Txt_Quydoi.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Quydoi.ForeColor = System.Drawing.Color.Black
        Me.Txt_Quydoi.LocationFloat = New DevExpress.Utils.PointFloat(73.00001!, 20.99989!)
        Me.Txt_Quydoi.Name = "Txt_Quydoi"
        Me.Txt_Quydoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Quydoi.SizeF = New System.Drawing.SizeF(173.6684!, 22.0!)
        Me.Txt_Quydoi.StylePriority.UseBorders = False
        Me.Txt_Quydoi.StylePriority.UseBorderWidth = False
        Me.Txt_Quydoi.StylePriority.UseFont = False
        Me.Txt_Quydoi.StylePriority.UseForeColor = False
        Me.Txt_Quydoi.StylePriority.UseTextAlignment = False
        Me.Txt_Quydoi.Text = "0 VND"
        Me.Txt_Quydoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Quydoi.WordWrap = False
        '
        'Lbl_Quydoi
        '
        Me.Lbl_Quydoi.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_Quydoi.BorderWidth = 0
        Me.Lbl_Quydoi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Quydoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Quydoi.LocationFloat = New DevExpress.Utils.PointFloat(6.000002!, 20.99995!)
        Me.Lbl_Quydoi.Name = "Lbl_Quydoi"
        Me.Lbl_Quydoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Quydoi.SizeF = New System.Drawing.SizeF(66.99999!, 22.0!)
        Me.Lbl_Quydoi.StylePriority.UseBorders = False
        Me.Lbl_Quydoi.StylePriority.UseBorderWidth = False
        Me.Lbl_Quydoi.StylePriority.UseFont = False
        Me.Lbl_Quydoi.StylePriority.UseForeColor = False
        Me.Lbl_Quydoi.StylePriority.UseTextAlignment = False
        Me.Lbl_Quydoi.Text = "Quy đổi:"
        Me.Lbl_Quydoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrRow_ChuKy
        '
        Me.XrRow_ChuKy.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell54})
        Me.XrRow_ChuKy.Name = "XrRow_ChuKy"
        Me.XrRow_ChuKy.Weight = 4.374995489151547R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.BorderWidth = 0
        Me.XrTableCell54.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.Txt_Sign_CQT, Me.Lbl_Title_CQT, Me.Lbl_Title_Sign_CQT, Me.Lbl_Key_CKSo_CQT, Me.Lbl_Title_ThayTheHD, Me.Lbl_Key_CKSo_KH, Me.Lbl_Ky_NguoiChuyenDoi, Me.Lbl_Key_CKSo_CTy, Me.Txt_Sign_KH, Me.Lbl_Title_Sign_NguoiBan, Me.Lbl_Title_NguoiBan, Me.Lbl_NguoiMua, Me.Txt_Sign, Me.Lbl_Ky_NguoiMua, Me.Img_Sign_KH, Me.Img_Sign, Me.Img_Sign_CQT})
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.StylePriority.UseBorderWidth = False
        Me.XrTableCell54.Weight = 2.9999999999999996R
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderWidth = 0
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.ForeColor = System.Drawing.Color.Black
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(177.3151!, 11.96342!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(140.0!, 17.99997!)
        Me.XrLabel1.StylePriority.UseBorderWidth = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "NGƯỜI VẬN CHUYỂN"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel1.WordWrap = False
        '
        'Txt_Sign_CQT
        '
        Me.Txt_Sign_CQT.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign_CQT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign_CQT.BorderWidth = 1
        Me.Txt_Sign_CQT.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_CQT.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(338.1765!, 58.13005!)
        Me.Txt_Sign_CQT.Multiline = True
        Me.Txt_Sign_CQT.Name = "Txt_Sign_CQT"
        Me.Txt_Sign_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_CQT.SizeF = New System.Drawing.SizeF(164.1906!, 24.04156!)
        Me.Txt_Sign_CQT.StylePriority.UseBorderColor = False
        Me.Txt_Sign_CQT.StylePriority.UseBorders = False
        Me.Txt_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Txt_Sign_CQT.StylePriority.UseFont = False
        Me.Txt_Sign_CQT.StylePriority.UseForeColor = False
        Me.Txt_Sign_CQT.StylePriority.UseTextAlignment = False
        Me.Txt_Sign_CQT.Text = "Ký bởi : TỔNG CỤC THUẾ"
        Me.Txt_Sign_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Sign_CQT.Visible = False
        '
        'Lbl_Title_CQT
        '
        Me.Lbl_Title_CQT.BorderWidth = 0
        Me.Lbl_Title_CQT.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_CQT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_CQT.LocationFloat = New DevExpress.Utils.PointFloat(338.1765!, 11.96344!)
        Me.Lbl_Title_CQT.Name = "Lbl_Title_CQT"
        Me.Lbl_Title_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_CQT.SizeF = New System.Drawing.SizeF(164.1906!, 17.99997!)
        Me.Lbl_Title_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_CQT.StylePriority.UseFont = False
        Me.Lbl_Title_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Title_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_CQT.Text = "CƠ QUAN THUẾ"
        Me.Lbl_Title_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_Title_CQT.Visible = False
        Me.Lbl_Title_CQT.WordWrap = False
        '
        'Lbl_Title_Sign_CQT
        '
        Me.Lbl_Title_Sign_CQT.BorderWidth = 0
        Me.Lbl_Title_Sign_CQT.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_CQT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(338.1765!, 30.96337!)
        Me.Lbl_Title_Sign_CQT.Name = "Lbl_Title_Sign_CQT"
        Me.Lbl_Title_Sign_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_CQT.SizeF = New System.Drawing.SizeF(164.1906!, 16.75002!)
        Me.Lbl_Title_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_CQT.Text = "(Chữ ký điện tử, chữ ký số)"
        Me.Lbl_Title_Sign_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_Title_Sign_CQT.Visible = False
        '
        'Lbl_Key_CKSo_CQT
        '
        Me.Lbl_Key_CKSo_CQT.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CQT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Key_CKSo_CQT.BorderWidth = 0
        Me.Lbl_Key_CKSo_CQT.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_CQT.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CQT.LocationFloat = New DevExpress.Utils.PointFloat(270.4999!, 92.17175!)
        Me.Lbl_Key_CKSo_CQT.Multiline = True
        Me.Lbl_Key_CKSo_CQT.Name = "Lbl_Key_CKSo_CQT"
        Me.Lbl_Key_CKSo_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_CQT.SizeF = New System.Drawing.SizeF(202.8572!, 24.0415!)
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorderColor = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorders = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseFont = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Key_CKSo_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Key_CKSo_CQT.Text = "Key_CKSo"
        Me.Lbl_Key_CKSo_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Key_CKSo_CQT.Visible = False
        '
        'Img_Sign_KH
        '
        Me.Img_Sign_KH.BorderWidth = 0
        Me.Img_Sign_KH.Image = CType(resources.GetObject("Img_Sign_KH.Image"), System.Drawing.Image)
        Me.Img_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(6.0!, 60.13007!)
        Me.Img_Sign_KH.Name = "Img_Sign_KH"
        Me.Img_Sign_KH.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_KH.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_KH.StylePriority.UseBorderWidth = False
        Me.Img_Sign_KH.Visible = False
        '
        'Img_Sign
        '
        Me.Img_Sign.BorderWidth = 0
        Me.Img_Sign.Image = CType(resources.GetObject("Img_Sign.Image"), System.Drawing.Image)
        Me.Img_Sign.LocationFloat = New DevExpress.Utils.PointFloat(534.4356!, 60.13007!)
        Me.Img_Sign.Name = "Img_Sign"
        Me.Img_Sign.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign.StylePriority.UseBorderWidth = False
        Me.Img_Sign.Visible = False
        '
        'Img_Sign_CQT
        '
        Me.Img_Sign_CQT.BorderWidth = 0
        Me.Img_Sign_CQT.Image = CType(resources.GetObject("Img_Sign_CQT.Image"), System.Drawing.Image)
        Me.Img_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(336.4682!, 60.13007!)
        Me.Img_Sign_CQT.Name = "Img_Sign_CQT"
        Me.Img_Sign_CQT.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_CQT.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Img_Sign_CQT.Visible = False
        '
        'XrTable_TongTien
        '
        Me.XrTable_TongTien.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable_TongTien.ForeColor = System.Drawing.Color.Black
        Me.XrTable_TongTien.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable_TongTien.Name = "XrTable_TongTien"
        Me.XrTable_TongTien.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrRow_TienHang})
        Me.XrTable_TongTien.SizeF = New System.Drawing.SizeF(756.9998!, 24.0!)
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
        Me.XrTableCell15.Weight = 2.5692809318138035R
        '
        'XrLabel49
        '
        Me.XrLabel49.BorderWidth = 0
        Me.XrLabel49.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel49.ForeColor = System.Drawing.Color.Black
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(346.0555!, 1.249949!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(307.7262!, 20.00001!)
        Me.XrLabel49.StylePriority.UseBorderWidth = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UseForeColor = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        Me.XrLabel49.Text = "Tổng cộng "
        Me.XrLabel49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel49.WordWrap = False
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_TienHang})
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Weight = 0.3960144680974209R
        '
        'Txt_Tong_TienHang
        '
        Me.Txt_Tong_TienHang.BorderWidth = 0
        Me.Txt_Tong_TienHang.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_TienHang.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_TienHang.LocationFloat = New DevExpress.Utils.PointFloat(1.823164!, 1.249949!)
        Me.Txt_Tong_TienHang.Name = "Txt_Tong_TienHang"
        Me.Txt_Tong_TienHang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_TienHang.SizeF = New System.Drawing.SizeF(96.27386!, 20.00001!)
        Me.Txt_Tong_TienHang.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_TienHang.StylePriority.UseFont = False
        Me.Txt_Tong_TienHang.StylePriority.UseForeColor = False
        Me.Txt_Tong_TienHang.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_TienHang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader1.HeightF = 52.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupHeader2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_HopDong_VC, Me.XrLabel2, Me.Mau_HoaDon, Me.XrLabel5, Me.Txt_Ma_Hoadon, Me.XrLabel16, Me.Lbl_Diachi_CTy, Me.TEN_CONGTY, Me.XrLabel10, Me.Lbl_Lenh_DieuDong, Me.Txt_LENH_DIEUDONG, Me.MST_CONGTY, Me.DIACHI_CONGTY, Me.XrLabel13, Me.TEN_HOADON, Me.XrLabel8, Me.NGAY_HOADON, Me.So_HoaDon, Me.XrLine2, Me.Txt_TEN_NGUOI_VC, Me.Txt_PHUONGTIEN_VC, Me.XrLabel3, Me.KyHieu_HoaDon, Me.XrLabel34, Me.TEN_NGUOIMUA, Me.XrLine3, Me.XrLabel31, Me.DIACHI_KHACHHANG, Me.XrLabel43, Me.MST_KHACHHANG, Me.XrLabel38, Me.TEN_KHACHHANG, Me.XrLine1, Me.XrLine4, Me.XrLine5, Me.XrLabel36, Me.Txt_DV_TIENTE, Me.Lbl_DV_TIENTE, Me.Gach_Cheo1, Me.Gach_Cheo2, Me.Img_Logo})
        Me.GroupHeader2.HeightF = 328.0!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StylePriority.UseBorderDashStyle = False
        Me.GroupHeader2.StylePriority.UseBorders = False
        '
        'Txt_HopDong_VC
        '
        Me.Txt_HopDong_VC.AutoWidth = True
        Me.Txt_HopDong_VC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_HopDong_VC.ForeColor = System.Drawing.Color.Black
        Me.Txt_HopDong_VC.LocationFloat = New DevExpress.Utils.PointFloat(518.0406!, 187.2917!)
        Me.Txt_HopDong_VC.Name = "Txt_HopDong_VC"
        Me.Txt_HopDong_VC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_HopDong_VC.SizeF = New System.Drawing.SizeF(238.876!, 18.0!)
        Me.Txt_HopDong_VC.StylePriority.UseFont = False
        Me.Txt_HopDong_VC.StylePriority.UseForeColor = False
        Me.Txt_HopDong_VC.StylePriority.UseTextAlignment = False
        Me.Txt_HopDong_VC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.ForeColor = System.Drawing.Color.Black
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(422.5871!, 187.2917!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(99.46429!, 18.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Hợp đồng số:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel2.WordWrap = False
        '
        'Mau_HoaDon
        '
        Me.Mau_HoaDon.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mau_HoaDon.ForeColor = System.Drawing.Color.Black
        Me.Mau_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(665.9961!, 11.00002!)
        Me.Mau_HoaDon.Name = "Mau_HoaDon"
        Me.Mau_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Mau_HoaDon.SizeF = New System.Drawing.SizeF(85.00397!, 22.0!)
        Me.Mau_HoaDon.StylePriority.UseFont = False
        Me.Mau_HoaDon.StylePriority.UseForeColor = False
        Me.Mau_HoaDon.StylePriority.UseTextAlignment = False
        Me.Mau_HoaDon.Text = "1"
        Me.Mau_HoaDon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.ForeColor = System.Drawing.Color.Black
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(573.8215!, 12.00002!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(91.17462!, 22.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Mẫu số:"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Txt_Ma_Hoadon
        '
        Me.Txt_Ma_Hoadon.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ma_Hoadon.ForeColor = System.Drawing.Color.DarkRed
        Me.Txt_Ma_Hoadon.LocationFloat = New DevExpress.Utils.PointFloat(182.4581!, 74.29173!)
        Me.Txt_Ma_Hoadon.Name = "Txt_Ma_Hoadon"
        Me.Txt_Ma_Hoadon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Ma_Hoadon.SizeF = New System.Drawing.SizeF(391.3635!, 18.0!)
        Me.Txt_Ma_Hoadon.StylePriority.UseFont = False
        Me.Txt_Ma_Hoadon.StylePriority.UseForeColor = False
        Me.Txt_Ma_Hoadon.StylePriority.UseTextAlignment = False
        Me.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế: "
        Me.Txt_Ma_Hoadon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_Ma_Hoadon.Visible = False
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.ForeColor = System.Drawing.Color.Black
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(4.374798!, 125.2917!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(85.0!, 18.0!)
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
        Me.Lbl_Diachi_CTy.LocationFloat = New DevExpress.Utils.PointFloat(4.374798!, 166.2917!)
        Me.Lbl_Diachi_CTy.Name = "Lbl_Diachi_CTy"
        Me.Lbl_Diachi_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Diachi_CTy.SizeF = New System.Drawing.SizeF(160.0!, 18.0!)
        Me.Lbl_Diachi_CTy.StylePriority.UseFont = False
        Me.Lbl_Diachi_CTy.StylePriority.UseForeColor = False
        Me.Lbl_Diachi_CTy.StylePriority.UseTextAlignment = False
        Me.Lbl_Diachi_CTy.Text = "Địa chỉ kho xuất hàng:"
        Me.Lbl_Diachi_CTy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Diachi_CTy.WordWrap = False
        '
        'TEN_CONGTY
        '
        Me.TEN_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.TEN_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(130.3748!, 105.2917!)
        Me.TEN_CONGTY.Name = "TEN_CONGTY"
        Me.TEN_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TEN_CONGTY.SizeF = New System.Drawing.SizeF(627.6253!, 18.0!)
        Me.TEN_CONGTY.StylePriority.UseFont = False
        Me.TEN_CONGTY.StylePriority.UseForeColor = False
        Me.TEN_CONGTY.StylePriority.UsePadding = False
        Me.TEN_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEN_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.ForeColor = System.Drawing.Color.Black
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(570.8216!, 56.29173!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(95.1745!, 22.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseForeColor = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Số:"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Lbl_Lenh_DieuDong
        '
        Me.Lbl_Lenh_DieuDong.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Lenh_DieuDong.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Lenh_DieuDong.LocationFloat = New DevExpress.Utils.PointFloat(4.374798!, 145.2917!)
        Me.Lbl_Lenh_DieuDong.Name = "Lbl_Lenh_DieuDong"
        Me.Lbl_Lenh_DieuDong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Lenh_DieuDong.SizeF = New System.Drawing.SizeF(167.0833!, 18.0!)
        Me.Lbl_Lenh_DieuDong.StylePriority.UseFont = False
        Me.Lbl_Lenh_DieuDong.StylePriority.UseForeColor = False
        Me.Lbl_Lenh_DieuDong.StylePriority.UseTextAlignment = False
        Me.Lbl_Lenh_DieuDong.Text = "Theo lệnh điều động số:"
        Me.Lbl_Lenh_DieuDong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Lenh_DieuDong.WordWrap = False
        '
        'Txt_LENH_DIEUDONG
        '
        Me.Txt_LENH_DIEUDONG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_LENH_DIEUDONG.ForeColor = System.Drawing.Color.Black
        Me.Txt_LENH_DIEUDONG.LocationFloat = New DevExpress.Utils.PointFloat(169.4581!, 145.2917!)
        Me.Txt_LENH_DIEUDONG.Name = "Txt_LENH_DIEUDONG"
        Me.Txt_LENH_DIEUDONG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 6, 0, 0, 100.0!)
        Me.Txt_LENH_DIEUDONG.SizeF = New System.Drawing.SizeF(588.542!, 18.0!)
        Me.Txt_LENH_DIEUDONG.StylePriority.UseFont = False
        Me.Txt_LENH_DIEUDONG.StylePriority.UseForeColor = False
        Me.Txt_LENH_DIEUDONG.StylePriority.UsePadding = False
        Me.Txt_LENH_DIEUDONG.StylePriority.UseTextAlignment = False
        Me.Txt_LENH_DIEUDONG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'MST_CONGTY
        '
        Me.MST_CONGTY.AutoWidth = True
        Me.MST_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MST_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.MST_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(89.3748!, 125.2917!)
        Me.MST_CONGTY.Name = "MST_CONGTY"
        Me.MST_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_CONGTY.SizeF = New System.Drawing.SizeF(161.6668!, 18.0!)
        Me.MST_CONGTY.StylePriority.UseFont = False
        Me.MST_CONGTY.StylePriority.UseForeColor = False
        Me.MST_CONGTY.StylePriority.UseTextAlignment = False
        Me.MST_CONGTY.Text = " 0000000000-001"
        Me.MST_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.MST_CONGTY.WordWrap = False
        '
        'DIACHI_CONGTY
        '
        Me.DIACHI_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIACHI_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.DIACHI_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(163.3748!, 166.2917!)
        Me.DIACHI_CONGTY.Multiline = True
        Me.DIACHI_CONGTY.Name = "DIACHI_CONGTY"
        Me.DIACHI_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.DIACHI_CONGTY.SizeF = New System.Drawing.SizeF(595.6252!, 18.0!)
        Me.DIACHI_CONGTY.StylePriority.UseFont = False
        Me.DIACHI_CONGTY.StylePriority.UseForeColor = False
        Me.DIACHI_CONGTY.StylePriority.UsePadding = False
        Me.DIACHI_CONGTY.StylePriority.UseTextAlignment = False
        Me.DIACHI_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.ForeColor = System.Drawing.Color.Black
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(4.374798!, 105.2917!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(128.0!, 18.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Đơn vị xuất hàng:"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel13.WordWrap = False
        '
        'TEN_HOADON
        '
        Me.TEN_HOADON.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_HOADON.ForeColor = System.Drawing.Color.Black
        Me.TEN_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(197.9165!, 9.0!)
        Me.TEN_HOADON.Multiline = True
        Me.TEN_HOADON.Name = "TEN_HOADON"
        Me.TEN_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_HOADON.SizeF = New System.Drawing.SizeF(363.4466!, 46.0!)
        Me.TEN_HOADON.StylePriority.UseFont = False
        Me.TEN_HOADON.StylePriority.UseForeColor = False
        Me.TEN_HOADON.StylePriority.UseTextAlignment = False
        Me.TEN_HOADON.Text = "PHIẾU XUẤT KHO" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "KIÊM VẬN CHUYỂN NỘI BỘ"
        Me.TEN_HOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.ForeColor = System.Drawing.Color.Black
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(573.8215!, 34.29173!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(91.17462!, 22.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseForeColor = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "Ký hiệu:"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'NGAY_HOADON
        '
        Me.NGAY_HOADON.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NGAY_HOADON.ForeColor = System.Drawing.Color.Black
        Me.NGAY_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(197.9165!, 56.0!)
        Me.NGAY_HOADON.Name = "NGAY_HOADON"
        Me.NGAY_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.NGAY_HOADON.SizeF = New System.Drawing.SizeF(363.4466!, 18.0!)
        Me.NGAY_HOADON.StylePriority.UseFont = False
        Me.NGAY_HOADON.StylePriority.UseForeColor = False
        Me.NGAY_HOADON.StylePriority.UseTextAlignment = False
        Me.NGAY_HOADON.Text = "Ngày 20 tháng 11 năm 2021"
        Me.NGAY_HOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'So_HoaDon
        '
        Me.So_HoaDon.Font = New System.Drawing.Font("Times New Roman", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.So_HoaDon.ForeColor = System.Drawing.Color.Black
        Me.So_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(665.9961!, 55.29173!)
        Me.So_HoaDon.Name = "So_HoaDon"
        Me.So_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.So_HoaDon.SizeF = New System.Drawing.SizeF(87.49365!, 22.0!)
        Me.So_HoaDon.StylePriority.UseFont = False
        Me.So_HoaDon.StylePriority.UseForeColor = False
        Me.So_HoaDon.StylePriority.UseTextAlignment = False
        Me.So_HoaDon.Text = "00000001"
        Me.So_HoaDon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(1.374802!, 95.29173!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(757.6252!, 6.000008!)
        '
        'Txt_TEN_NGUOI_VC
        '
        Me.Txt_TEN_NGUOI_VC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TEN_NGUOI_VC.ForeColor = System.Drawing.Color.Black
        Me.Txt_TEN_NGUOI_VC.LocationFloat = New DevExpress.Utils.PointFloat(163.3748!, 187.2917!)
        Me.Txt_TEN_NGUOI_VC.Name = "Txt_TEN_NGUOI_VC"
        Me.Txt_TEN_NGUOI_VC.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TEN_NGUOI_VC.SizeF = New System.Drawing.SizeF(259.2123!, 18.0!)
        Me.Txt_TEN_NGUOI_VC.StylePriority.UseFont = False
        Me.Txt_TEN_NGUOI_VC.StylePriority.UseForeColor = False
        Me.Txt_TEN_NGUOI_VC.StylePriority.UseTextAlignment = False
        Me.Txt_TEN_NGUOI_VC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Txt_PHUONGTIEN_VC
        '
        Me.Txt_PHUONGTIEN_VC.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PHUONGTIEN_VC.ForeColor = System.Drawing.Color.Black
        Me.Txt_PHUONGTIEN_VC.LocationFloat = New DevExpress.Utils.PointFloat(178.4581!, 208.2917!)
        Me.Txt_PHUONGTIEN_VC.Name = "Txt_PHUONGTIEN_VC"
        Me.Txt_PHUONGTIEN_VC.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Txt_PHUONGTIEN_VC.SizeF = New System.Drawing.SizeF(577.5419!, 18.0!)
        Me.Txt_PHUONGTIEN_VC.StylePriority.UseFont = False
        Me.Txt_PHUONGTIEN_VC.StylePriority.UseForeColor = False
        Me.Txt_PHUONGTIEN_VC.StylePriority.UsePadding = False
        Me.Txt_PHUONGTIEN_VC.StylePriority.UseTextAlignment = False
        Me.Txt_PHUONGTIEN_VC.Text = " "
        Me.Txt_PHUONGTIEN_VC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.ForeColor = System.Drawing.Color.Black
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(4.374798!, 187.2917!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(159.7085!, 18.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Tên người vận chuyển:"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel3.WordWrap = False
        '
        'KyHieu_HoaDon
        '
        Me.KyHieu_HoaDon.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KyHieu_HoaDon.ForeColor = System.Drawing.Color.Black
        Me.KyHieu_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(665.9961!, 33.29173!)
        Me.KyHieu_HoaDon.Name = "KyHieu_HoaDon"
        Me.KyHieu_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.KyHieu_HoaDon.SizeF = New System.Drawing.SizeF(85.00397!, 22.0!)
        Me.KyHieu_HoaDon.StylePriority.UseFont = False
        Me.KyHieu_HoaDon.StylePriority.UseForeColor = False
        Me.KyHieu_HoaDon.StylePriority.UseTextAlignment = False
        Me.KyHieu_HoaDon.Text = "K21TAC"
        Me.KyHieu_HoaDon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel34
        '
        Me.XrLabel34.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel34.ForeColor = System.Drawing.Color.Black
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(5.3748!, 258.2918!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(85.0!, 18.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseForeColor = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = "Mã số thuế:"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel34.WordWrap = False
        '
        'TEN_NGUOIMUA
        '
        Me.TEN_NGUOIMUA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_NGUOIMUA.ForeColor = System.Drawing.Color.Black
        Me.TEN_NGUOIMUA.LocationFloat = New DevExpress.Utils.PointFloat(176.8327!, 299.2918!)
        Me.TEN_NGUOIMUA.Name = "TEN_NGUOIMUA"
        Me.TEN_NGUOIMUA.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TEN_NGUOIMUA.SizeF = New System.Drawing.SizeF(349.3199!, 18.0!)
        Me.TEN_NGUOIMUA.StylePriority.UseFont = False
        Me.TEN_NGUOIMUA.StylePriority.UseForeColor = False
        Me.TEN_NGUOIMUA.StylePriority.UsePadding = False
        Me.TEN_NGUOIMUA.StylePriority.UseTextAlignment = False
        Me.TEN_NGUOIMUA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(1.374802!, 229.2918!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(757.6252!, 6.000015!)
        '
        'XrLabel31
        '
        Me.XrLabel31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.ForeColor = System.Drawing.Color.Black
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(5.3748!, 299.2918!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(171.4579!, 18.0!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseForeColor = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "Họ tên người nhận hàng:"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel31.WordWrap = False
        '
        'DIACHI_KHACHHANG
        '
        Me.DIACHI_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIACHI_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.DIACHI_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(169.4581!, 278.2918!)
        Me.DIACHI_KHACHHANG.Multiline = True
        Me.DIACHI_KHACHHANG.Name = "DIACHI_KHACHHANG"
        Me.DIACHI_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.DIACHI_KHACHHANG.SizeF = New System.Drawing.SizeF(589.5419!, 17.99997!)
        Me.DIACHI_KHACHHANG.StylePriority.UseFont = False
        Me.DIACHI_KHACHHANG.StylePriority.UseForeColor = False
        Me.DIACHI_KHACHHANG.StylePriority.UsePadding = False
        Me.DIACHI_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.DIACHI_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel43
        '
        Me.XrLabel43.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel43.ForeColor = System.Drawing.Color.Black
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(4.374798!, 208.2918!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(174.0!, 18.0!)
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseForeColor = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        Me.XrLabel43.Text = "Phương tiện vận chuyển:"
        Me.XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel43.WordWrap = False
        '
        'MST_KHACHHANG
        '
        Me.MST_KHACHHANG.AutoWidth = True
        Me.MST_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MST_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.MST_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(90.3748!, 258.2918!)
        Me.MST_KHACHHANG.Name = "MST_KHACHHANG"
        Me.MST_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_KHACHHANG.SizeF = New System.Drawing.SizeF(161.6668!, 18.0!)
        Me.MST_KHACHHANG.StylePriority.UseFont = False
        Me.MST_KHACHHANG.StylePriority.UseForeColor = False
        Me.MST_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.MST_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel38
        '
        Me.XrLabel38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel38.ForeColor = System.Drawing.Color.Black
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(5.3748!, 238.2918!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(130.0!, 18.0!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseForeColor = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "Đơn vị nhận hàng:"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel38.WordWrap = False
        '
        'TEN_KHACHHANG
        '
        Me.TEN_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.TEN_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(135.3748!, 238.2918!)
        Me.TEN_KHACHHANG.Name = "TEN_KHACHHANG"
        Me.TEN_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TEN_KHACHHANG.SizeF = New System.Drawing.SizeF(620.6252!, 18.0!)
        Me.TEN_KHACHHANG.StylePriority.UseFont = False
        Me.TEN_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEN_KHACHHANG.StylePriority.UsePadding = False
        Me.TEN_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEN_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel36
        '
        Me.XrLabel36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel36.ForeColor = System.Drawing.Color.Black
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(5.3748!, 278.2918!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(166.0833!, 17.99997!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseForeColor = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "Địa chỉ kho nhận hàng:"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel36.WordWrap = False
        '
        'Txt_DV_TIENTE
        '
        Me.Txt_DV_TIENTE.AutoWidth = True
        Me.Txt_DV_TIENTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DV_TIENTE.ForeColor = System.Drawing.Color.Black
        Me.Txt_DV_TIENTE.LocationFloat = New DevExpress.Utils.PointFloat(699.0551!, 299.2918!)
        Me.Txt_DV_TIENTE.Name = "Txt_DV_TIENTE"
        Me.Txt_DV_TIENTE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_DV_TIENTE.SizeF = New System.Drawing.SizeF(50.60516!, 18.0!)
        Me.Txt_DV_TIENTE.StylePriority.UseFont = False
        Me.Txt_DV_TIENTE.StylePriority.UseForeColor = False
        Me.Txt_DV_TIENTE.StylePriority.UseTextAlignment = False
        Me.Txt_DV_TIENTE.Text = " VNĐ"
        Me.Txt_DV_TIENTE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_DV_TIENTE.WordWrap = False
        '
        'Lbl_DV_TIENTE
        '
        Me.Lbl_DV_TIENTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DV_TIENTE.ForeColor = System.Drawing.Color.Black
        Me.Lbl_DV_TIENTE.LocationFloat = New DevExpress.Utils.PointFloat(545.0552!, 299.2918!)
        Me.Lbl_DV_TIENTE.Name = "Lbl_DV_TIENTE"
        Me.Lbl_DV_TIENTE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_DV_TIENTE.SizeF = New System.Drawing.SizeF(155.0!, 18.0!)
        Me.Lbl_DV_TIENTE.StylePriority.UseFont = False
        Me.Lbl_DV_TIENTE.StylePriority.UseForeColor = False
        Me.Lbl_DV_TIENTE.StylePriority.UseTextAlignment = False
        Me.Lbl_DV_TIENTE.Text = "Đồng tiền thanh toán:"
        Me.Lbl_DV_TIENTE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Gach_Cheo1
        '
        Me.Gach_Cheo1.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo1.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.Gach_Cheo1.LineWidth = 2
        Me.Gach_Cheo1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 3.999996!)
        Me.Gach_Cheo1.Name = "Gach_Cheo1"
        Me.Gach_Cheo1.SizeF = New System.Drawing.SizeF(753.4895!, 46.29172!)
        Me.Gach_Cheo1.StylePriority.UseForeColor = False
        Me.Gach_Cheo1.Visible = False
        '
        'Gach_Cheo2
        '
        Me.Gach_Cheo2.BorderColor = System.Drawing.Color.Black
        Me.Gach_Cheo2.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Slant
        Me.Gach_Cheo2.LineWidth = 2
        Me.Gach_Cheo2.LocationFloat = New DevExpress.Utils.PointFloat(1.374801!, 3.999996!)
        Me.Gach_Cheo2.Name = "Gach_Cheo2"
        Me.Gach_Cheo2.SizeF = New System.Drawing.SizeF(753.4895!, 34.08349!)
        Me.Gach_Cheo2.StylePriority.UseBorderColor = False
        Me.Gach_Cheo2.StylePriority.UseForeColor = False
        Me.Gach_Cheo2.Visible = False
        '
        'Img_Logo
        '
        Me.Img_Logo.LocationFloat = New DevExpress.Utils.PointFloat(6.458138!, 7.791764!)
        Me.Img_Logo.Name = "Img_Logo"
        Me.Img_Logo.SizeF = New System.Drawing.SizeF(176.0!, 87.49997!)
        Me.Img_Logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupFooter1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable_TienBangChu, Me.XrTable_TongTien})
        Me.GroupFooter1.HeightF = 215.25!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.StylePriority.UseBorderDashStyle = False
        Me.GroupFooter1.StylePriority.UseBorders = False
        '
        'Report_Hoadon7
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1})
        Me.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.DashDotDot
        Me.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.DataMember = "DM_HANGHOA"
        Me.DataSource = Me.DataSet11
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(33, 34, 34, 65)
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

End Class
