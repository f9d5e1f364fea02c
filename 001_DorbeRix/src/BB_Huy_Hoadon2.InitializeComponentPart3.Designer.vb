Partial Class BB_Huy_Hoadon2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        Me.GroupFooter1.HeightF = 544.0234!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.StylePriority.UseBorderDashStyle = False
        Me.GroupFooter1.StylePriority.UseBorders = False
        '
        'XrTable_TongTien
        '
        Me.XrTable_TongTien.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable_TongTien.ForeColor = System.Drawing.Color.Black
        Me.XrTable_TongTien.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0.0!)
        Me.XrTable_TongTien.Name = "XrTable_TongTien"
        Me.XrTable_TongTien.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6, Me.XrRow_TienKhongVAT, Me.XrRow_VAT0, Me.XrRow_VAT5, Me.XrRow_VAT8, Me.XrRow_VAT10, Me.XrRow_VAT_KKKNT, Me.XrRow_TienGiamGia, Me.XrRow_TongCong})
        Me.XrTable_TongTien.SizeF = New System.Drawing.SizeF(756.9998!, 248.0!)
        Me.XrTable_TongTien.StylePriority.UseBorders = False
        Me.XrTable_TongTien.StylePriority.UseForeColor = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell51, Me.XrTableCell58, Me.XrTableCell69, Me.XrTableCell78, Me.XrTableCell55})
        Me.XrTableRow6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.StylePriority.UseFont = False
        Me.XrTableRow6.StylePriority.UseTextAlignment = False
        Me.XrTableRow6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow6.Weight = 1.6666666666666665R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell51.Multiline = True
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.StylePriority.UseFont = False
        Me.XrTableCell51.Text = "Thông tin thanh toán"
        Me.XrTableCell51.Weight = 1.4219319536680337R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell58.Multiline = True
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.StylePriority.UseFont = False
        Me.XrTableCell58.StylePriority.UseTextAlignment = False
        Me.XrTableCell58.Text = "Thuế suất"
        Me.XrTableCell58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell58.Weight = 0.17235538752049245R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell69.Multiline = True
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.StylePriority.UseFont = False
        Me.XrTableCell69.Text = "Tiền chưa " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "thuế GTGT"
        Me.XrTableCell69.Weight = 0.45047432547511224R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell78.Multiline = True
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.StylePriority.UseFont = False
        Me.XrTableCell78.Text = "Tiền thuế" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GTGT"
        Me.XrTableCell78.Weight = 0.4545680277519222R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell55.Multiline = True
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.StylePriority.UseFont = False
        Me.XrTableCell55.Text = "Thành tiền" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "có thuế GTGT"
        Me.XrTableCell55.Weight = 0.4659657054956638R
        '
        'XrRow_TienKhongVAT
        '
        Me.XrRow_TienKhongVAT.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell60, Me.XrTableCell46, Me.XrTableCell50, Me.XrTableCell84, Me.XrTableCell61})
        Me.XrRow_TienKhongVAT.Name = "XrRow_TienKhongVAT"
        Me.XrRow_TienKhongVAT.Weight = 1.083333333333333R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.StylePriority.UseFont = False
        Me.XrTableCell60.StylePriority.UseTextAlignment = False
        Me.XrTableCell60.Text = " Hàng hóa, dịch vụ không chịu thuế suất:"
        Me.XrTableCell60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell60.Weight = 1.4219319496829401R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.StylePriority.UseFont = False
        Me.XrTableCell46.StylePriority.UseTextAlignment = False
        Me.XrTableCell46.Text = "KCT"
        Me.XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell46.Weight = 0.17235539163270946R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Tien_KCT})
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Weight = 0.4504743118253156R
        '
        'Txt_Tong_Tien_KCT
        '
        Me.Txt_Tong_Tien_KCT.BorderWidth = 0
        Me.Txt_Tong_Tien_KCT.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Tien_KCT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Tien_KCT.LocationFloat = New DevExpress.Utils.PointFloat(2.000136!, 2.999966!)
        Me.Txt_Tong_Tien_KCT.Name = "Txt_Tong_Tien_KCT"
        Me.Txt_Tong_Tien_KCT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Tien_KCT.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
        Me.Txt_Tong_Tien_KCT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Tien_KCT.StylePriority.UseFont = False
        Me.Txt_Tong_Tien_KCT.StylePriority.UseForeColor = False
        Me.Txt_Tong_Tien_KCT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Tien_KCT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell84
        '
        Me.XrTableCell84.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_VAT_KCT})
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.Weight = 0.4545678049027887R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Tien_Sau_KCT})
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Weight = 0.46596594186747026R
        '
        'Txt_Tong_Tien_Sau_KCT
        '
        Me.Txt_Tong_Tien_Sau_KCT.BorderWidth = 0
        Me.Txt_Tong_Tien_Sau_KCT.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Tien_Sau_KCT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Tien_Sau_KCT.LocationFloat = New DevExpress.Utils.PointFloat(3.363631!, 2.999992!)
        Me.Txt_Tong_Tien_Sau_KCT.Name = "Txt_Tong_Tien_Sau_KCT"
        Me.Txt_Tong_Tien_Sau_KCT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Tien_Sau_KCT.SizeF = New System.Drawing.SizeF(111.5911!, 20.00001!)
        Me.Txt_Tong_Tien_Sau_KCT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Tien_Sau_KCT.StylePriority.UseFont = False
        Me.Txt_Tong_Tien_Sau_KCT.StylePriority.UseForeColor = False
        Me.Txt_Tong_Tien_Sau_KCT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Tien_Sau_KCT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VAT0
        '
        Me.XrRow_VAT0.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell20, Me.XrTableCell17, Me.XrTableCell72, Me.XrTableCell25})
        Me.XrRow_VAT0.Name = "XrRow_VAT0"
        Me.XrRow_VAT0.Weight = 1.083333333333333R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = " Hàng hóa, dịch vụ chịu thuế suất:"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell16.Weight = 1.4219319332024811R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = " 0% "
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell20.Weight = 0.17235538475912132R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Truoc_VAT0})
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.Weight = 0.4504743016802121R
        '
        'Txt_Tong_Truoc_VAT0
        '
        Me.Txt_Tong_Truoc_VAT0.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tong_Truoc_VAT0.BorderWidth = 0
        Me.Txt_Tong_Truoc_VAT0.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Truoc_VAT0.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Truoc_VAT0.LocationFloat = New DevExpress.Utils.PointFloat(2.000136!, 2.999947!)
        Me.Txt_Tong_Truoc_VAT0.Name = "Txt_Tong_Truoc_VAT0"
        Me.Txt_Tong_Truoc_VAT0.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Truoc_VAT0.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
        Me.Txt_Tong_Truoc_VAT0.StylePriority.UseBorders = False
        Me.Txt_Tong_Truoc_VAT0.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Truoc_VAT0.StylePriority.UseFont = False
        Me.Txt_Tong_Truoc_VAT0.StylePriority.UseForeColor = False
        Me.Txt_Tong_Truoc_VAT0.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Truoc_VAT0.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell72
        '
        Me.XrTableCell72.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4})
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Weight = 0.4545677947576851R
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderWidth = 0
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.XrLabel4.ForeColor = System.Drawing.Color.Black
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1.509261!, 2.99996!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Sau_VAT0})
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.Text = " "
        Me.XrTableCell25.Weight = 0.4659659855117246R
        '
        'Txt_Tong_Sau_VAT0
        '
        Me.Txt_Tong_Sau_VAT0.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tong_Sau_VAT0.BorderWidth = 0
        Me.Txt_Tong_Sau_VAT0.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Sau_VAT0.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Sau_VAT0.LocationFloat = New DevExpress.Utils.PointFloat(3.36357!, 2.999947!)
        Me.Txt_Tong_Sau_VAT0.Name = "Txt_Tong_Sau_VAT0"
        Me.Txt_Tong_Sau_VAT0.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Sau_VAT0.SizeF = New System.Drawing.SizeF(111.5911!, 20.00002!)
        Me.Txt_Tong_Sau_VAT0.StylePriority.UseBorders = False
        Me.Txt_Tong_Sau_VAT0.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Sau_VAT0.StylePriority.UseFont = False
        Me.Txt_Tong_Sau_VAT0.StylePriority.UseForeColor = False
        Me.Txt_Tong_Sau_VAT0.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Sau_VAT0.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VAT5
        '
        Me.XrRow_VAT5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Lbl_Tong_VAT5, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell73, Me.XrTableCell47})
        Me.XrRow_VAT5.Name = "XrRow_VAT5"
        Me.XrRow_VAT5.Weight = 1.0833333333333333R
        '
        'Lbl_Tong_VAT5
        '
        Me.Lbl_Tong_VAT5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Tong_VAT5.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Lbl_Tong_VAT5.Name = "Lbl_Tong_VAT5"
        Me.Lbl_Tong_VAT5.StylePriority.UseBorders = False
        Me.Lbl_Tong_VAT5.StylePriority.UseFont = False
        Me.Lbl_Tong_VAT5.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_VAT5.Text = " Hàng hóa, dịch vụ chịu thuế suất:"
        Me.Lbl_Tong_VAT5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Tong_VAT5.Weight = 1.421931955445688R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell26.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.StylePriority.UseFont = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.Text = "5%"
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell26.Weight = 0.17235538417450802R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell27.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Truoc_VAT5})
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.Text = " "
        Me.XrTableCell27.Weight = 0.4504743122491791R
        '
        'Txt_Tong_Truoc_VAT5
        '
        Me.Txt_Tong_Truoc_VAT5.BorderWidth = 0
        Me.Txt_Tong_Truoc_VAT5.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Truoc_VAT5.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Truoc_VAT5.LocationFloat = New DevExpress.Utils.PointFloat(2.000136!, 3.749939!)
        Me.Txt_Tong_Truoc_VAT5.Name = "Txt_Tong_Truoc_VAT5"
    End Sub
End Class
