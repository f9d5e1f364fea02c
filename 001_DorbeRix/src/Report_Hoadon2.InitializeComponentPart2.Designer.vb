Partial Public Class Report_Hoadon2
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Report_Hoadon2))
        '
        'Lbl_Title_ThayTheHD
        '
        Me.Lbl_Title_ThayTheHD.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_ThayTheHD.ForeColor = System.Drawing.Color.Navy
        Me.Lbl_Title_ThayTheHD.LocationFloat = New DevExpress.Utils.PointFloat(2.424284!, 122.0!)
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
        Me.Txt_Sign_KH.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign_KH.BorderWidth = 1
        Me.Txt_Sign_KH.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_KH.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(4.886564!, 56.13008!)
        Me.Txt_Sign_KH.Multiline = True
        Me.Txt_Sign_KH.Name = "Txt_Sign_KH"
        Me.Txt_Sign_KH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign_KH.SizeF = New System.Drawing.SizeF(160.9405!, 24.04156!)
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
        'Txt_Sign
        '
        Me.Txt_Sign.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign.BorderWidth = 1
        Me.Txt_Sign.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign.LocationFloat = New DevExpress.Utils.PointFloat(500.5449!, 56.13007!)
        Me.Txt_Sign.Multiline = True
        Me.Txt_Sign.Name = "Txt_Sign"
        Me.Txt_Sign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Sign.SizeF = New System.Drawing.SizeF(253.1511!, 24.07825!)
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
        Me.XrTable_TienBangChu.LocationFloat = New DevExpress.Utils.PointFloat(1.000261!, 231.3333!)
        Me.XrTable_TienBangChu.Name = "XrTable_TienBangChu"
        Me.XrTable_TienBangChu.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrRow_TienBangChu, Me.XrRow_QuyDoi, Me.XrRow_ChuKy})
        Me.XrTable_TienBangChu.SizeF = New System.Drawing.SizeF(756.9998!, 220.0234!)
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
        'XrRow_QuyDoi
        '
        Me.XrRow_QuyDoi.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15})
        Me.XrRow_QuyDoi.Name = "XrRow_QuyDoi"
        Me.XrRow_QuyDoi.Weight = 1.2848561163832315R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Quydoi, Me.Lbl_Quydoi, Me.Lbl_TyGia, Me.Txt_TyGia})
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Weight = 2.9999999999999996R
        '
        'Txt_Quydoi
        '
        Me.Txt_Quydoi.AutoWidth = True
        Me.Txt_Quydoi.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Quydoi.BorderWidth = 0
        Me.Txt_Quydoi.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Quydoi.ForeColor = System.Drawing.Color.Black
        Me.Txt_Quydoi.LocationFloat = New DevExpress.Utils.PointFloat(79.30143!, 21.70832!)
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
        Me.Lbl_Quydoi.LocationFloat = New DevExpress.Utils.PointFloat(12.30142!, 21.70838!)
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
        'Lbl_TyGia
        '
        Me.Lbl_TyGia.BorderWidth = 0
        Me.Lbl_TyGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TyGia.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(12.30142!, 0.0!)
        Me.Lbl_TyGia.Name = "Lbl_TyGia"
        Me.Lbl_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_TyGia.SizeF = New System.Drawing.SizeF(55.0!, 22.70837!)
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
        Me.Txt_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(67.30141!, 0.0!)
        Me.Txt_TyGia.Name = "Txt_TyGia"
        Me.Txt_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TyGia.SizeF = New System.Drawing.SizeF(140.0!, 22.70837!)
        Me.Txt_TyGia.StylePriority.UseBorderWidth = False
        Me.Txt_TyGia.StylePriority.UseFont = False
        Me.Txt_TyGia.StylePriority.UseForeColor = False
        Me.Txt_TyGia.StylePriority.UseTextAlignment = False
        Me.Txt_TyGia.Text = "21.500 VNĐ/1USD"
        Me.Txt_TyGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_TyGia.WordWrap = False
        '
        'XrRow_ChuKy
        '
        Me.XrRow_ChuKy.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell54})
        Me.XrRow_ChuKy.Name = "XrRow_ChuKy"
        Me.XrRow_ChuKy.Weight = 3.997329367500669R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.BorderWidth = 0
        Me.XrTableCell54.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_NguoiChuyenDoi, Me.Lbl_Ky_NguoiChuyenDoi, Me.Lbl_NgayChuyenDoi, Me.Txt_Sign_CQT, Me.Lbl_Key_CKSo_CQT, Me.Lbl_Title_NguoiBan, Me.Lbl_Title_Sign_NguoiBan, Me.Lbl_Ky_NguoiMua, Me.Lbl_NguoiMua, Me.Lbl_Title_CQT, Me.Lbl_Title_Sign_CQT, Me.Lbl_Title_ThayTheHD, Me.Lbl_Key_CKSo_KH, Me.Lbl_Key_CKSo_CTy, Me.Txt_Sign_KH, Me.Txt_Sign, Me.Img_Sign_KH, Me.Img_Sign, Me.Img_Sign_CQT})
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.StylePriority.UseBorderWidth = False
        Me.XrTableCell54.Weight = 2.9999999999999996R
        '
        'Lbl_NguoiChuyenDoi
        '
        Me.Lbl_NguoiChuyenDoi.BorderWidth = 0
        Me.Lbl_NguoiChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NguoiChuyenDoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NguoiChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(162.4246!, 26.7601!)
        Me.Lbl_NguoiChuyenDoi.Name = "Lbl_NguoiChuyenDoi"
        Me.Lbl_NguoiChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NguoiChuyenDoi.SizeF = New System.Drawing.SizeF(132.004!, 16.75003!)
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseBorderWidth = False
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_NguoiChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_NguoiChuyenDoi.Text = "Người chuyển đổi"
        Me.Lbl_NguoiChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_NguoiChuyenDoi.Visible = False
        '
        'Lbl_Ky_NguoiChuyenDoi
        '
        Me.Lbl_Ky_NguoiChuyenDoi.BorderWidth = 0
        Me.Lbl_Ky_NguoiChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ky_NguoiChuyenDoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Ky_NguoiChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(162.4246!, 43.51006!)
        Me.Lbl_Ky_NguoiChuyenDoi.Name = "Lbl_Ky_NguoiChuyenDoi"
        Me.Lbl_Ky_NguoiChuyenDoi.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ky_NguoiChuyenDoi.SizeF = New System.Drawing.SizeF(132.004!, 16.75002!)
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseBorderWidth = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseFont = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseForeColor = False
        Me.Lbl_Ky_NguoiChuyenDoi.StylePriority.UseTextAlignment = False
        Me.Lbl_Ky_NguoiChuyenDoi.Text = "(Ký, ghi rõ họ tên)"
        Me.Lbl_Ky_NguoiChuyenDoi.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Lbl_Ky_NguoiChuyenDoi.Visible = False
        '
        'Lbl_NgayChuyenDoi
        '
        Me.Lbl_NgayChuyenDoi.BorderWidth = 0
        Me.Lbl_NgayChuyenDoi.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NgayChuyenDoi.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NgayChuyenDoi.LocationFloat = New DevExpress.Utils.PointFloat(153.3745!, 8.13001!)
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
        'Txt_Sign_CQT
        '
        Me.Txt_Sign_CQT.BorderColor = System.Drawing.Color.Red
        Me.Txt_Sign_CQT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Sign_CQT.BorderWidth = 1
        Me.Txt_Sign_CQT.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Sign_CQT.ForeColor = System.Drawing.Color.Red
        Me.Txt_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(308.4286!, 56.1301!)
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
        Me.Img_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(308.4286!, 58.13007!)
        Me.Img_Sign_CQT.Name = "Img_Sign_CQT"
        Me.Img_Sign_CQT.SizeF = New System.Drawing.SizeF(47.0!, 30.04156!)
        Me.Img_Sign_CQT.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Img_Sign_CQT.Visible = False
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
        Me.Lbl_Key_CKSo_CQT.LocationFloat = New DevExpress.Utils.PointFloat(308.5855!, 97.95851!)
        Me.Lbl_Key_CKSo_CQT.Multiline = True
        Me.Lbl_Key_CKSo_CQT.Name = "Lbl_Key_CKSo_CQT"
        Me.Lbl_Key_CKSo_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Key_CKSo_CQT.SizeF = New System.Drawing.SizeF(170.9978!, 24.0415!)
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
        'Lbl_Title_NguoiBan
        '
        Me.Lbl_Title_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(537.6157!, 8.13008!)
        Me.Lbl_Title_NguoiBan.Name = "Lbl_Title_NguoiBan"
        Me.Lbl_Title_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_NguoiBan.SizeF = New System.Drawing.SizeF(177.4438!, 17.99997!)
        Me.Lbl_Title_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_NguoiBan.Text = "NGƯỜI BÁN HÀNG"
        Me.Lbl_Title_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_Title_NguoiBan.WordWrap = False
        '
        'Lbl_Title_Sign_NguoiBan
        '
        Me.Lbl_Title_Sign_NguoiBan.BorderWidth = 0
        Me.Lbl_Title_Sign_NguoiBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_NguoiBan.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_NguoiBan.LocationFloat = New DevExpress.Utils.PointFloat(537.6157!, 27.38006!)
        Me.Lbl_Title_Sign_NguoiBan.Name = "Lbl_Title_Sign_NguoiBan"
        Me.Lbl_Title_Sign_NguoiBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_NguoiBan.SizeF = New System.Drawing.SizeF(185.0!, 16.75002!)
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_NguoiBan.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_NguoiBan.Text = "(Chữ ký điện tử, chữ ký số)"
        Me.Lbl_Title_Sign_NguoiBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Lbl_Ky_NguoiMua
        '
        Me.Lbl_Ky_NguoiMua.BorderWidth = 0
        Me.Lbl_Ky_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Ky_NguoiMua.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Ky_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(8.665483!, 26.13002!)
        Me.Lbl_Ky_NguoiMua.Name = "Lbl_Ky_NguoiMua"
        Me.Lbl_Ky_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Ky_NguoiMua.SizeF = New System.Drawing.SizeF(149.7091!, 18.00003!)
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
        Me.Lbl_NguoiMua.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_NguoiMua.ForeColor = System.Drawing.Color.Black
        Me.Lbl_NguoiMua.LocationFloat = New DevExpress.Utils.PointFloat(8.665483!, 8.130066!)
        Me.Lbl_NguoiMua.Name = "Lbl_NguoiMua"
        Me.Lbl_NguoiMua.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_NguoiMua.SizeF = New System.Drawing.SizeF(144.7091!, 17.99997!)
        Me.Lbl_NguoiMua.StylePriority.UseBorderWidth = False
        Me.Lbl_NguoiMua.StylePriority.UseFont = False
        Me.Lbl_NguoiMua.StylePriority.UseForeColor = False
        Me.Lbl_NguoiMua.StylePriority.UseTextAlignment = False
        Me.Lbl_NguoiMua.Text = "NGƯỜI MUA HÀNG"
        Me.Lbl_NguoiMua.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Lbl_NguoiMua.WordWrap = False
        '
        'Lbl_Title_CQT
        '
        Me.Lbl_Title_CQT.BorderWidth = 0
        Me.Lbl_Title_CQT.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_CQT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_CQT.LocationFloat = New DevExpress.Utils.PointFloat(318.3745!, 8.130066!)
        Me.Lbl_Title_CQT.Name = "Lbl_Title_CQT"
        Me.Lbl_Title_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_CQT.SizeF = New System.Drawing.SizeF(167.1028!, 17.99997!)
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
        Me.Lbl_Title_Sign_CQT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_Sign_CQT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_Sign_CQT.LocationFloat = New DevExpress.Utils.PointFloat(308.5855!, 27.38002!)
        Me.Lbl_Title_Sign_CQT.Name = "Lbl_Title_Sign_CQT"
        Me.Lbl_Title_Sign_CQT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_Sign_CQT.SizeF = New System.Drawing.SizeF(176.8918!, 16.75006!)
        Me.Lbl_Title_Sign_CQT.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseFont = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseForeColor = False
        Me.Lbl_Title_Sign_CQT.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_Sign_CQT.Text = "(Chữ ký điện tử, chữ ký số)"
        Me.Lbl_Title_Sign_CQT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.Lbl_Title_Sign_CQT.Visible = False
        '
        'Img_Sign
        '
        Me.Img_Sign.BorderWidth = 0
        Me.Img_Sign.Image = CType(resources.GetObject("Img_Sign.Image"), System.Drawing.Image)
        Me.Img_Sign.LocationFloat = New DevExpress.Utils.PointFloat(501.5449!, 58.09337!)
        Me.Img_Sign.Name = "Img_Sign"
        Me.Img_Sign.SizeF = New System.Drawing.SizeF(47.04816!, 30.07825!)
        Me.Img_Sign.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        Me.Img_Sign.StylePriority.UseBorderWidth = False
        Me.Img_Sign.Visible = False
        '
        'Img_Sign_KH
        '
        Me.Img_Sign_KH.BorderWidth = 0
        Me.Img_Sign_KH.Image = CType(resources.GetObject("Img_Sign_KH.Image"), System.Drawing.Image)
        Me.Img_Sign_KH.LocationFloat = New DevExpress.Utils.PointFloat(7.99971!, 58.13007!)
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
        Me.XrTable_TongTien.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrRow_TienKhongVAT, Me.XrRow_VAT0, Me.XrRow_VAT5, Me.XrRow_VAT8, Me.XrRow_VAT10, Me.XrRow_VAT_KKKNT, Me.XrRow_TienGiamGia, Me.XrRow_TongCong})
        Me.XrTable_TongTien.SizeF = New System.Drawing.SizeF(756.9998!, 232.0!)
        Me.XrTable_TongTien.StylePriority.UseBorders = False
        Me.XrTable_TongTien.StylePriority.UseBorderWidth = False
        Me.XrTable_TongTien.StylePriority.UseForeColor = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell51, Me.XrTableCell58, Me.XrTableCell69, Me.XrTableCell78, Me.XrTableCell55})
        Me.XrTableRow3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.StylePriority.UseFont = False
        Me.XrTableRow3.StylePriority.UseTextAlignment = False
        Me.XrTableRow3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableRow3.Weight = 1.6666666666666665R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell51.Multiline = True
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.StylePriority.UseFont = False
        Me.XrTableCell51.Text = "Thông tin thanh toán"
        Me.XrTableCell51.Weight = 1.6331323118785241R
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
        Me.XrTableCell58.Weight = 0.1684382195982122R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell69.Multiline = True
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.StylePriority.UseFont = False
        Me.XrTableCell69.Text = "Tiền chưa " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "thuế GTGT"
        Me.XrTableCell69.Weight = 0.37996530287406904R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell78.Multiline = True
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.StylePriority.UseFont = False
        Me.XrTableCell78.Text = "Tiền thuế" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GTGT"
        Me.XrTableCell78.Weight = 0.3842090309608907R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell55.Multiline = True
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.StylePriority.UseFont = False
        Me.XrTableCell55.Text = "Thành tiền" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "có thuế GTGT"
        Me.XrTableCell55.Weight = 0.39955053459952805R
        '
        'XrRow_TienKhongVAT
        '
        Me.XrRow_TienKhongVAT.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell60, Me.XrTableCell46, Me.XrTableCell50, Me.XrTableCell84, Me.XrTableCell61})
        Me.XrRow_TienKhongVAT.Name = "XrRow_TienKhongVAT"
        Me.XrRow_TienKhongVAT.Weight = 0.9999999999999996R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.StylePriority.UseFont = False
        Me.XrTableCell60.StylePriority.UseTextAlignment = False
        Me.XrTableCell60.Text = " Hàng hóa, dịch vụ không chịu thuế suất:"
        Me.XrTableCell60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell60.Weight = 1.6331323078934308R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.StylePriority.UseFont = False
        Me.XrTableCell46.StylePriority.UseTextAlignment = False
        Me.XrTableCell46.Text = "KCT"
        Me.XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    End Sub
End Class
