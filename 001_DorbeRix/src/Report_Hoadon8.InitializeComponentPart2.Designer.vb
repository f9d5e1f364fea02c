Partial Class Report_Hoadon8
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Hoadon8))
        '
        'Lbl_Title_ThayTheHD
        '
        Me.Lbl_Title_ThayTheHD.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_ThayTheHD.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Title_ThayTheHD.LocationFloat = New DevExpress.Utils.PointFloat(2.424284!, 132.0!)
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
        'Txt_Sign_KH
        '
        Me.Txt_Sign_KH.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign_KH.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign_KH.BorderWidth = 1
        Me.Txt_Sign_KH.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_KH.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(5.999995!, 58.1301!)
        Me.Txt_Sign_KH.Multiline = True
        Me.Txt_Sign_KH.Name = "Txt_Sign_KH"
        Me.Txt_Sign_KH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_KH.SizeF = New System.Drawing.SizeF(175.4579!, 24.0416!)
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
        Me.Lbl_Title_Sign_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(537.8436!, 27.96336!)
        Me.Lbl_Title_Sign_NguoiBan.Name = "Lbl_Title_Sign_NguoiBan"
        Me.Lbl_Title_Sign_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_NguoiBan.SizeF = New System.Drawing.SizeF(193.9279!, 16.75003!)
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_NguoiBan.Text = "(Chữ ký điện tử, chữ ký số - Sign)"
        Me.Lbl_Title_Sign_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Lbl_Title_NguoiBan
        '
        Me.Lbl_Title_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(554.8212!, 9.213379!)
        Me.Lbl_Title_NguoiBan.Name = "Lbl_Title_NguoiBan"
        Me.Lbl_Title_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_NguoiBan.SizeF = New System.Drawing.SizeF(120.0247!, 18.00003!)
        Me.Lbl_Title_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_NguoiBan.Text = "ĐƠN VỊ BÁN HÀNG"
        Me.Lbl_Title_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_Title_NguoiBan.WordWrap = False
        '
        'Lbl_Ky_NguoiMua
        '
        Me.Lbl_Ky_NguoiMua.BorderWidth = 0
        Me.Lbl_Ky_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ky_NguoiMua.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Ky_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(7.775103!, 26.71337!)
        Me.Lbl_Ky_NguoiMua.Name = "Lbl_Ky_NguoiMua"
        Me.Lbl_Ky_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ky_NguoiMua.SizeF = New System.Drawing.SizeF(127.5968!, 18.00003!)
        Me.Lbl_Ky_NguoiMua.StylePriority.UseBorderWidth = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_Ky_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_Ky_NguoiMua.Text = "(Chữ ký số - Sign )"
        Me.Lbl_Ky_NguoiMua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Lbl_NguoiMua
        '
        Me.Lbl_NguoiMua.BorderWidth = 0
        Me.Lbl_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NguoiMua.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(4.7751!, 9.213379!)
        Me.Lbl_NguoiMua.Name = "Lbl_NguoiMua"
        Me.Lbl_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NguoiMua.SizeF = New System.Drawing.SizeF(119.5994!, 18.00003!)
        Me.Lbl_NguoiMua.StylePriority.UseBorderWidth = False
        Me.Lbl_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_NguoiMua.Text = "ĐƠN VỊ MUA HÀNG"
        Me.Lbl_NguoiMua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_NguoiMua.WordWrap = False
        '
        'Txt_Sign
        '
        Me.Txt_Sign.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign.BorderWidth = 1
        Me.Txt_Sign.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign.LocationFloat = New DevExpress.Utils.PointFloat(524.9998!, 58.13013!)
        Me.Txt_Sign.Multiline = True
        Me.Txt_Sign.Name = "Txt_Sign"
        Me.Txt_Sign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign.SizeF = New System.Drawing.SizeF(229.1769!, 24.04156!)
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
        Me.XrTable_TienBangChu.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable_TienBangChu.BorderWidth = 1
        Me.XrTable_TienBangChu.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 168.0!)
        Me.XrTable_TienBangChu.Name = "XrTable_TienBangChu"
        Me.XrTable_TienBangChu.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrRow_TienBangChu, Me.XrRow_QuyDoi, Me.XrRow_ChuKy})
        Me.XrTable_TienBangChu.SizeF = New System.Drawing.SizeF(756.9998!, 230.0234!)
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
        Me.XrTableCell35.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tien_bangchu2, Me.Lbl_Tien_bangchu1})
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.Weight = 0.8520477468105551R
        '
        'Lbl_Tien_bangchu2
        '
        Me.Lbl_Tien_bangchu2.BorderWidth = 0
        Me.Lbl_Tien_bangchu2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tien_bangchu2.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tien_bangchu2.LocationFloat = New DevExpress.Utils.PointFloat(145.7079!, 4.166771!)
        Me.Lbl_Tien_bangchu2.Name = "Lbl_Tien_bangchu2"
        Me.Lbl_Tien_bangchu2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tien_bangchu2.SizeF = New System.Drawing.SizeF(71.62509!, 27.83318!)
        Me.Lbl_Tien_bangchu2.StylePriority.UseBorderWidth = False
        Me.Lbl_Tien_bangchu2.StylePriority.UseFont = False
        Me.Lbl_Tien_bangchu2.StylePriority.UseForeColor = False
        Me.Lbl_Tien_bangchu2.StylePriority.UseTextAlignment = False
        Me.Lbl_Tien_bangchu2.Text = "(In words) :"
        Me.Lbl_Tien_bangchu2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl_Tien_bangchu1
        '
        Me.Lbl_Tien_bangchu1.BorderWidth = 0
        Me.Lbl_Tien_bangchu1.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tien_bangchu1.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tien_bangchu1.LocationFloat = New DevExpress.Utils.PointFloat(4.424286!, 3.166763!)
        Me.Lbl_Tien_bangchu1.Name = "Lbl_Tien_bangchu1"
        Me.Lbl_Tien_bangchu1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tien_bangchu1.SizeF = New System.Drawing.SizeF(144.9503!, 27.83318!)
        Me.Lbl_Tien_bangchu1.StylePriority.UseBorderWidth = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseFont = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseForeColor = False
        Me.Lbl_Tien_bangchu1.StylePriority.UseTextAlignment = False
        Me.Lbl_Tien_bangchu1.Text = "Số tiền viết bằng chữ"
        Me.Lbl_Tien_bangchu1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell38.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.ThanhTien_Text})
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.StylePriority.UseBorders = False
        Me.XrTableCell38.Weight = 2.1479522531894437R
        '
        'ThanhTien_Text
        '
        Me.ThanhTien_Text.BorderWidth = 0
        Me.ThanhTien_Text.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThanhTien_Text.ForeColor = System.Drawing.Color.Black
        Me.ThanhTien_Text.LocationFloat = New DevExpress.Utils.PointFloat(0.9999985!, 3.166763!)
        Me.ThanhTien_Text.Name = "ThanhTien_Text"
        Me.ThanhTien_Text.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.ThanhTien_Text.SizeF = New System.Drawing.SizeF(537.8641!, 27.83318!)
        Me.ThanhTien_Text.StylePriority.UseBorderWidth = False
        Me.ThanhTien_Text.StylePriority.UseFont = False
        Me.ThanhTien_Text.StylePriority.UseForeColor = False
        Me.ThanhTien_Text.StylePriority.UsePadding = False
        Me.ThanhTien_Text.StylePriority.UseTextAlignment = False
        Me.ThanhTien_Text.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrRow_QuyDoi
        '
        Me.XrRow_QuyDoi.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18})
        Me.XrRow_QuyDoi.Name = "XrRow_QuyDoi"
        Me.XrRow_QuyDoi.Weight = 1.2848555707456115R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_TyGia, Me.Txt_Quydoi, Me.Lbl_Quydoi_E, Me.Lbl_Quydoi, Me.Lbl_TyGia, Me.Lbl_TyGia_E})
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Weight = 2.9999999999999987R
        '
        'Txt_TyGia
        '
        Me.Txt_TyGia.AutoWidth = True
        Me.Txt_TyGia.BorderWidth = 0
        Me.Txt_TyGia.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TyGia.ForeColor = System.Drawing.Color.Black
        Me.Txt_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(156.5562!, 0.9999743!)
        Me.Txt_TyGia.Name = "Txt_TyGia"
        Me.Txt_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TyGia.SizeF = New System.Drawing.SizeF(139.0161!, 22.0!)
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
        Me.Txt_Quydoi.LocationFloat = New DevExpress.Utils.PointFloat(159.7751!, 22.99998!)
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
        'Lbl_Quydoi_E
        '
        Me.Lbl_Quydoi_E.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_Quydoi_E.BorderWidth = 0
        Me.Lbl_Quydoi_E.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_Quydoi_E.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_Quydoi_E.LocationFloat = New DevExpress.Utils.PointFloat(70.77511!, 22.99998!)
        Me.Lbl_Quydoi_E.Name = "Lbl_Quydoi_E"
        Me.Lbl_Quydoi_E.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Quydoi_E.SizeF = New System.Drawing.SizeF(90.0!, 22.0!)
        Me.Lbl_Quydoi_E.StylePriority.UseBorders = False
        Me.Lbl_Quydoi_E.StylePriority.UseBorderWidth = False
        Me.Lbl_Quydoi_E.StylePriority.UseFont = False
        Me.Lbl_Quydoi_E.StylePriority.UseForeColor = False
        Me.Lbl_Quydoi_E.StylePriority.UseTextAlignment = False
        Me.Lbl_Quydoi_E.Text = "(Equivalence): "
        Me.Lbl_Quydoi_E.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Quydoi_E.WordWrap = False
        '
        'Lbl_Quydoi
        '
        Me.Lbl_Quydoi.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Lbl_Quydoi.BorderWidth = 0
        Me.Lbl_Quydoi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Quydoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Quydoi.LocationFloat = New DevExpress.Utils.PointFloat(10.77511!, 22.99998!)
        Me.Lbl_Quydoi.Name = "Lbl_Quydoi"
        Me.Lbl_Quydoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Quydoi.SizeF = New System.Drawing.SizeF(61.0!, 22.0!)
        Me.Lbl_Quydoi.StylePriority.UseBorders = False
        Me.Lbl_Quydoi.StylePriority.UseBorderWidth = False
        Me.Lbl_Quydoi.StylePriority.UseFont = False
        Me.Lbl_Quydoi.StylePriority.UseForeColor = False
        Me.Lbl_Quydoi.StylePriority.UseTextAlignment = False
        Me.Lbl_Quydoi.Text = "Quy đổi"
        Me.Lbl_Quydoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl_TyGia
        '
        Me.Lbl_TyGia.BorderWidth = 0
        Me.Lbl_TyGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TyGia.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(10.7751!, 0.9999743!)
        Me.Lbl_TyGia.Name = "Lbl_TyGia"
        Me.Lbl_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_TyGia.SizeF = New System.Drawing.SizeF(54.0!, 22.0!)
        Me.Lbl_TyGia.StylePriority.UseBorderWidth = False
        Me.Lbl_TyGia.StylePriority.UseFont = False
        Me.Lbl_TyGia.StylePriority.UseForeColor = False
        Me.Lbl_TyGia.StylePriority.UseTextAlignment = False
        Me.Lbl_TyGia.Text = "Tỷ giá"
        Me.Lbl_TyGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Lbl_TyGia_E
        '
        Me.Lbl_TyGia_E.BorderWidth = 0
        Me.Lbl_TyGia_E.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_TyGia_E.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_TyGia_E.LocationFloat = New DevExpress.Utils.PointFloat(57.01451!, 0.9999743!)
        Me.Lbl_TyGia_E.Name = "Lbl_TyGia_E"
        Me.Lbl_TyGia_E.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_TyGia_E.SizeF = New System.Drawing.SizeF(104.0!, 22.0!)
        Me.Lbl_TyGia_E.StylePriority.UseBorderWidth = False
        Me.Lbl_TyGia_E.StylePriority.UseFont = False
        Me.Lbl_TyGia_E.StylePriority.UseForeColor = False
        Me.Lbl_TyGia_E.StylePriority.UseTextAlignment = False
        Me.Lbl_TyGia_E.Text = "(Exchange rate): "
        Me.Lbl_TyGia_E.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_TyGia_E.WordWrap = False
        '
        'XrRow_ChuKy
        '
        Me.XrRow_ChuKy.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell54})
        Me.XrRow_ChuKy.Name = "XrRow_ChuKy"
        Me.XrRow_ChuKy.Weight = 4.282851840958535R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.BorderWidth = 0
        Me.XrTableCell54.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Ky_NguoiChuyenDoi, Me.Lbl_NguoiChuyenDoi, Me.Lbl_NgayChuyenDoi, Me.Lbl_NguoiChuyenDoi_E, Me.Lbl_Title_CQT_E, Me.Lbl_Title_Sign_CQT, Me.Lbl_Key_CKSo_CQT, Me.Lbl_Title_CQT, _
            Me.Txt_Sign_CQT, Me.Lbl_Custom, Me.XrLabel39, Me.Lbl_Title_ThayTheHD, Me.Lbl_Key_CKSo_KH, Me.Lbl_Key_CKSo_CTy, Me.Txt_Sign_KH, Me.Lbl_Title_Sign_NguoiBan, _
            Me.Lbl_Title_NguoiBan, Me.Lbl_NguoiMua, Me.Txt_Sign, Me.Lbl_Ky_NguoiMua, Me.Img_Sign_KH, Me.Img_Sign, Me.Img_Sign_CQT})
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.StylePriority.UseBorderWidth = False
        Me.XrTableCell54.Weight = 2.9999999999999996R
        '
        'Lbl_Ky_NguoiChuyenDoi
        '
        Me.Lbl_Ky_NguoiChuyenDoi.BorderWidth = 0
        Me.Lbl_Ky_NguoiChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ky_NguoiChuyenDoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Ky_NguoiChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(177.3168!, 47.49997!)
        Me.Lbl_Ky_NguoiChuyenDoi.Name = "Lbl_Ky_NguoiChuyenDoi"
        Me.Lbl_Ky_NguoiChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ky_NguoiChuyenDoi.SizeF = New System.Drawing.SizeF(113.0359!, 32.0!)
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseBorderWidth = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_Ky_NguoiChuyenDoi.Text = "(Ký, ghi rõ họ tên - Sign, full name)"
        Me.Lbl_Ky_NguoiChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Lbl_Ky_NguoiChuyenDoi.Visible = False
        '
        'Lbl_NguoiChuyenDoi
        '
        Me.Lbl_NguoiChuyenDoi.BorderWidth = 0
        Me.Lbl_NguoiChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NguoiChuyenDoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NguoiChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(150.7751!, 26.71337!)
        Me.Lbl_NguoiChuyenDoi.Name = "Lbl_NguoiChuyenDoi"
        Me.Lbl_NguoiChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NguoiChuyenDoi.SizeF = New System.Drawing.SizeF(120.5776!, 18.0!)
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseBorderWidth = False
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_NguoiChuyenDoi.Text = "Người chuyển đổi"
        Me.Lbl_NguoiChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_NguoiChuyenDoi.Visible = False
        '
        'Lbl_NgayChuyenDoi
        '
        Me.Lbl_NgayChuyenDoi.BorderWidth = 0
        Me.Lbl_NgayChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NgayChuyenDoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NgayChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(162.3352!, 8.213361!)
        Me.Lbl_NgayChuyenDoi.Name = "Lbl_NgayChuyenDoi"
        Me.Lbl_NgayChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NgayChuyenDoi.SizeF = New System.Drawing.SizeF(165.0!, 18.00003!)
        Me.Lbl_NgayChuyenDoi.StylePriority.UseBorderWidth = False
        Me.Lbl_NgayChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_NgayChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_NgayChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_NgayChuyenDoi.Text = "Ngày 01 tháng 01 năm 2025"
        Me.Lbl_NgayChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_NgayChuyenDoi.Visible = False
        '
        'Lbl_NguoiChuyenDoi_E
        '
        Me.Lbl_NguoiChuyenDoi_E.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_NguoiChuyenDoi_E.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NguoiChuyenDoi_E.LocationFloat = New DevExpress.Utils.PointFloat(257.3633!, 26.21339!)
        Me.Lbl_NguoiChuyenDoi_E.Name = "Lbl_NguoiChuyenDoi_E"
        Me.Lbl_NguoiChuyenDoi_E.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NguoiChuyenDoi_E.SizeF = New System.Drawing.SizeF(71.79626!, 16.75002!)
        Me.Lbl_NguoiChuyenDoi_E.StylePriority.UseFont = False
        Me.Lbl_NguoiChuyenDoi_E.StylePriority.UseForeColor = False
        Me.Lbl_NguoiChuyenDoi_E.Text = "(Converter)"
        Me.Lbl_NguoiChuyenDoi_E.Visible = False
        '
        'Lbl_Title_CQT_E
        '
        Me.Lbl_Title_CQT_E.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_Title_CQT_E.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_Title_CQT_E.LocationFloat = New DevExpress.Utils.PointFloat(422.7776!, 9.213339!)
        Me.Lbl_Title_CQT_E.Name = "Lbl_Title_CQT_E"
        Me.Lbl_Title_CQT_E.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_CQT_E.SizeF = New System.Drawing.SizeF(99.00015!, 16.75006!)
        Me.Lbl_Title_CQT_E.StylePriority.UseFont = False
        Me.Lbl_Title_CQT_E.StylePriority.UseForeColor = False
        Me.Lbl_Title_CQT_E.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_CQT_E.Text = "(Tax Authorities)"
        Me.Lbl_Title_CQT_E.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Title_CQT_E.Visible = False
        Me.Lbl_Title_CQT_E.WordWrap = False
        '
        'Lbl_Title_Sign_CQT
        '
        Me.Lbl_Title_Sign_CQT.BorderWidth = 0
        Me.Lbl_Title_Sign_CQT.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_CQT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(327.8008!, 27.96336!)
        Me.Lbl_Title_Sign_CQT.Name = "Lbl_Title_Sign_CQT"
        Me.Lbl_Title_Sign_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_CQT.SizeF = New System.Drawing.SizeF(193.9279!, 16.75003!)
        Me.Lbl_Title_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_CQT.Text = "(Chữ ký điện tử, chữ ký số - Sign)"
        Me.Lbl_Title_Sign_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Lbl_Title_Sign_CQT.Visible = False
        '
        'Lbl_Key_CKSo_CQT
        '
        Me.Lbl_Key_CKSo_CQT.BorderColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CQT.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Key_CKSo_CQT.BorderWidth = 0
        Me.Lbl_Key_CKSo_CQT.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Key_CKSo_CQT.ForeColor = System.Drawing.Color.Red
        Me.Lbl_Key_CKSo_CQT.LocationFloat = New DevExpress.Utils.PointFloat(327.8008!, 107.9584!)
        Me.Lbl_Key_CKSo_CQT.Multiline = True
        Me.Lbl_Key_CKSo_CQT.Name = "Lbl_Key_CKSo_CQT"
        Me.Lbl_Key_CKSo_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_CQT.SizeF = New System.Drawing.SizeF(180.8571!, 24.0415!)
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
        'Lbl_Title_CQT
        '
        Me.Lbl_Title_CQT.BorderWidth = 0
        Me.Lbl_Title_CQT.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_CQT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_CQT.LocationFloat = New DevExpress.Utils.PointFloat(327.3378!, 9.213425!)
        Me.Lbl_Title_CQT.Name = "Lbl_Title_CQT"
        Me.Lbl_Title_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_CQT.SizeF = New System.Drawing.SizeF(100.249!, 18.0!)
        Me.Lbl_Title_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_CQT.StylePriority.UseFont = False
        Me.Lbl_Title_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Title_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_CQT.Text = "CƠ QUAN THUẾ"
        Me.Lbl_Title_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_Title_CQT.Visible = False
        Me.Lbl_Title_CQT.WordWrap = False
        '
        'Txt_Sign_CQT
        '
        Me.Txt_Sign_CQT.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign_CQT.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign_CQT.BorderWidth = 1
        Me.Txt_Sign_CQT.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_CQT.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(327.8008!, 58.13016!)
        Me.Txt_Sign_CQT.Multiline = True
        Me.Txt_Sign_CQT.Name = "Txt_Sign_CQT"
        Me.Txt_Sign_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_CQT.SizeF = New System.Drawing.SizeF(180.0!, 24.04156!)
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
        'Img_Sign_CQT
        '
        Me.Img_Sign_CQT.BorderWidth = 0
        Me.Img_Sign_CQT.Image = CType(resources.GetObject("Img_Sign_CQT.Image"), System.Drawing.Image)
        Me.Img_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(330.7776!, 60.13013!)
        Me.Img_Sign_CQT.Name = "Img_Sign_CQT"
        Me.Img_Sign_CQT.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_CQT.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Img_Sign_CQT.Visible = False
        '
        'Lbl_Custom
        '
        Me.Lbl_Custom.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_Custom.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Custom.LocationFloat = New DevExpress.Utils.PointFloat(114.0329!, 10.2134!)
        Me.Lbl_Custom.Name = "Lbl_Custom"
        Me.Lbl_Custom.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    End Sub

End Class
