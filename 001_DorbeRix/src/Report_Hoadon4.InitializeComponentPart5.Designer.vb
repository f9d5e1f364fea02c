Partial Class Report_Hoadon4
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Txt_CCCD
        '
        Me.Txt_CCCD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_CCCD.SizeF = New System.Drawing.SizeF(95.71655!, 22.0!)
        Me.Txt_CCCD.StylePriority.UseFont = False
        Me.Txt_CCCD.StylePriority.UseForeColor = False
        Me.Txt_CCCD.StylePriority.UseTextAlignment = False
        Me.Txt_CCCD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_CCCD.Visible = False
        Me.Txt_CCCD.WordWrap = False
        '
        'Lbl_MDVQHNSach
        '
        Me.Lbl_MDVQHNSach.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MDVQHNSach.ForeColor = System.Drawing.Color.Black
        Me.Lbl_MDVQHNSach.LocationFloat = New DevExpress.Utils.PointFloat(421.3631!, 215.2917!)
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
        Me.Txt_MDVQHNSach.LocationFloat = New DevExpress.Utils.PointFloat(670.9961!, 215.2917!)
        Me.Txt_MDVQHNSach.Name = "Txt_MDVQHNSach"
        Me.Txt_MDVQHNSach.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_MDVQHNSach.SizeF = New System.Drawing.SizeF(82.49341!, 22.00003!)
        Me.Txt_MDVQHNSach.StylePriority.UseFont = False
        Me.Txt_MDVQHNSach.StylePriority.UseForeColor = False
        Me.Txt_MDVQHNSach.StylePriority.UseTextAlignment = False
        Me.Txt_MDVQHNSach.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_MDVQHNSach.Visible = False
        Me.Txt_MDVQHNSach.WordWrap = False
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
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(68.0!, 22.0!)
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
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(495.2905!, 269.7917!)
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
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(427.935!, 124.2917!)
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
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.ForeColor = System.Drawing.Color.Black
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(3.3748!, 123.2917!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(83.0!, 22.0!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Mã số thuế"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel16.WordWrap = False
        '
        'Lbl_Diachi_CTy
        '
        Me.Lbl_Diachi_CTy.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Diachi_CTy.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Diachi_CTy.LocationFloat = New DevExpress.Utils.PointFloat(3.3748!, 149.8751!)
        Me.Lbl_Diachi_CTy.Name = "Lbl_Diachi_CTy"
        Me.Lbl_Diachi_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Diachi_CTy.SizeF = New System.Drawing.SizeF(56.0!, 22.0!)
        Me.Lbl_Diachi_CTy.StylePriority.UseFont = False
        Me.Lbl_Diachi_CTy.StylePriority.UseForeColor = False
        Me.Lbl_Diachi_CTy.StylePriority.UseTextAlignment = False
        Me.Lbl_Diachi_CTy.Text = "Địa chỉ"
        Me.Lbl_Diachi_CTy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Diachi_CTy.WordWrap = False
        '
        'TEN_CONGTY
        '
        Me.TEN_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.TEN_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(166.0923!, 97.29173!)
        Me.TEN_CONGTY.Multiline = True
        Me.TEN_CONGTY.Name = "TEN_CONGTY"
        Me.TEN_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TEN_CONGTY.SizeF = New System.Drawing.SizeF(477.0!, 21.99999!)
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
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(560.8216!, 48.66672!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(78.0!, 22.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseForeColor = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Số hóa đơn"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'LBL_HD_ChuyenDoi
        '
        Me.LBL_HD_ChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_HD_ChuyenDoi.ForeColor = System.Drawing.Color.Black
        Me.LBL_HD_ChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(191.9165!, 59.66672!)
        Me.LBL_HD_ChuyenDoi.Name = "LBL_HD_ChuyenDoi"
        Me.LBL_HD_ChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LBL_HD_ChuyenDoi.SizeF = New System.Drawing.SizeF(359.5194!, 15.0!)
        Me.LBL_HD_ChuyenDoi.StylePriority.UseFont = False
        Me.LBL_HD_ChuyenDoi.StylePriority.UseForeColor = False
        Me.LBL_HD_ChuyenDoi.StylePriority.UseTextAlignment = False
        Me.LBL_HD_ChuyenDoi.Text = "(Hóa đơn chuyển đổi từ hóa điện tử)"
        Me.LBL_HD_ChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.LBL_HD_ChuyenDoi.Visible = False
        '
        'Lbl_TaiKhoan_CTy
        '
        Me.Lbl_TaiKhoan_CTy.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TaiKhoan_CTy.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TaiKhoan_CTy.LocationFloat = New DevExpress.Utils.PointFloat(3.3748!, 176.3334!)
        Me.Lbl_TaiKhoan_CTy.Name = "Lbl_TaiKhoan_CTy"
        Me.Lbl_TaiKhoan_CTy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_TaiKhoan_CTy.SizeF = New System.Drawing.SizeF(90.0!, 22.0!)
        Me.Lbl_TaiKhoan_CTy.StylePriority.UseFont = False
        Me.Lbl_TaiKhoan_CTy.StylePriority.UseForeColor = False
        Me.Lbl_TaiKhoan_CTy.StylePriority.UseTextAlignment = False
        Me.Lbl_TaiKhoan_CTy.Text = "Số tài khoản"
        Me.Lbl_TaiKhoan_CTy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_TaiKhoan_CTy.WordWrap = False
        '
        'TEN_NH_CONGTY
        '
        Me.TEN_NH_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_NH_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.TEN_NH_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(155.3748!, 176.3334!)
        Me.TEN_NH_CONGTY.Name = "TEN_NH_CONGTY"
        Me.TEN_NH_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 8, 0, 0, 100.0!)
        Me.TEN_NH_CONGTY.SizeF = New System.Drawing.SizeF(482.4468!, 21.99998!)
        Me.TEN_NH_CONGTY.StylePriority.UseFont = False
        Me.TEN_NH_CONGTY.StylePriority.UseForeColor = False
        Me.TEN_NH_CONGTY.StylePriority.UsePadding = False
        Me.TEN_NH_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEN_NH_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TEL_CONGTY
        '
        Me.TEL_CONGTY.AutoWidth = True
        Me.TEL_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.TEL_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(461.0692!, 123.2917!)
        Me.TEL_CONGTY.Name = "TEL_CONGTY"
        Me.TEL_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEL_CONGTY.SizeF = New System.Drawing.SizeF(174.5122!, 22.0!)
        Me.TEL_CONGTY.StylePriority.UseFont = False
        Me.TEL_CONGTY.StylePriority.UseForeColor = False
        Me.TEL_CONGTY.StylePriority.UseTextAlignment = False
        Me.TEL_CONGTY.Text = " "
        Me.TEL_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.TEL_CONGTY.WordWrap = False
        '
        'MST_CONGTY
        '
        Me.MST_CONGTY.AutoWidth = True
        Me.MST_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MST_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.MST_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(147.3748!, 123.2917!)
        Me.MST_CONGTY.Name = "MST_CONGTY"
        Me.MST_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_CONGTY.SizeF = New System.Drawing.SizeF(116.0!, 22.0!)
        Me.MST_CONGTY.StylePriority.UseFont = False
        Me.MST_CONGTY.StylePriority.UseForeColor = False
        Me.MST_CONGTY.StylePriority.UseTextAlignment = False
        Me.MST_CONGTY.Text = " 0100000000-001"
        Me.MST_CONGTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.MST_CONGTY.WordWrap = False
        '
        'DIACHI_CONGTY
        '
        Me.DIACHI_CONGTY.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIACHI_CONGTY.ForeColor = System.Drawing.Color.Black
        Me.DIACHI_CONGTY.LocationFloat = New DevExpress.Utils.PointFloat(114.935!, 150.8751!)
        Me.DIACHI_CONGTY.Multiline = True
        Me.DIACHI_CONGTY.Name = "DIACHI_CONGTY"
        Me.DIACHI_CONGTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.DIACHI_CONGTY.SizeF = New System.Drawing.SizeF(528.0!, 22.0!)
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
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(3.3748!, 97.29173!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(120.0!, 22.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseForeColor = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Đơn vị bán hàng"
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel13.WordWrap = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.ForeColor = System.Drawing.Color.Black
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(354.0075!, 123.2917!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(77.92749!, 22.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Điện thoại"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TEN_HOADON
        '
        Me.TEN_HOADON.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_HOADON.ForeColor = System.Drawing.Color.Black
        Me.TEN_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(191.9165!, 6.166744!)
        Me.TEN_HOADON.Name = "TEN_HOADON"
        Me.TEN_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_HOADON.SizeF = New System.Drawing.SizeF(359.5194!, 24.00001!)
        Me.TEN_HOADON.StylePriority.UseFont = False
        Me.TEN_HOADON.StylePriority.UseForeColor = False
        Me.TEN_HOADON.StylePriority.UseTextAlignment = False
        Me.TEN_HOADON.Text = "HÓA ĐƠN GIÁ TRỊ GIA TĂNG"
        Me.TEN_HOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.ForeColor = System.Drawing.Color.Black
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(564.8215!, 28.29173!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(56.73505!, 21.99999!)
        Me.XrLabel8.StylePriority.UseFont = False

    End Sub

End Class
