Partial Class Report_Hoadon8
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim QrCodeGenerator1 As DevExpress.XtraPrinting.BarCode.QRCodeGenerator = New DevExpress.XtraPrinting.BarCode.QRCodeGenerator
        '
        'Txt_TienDichvu
        '
        Me.Txt_TienDichvu.ForeColor = System.Drawing.Color.Black
        Me.Txt_TienDichvu.LocationFloat = New DevExpress.Utils.PointFloat(0.8232753!, 1.999964!)
        Me.Txt_TienDichvu.Name = "Txt_TienDichvu"
        Me.Txt_TienDichvu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TienDichvu.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_TienDichvu.StylePriority.UseBorderWidth = False
        Me.Txt_TienDichvu.StylePriority.UseFont = False
        Me.Txt_TienDichvu.StylePriority.UseForeColor = False
        Me.Txt_TienDichvu.StylePriority.UseTextAlignment = False
        Me.Txt_TienDichvu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TongCong
        '
        Me.XrRow_TongCong.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell56, Me.XrTableCell57})
        Me.XrRow_TongCong.Name = "XrRow_TongCong"
        Me.XrRow_TongCong.Weight = 1.0R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tong_Tien_TT_E, Me.Lbl_Tong_Tien_TT, Me.Lbl_Giam20_HKD})
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Weight = 2.4751519910009234R
        '
        'Lbl_Tong_Tien_TT_E
        '
        Me.Lbl_Tong_Tien_TT_E.BorderWidth = 0
        Me.Lbl_Tong_Tien_TT_E.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_Tong_Tien_TT_E.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_Tong_Tien_TT_E.LocationFloat = New DevExpress.Utils.PointFloat(526.6591!, 3.24999!)
        Me.Lbl_Tong_Tien_TT_E.Name = "Lbl_Tong_Tien_TT_E"
        Me.Lbl_Tong_Tien_TT_E.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tong_Tien_TT_E.SizeF = New System.Drawing.SizeF(101.1529!, 18.0!)
        Me.Lbl_Tong_Tien_TT_E.StylePriority.UseBorderWidth = False
        Me.Lbl_Tong_Tien_TT_E.StylePriority.UseFont = False
        Me.Lbl_Tong_Tien_TT_E.StylePriority.UseForeColor = False
        Me.Lbl_Tong_Tien_TT_E.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_Tien_TT_E.Text = "(Total Payment):"
        Me.Lbl_Tong_Tien_TT_E.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Tong_Tien_TT_E.WordWrap = False
        '
        'Lbl_Tong_Tien_TT
        '
        Me.Lbl_Tong_Tien_TT.BorderWidth = 0
        Me.Lbl_Tong_Tien_TT.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tong_Tien_TT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tong_Tien_TT.LocationFloat = New DevExpress.Utils.PointFloat(379.357!, 1.0!)
        Me.Lbl_Tong_Tien_TT.Name = "Lbl_Tong_Tien_TT"
        Me.Lbl_Tong_Tien_TT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tong_Tien_TT.SizeF = New System.Drawing.SizeF(150.0!, 20.00001!)
        Me.Lbl_Tong_Tien_TT.StylePriority.UseBorderWidth = False
        Me.Lbl_Tong_Tien_TT.StylePriority.UseFont = False
        Me.Lbl_Tong_Tien_TT.StylePriority.UseForeColor = False
        Me.Lbl_Tong_Tien_TT.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_Tien_TT.Text = "Tổng tiền thanh toán"
        Me.Lbl_Tong_Tien_TT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Tong_Tien_TT.WordWrap = False
        '
        'Lbl_Giam20_HKD
        '
        Me.Lbl_Giam20_HKD.BorderWidth = 0
        Me.Lbl_Giam20_HKD.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Giam20_HKD.ForeColor = System.Drawing.Color.DarkRed
        Me.Lbl_Giam20_HKD.LocationFloat = New DevExpress.Utils.PointFloat(10.37454!, 21.0!)
        Me.Lbl_Giam20_HKD.Name = "Lbl_Giam20_HKD"
        Me.Lbl_Giam20_HKD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Giam20_HKD.SizeF = New System.Drawing.SizeF(617.1353!, 20.00002!)
        Me.Lbl_Giam20_HKD.StylePriority.UseBorderWidth = False
        Me.Lbl_Giam20_HKD.StylePriority.UseFont = False
        Me.Lbl_Giam20_HKD.StylePriority.UseForeColor = False
        Me.Lbl_Giam20_HKD.StylePriority.UseTextAlignment = False
        Me.Lbl_Giam20_HKD.Text = "Đã giảm 800.000 đồng tương ứng 20% mức tỷ lệ % để tính thuế GTGT theo nghị quyết s" & _
            "ố 43/2022/QH15"
        Me.Lbl_Giam20_HKD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Giam20_HKD.Visible = False
        Me.Lbl_Giam20_HKD.WordWrap = False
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
        Me.GroupHeader1.HeightF = 70.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupHeader2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_MDVQHNSach_Eng, Me.Lbl_MDVQHNSach, Me.Txt_MDVQHNSach, Me.Pic_QRCode, Me.Lbl_CCCD, Me.Lbl_CCCD_Eng, Me.Txt_CCCD, Me.XrLabel41, Me.XrLabel17, Me.Lbl_Mau_HoaDon2, Me.TEN_HOADON_E, Me.XrLabel40, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLabel26, Me.XrLabel19, Me.XrLabel18, Me.XrLabel11, Me.XrLabel9, Me.XrLabel7, Me.XrLabel20, Me.Mau_HoaDon, Me.XrLabel5, Me.Txt_Ma_Hoadon, Me.XrBarCode1, Me.XrLabel16, Me.Lbl_Diachi_CTy, Me.TEN_CONGTY, Me.XrLabel10, Me.LBL_HD_ChuyenDoi, Me.Lbl_TaiKhoan_CTy, Me.TEN_NH_CONGTY, Me.TEL_CONGTY, Me.MST_CONGTY, Me.DIACHI_CONGTY, Me.XrLabel13, Me.XrLabel1, Me.TEN_HOADON, Me.XrLabel8, Me.NGAY_HOADON, Me.So_HoaDon, Me.XrLine2, Me.Txt_HT_THANHTOAN, Me.TEN_NH_KHACHHANG, Me.XrLabel3, Me.KyHieu_HoaDon, Me.XrLabel2, Me.TEL_KHACHHANG, Me.XrLabel34, Me.TEN_NGUOIMUA, Me.XrLine3, Me.XrLabel31, Me.DIACHI_KHACHHANG, Me.XrLabel43, Me.MST_KHACHHANG, Me.XrLabel38, Me.TEN_KHACHHANG, Me.XrLine1, Me.XrLine4, Me.XrLine5, Me.XrLabel36, Me.Txt_DV_TIENTE, Me.Gach_Cheo2, Me.Gach_Cheo1, Me.Img_Logo, Me.Lbl_DV_TIENTE, Me.XrLabel42})
        Me.GroupHeader2.HeightF = 378.0!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StylePriority.UseBorderDashStyle = False
        Me.GroupHeader2.StylePriority.UseBorders = False
        '
        'Lbl_MDVQHNSach_Eng
        '
        Me.Lbl_MDVQHNSach_Eng.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_MDVQHNSach_Eng.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_MDVQHNSach_Eng.LocationFloat = New DevExpress.Utils.PointFloat(594.9738!, 216.2917!)
        Me.Lbl_MDVQHNSach_Eng.Name = "Lbl_MDVQHNSach_Eng"
        Me.Lbl_MDVQHNSach_Eng.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_MDVQHNSach_Eng.SizeF = New System.Drawing.SizeF(80.54834!, 20.0!)
        Me.Lbl_MDVQHNSach_Eng.StylePriority.UseFont = False
        Me.Lbl_MDVQHNSach_Eng.StylePriority.UseForeColor = False
        Me.Lbl_MDVQHNSach_Eng.StylePriority.UseTextAlignment = False
        Me.Lbl_MDVQHNSach_Eng.Text = "(Budget code): "
        Me.Lbl_MDVQHNSach_Eng.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_MDVQHNSach_Eng.Visible = False
        Me.Lbl_MDVQHNSach_Eng.WordWrap = False
        '
        'Lbl_MDVQHNSach
        '
        Me.Lbl_MDVQHNSach.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MDVQHNSach.ForeColor = System.Drawing.Color.Black
        Me.Lbl_MDVQHNSach.LocationFloat = New DevExpress.Utils.PointFloat(421.7778!, 215.2917!)
        Me.Lbl_MDVQHNSach.Name = "Lbl_MDVQHNSach"
        Me.Lbl_MDVQHNSach.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_MDVQHNSach.SizeF = New System.Drawing.SizeF(179.1935!, 22.0!)
        Me.Lbl_MDVQHNSach.StylePriority.UseFont = False
        Me.Lbl_MDVQHNSach.StylePriority.UseForeColor = False
        Me.Lbl_MDVQHNSach.StylePriority.UseTextAlignment = False
        Me.Lbl_MDVQHNSach.Text = "Mã đơn vị quan hệ ngân sách"
        Me.Lbl_MDVQHNSach.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_MDVQHNSach.Visible = False
        '
        'Txt_MDVQHNSach
        '
        Me.Txt_MDVQHNSach.AutoWidth = True
        Me.Txt_MDVQHNSach.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MDVQHNSach.ForeColor = System.Drawing.Color.Black
        Me.Txt_MDVQHNSach.LocationFloat = New DevExpress.Utils.PointFloat(670.4108!, 215.2917!)
        Me.Txt_MDVQHNSach.Name = "Txt_MDVQHNSach"
        Me.Txt_MDVQHNSach.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_MDVQHNSach.SizeF = New System.Drawing.SizeF(84.76611!, 22.00003!)
        Me.Txt_MDVQHNSach.StylePriority.UseFont = False
        Me.Txt_MDVQHNSach.StylePriority.UseForeColor = False
        Me.Txt_MDVQHNSach.StylePriority.UseTextAlignment = False
        Me.Txt_MDVQHNSach.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_MDVQHNSach.Visible = False
        Me.Txt_MDVQHNSach.WordWrap = False
        '
        'Pic_QRCode
        '
        Me.Pic_QRCode.LocationFloat = New DevExpress.Utils.PointFloat(638.6963!, 93.2917!)
        Me.Pic_QRCode.Name = "Pic_QRCode"
        Me.Pic_QRCode.SizeF = New System.Drawing.SizeF(115.0!, 110.0!)
        Me.Pic_QRCode.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'Lbl_CCCD
        '
        Me.Lbl_CCCD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_CCCD.ForeColor = System.Drawing.Color.Black
        Me.Lbl_CCCD.LocationFloat = New DevExpress.Utils.PointFloat(464.6266!, 320.7917!)
        Me.Lbl_CCCD.Name = "Lbl_CCCD"
        Me.Lbl_CCCD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_CCCD.SizeF = New System.Drawing.SizeF(118.0!, 22.0!)
        Me.Lbl_CCCD.StylePriority.UseFont = False
        Me.Lbl_CCCD.StylePriority.UseForeColor = False
        Me.Lbl_CCCD.StylePriority.UseTextAlignment = False
        Me.Lbl_CCCD.Text = "CCCD/Hộ chiếu"
        Me.Lbl_CCCD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_CCCD.Visible = False
        '
        'Lbl_CCCD_Eng
        '
        Me.Lbl_CCCD_Eng.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_CCCD_Eng.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_CCCD_Eng.LocationFloat = New DevExpress.Utils.PointFloat(577.6265!, 321.7917!)
        Me.Lbl_CCCD_Eng.Name = "Lbl_CCCD_Eng"
        Me.Lbl_CCCD_Eng.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_CCCD_Eng.SizeF = New System.Drawing.SizeF(84.0!, 22.0!)
        Me.Lbl_CCCD_Eng.StylePriority.UseFont = False
        Me.Lbl_CCCD_Eng.StylePriority.UseForeColor = False
        Me.Lbl_CCCD_Eng.StylePriority.UseTextAlignment = False
        Me.Lbl_CCCD_Eng.Text = "(Id/Passport):"
        Me.Lbl_CCCD_Eng.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_CCCD_Eng.Visible = False
        Me.Lbl_CCCD_Eng.WordWrap = False
        '
        'Txt_CCCD
        '
        Me.Txt_CCCD.AutoWidth = True
        Me.Txt_CCCD.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CCCD.ForeColor = System.Drawing.Color.Black
        Me.Txt_CCCD.LocationFloat = New DevExpress.Utils.PointFloat(659.8547!, 321.7917!)
        Me.Txt_CCCD.Name = "Txt_CCCD"
        Me.Txt_CCCD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_CCCD.SizeF = New System.Drawing.SizeF(95.71655!, 22.0!)
        Me.Txt_CCCD.StylePriority.UseFont = False
        Me.Txt_CCCD.StylePriority.UseForeColor = False
        Me.Txt_CCCD.StylePriority.UseTextAlignment = False
        Me.Txt_CCCD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_CCCD.Visible = False
        Me.Txt_CCCD.WordWrap = False
        '
        'XrLabel41
        '
        Me.XrLabel41.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel41.ForeColor = System.Drawing.Color.Black
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(638.5565!, 48.66672!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(39.55078!, 22.0!)
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.StylePriority.UseForeColor = False
        Me.XrLabel41.StylePriority.UseTextAlignment = False
        Me.XrLabel41.Text = "(No):"
        Me.XrLabel41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.ForeColor = System.Drawing.Color.Black
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(621.5565!, 28.29173!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(59.44043!, 21.99999!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseForeColor = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "(Series):"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl_Mau_HoaDon2
        '
        Me.Lbl_Mau_HoaDon2.AutoWidth = True
        Me.Lbl_Mau_HoaDon2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Mau_HoaDon2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Mau_HoaDon2.LocationFloat = New DevExpress.Utils.PointFloat(628.0833!, 8.000015!)
        Me.Lbl_Mau_HoaDon2.Name = "Lbl_Mau_HoaDon2"
        Me.Lbl_Mau_HoaDon2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Mau_HoaDon2.SizeF = New System.Drawing.SizeF(47.02405!, 21.99999!)
        Me.Lbl_Mau_HoaDon2.StylePriority.UseFont = False
        Me.Lbl_Mau_HoaDon2.StylePriority.UseForeColor = False
        Me.Lbl_Mau_HoaDon2.StylePriority.UseTextAlignment = False
        Me.Lbl_Mau_HoaDon2.Text = "(Form):"
        Me.Lbl_Mau_HoaDon2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TEN_HOADON_E
        '
        Me.TEN_HOADON_E.Font = New System.Drawing.Font("Times New Roman", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_HOADON_E.ForeColor = System.Drawing.Color.Black
        Me.TEN_HOADON_E.LocationFloat = New DevExpress.Utils.PointFloat(191.9165!, 28.29174!)
        Me.TEN_HOADON_E.Name = "TEN_HOADON_E"
        Me.TEN_HOADON_E.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_HOADON_E.SizeF = New System.Drawing.SizeF(359.5194!, 17.0!)
        Me.TEN_HOADON_E.StylePriority.UseFont = False
        Me.TEN_HOADON_E.StylePriority.UseForeColor = False
        Me.TEN_HOADON_E.StylePriority.UseTextAlignment = False
        Me.TEN_HOADON_E.Text = "(VAT INVOICE)"
        Me.TEN_HOADON_E.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel40
        '
        Me.XrLabel40.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(81.81463!, 268.7917!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(68.56017!, 22.0!)
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseForeColor = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "(Tax code): "
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel40.WordWrap = False
        '
        'XrLabel24
        '
        Me.XrLabel24.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(121.3748!, 242.7917!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(73.0!, 22.0!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseForeColor = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "(Company): "
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel24.WordWrap = False
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(127.935!, 216.2917!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(53.0!, 22.0!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseForeColor = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "(Buyer): "
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel23.WordWrap = False
        '
        'XrLabel22
        '
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(151.3922!, 347.7917!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(126.5602!, 22.0!)
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseForeColor = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "(Method of payment): "
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel22.WordWrap = False
        '
        'XrLabel21
        '
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(91.56009!, 321.7917!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(64.81471!, 22.0!)
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseForeColor = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "(Account): "
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel21.WordWrap = False
        '
        'XrLabel26
        '
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(91.56009!, 177.3334!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(64.81471!, 22.0!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseForeColor = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "(Account): "
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel26.WordWrap = False
        '
        'XrLabel19
        '
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(55.3748!, 294.7917!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(62.56017!, 22.0!)
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseForeColor = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "(Address): "
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel19.WordWrap = False
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(55.3748!, 150.8751!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(62.56017!, 22.0!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseForeColor = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "(Address): "
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel18.WordWrap = False
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(493.8952!, 267.7917!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(35.13419!, 22.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseForeColor = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "(Tel): "
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel11.WordWrap = False
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(398.7286!, 124.2917!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(35.13419!, 22.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "(Tel): "
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel9.WordWrap = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(81.81463!, 124.2917!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(68.56017!, 22.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "(Tax code): "
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel7.WordWrap = False
        '
        'XrLabel20
        '
        Me.XrLabel20.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(117.3748!, 97.29173!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(50.71755!, 22.0!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseForeColor = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "(Seller):"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel20.WordWrap = False
        '
        'Mau_HoaDon
        '
        Me.Mau_HoaDon.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mau_HoaDon.ForeColor = System.Drawing.Color.Black
        Me.Mau_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(675.1074!, 7.000033!)
        Me.Mau_HoaDon.Name = "Mau_HoaDon"
        Me.Mau_HoaDon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Mau_HoaDon.SizeF = New System.Drawing.SizeF(75.0!, 22.0!)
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
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(573.8215!, 8.000024!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(55.0!, 22.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Mẫu số"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Txt_Ma_Hoadon
        '
        Me.Txt_Ma_Hoadon.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ma_Hoadon.ForeColor = System.Drawing.Color.DarkRed
        Me.Txt_Ma_Hoadon.LocationFloat = New DevExpress.Utils.PointFloat(176.0923!, 69.29175!)
        Me.Txt_Ma_Hoadon.Name = "Txt_Ma_Hoadon"
        Me.Txt_Ma_Hoadon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Ma_Hoadon.SizeF = New System.Drawing.SizeF(502.0149!, 18.0!)
        Me.Txt_Ma_Hoadon.StylePriority.UseFont = False
        Me.Txt_Ma_Hoadon.StylePriority.UseForeColor = False
        Me.Txt_Ma_Hoadon.StylePriority.UseTextAlignment = False
        Me.Txt_Ma_Hoadon.Text = "Mã cơ quan thuế (Tax authority code):" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Txt_Ma_Hoadon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_Ma_Hoadon.Visible = False
        '
        'XrBarCode1
        '
        Me.XrBarCode1.Alignment = DevExpress.XtraPrinting.TextAlignment.MiddleJustify
        Me.XrBarCode1.AutoModule = True
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(637.6963!, 88.29174!)
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 100.0!)
        Me.XrBarCode1.ShowText = False
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(118.0!, 120.0!)
        Me.XrBarCode1.StylePriority.UsePadding = False
        Me.XrBarCode1.StylePriority.UseTextAlignment = False
        QrCodeGenerator1.ErrorCorrectionLevel = DevExpress.XtraPrinting.BarCode.QRCodeErrorCorrectionLevel.Q
        QrCodeGenerator1.Version = DevExpress.XtraPrinting.BarCode.QRCodeVersion.Version7
        Me.XrBarCode1.Symbology = QrCodeGenerator1
        Me.XrBarCode1.Text = "MST:0104908371-KIHEU:1K21TAD-SO:00000008-NGAY:01/10/2021-TIENHANG:100.000.000-VAT:" & _
            "10.000.000-THANHTOAN:110.000.000"
        Me.XrBarCode1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleJustify
        Me.XrBarCode1.Visible = False
        '
    End Sub
End Class
