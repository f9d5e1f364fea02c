Partial Class Report_Hoadon6
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Txt_KhongVAT
        '
        Me.Txt_KhongVAT.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.0!)
        Me.Txt_KhongVAT.Name = "Txt_KhongVAT"
        Me.Txt_KhongVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_KhongVAT.SizeF = New System.Drawing.SizeF(90.70032!, 20.00001!)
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
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4})
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Weight = 2.6009831675609507R
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderWidth = 0
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.ForeColor = System.Drawing.Color.Black
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(434.0375!, 0.9999771!)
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
        Me.XrTableCell17.Weight = 0.3643122323502736R
        '
        'Txt_Tong_VAT0
        '
        Me.Txt_Tong_VAT0.BorderWidth = 0
        Me.Txt_Tong_VAT0.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VAT0.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.9999771!)
        Me.Txt_Tong_VAT0.Name = "Txt_Tong_VAT0"
        Me.Txt_Tong_VAT0.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT0.SizeF = New System.Drawing.SizeF(90.70032!, 20.00001!)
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
        Me.XrTableCell27.Weight = 2.600983359785576R
        '
        'Lbl_Tong_VAT5
        '
        Me.Lbl_Tong_VAT5.BorderWidth = 0
        Me.Lbl_Tong_VAT5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tong_VAT5.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tong_VAT5.LocationFloat = New DevExpress.Utils.PointFloat(434.0375!, 1.749977!)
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
        Me.XrTableCell47.Weight = 0.3643120401256486R
        '
        'Txt_Tong_VAT5
        '
        Me.Txt_Tong_VAT5.BorderWidth = 0
        Me.Txt_Tong_VAT5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VAT5.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.749977!)
        Me.Txt_Tong_VAT5.Name = "Txt_Tong_VAT5"
        Me.Txt_Tong_VAT5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT5.SizeF = New System.Drawing.SizeF(90.70032!, 20.00001!)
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
        Me.XrTableCell30.Weight = 2.600983359785576R
        '
        'Lbl_Tong_VAT10
        '
        Me.Lbl_Tong_VAT10.BorderWidth = 0
        Me.Lbl_Tong_VAT10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tong_VAT10.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tong_VAT10.LocationFloat = New DevExpress.Utils.PointFloat(434.0375!, 1.499985!)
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
        Me.XrTableCell48.Weight = 0.3643120401256486R
        '
        'Txt_Tong_VAT10
        '
        Me.Txt_Tong_VAT10.BorderWidth = 0
        Me.Txt_Tong_VAT10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VAT10.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.499985!)
        Me.Txt_Tong_VAT10.Name = "Txt_Tong_VAT10"
        Me.Txt_Tong_VAT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT10.SizeF = New System.Drawing.SizeF(90.70032!, 20.00001!)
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
        Me.XrTableCell33.Weight = 2.600983359785576R
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderWidth = 0
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.ForeColor = System.Drawing.Color.Black
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(434.0375!, 0.999908!)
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
        Me.XrTableCell49.Weight = 0.3643120401256486R
        '
        'Txt_Tong_VATKhac
        '
        Me.Txt_Tong_VATKhac.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tong_VATKhac.BorderWidth = 0
        Me.Txt_Tong_VATKhac.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VATKhac.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VATKhac.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.9999084!)
        Me.Txt_Tong_VATKhac.Name = "Txt_Tong_VATKhac"
        Me.Txt_Tong_VATKhac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VATKhac.SizeF = New System.Drawing.SizeF(90.70032!, 20.00001!)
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
        Me.XrTableCell52.Weight = 2.600983359785576R
        '
        'XrLabel14
        '
        Me.XrLabel14.BorderWidth = 0
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.ForeColor = System.Drawing.Color.Black
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(434.0375!, 0.0!)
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
        Me.XrTableCell53.Weight = 0.3643120401256486R
        '
        'Txt_Tong_VAT
        '
        Me.Txt_Tong_VAT.BorderWidth = 0
        Me.Txt_Tong_VAT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VAT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Txt_Tong_VAT.Name = "Txt_Tong_VAT"
        Me.Txt_Tong_VAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT.SizeF = New System.Drawing.SizeF(90.70032!, 20.00001!)
        Me.Txt_Tong_VAT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT.StylePriority.UseFont = False
        Me.Txt_Tong_VAT.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TienDichVu
        '
        Me.XrRow_TienDichVu.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.XrTableCell31})
        Me.XrRow_TienDichVu.Name = "XrRow_TienDichVu"
        Me.XrRow_TienDichVu.Weight = 1.0R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Title_PhiDVu})
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Text = "XrTableCell29"
        Me.XrTableCell29.Weight = 2.600983359785576R
        '
        'Lbl_Title_PhiDVu
        '
        Me.Lbl_Title_PhiDVu.BorderWidth = 0
        Me.Lbl_Title_PhiDVu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_PhiDVu.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_PhiDVu.LocationFloat = New DevExpress.Utils.PointFloat(88.3745!, 1.999969!)
        Me.Lbl_Title_PhiDVu.Name = "Lbl_Title_PhiDVu"
        Me.Lbl_Title_PhiDVu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_PhiDVu.SizeF = New System.Drawing.SizeF(571.6213!, 20.00002!)
        Me.Lbl_Title_PhiDVu.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_PhiDVu.StylePriority.UseFont = False
        Me.Lbl_Title_PhiDVu.StylePriority.UseForeColor = False
        Me.Lbl_Title_PhiDVu.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_PhiDVu.Text = "Tiền phí phục vụ"
        Me.Lbl_Title_PhiDVu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Title_PhiDVu.WordWrap = False
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_TienDichvu})
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Text = "XrTableCell31"
        Me.XrTableCell31.Weight = 0.3643120401256486R
        '
        'Txt_TienDichvu
        '
        Me.Txt_TienDichvu.BorderWidth = 0
        Me.Txt_TienDichvu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TienDichvu.ForeColor = System.Drawing.Color.Black
        Me.Txt_TienDichvu.LocationFloat = New DevExpress.Utils.PointFloat(1.303632!, 1.999969!)
        Me.Txt_TienDichvu.Name = "Txt_TienDichvu"
        Me.Txt_TienDichvu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TienDichvu.SizeF = New System.Drawing.SizeF(90.70032!, 20.00001!)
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
        Me.XrTableCell56.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tong_Tien_TT, Me.Lbl_Giam20_HKD})
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Weight = 2.600983359785576R
        '
        'Lbl_Tong_Tien_TT
        '
        Me.Lbl_Tong_Tien_TT.BorderWidth = 0
        Me.Lbl_Tong_Tien_TT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tong_Tien_TT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tong_Tien_TT.LocationFloat = New DevExpress.Utils.PointFloat(509.9958!, 1.0!)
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
        Me.XrTableCell57.Weight = 0.3643120401256486R
        '
        'Txt_Tong_Cong_TT
        '
        Me.Txt_Tong_Cong_TT.BorderWidth = 0
        Me.Txt_Tong_Cong_TT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_Cong_TT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Cong_TT.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.0!)
        Me.Txt_Tong_Cong_TT.Name = "Txt_Tong_Cong_TT"
        Me.Txt_Tong_Cong_TT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Cong_TT.SizeF = New System.Drawing.SizeF(90.70032!, 20.00001!)
        Me.Txt_Tong_Cong_TT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Cong_TT.StylePriority.UseFont = False
        Me.Txt_Tong_Cong_TT.StylePriority.UseForeColor = False
        Me.Txt_Tong_Cong_TT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Cong_TT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader1.HeightF = 80.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupHeader2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Pic_QRCode, Me.Lbl_CCCD, Me.Txt_CCCD, Me.Lbl_MDVQHNSach, Me.Txt_MDVQHNSach, Me.Mau_HoaDon, Me.XrLabel5, Me.Txt_Ma_Hoadon, Me.Txt_TyGia, Me.Lbl_TyGia, Me.XrBarCode1, Me.XrLabel16, Me.Lbl_Diachi_CTy, Me.TEN_CONGTY, Me.XrLabel10, Me.LBL_LIENHOADON, Me.Lbl_TaiKhoan_CTy, Me.TEN_NH_CONGTY, Me.TEL_CONGTY, Me.MST_CONGTY, Me.DIACHI_CONGTY, Me.XrLabel13, Me.XrLabel1, Me.TEN_HOADON, Me.XrLabel8, Me.NGAY_HOADON, Me.So_HoaDon, Me.XrLine2, Me.Txt_HT_THANHTOAN, Me.TEN_NH_KHACHHANG, Me.XrLabel3, Me.KyHieu_HoaDon, Me.XrLabel2, Me.TEL_KHACHHANG, Me.XrLabel34, Me.TEN_NGUOIMUA, Me.XrLine3, Me.XrLabel31, Me.DIACHI_KHACHHANG, Me.XrLabel43, Me.MST_KHACHHANG, Me.XrLabel38, Me.TEN_KHACHHANG, Me.XrLine1, Me.XrLine4, Me.XrLine5, Me.XrLabel36, Me.Txt_DV_TIENTE, Me.Lbl_DV_TIENTE, Me.Gach_Cheo1, Me.Gach_Cheo2, Me.Img_Logo})
        Me.GroupHeader2.HeightF = 370.7083!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StylePriority.UseBorderDashStyle = False
        Me.GroupHeader2.StylePriority.UseBorders = False
        '
        'Pic_QRCode
        '
        Me.Pic_QRCode.LocationFloat = New DevExpress.Utils.PointFloat(639.6963!, 92.29173!)
        Me.Pic_QRCode.Name = "Pic_QRCode"
        Me.Pic_QRCode.SizeF = New System.Drawing.SizeF(115.0!, 110.0!)
        Me.Pic_QRCode.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.Pic_QRCode.Visible = False
        '
        'Lbl_CCCD
        '
        Me.Lbl_CCCD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_CCCD.ForeColor = System.Drawing.Color.Black
        Me.Lbl_CCCD.LocationFloat = New DevExpress.Utils.PointFloat(491.5129!, 317.2917!)
        Me.Lbl_CCCD.Name = "Lbl_CCCD"
        Me.Lbl_CCCD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_CCCD.SizeF = New System.Drawing.SizeF(144.1177!, 22.0!)
        Me.Lbl_CCCD.StylePriority.UseFont = False
        Me.Lbl_CCCD.StylePriority.UseForeColor = False
        Me.Lbl_CCCD.StylePriority.UseTextAlignment = False
        Me.Lbl_CCCD.Text = "Số CCCD/Hộ chiếu:"
        Me.Lbl_CCCD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_CCCD.Visible = False
        '
        'Txt_CCCD
        '
        Me.Txt_CCCD.AutoWidth = True
        Me.Txt_CCCD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CCCD.ForeColor = System.Drawing.Color.Black
        Me.Txt_CCCD.LocationFloat = New DevExpress.Utils.PointFloat(630.4207!, 317.2917!)
        Me.Txt_CCCD.Name = "Txt_CCCD"
        Me.Txt_CCCD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_CCCD.SizeF = New System.Drawing.SizeF(125.1638!, 22.0!)
        Me.Txt_CCCD.StylePriority.UseFont = False
        Me.Txt_CCCD.StylePriority.UseForeColor = False
        Me.Txt_CCCD.StylePriority.UseTextAlignment = False
        Me.Txt_CCCD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_CCCD.Visible = False
        Me.Txt_CCCD.WordWrap = False
        '
        'Lbl_MDVQHNSach
        '
        Me.Lbl_MDVQHNSach.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MDVQHNSach.ForeColor = System.Drawing.Color.Black
        Me.Lbl_MDVQHNSach.LocationFloat = New DevExpress.Utils.PointFloat(464.3546!, 212.2917!)
        Me.Lbl_MDVQHNSach.Name = "Lbl_MDVQHNSach"
        Me.Lbl_MDVQHNSach.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_MDVQHNSach.SizeF = New System.Drawing.SizeF(201.6415!, 22.0!)
        Me.Lbl_MDVQHNSach.StylePriority.UseFont = False
        Me.Lbl_MDVQHNSach.StylePriority.UseForeColor = False
        Me.Lbl_MDVQHNSach.StylePriority.UseTextAlignment = False
        Me.Lbl_MDVQHNSach.Text = "Mã đơn vị quan hệ ngân sách:"
        Me.Lbl_MDVQHNSach.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_MDVQHNSach.Visible = False
        '
        'Txt_MDVQHNSach
        '
        Me.Txt_MDVQHNSach.AutoWidth = True
        Me.Txt_MDVQHNSach.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_MDVQHNSach.ForeColor = System.Drawing.Color.Black
        Me.Txt_MDVQHNSach.LocationFloat = New DevExpress.Utils.PointFloat(664.996!, 212.2917!)
        Me.Txt_MDVQHNSach.Name = "Txt_MDVQHNSach"
        Me.Txt_MDVQHNSach.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_MDVQHNSach.SizeF = New System.Drawing.SizeF(89.59747!, 22.0!)
        Me.Txt_MDVQHNSach.StylePriority.UseFont = False
        Me.Txt_MDVQHNSach.StylePriority.UseForeColor = False
        Me.Txt_MDVQHNSach.StylePriority.UseTextAlignment = False
        Me.Txt_MDVQHNSach.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_MDVQHNSach.Visible = False
        Me.Txt_MDVQHNSach.WordWrap = False
        '
        'Mau_HoaDon
        '
        Me.Mau_HoaDon.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mau_HoaDon.ForeColor = System.Drawing.Color.Black
        Me.Mau_HoaDon.LocationFloat = New DevExpress.Utils.PointFloat(665.9961!, 7.000025!)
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
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(573.8215!, 8.000025!)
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
        Me.Txt_Ma_Hoadon.LocationFloat = New DevExpress.Utils.PointFloat(182.4581!, 69.29173!)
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
        'Txt_TyGia
        '
        Me.Txt_TyGia.AutoWidth = True
        Me.Txt_TyGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TyGia.ForeColor = System.Drawing.Color.Black
        Me.Txt_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(560.5273!, 343.4583!)
        Me.Txt_TyGia.Name = "Txt_TyGia"
        Me.Txt_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TyGia.SizeF = New System.Drawing.SizeF(140.0!, 21.0!)
        Me.Txt_TyGia.StylePriority.UseFont = False
        Me.Txt_TyGia.StylePriority.UseForeColor = False
        Me.Txt_TyGia.StylePriority.UseTextAlignment = False
        Me.Txt_TyGia.Text = "21.500 VNĐ/1USD"
        Me.Txt_TyGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_TyGia.Visible = False
        Me.Txt_TyGia.WordWrap = False
        '
        'Lbl_TyGia
        '
        Me.Lbl_TyGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TyGia.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(505.5273!, 343.4583!)
        Me.Lbl_TyGia.Name = "Lbl_TyGia"
        Me.Lbl_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    End Sub


End Class
