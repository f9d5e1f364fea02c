Partial Class Chungtu_TNCN701
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'XrLabel26
        '
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel26.WordWrap = False
        '
        'Txt_Tel_KhachHang
        '
        Me.Txt_Tel_KhachHang.AutoWidth = True
        Me.Txt_Tel_KhachHang.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tel_KhachHang.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tel_KhachHang.LocationFloat = New DevExpress.Utils.PointFloat(302.9204!, 487.3126!)
        Me.Txt_Tel_KhachHang.Name = "Txt_Tel_KhachHang"
        Me.Txt_Tel_KhachHang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tel_KhachHang.SizeF = New System.Drawing.SizeF(304.5504!, 20.0!)
        Me.Txt_Tel_KhachHang.StylePriority.UseFont = False
        Me.Txt_Tel_KhachHang.StylePriority.UseForeColor = False
        Me.Txt_Tel_KhachHang.StylePriority.UseTextAlignment = False
        Me.Txt_Tel_KhachHang.Text = " "
        Me.Txt_Tel_KhachHang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Tel_KhachHang.WordWrap = False
        '
        'XrLabel24
        '
        Me.XrLabel24.AutoWidth = True
        Me.XrLabel24.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel24.ForeColor = System.Drawing.Color.Black
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(154.3438!, 487.3126!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(148.5766!, 20.00003!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseForeColor = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "(Telephone Number) :"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel24.WordWrap = False
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel23.ForeColor = System.Drawing.Color.Black
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 487.3126!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(154.8147!, 20.00003!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseForeColor = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "[11] Điện thoại liên hệ "
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel23.WordWrap = False
        '
        'Txt_QuocTich
        '
        Me.Txt_QuocTich.AutoWidth = True
        Me.Txt_QuocTich.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_QuocTich.ForeColor = System.Drawing.Color.Black
        Me.Txt_QuocTich.LocationFloat = New DevExpress.Utils.PointFloat(199.8231!, 424.3125!)
        Me.Txt_QuocTich.Name = "Txt_QuocTich"
        Me.Txt_QuocTich.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_QuocTich.SizeF = New System.Drawing.SizeF(473.8404!, 20.0!)
        Me.Txt_QuocTich.StylePriority.UseFont = False
        Me.Txt_QuocTich.StylePriority.UseForeColor = False
        Me.Txt_QuocTich.StylePriority.UseTextAlignment = False
        Me.Txt_QuocTich.Text = " "
        Me.Txt_QuocTich.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_QuocTich.WordWrap = False
        '
        'Lbl_Title_ThayTheHD
        '
        Me.Lbl_Title_ThayTheHD.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_Title_ThayTheHD.BorderWidth = 0
        Me.Lbl_Title_ThayTheHD.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_ThayTheHD.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Title_ThayTheHD.LocationFloat = New DevExpress.Utils.PointFloat(4.529157!, 990.3334!)
        Me.Lbl_Title_ThayTheHD.Multiline = True
        Me.Lbl_Title_ThayTheHD.Name = "Lbl_Title_ThayTheHD"
        Me.Lbl_Title_ThayTheHD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_ThayTheHD.SizeF = New System.Drawing.SizeF(750.4921!, 18.0!)
        Me.Lbl_Title_ThayTheHD.StylePriority.UseBorders = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseFont = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseForeColor = False
        Me.Lbl_Title_ThayTheHD.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_ThayTheHD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Title_ThayTheHD.Visible = False
        '
        'Gach_Cheo1
        '
        Me.Gach_Cheo1.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo1.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Gach_Cheo1.LineWidth = 2
        Me.Gach_Cheo1.LocationFloat = New DevExpress.Utils.PointFloat(3.510497!, 4.791677!)
        Me.Gach_Cheo1.Name = "Gach_Cheo1"
        Me.Gach_Cheo1.SizeF = New System.Drawing.SizeF(753.4895!, 5.291822!)
        Me.Gach_Cheo1.StylePriority.UseForeColor = False
        Me.Gach_Cheo1.Visible = False
        '
        'Gach_Cheo2
        '
        Me.Gach_Cheo2.BorderColor = System.Drawing.Color.Black
        Me.Gach_Cheo2.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Horizontal
        Me.Gach_Cheo2.LineWidth = 2
        Me.Gach_Cheo2.LocationFloat = New DevExpress.Utils.PointFloat(1.256489!, 5.791769!)
        Me.Gach_Cheo2.Name = "Gach_Cheo2"
        Me.Gach_Cheo2.SizeF = New System.Drawing.SizeF(753.4895!, 5.291691!)
        Me.Gach_Cheo2.StylePriority.UseBorderColor = False
        Me.Gach_Cheo2.StylePriority.UseForeColor = False
        Me.Gach_Cheo2.Visible = False
        '
        'XrLabel82
        '
        Me.XrLabel82.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel82.ForeColor = System.Drawing.Color.Black
        Me.XrLabel82.LocationFloat = New DevExpress.Utils.PointFloat(380.1733!, 820.2084!)
        Me.XrLabel82.Name = "XrLabel82"
        Me.XrLabel82.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel82.SizeF = New System.Drawing.SizeF(360.8266!, 20.0!)
        Me.XrLabel82.StylePriority.UseFont = False
        Me.XrLabel82.StylePriority.UseForeColor = False
        Me.XrLabel82.StylePriority.UseTextAlignment = False
        Me.XrLabel82.Text = "(Income paying organization)"
        Me.XrLabel82.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel82.WordWrap = False
        '
        'XrLabel81
        '
        Me.XrLabel81.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel81.ForeColor = System.Drawing.Color.Black
        Me.XrLabel81.LocationFloat = New DevExpress.Utils.PointFloat(380.1733!, 799.7917!)
        Me.XrLabel81.Name = "XrLabel81"
        Me.XrLabel81.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel81.SizeF = New System.Drawing.SizeF(360.8266!, 21.41669!)
        Me.XrLabel81.StylePriority.UseFont = False
        Me.XrLabel81.StylePriority.UseForeColor = False
        Me.XrLabel81.StylePriority.UseTextAlignment = False
        Me.XrLabel81.Text = "ĐẠI DIỆN TỔ CHỨC TRẢ THU NHẬP"
        Me.XrLabel81.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrLabel81.WordWrap = False
        '
        'Txt_Ngay_HD
        '
        Me.Txt_Ngay_HD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Ngay_HD.ForeColor = System.Drawing.Color.Black
        Me.Txt_Ngay_HD.LocationFloat = New DevExpress.Utils.PointFloat(380.1733!, 779.7917!)
        Me.Txt_Ngay_HD.Name = "Txt_Ngay_HD"
        Me.Txt_Ngay_HD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Ngay_HD.SizeF = New System.Drawing.SizeF(360.8266!, 20.0!)
        Me.Txt_Ngay_HD.StylePriority.UseFont = False
        Me.Txt_Ngay_HD.StylePriority.UseForeColor = False
        Me.Txt_Ngay_HD.StylePriority.UseTextAlignment = False
        Me.Txt_Ngay_HD.Text = "Ngày (date) 29 tháng (month) 06 năm (year) 2022"
        Me.Txt_Ngay_HD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_Ngay_HD.WordWrap = False
        '
        'Txt_Thue_DaKhauTru
        '
        Me.Txt_Thue_DaKhauTru.AutoWidth = True
        Me.Txt_Thue_DaKhauTru.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Thue_DaKhauTru.ForeColor = System.Drawing.Color.Black
        Me.Txt_Thue_DaKhauTru.LocationFloat = New DevExpress.Utils.PointFloat(547.4358!, 716.5422!)
        Me.Txt_Thue_DaKhauTru.Name = "Txt_Thue_DaKhauTru"
        Me.Txt_Thue_DaKhauTru.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Thue_DaKhauTru.SizeF = New System.Drawing.SizeF(208.4086!, 20.0!)
        Me.Txt_Thue_DaKhauTru.StylePriority.UseFont = False
        Me.Txt_Thue_DaKhauTru.StylePriority.UseForeColor = False
        Me.Txt_Thue_DaKhauTru.StylePriority.UseTextAlignment = False
        Me.Txt_Thue_DaKhauTru.Text = " "
        Me.Txt_Thue_DaKhauTru.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Txt_Thue_DaKhauTru.WordWrap = False
        '
        'XrLabel78
        '
        Me.XrLabel78.AutoWidth = True
        Me.XrLabel78.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel78.ForeColor = System.Drawing.Color.Black
        Me.XrLabel78.LocationFloat = New DevExpress.Utils.PointFloat(276.0112!, 716.5423!)
        Me.XrLabel78.Name = "XrLabel78"
        Me.XrLabel78.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel78.SizeF = New System.Drawing.SizeF(271.4246!, 20.0!)
        Me.XrLabel78.StylePriority.UseFont = False
        Me.XrLabel78.StylePriority.UseForeColor = False
        Me.XrLabel78.StylePriority.UseTextAlignment = False
        Me.XrLabel78.Text = "(Amount of personal income tax withheld):"
        Me.XrLabel78.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel78.WordWrap = False
        '
        'XrLabel77
        '
        Me.XrLabel77.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel77.ForeColor = System.Drawing.Color.Black
        Me.XrLabel77.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 716.5422!)
        Me.XrLabel77.Name = "XrLabel77"
        Me.XrLabel77.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel77.SizeF = New System.Drawing.SizeF(271.9526!, 20.00006!)
        Me.XrLabel77.StylePriority.UseFont = False
        Me.XrLabel77.StylePriority.UseForeColor = False
        Me.XrLabel77.StylePriority.UseTextAlignment = False
        Me.XrLabel77.Text = "[19] Số thuế thu nhập cá nhân đã khấu trừ"
        Me.XrLabel77.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel77.WordWrap = False
        '
        'Txt_Tong_TinhThue
        '
        Me.Txt_Tong_TinhThue.AutoWidth = True
        Me.Txt_Tong_TinhThue.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_TinhThue.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_TinhThue.LocationFloat = New DevExpress.Utils.PointFloat(547.4358!, 693.5422!)
        Me.Txt_Tong_TinhThue.Name = "Txt_Tong_TinhThue"
        Me.Txt_Tong_TinhThue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_TinhThue.SizeF = New System.Drawing.SizeF(208.4086!, 20.0!)
        Me.Txt_Tong_TinhThue.StylePriority.UseFont = False
        Me.Txt_Tong_TinhThue.StylePriority.UseForeColor = False
        Me.Txt_Tong_TinhThue.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_TinhThue.Text = " "
        Me.Txt_Tong_TinhThue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Txt_Tong_TinhThue.WordWrap = False
        '
        'XrLabel75
        '
        Me.XrLabel75.AutoWidth = True
        Me.XrLabel75.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel75.ForeColor = System.Drawing.Color.Black
        Me.XrLabel75.LocationFloat = New DevExpress.Utils.PointFloat(194.5709!, 693.5422!)
        Me.XrLabel75.Name = "XrLabel75"
        Me.XrLabel75.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel75.SizeF = New System.Drawing.SizeF(202.1317!, 20.0!)
        Me.XrLabel75.StylePriority.UseFont = False
        Me.XrLabel75.StylePriority.UseForeColor = False
        Me.XrLabel75.StylePriority.UseTextAlignment = False
        Me.XrLabel75.Text = "(Total tax calculation income):"
        Me.XrLabel75.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel75.WordWrap = False
        '
        'XrLabel74
        '
        Me.XrLabel74.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel74.ForeColor = System.Drawing.Color.Black
        Me.XrLabel74.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 693.5421!)
        Me.XrLabel74.Name = "XrLabel74"
        Me.XrLabel74.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel74.SizeF = New System.Drawing.SizeF(194.8232!, 20.00006!)
        Me.XrLabel74.StylePriority.UseFont = False
        Me.XrLabel74.StylePriority.UseForeColor = False
        Me.XrLabel74.StylePriority.UseTextAlignment = False
        Me.XrLabel74.Text = "[18] Tổng thu nhập tính thuế "
        Me.XrLabel74.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel74.WordWrap = False
        '
        'Txt_ThuNhap_Phai_KhauTru
        '
        Me.Txt_ThuNhap_Phai_KhauTru.AutoWidth = True
        Me.Txt_ThuNhap_Phai_KhauTru.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ThuNhap_Phai_KhauTru.ForeColor = System.Drawing.Color.Black
        Me.Txt_ThuNhap_Phai_KhauTru.LocationFloat = New DevExpress.Utils.PointFloat(547.4358!, 671.5422!)
        Me.Txt_ThuNhap_Phai_KhauTru.Name = "Txt_ThuNhap_Phai_KhauTru"
        Me.Txt_ThuNhap_Phai_KhauTru.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_ThuNhap_Phai_KhauTru.SizeF = New System.Drawing.SizeF(208.4086!, 20.0!)
        Me.Txt_ThuNhap_Phai_KhauTru.StylePriority.UseFont = False
        Me.Txt_ThuNhap_Phai_KhauTru.StylePriority.UseForeColor = False
        Me.Txt_ThuNhap_Phai_KhauTru.StylePriority.UseTextAlignment = False
        Me.Txt_ThuNhap_Phai_KhauTru.Text = " "
        Me.Txt_ThuNhap_Phai_KhauTru.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Txt_ThuNhap_Phai_KhauTru.WordWrap = False
        '
        'XrLabel72
        '
        Me.XrLabel72.AutoWidth = True
        Me.XrLabel72.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel72.ForeColor = System.Drawing.Color.Black
        Me.XrLabel72.LocationFloat = New DevExpress.Utils.PointFloat(282.4815!, 671.5422!)
        Me.XrLabel72.Name = "XrLabel72"
        Me.XrLabel72.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel72.SizeF = New System.Drawing.SizeF(249.4836!, 20.0!)
        Me.XrLabel72.StylePriority.UseFont = False
        Me.XrLabel72.StylePriority.UseForeColor = False
        Me.XrLabel72.StylePriority.UseTextAlignment = False
        Me.XrLabel72.Text = "(Total taxable income to be -withheld):"
        Me.XrLabel72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel72.WordWrap = False
        '
        'XrLabel71
        '
        Me.XrLabel71.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel71.ForeColor = System.Drawing.Color.Black
        Me.XrLabel71.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 671.5421!)
        Me.XrLabel71.Name = "XrLabel71"
        Me.XrLabel71.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel71.SizeF = New System.Drawing.SizeF(280.9524!, 20.00006!)
        Me.XrLabel71.StylePriority.UseFont = False
        Me.XrLabel71.StylePriority.UseForeColor = False
        Me.XrLabel71.StylePriority.UseTextAlignment = False
        Me.XrLabel71.Text = "[17] Tổng thu nhập chịu thuế phải khấu trừ"
        Me.XrLabel71.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel71.WordWrap = False
        '
        'Txt_Nam
        '
        Me.Txt_Nam.AutoWidth = True
        Me.Txt_Nam.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Nam.ForeColor = System.Drawing.Color.Black
        Me.Txt_Nam.LocationFloat = New DevExpress.Utils.PointFloat(709.2458!, 649.5421!)
        Me.Txt_Nam.Name = "Txt_Nam"
        Me.Txt_Nam.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Nam.SizeF = New System.Drawing.SizeF(45.75439!, 20.0!)
        Me.Txt_Nam.StylePriority.UseFont = False
        Me.Txt_Nam.StylePriority.UseForeColor = False
        Me.Txt_Nam.StylePriority.UseTextAlignment = False
        Me.Txt_Nam.Text = " 2025"
        Me.Txt_Nam.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Nam.WordWrap = False
        '
        'XrLabel69
        '
        Me.XrLabel69.AutoWidth = True
        Me.XrLabel69.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel69.ForeColor = System.Drawing.Color.Black
        Me.XrLabel69.LocationFloat = New DevExpress.Utils.PointFloat(665.0546!, 649.5421!)
        Me.XrLabel69.Name = "XrLabel69"
        Me.XrLabel69.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel69.SizeF = New System.Drawing.SizeF(44.19128!, 20.0!)
        Me.XrLabel69.StylePriority.UseFont = False
        Me.XrLabel69.StylePriority.UseForeColor = False
        Me.XrLabel69.StylePriority.UseTextAlignment = False
        Me.XrLabel69.Text = "(year):"
        Me.XrLabel69.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel69.WordWrap = False
        '
        'XrLabel68
        '
        Me.XrLabel68.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel68.ForeColor = System.Drawing.Color.Black
        Me.XrLabel68.LocationFloat = New DevExpress.Utils.PointFloat(632.2934!, 649.5421!)
        Me.XrLabel68.Multiline = True
        Me.XrLabel68.Name = "XrLabel68"
        Me.XrLabel68.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel68.SizeF = New System.Drawing.SizeF(34.76117!, 20.00006!)
        Me.XrLabel68.StylePriority.UseFont = False
        Me.XrLabel68.StylePriority.UseForeColor = False
        Me.XrLabel68.StylePriority.UseTextAlignment = False
        Me.XrLabel68.Text = "năm"
        Me.XrLabel68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel68.WordWrap = False
        '
        'XrLabel67
        '
        Me.XrLabel67.AutoWidth = True
        Me.XrLabel67.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel67.ForeColor = System.Drawing.Color.Black
        Me.XrLabel67.LocationFloat = New DevExpress.Utils.PointFloat(405.2139!, 649.5421!)
        Me.XrLabel67.Name = "XrLabel67"
        Me.XrLabel67.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel67.SizeF = New System.Drawing.SizeF(58.92908!, 20.0!)
        Me.XrLabel67.StylePriority.UseFont = False
        Me.XrLabel67.StylePriority.UseForeColor = False
        Me.XrLabel67.StylePriority.UseTextAlignment = False
        Me.XrLabel67.Text = "(month):"
        Me.XrLabel67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel67.WordWrap = False
        '
        'XrLabel66
        '
        Me.XrLabel66.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel66.ForeColor = System.Drawing.Color.Black
        Me.XrLabel66.LocationFloat = New DevExpress.Utils.PointFloat(341.9235!, 649.5421!)
        Me.XrLabel66.Multiline = True
        Me.XrLabel66.Name = "XrLabel66"
        Me.XrLabel66.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel66.SizeF = New System.Drawing.SizeF(68.7612!, 20.00006!)
        Me.XrLabel66.StylePriority.UseFont = False
        Me.XrLabel66.StylePriority.UseForeColor = False
        Me.XrLabel66.StylePriority.UseTextAlignment = False
        Me.XrLabel66.Text = "Từ tháng"
        Me.XrLabel66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel66.WordWrap = False
        '
        'Txt_TuThang
        '
        Me.Txt_TuThang.AutoWidth = True
        Me.Txt_TuThang.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TuThang.ForeColor = System.Drawing.Color.Black
        Me.Txt_TuThang.LocationFloat = New DevExpress.Utils.PointFloat(460.1429!, 649.5421!)
        Me.Txt_TuThang.Name = "Txt_TuThang"
        Me.Txt_TuThang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TuThang.SizeF = New System.Drawing.SizeF(26.15137!, 20.0!)
        Me.Txt_TuThang.StylePriority.UseFont = False
        Me.Txt_TuThang.StylePriority.UseForeColor = False
        Me.Txt_TuThang.StylePriority.UseTextAlignment = False
        Me.Txt_TuThang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_TuThang.WordWrap = False
        '
        'XrLabel64
        '
        Me.XrLabel64.AutoWidth = True
        Me.XrLabel64.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel64.ForeColor = System.Drawing.Color.Black
        Me.XrLabel64.LocationFloat = New DevExpress.Utils.PointFloat(183.273!, 649.5421!)
        Me.XrLabel64.Name = "XrLabel64"
        Me.XrLabel64.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel64.SizeF = New System.Drawing.SizeF(162.9711!, 20.0!)
        Me.XrLabel64.StylePriority.UseFont = False
        Me.XrLabel64.StylePriority.UseForeColor = False
        Me.XrLabel64.StylePriority.UseTextAlignment = False
        Me.XrLabel64.Text = "(Time of income payment):"
        Me.XrLabel64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel64.WordWrap = False
        '
        'XrLabel63
        '
        Me.XrLabel63.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel63.ForeColor = System.Drawing.Color.Black
        Me.XrLabel63.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 649.5421!)
        Me.XrLabel63.Name = "XrLabel63"
        Me.XrLabel63.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel63.SizeF = New System.Drawing.SizeF(179.3022!, 20.00006!)
        Me.XrLabel63.StylePriority.UseFont = False
        Me.XrLabel63.StylePriority.UseForeColor = False
        Me.XrLabel63.StylePriority.UseTextAlignment = False
        Me.XrLabel63.Text = "[16] Thời điểm trả thu nhập"
        Me.XrLabel63.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel63.WordWrap = False
        '
        'Txt_BHiem_BatBuoc
        '
        Me.Txt_BHiem_BatBuoc.AutoWidth = True
        Me.Txt_BHiem_BatBuoc.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_BHiem_BatBuoc.ForeColor = System.Drawing.Color.Black
        Me.Txt_BHiem_BatBuoc.LocationFloat = New DevExpress.Utils.PointFloat(531.5441!, 605.6671!)
        Me.Txt_BHiem_BatBuoc.Name = "Txt_BHiem_BatBuoc"
        Me.Txt_BHiem_BatBuoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_BHiem_BatBuoc.SizeF = New System.Drawing.SizeF(223.456!, 20.0!)
        Me.Txt_BHiem_BatBuoc.StylePriority.UseFont = False
        Me.Txt_BHiem_BatBuoc.StylePriority.UseForeColor = False
        Me.Txt_BHiem_BatBuoc.StylePriority.UseTextAlignment = False
        Me.Txt_BHiem_BatBuoc.Text = " "
        Me.Txt_BHiem_BatBuoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_BHiem_BatBuoc.WordWrap = False
        '
        'XrLabel60
        '
        Me.XrLabel60.AutoWidth = True
        Me.XrLabel60.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel60.ForeColor = System.Drawing.Color.Black
        Me.XrLabel60.LocationFloat = New DevExpress.Utils.PointFloat(239.8855!, 605.6671!)
        Me.XrLabel60.Name = "XrLabel60"
        Me.XrLabel60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel60.SizeF = New System.Drawing.SizeF(285.6585!, 20.0!)
        Me.XrLabel60.StylePriority.UseFont = False
        Me.XrLabel60.StylePriority.UseForeColor = False
        Me.XrLabel60.StylePriority.UseTextAlignment = False
        Me.XrLabel60.Text = "(The aforesaid deductible insurance premiums):"
        Me.XrLabel60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel60.WordWrap = False
        '
        'Txt_Khoan_ThuNhap
        '
        Me.Txt_Khoan_ThuNhap.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Khoan_ThuNhap.ForeColor = System.Drawing.Color.Black
        Me.Txt_Khoan_ThuNhap.LocationFloat = New DevExpress.Utils.PointFloat(258.6014!, 583.667!)
        Me.Txt_Khoan_ThuNhap.Name = "Txt_Khoan_ThuNhap"
        Me.Txt_Khoan_ThuNhap.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Khoan_ThuNhap.SizeF = New System.Drawing.SizeF(498.3985!, 20.0!)
        Me.Txt_Khoan_ThuNhap.StylePriority.UseFont = False
        Me.Txt_Khoan_ThuNhap.StylePriority.UseForeColor = False
        Me.Txt_Khoan_ThuNhap.StylePriority.UseTextAlignment = False
        Me.Txt_Khoan_ThuNhap.Text = " "
        Me.Txt_Khoan_ThuNhap.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel58
        '
        Me.XrLabel58.AutoWidth = True
        Me.XrLabel58.Font = New System.Drawing.Font("Times New Roman", 10.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel58.ForeColor = System.Drawing.Color.Black
        Me.XrLabel58.LocationFloat = New DevExpress.Utils.PointFloat(139.7723!, 583.667!)
        Me.XrLabel58.Name = "XrLabel58"
        Me.XrLabel58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel58.SizeF = New System.Drawing.SizeF(120.8291!, 20.0!)
        Me.XrLabel58.StylePriority.UseFont = False
        Me.XrLabel58.StylePriority.UseForeColor = False
        Me.XrLabel58.StylePriority.UseTextAlignment = False
        Me.XrLabel58.Text = "(Type of income):"
        Me.XrLabel58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel58.WordWrap = False
        '
        'XrLabel57
        '
        Me.XrLabel57.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel57.ForeColor = System.Drawing.Color.Black
        Me.XrLabel57.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 583.6669!)
        Me.XrLabel57.Name = "XrLabel57"
        Me.XrLabel57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel57.SizeF = New System.Drawing.SizeF(142.1317!, 20.00006!)
        Me.XrLabel57.StylePriority.UseFont = False
        Me.XrLabel57.StylePriority.UseForeColor = False
        Me.XrLabel57.StylePriority.UseTextAlignment = False
        Me.XrLabel57.Text = "[13] Khoản thu nhập"
        Me.XrLabel57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel57.WordWrap = False
        '
        'XrLabel56
        '
        Me.XrLabel56.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel56.ForeColor = System.Drawing.Color.Black
        Me.XrLabel56.LocationFloat = New DevExpress.Utils.PointFloat(423.7535!, 557.2502!)
        Me.XrLabel56.Name = "XrLabel56"
        Me.XrLabel56.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel56.SizeF = New System.Drawing.SizeF(329.0358!, 21.41669!)
        Me.XrLabel56.StylePriority.UseFont = False
        Me.XrLabel56.StylePriority.UseForeColor = False
        Me.XrLabel56.StylePriority.UseTextAlignment = False
        Me.XrLabel56.Text = "(Information of personal income tax withholding)"
        Me.XrLabel56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel56.WordWrap = False
        '
        'XrLabel55
        '
        Me.XrLabel55.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel55.ForeColor = System.Drawing.Color.Black
        Me.XrLabel55.LocationFloat = New DevExpress.Utils.PointFloat(3.999996!, 557.2502!)
        Me.XrLabel55.Name = "XrLabel55"
        Me.XrLabel55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel55.SizeF = New System.Drawing.SizeF(420.7535!, 21.41669!)
        Me.XrLabel55.StylePriority.UseFont = False
        Me.XrLabel55.StylePriority.UseForeColor = False
        Me.XrLabel55.StylePriority.UseTextAlignment = False
        Me.XrLabel55.Text = "III. THÔNG TIN THUẾ THU NHẬP CÁ NHÂN KHẤU TRỪ "
        Me.XrLabel55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel55.WordWrap = False
        '
        'Txt_CCCD
        '
        Me.Txt_CCCD.AutoWidth = True
        Me.Txt_CCCD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CCCD.ForeColor = System.Drawing.Color.Black
        Me.Txt_CCCD.LocationFloat = New DevExpress.Utils.PointFloat(643.3212!, 508.3125!)
        Me.Txt_CCCD.Name = "Txt_CCCD"

    End Sub

End Class
