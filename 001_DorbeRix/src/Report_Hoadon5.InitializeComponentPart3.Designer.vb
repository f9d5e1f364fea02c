Partial Public Class Report_Hoadon5
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Hoadon5))
        Me.Txt_Sign_CQT.StylePriority.UseBorders = False
        Me.Txt_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Txt_Sign_CQT.StylePriority.UseFont = False
        Me.Txt_Sign_CQT.StylePriority.UseForeColor = False
        Me.Txt_Sign_CQT.StylePriority.UseTextAlignment = False
        Me.Txt_Sign_CQT.Text = "Ký bởi : TỔNG CỤC THUẾ"
        Me.Txt_Sign_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Sign_CQT.Visible = False
        Me.Img_Sign_CQT.BorderWidth = 0
        Me.Img_Sign_CQT.Image = CType(resources.GetObject("Img_Sign_CQT.Image"), System.Drawing.Image)
        Me.Img_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(340.7601!, 60.13013!)
        Me.Img_Sign_CQT.Name = "Img_Sign_CQT"
        Me.Img_Sign_CQT.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_CQT.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Img_Sign_CQT.Visible = False
        Me.Lbl_Custom.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_Custom.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Custom.LocationFloat = New DevExpress.Utils.PointFloat(120.9347!, 10.21341!)
        Me.Lbl_Custom.Name = "Lbl_Custom"
        Me.Lbl_Custom.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Custom.SizeF = New System.Drawing.SizeF(48.0!, 18.0!)
        Me.Lbl_Custom.StylePriority.UseFont = False
        Me.Lbl_Custom.StylePriority.UseForeColor = False
        Me.Lbl_Custom.Text = "(Buyer)"
        Me.XrLabel39.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(679.1071!, 10.21339!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(48.0!, 16.75002!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.StylePriority.UseForeColor = False
        Me.XrLabel39.StylePriority.UseTextAlignment = False
        Me.XrLabel39.Text = "(Seller)"
        Me.XrLabel39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel39.WordWrap = False
        Me.Img_Sign.BorderWidth = 0
        Me.Img_Sign.Image = CType(resources.GetObject("Img_Sign.Image"), System.Drawing.Image)
        Me.Img_Sign.LocationFloat = New DevExpress.Utils.PointFloat(531.0397!, 60.13013!)
        Me.Img_Sign.Name = "Img_Sign"
        Me.Img_Sign.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign.StylePriority.UseBorderWidth = False
        Me.Img_Sign.Visible = False
        Me.Img_Sign_KH.BorderWidth = 0
        Me.Img_Sign_KH.Image = CType(resources.GetObject("Img_Sign_KH.Image"), System.Drawing.Image)
        Me.Img_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(3.0!, 60.13013!)
        Me.Img_Sign_KH.Name = "Img_Sign_KH"
        Me.Img_Sign_KH.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_KH.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_KH.StylePriority.UseBorderWidth = False
        Me.Img_Sign_KH.Visible = False
        Me.XrTable_TongTien.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable_TongTien.ForeColor = System.Drawing.Color.Black
        Me.XrTable_TongTien.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 0!)
        Me.XrTable_TongTien.Name = "XrTable_TongTien"
        Me.XrTable_TongTien.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrRow_TienHang, Me.XrRow_TienGiamGia, Me.XrRow_TienKhongVAT, Me.XrRow_VAT0, Me.XrRow_VAT5, Me.XrRow_VAT10, Me.XrRow_VATKhac, Me.XrRow_TongThue, Me.XrRow_TienDichVu, Me.XrRow_TongCong})
        Me.XrTable_TongTien.SizeF = New System.Drawing.SizeF(756.9998!, 240.0!)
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
        Me.XrTableCell15.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel25, Me.XrLabel49})
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.Weight = 2.475152467305413R
        '
        'XrLabel25
        '
        Me.XrLabel25.BorderWidth = 0
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(561.3629!, 2.249949!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(65.85248!, 20.00001!)
        Me.XrLabel25.StylePriority.UseBorderWidth = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseForeColor = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = "(Subtotal):"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel25.WordWrap = False
        '
        'XrLabel49
        '
        Me.XrLabel49.BorderWidth = 0
        Me.XrLabel49.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel49.ForeColor = System.Drawing.Color.Black
        Me.XrLabel49.LocationFloat = New DevExpress.Utils.PointFloat(333.4164!, 1.249949!)
        Me.XrLabel49.Name = "XrLabel49"
        Me.XrLabel49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel49.SizeF = New System.Drawing.SizeF(227.9464!, 20.00001!)
        Me.XrLabel49.StylePriority.UseBorderWidth = False
        Me.XrLabel49.StylePriority.UseFont = False
        Me.XrLabel49.StylePriority.UseForeColor = False
        Me.XrLabel49.StylePriority.UseTextAlignment = False
        Me.XrLabel49.Text = "Tổng cộng tiền hàng hóa, dịch vụ"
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
        Me.XrTableCell13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Title_GiamGia_E, Me.Lbl_Title_GiamGia})
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Weight = 2.47515246543999R
        '
        'Lbl_Title_GiamGia_E
        '
        Me.Lbl_Title_GiamGia_E.BorderWidth = 0
        Me.Lbl_Title_GiamGia_E.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_Title_GiamGia_E.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_GiamGia_E.LocationFloat = New DevExpress.Utils.PointFloat(523.4374!, 3.000023!)
        Me.Lbl_Title_GiamGia_E.Name = "Lbl_Title_GiamGia_E"
        Me.Lbl_Title_GiamGia_E.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_GiamGia_E.SizeF = New System.Drawing.SizeF(103.778!, 20.00001!)
        Me.Lbl_Title_GiamGia_E.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_GiamGia_E.StylePriority.UseFont = False
        Me.Lbl_Title_GiamGia_E.StylePriority.UseForeColor = False
        Me.Lbl_Title_GiamGia_E.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_GiamGia_E.Text = "(Sale, Discount): "
        Me.Lbl_Title_GiamGia_E.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Title_GiamGia_E.WordWrap = False
        '
        'Lbl_Title_GiamGia
        '
        Me.Lbl_Title_GiamGia.BorderWidth = 0
        Me.Lbl_Title_GiamGia.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_GiamGia.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_GiamGia.LocationFloat = New DevExpress.Utils.PointFloat(304.3724!, 2.000023!)
        Me.Lbl_Title_GiamGia.Name = "Lbl_Title_GiamGia"
        Me.Lbl_Title_GiamGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_GiamGia.SizeF = New System.Drawing.SizeF(223.4054!, 20.00001!)
        Me.Lbl_Title_GiamGia.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_GiamGia.StylePriority.UseFont = False
        Me.Lbl_Title_GiamGia.StylePriority.UseForeColor = False
        Me.Lbl_Title_GiamGia.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_GiamGia.Text = "Tổng tiền giảm giá, chiết khấu"
        Me.Lbl_Title_GiamGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Title_GiamGia.WordWrap = False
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
        Me.XrTableCell50.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel45, Me.XrLabel35, Me.Lbl_Title_KhongVAT})
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Weight = 2.475152948188475R
        '
        'XrLabel45
        '
        Me.XrLabel45.BorderWidth = 0
        Me.XrLabel45.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel45.ForeColor = System.Drawing.Color.Black
        Me.XrLabel45.LocationFloat = New DevExpress.Utils.PointFloat(590.5361!, 3.000028!)
        Me.XrLabel45.Name = "XrLabel45"
        Me.XrLabel45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel45.SizeF = New System.Drawing.SizeF(41.28522!, 20.0!)
        Me.XrLabel45.StylePriority.UseBorderWidth = False
        Me.XrLabel45.StylePriority.UseFont = False
        Me.XrLabel45.StylePriority.UseForeColor = False
        Me.XrLabel45.StylePriority.UseTextAlignment = False
        Me.XrLabel45.Text = "KCT"
        Me.XrLabel45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel45.WordWrap = False
        '
        'XrLabel35
        '
        Me.XrLabel35.BorderWidth = 0
        Me.XrLabel35.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel35.LocationFloat = New DevExpress.Utils.PointFloat(526.5587!, 2.999949!)
        Me.XrLabel35.Name = "XrLabel35"
        Me.XrLabel35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel35.SizeF = New System.Drawing.SizeF(63.65669!, 20.00002!)
        Me.XrLabel35.StylePriority.UseBorderWidth = False
        Me.XrLabel35.StylePriority.UseFont = False
        Me.XrLabel35.StylePriority.UseForeColor = False
        Me.XrLabel35.StylePriority.UseTextAlignment = False
        Me.XrLabel35.Text = "(No VAT):"
        Me.XrLabel35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel35.WordWrap = False
        '
        'Lbl_Title_KhongVAT
        '
        Me.Lbl_Title_KhongVAT.BorderWidth = 0
        Me.Lbl_Title_KhongVAT.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_KhongVAT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_KhongVAT.LocationFloat = New DevExpress.Utils.PointFloat(267.3724!, 1.999916!)
        Me.Lbl_Title_KhongVAT.Name = "Lbl_Title_KhongVAT"
        Me.Lbl_Title_KhongVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_KhongVAT.SizeF = New System.Drawing.SizeF(263.4489!, 20.00001!)
        Me.Lbl_Title_KhongVAT.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_KhongVAT.StylePriority.UseFont = False
        Me.Lbl_Title_KhongVAT.StylePriority.UseForeColor = False
        Me.Lbl_Title_KhongVAT.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_KhongVAT.Text = "Hàng hóa không chịu thuế GTGT"
        Me.Lbl_Title_KhongVAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Title_KhongVAT.WordWrap = False
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_KhongVAT})
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Weight = 0.4901424517227493R
        '
        'Txt_KhongVAT
        '
        Me.Txt_KhongVAT.BorderWidth = 0
        Me.Txt_KhongVAT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_KhongVAT.ForeColor = System.Drawing.Color.Black
        Me.Txt_KhongVAT.LocationFloat = New DevExpress.Utils.PointFloat(0.8229812!, 2.0!)
        Me.Txt_KhongVAT.Name = "Txt_KhongVAT"
        Me.Txt_KhongVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_KhongVAT.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_KhongVAT.StylePriority.UseBorderWidth = False
        Me.Txt_KhongVAT.StylePriority.UseFont = False
        Me.Txt_KhongVAT.StylePriority.UseForeColor = False
        Me.Txt_KhongVAT.StylePriority.UseTextAlignment = False
        Me.Txt_KhongVAT.Text = "0"
        Me.Txt_KhongVAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VAT0
        '
        Me.XrRow_VAT0.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell17})
        Me.XrRow_VAT0.Name = "XrRow_VAT0"
        Me.XrRow_VAT0.Weight = 1.0R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell16.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel28, Me.XrLabel27, Me.XrLabel4})
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Weight = 2.4751517987762983R
        '
        'XrLabel28
        '
        Me.XrLabel28.BorderWidth = 0
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.ForeColor = System.Drawing.Color.Black
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(597.0903!, 0.9999771!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(30.12494!, 20.0!)
        Me.XrLabel28.StylePriority.UseBorderWidth = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseForeColor = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "0%"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel28.WordWrap = False
        '
        'XrLabel27
        '
        Me.XrLabel27.BorderWidth = 0
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(555.5931!, 1.999959!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(41.78168!, 20.00002!)
        Me.XrLabel27.StylePriority.UseBorderWidth = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseForeColor = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "(VAT):"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel27.WordWrap = False
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderWidth = 0
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.ForeColor = System.Drawing.Color.Black
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(404.6348!, 0.9999542!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(154.127!, 20.00002!)
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Tiền thuế GTGT"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel4.WordWrap = False
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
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
        Me.Txt_Tong_VAT0.LocationFloat = New DevExpress.Utils.PointFloat(0.8232254!, 0.9999771!)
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
        Me.XrTableCell27.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell27.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel30, Me.XrLabel29, Me.Lbl_Tong_VAT5})
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.Text = " "
        Me.XrTableCell27.Weight = 2.4751519910009234R
        '
        'XrLabel30
        '
        Me.XrLabel30.BorderWidth = 0
        Me.XrLabel30.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel30.LocationFloat = New DevExpress.Utils.PointFloat(555.5931!, 2.749962!)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.SizeF = New System.Drawing.SizeF(41.78168!, 20.00002!)
        Me.XrLabel30.StylePriority.UseBorderWidth = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseForeColor = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = "(VAT):"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel30.WordWrap = False
        '
        'XrLabel29
        '
        Me.XrLabel29.BorderWidth = 0
        Me.XrLabel29.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel29.ForeColor = System.Drawing.Color.Black
        Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(404.6348!, 1.749962!)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.SizeF = New System.Drawing.SizeF(154.127!, 20.00002!)
        Me.XrLabel29.StylePriority.UseBorderWidth = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseForeColor = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = "Tiền thuế GTGT"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel29.WordWrap = False
        '
        'Lbl_Tong_VAT5
        '
        Me.Lbl_Tong_VAT5.BorderWidth = 0
        Me.Lbl_Tong_VAT5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tong_VAT5.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tong_VAT5.LocationFloat = New DevExpress.Utils.PointFloat(597.0903!, 1.749977!)
        Me.Lbl_Tong_VAT5.Name = "Lbl_Tong_VAT5"
        Me.Lbl_Tong_VAT5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tong_VAT5.SizeF = New System.Drawing.SizeF(30.12494!, 20.0!)
        Me.Lbl_Tong_VAT5.StylePriority.UseBorderWidth = False
        Me.Lbl_Tong_VAT5.StylePriority.UseFont = False
        Me.Lbl_Tong_VAT5.StylePriority.UseForeColor = False
        Me.Lbl_Tong_VAT5.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_VAT5.Text = "5%"
        Me.Lbl_Tong_VAT5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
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
        Me.XrTableCell30.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell30.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel33, Me.XrLabel32, Me.Lbl_Tong_VAT10})
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.Text = " "
        Me.XrTableCell30.Weight = 2.4751519910009234R
        '
        'XrLabel33
        '
        Me.XrLabel33.BorderWidth = 0
        Me.XrLabel33.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.ForeColor = System.Drawing.Color.Black
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(395.0965!, 1.499969!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(154.127!, 20.00002!)
        Me.XrLabel33.StylePriority.UseBorderWidth = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseForeColor = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "Tiền thuế GTGT"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel33.WordWrap = False
        '
        'XrLabel32
        '
        Me.XrLabel32.BorderWidth = 0
        Me.XrLabel32.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(546.0549!, 2.499969!)
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(41.78168!, 20.00002!)
        Me.XrLabel32.StylePriority.UseBorderWidth = False
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseForeColor = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "(VAT):"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel32.WordWrap = False
        '
        'Lbl_Tong_VAT10
        '
        Me.Lbl_Tong_VAT10.BorderWidth = 0
        Me.Lbl_Tong_VAT10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tong_VAT10.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tong_VAT10.LocationFloat = New DevExpress.Utils.PointFloat(587.0903!, 1.499985!)
        Me.Lbl_Tong_VAT10.Name = "Lbl_Tong_VAT10"
        Me.Lbl_Tong_VAT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tong_VAT10.SizeF = New System.Drawing.SizeF(40.12494!, 20.0!)
        Me.Lbl_Tong_VAT10.StylePriority.UseBorderWidth = False
        Me.Lbl_Tong_VAT10.StylePriority.UseFont = False
        Me.Lbl_Tong_VAT10.StylePriority.UseForeColor = False
        Me.Lbl_Tong_VAT10.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_VAT10.Text = "10%"
        Me.Lbl_Tong_VAT10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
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
    End Sub

End Class
