Partial Class Report_Hoadon4
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Txt_Tong_VAT10
        '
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
        Me.XrTableCell33.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tong_VAT_Khac, Me.XrLabel12, Me.Lbl_tit_Tong_VAT_Khac})
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = " "
        Me.XrTableCell33.Weight = 2.4751519910009234R
        '
        'Lbl_Tong_VAT_Khac
        '
        Me.Lbl_Tong_VAT_Khac.BorderWidth = 0
        Me.Lbl_Tong_VAT_Khac.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tong_VAT_Khac.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tong_VAT_Khac.LocationFloat = New DevExpress.Utils.PointFloat(572.8214!, 0.9999542!)
        Me.Lbl_Tong_VAT_Khac.Name = "Lbl_Tong_VAT_Khac"
        Me.Lbl_Tong_VAT_Khac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tong_VAT_Khac.SizeF = New System.Drawing.SizeF(55.87469!, 20.00002!)
        Me.Lbl_Tong_VAT_Khac.StylePriority.UseBorderWidth = False
        Me.Lbl_Tong_VAT_Khac.StylePriority.UseFont = False
        Me.Lbl_Tong_VAT_Khac.StylePriority.UseForeColor = False
        Me.Lbl_Tong_VAT_Khac.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_VAT_Khac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Tong_VAT_Khac.WordWrap = False
        '
        'XrLabel12
        '
        Me.XrLabel12.BorderWidth = 0
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(531.0397!, 1.999896!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(41.78168!, 20.00002!)
        Me.XrLabel12.StylePriority.UseBorderWidth = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseForeColor = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "(VAT):"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel12.WordWrap = False
        '
        'Lbl_tit_Tong_VAT_Khac
        '
        Me.Lbl_tit_Tong_VAT_Khac.BorderWidth = 0
        Me.Lbl_tit_Tong_VAT_Khac.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_tit_Tong_VAT_Khac.ForeColor = System.Drawing.Color.Black
        Me.Lbl_tit_Tong_VAT_Khac.LocationFloat = New DevExpress.Utils.PointFloat(341.7601!, 0.9998779!)
        Me.Lbl_tit_Tong_VAT_Khac.Name = "Lbl_tit_Tong_VAT_Khac"
        Me.Lbl_tit_Tong_VAT_Khac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_tit_Tong_VAT_Khac.SizeF = New System.Drawing.SizeF(190.2017!, 20.00002!)
        Me.Lbl_tit_Tong_VAT_Khac.StylePriority.UseBorderWidth = False
        Me.Lbl_tit_Tong_VAT_Khac.StylePriority.UseFont = False
        Me.Lbl_tit_Tong_VAT_Khac.StylePriority.UseForeColor = False
        Me.Lbl_tit_Tong_VAT_Khac.StylePriority.UseTextAlignment = False
        Me.Lbl_tit_Tong_VAT_Khac.Text = "Tiền thuế GTGT Khác"
        Me.Lbl_tit_Tong_VAT_Khac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_tit_Tong_VAT_Khac.WordWrap = False
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_VATKhac})
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Weight = 0.49014340891030106R
        '
        'Txt_Tong_VATKhac
        '
        Me.Txt_Tong_VATKhac.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.Txt_Tong_VATKhac.BorderWidth = 0
        Me.Txt_Tong_VATKhac.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VATKhac.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VATKhac.LocationFloat = New DevExpress.Utils.PointFloat(0.823288!, 0.9999084!)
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
        Me.XrTableCell52.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel37, Me.XrLabel14})
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Weight = 2.4751519910009234R
        '
        'XrLabel37
        '
        Me.XrLabel37.BorderWidth = 0
        Me.XrLabel37.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(555.5931!, 1.000031!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(73.10291!, 19.75003!)
        Me.XrLabel37.StylePriority.UseBorderWidth = False
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.StylePriority.UseForeColor = False
        Me.XrLabel37.StylePriority.UseTextAlignment = False
        Me.XrLabel37.Text = "(Total VAT):"
        Me.XrLabel37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel37.WordWrap = False
        '
        'XrLabel14
        '
        Me.XrLabel14.BorderWidth = 0
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.ForeColor = System.Drawing.Color.Black
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(394.7777!, 3.051758E-05!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(164.0659!, 20.00002!)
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
        Me.Txt_Tong_VAT.LocationFloat = New DevExpress.Utils.PointFloat(0.823288!, 0.0!)
        Me.Txt_Tong_VAT.Name = "Txt_Tong_VAT"
        Me.Txt_Tong_VAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_Tong_VAT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT.StylePriority.UseFont = False
        Me.Txt_Tong_VAT.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_ThueKhac
        '
        Me.XrRow_ThueKhac.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.XrTableCell24})
        Me.XrRow_ThueKhac.Name = "XrRow_ThueKhac"
        Me.XrRow_ThueKhac.Weight = 1.0R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel44, Me.XrLabel15})
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Weight = 2.4751519910009234R
        '
        'XrLabel44
        '
        Me.XrLabel44.BorderWidth = 0
        Me.XrLabel44.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel44.LocationFloat = New DevExpress.Utils.PointFloat(543.0548!, 1.00001!)
        Me.XrLabel44.Name = "XrLabel44"
        Me.XrLabel44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel44.SizeF = New System.Drawing.SizeF(85.16058!, 20.00001!)
        Me.XrLabel44.StylePriority.UseBorderWidth = False
        Me.XrLabel44.StylePriority.UseFont = False
        Me.XrLabel44.StylePriority.UseForeColor = False
        Me.XrLabel44.StylePriority.UseTextAlignment = False
        Me.XrLabel44.Text = "(Other Taxes):"
        Me.XrLabel44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel44.WordWrap = False
        '
        'XrLabel15
        '
        Me.XrLabel15.BorderWidth = 0
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.ForeColor = System.Drawing.Color.Black
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(359.4997!, 1.00001!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(184.5551!, 20.00001!)
        Me.XrLabel15.StylePriority.UseBorderWidth = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseForeColor = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Tiền thu hộ thuế khác"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrLabel15.WordWrap = False
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_ThueKhac})
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Weight = 0.49014340891030106R
        '
        'Txt_ThueKhac
        '
        Me.Txt_ThueKhac.BorderWidth = 0
        Me.Txt_ThueKhac.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ThueKhac.ForeColor = System.Drawing.Color.Black
        Me.Txt_ThueKhac.LocationFloat = New DevExpress.Utils.PointFloat(0.823288!, 1.0!)
        Me.Txt_ThueKhac.Name = "Txt_ThueKhac"
        Me.Txt_ThueKhac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_ThueKhac.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_ThueKhac.StylePriority.UseBorderWidth = False
        Me.Txt_ThueKhac.StylePriority.UseFont = False
        Me.Txt_ThueKhac.StylePriority.UseForeColor = False
        Me.Txt_ThueKhac.StylePriority.UseTextAlignment = False
        Me.Txt_ThueKhac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_PhiKhac
        '
        Me.XrRow_PhiKhac.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.XrTableCell26})
        Me.XrRow_PhiKhac.Name = "XrRow_PhiKhac"
        Me.XrRow_PhiKhac.Weight = 1.0R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.LbL_TenPhi_Khac_E, Me.LbL_TenPhi_Khac})
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Weight = 2.4751519910009234R
        '
        'LbL_TenPhi_Khac_E
        '
        Me.LbL_TenPhi_Khac_E.BorderWidth = 0
        Me.LbL_TenPhi_Khac_E.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.LbL_TenPhi_Khac_E.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LbL_TenPhi_Khac_E.LocationFloat = New DevExpress.Utils.PointFloat(494.5027!, 1.249994!)
        Me.LbL_TenPhi_Khac_E.Name = "LbL_TenPhi_Khac_E"
        Me.LbL_TenPhi_Khac_E.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LbL_TenPhi_Khac_E.SizeF = New System.Drawing.SizeF(135.3703!, 20.00001!)
        Me.LbL_TenPhi_Khac_E.StylePriority.UseBorderWidth = False
        Me.LbL_TenPhi_Khac_E.StylePriority.UseFont = False
        Me.LbL_TenPhi_Khac_E.StylePriority.UseForeColor = False
        Me.LbL_TenPhi_Khac_E.StylePriority.UseTextAlignment = False
        Me.LbL_TenPhi_Khac_E.Text = "(Other Fees/Changes):"
        Me.LbL_TenPhi_Khac_E.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.LbL_TenPhi_Khac_E.WordWrap = False
        '
        'LbL_TenPhi_Khac
        '
        Me.LbL_TenPhi_Khac.BorderWidth = 0
        Me.LbL_TenPhi_Khac.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbL_TenPhi_Khac.ForeColor = System.Drawing.Color.Black
        Me.LbL_TenPhi_Khac.LocationFloat = New DevExpress.Utils.PointFloat(32.0!, 0.9999847!)
        Me.LbL_TenPhi_Khac.Name = "LbL_TenPhi_Khac"
        Me.LbL_TenPhi_Khac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LbL_TenPhi_Khac.SizeF = New System.Drawing.SizeF(464.5027!, 20.00002!)
        Me.LbL_TenPhi_Khac.StylePriority.UseBorderWidth = False
        Me.LbL_TenPhi_Khac.StylePriority.UseFont = False
        Me.LbL_TenPhi_Khac.StylePriority.UseForeColor = False
        Me.LbL_TenPhi_Khac.StylePriority.UseTextAlignment = False
        Me.LbL_TenPhi_Khac.Text = "Tiền thu hộ phí khác"
        Me.LbL_TenPhi_Khac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.LbL_TenPhi_Khac.WordWrap = False
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_PhiKhac})
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Weight = 0.49014340891030106R
        '
        'Txt_PhiKhac
        '
        Me.Txt_PhiKhac.BorderWidth = 0
        Me.Txt_PhiKhac.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_PhiKhac.ForeColor = System.Drawing.Color.Black
        Me.Txt_PhiKhac.LocationFloat = New DevExpress.Utils.PointFloat(0.823288!, 1.0!)
        Me.Txt_PhiKhac.Name = "Txt_PhiKhac"
        Me.Txt_PhiKhac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_PhiKhac.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_PhiKhac.StylePriority.UseBorderWidth = False
        Me.Txt_PhiKhac.StylePriority.UseFont = False
        Me.Txt_PhiKhac.StylePriority.UseForeColor = False
        Me.Txt_PhiKhac.StylePriority.UseTextAlignment = False
        Me.Txt_PhiKhac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TienDichVu
        '
        Me.XrRow_TienDichVu.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell28, Me.XrTableCell29})
        Me.XrRow_TienDichVu.Name = "XrRow_TienDichVu"
        Me.XrRow_TienDichVu.Weight = 1.0R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tile_PhiDVu, Me.Lbl_Title_PhiDVu_E, Me.Lbl_Title_PhiDVu})
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Text = "XrTableCell28"
        Me.XrTableCell28.Weight = 2.4751519910009234R
        '
        'Txt_Tile_PhiDVu
        '
        Me.Txt_Tile_PhiDVu.BorderWidth = 0
        Me.Txt_Tile_PhiDVu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tile_PhiDVu.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tile_PhiDVu.LocationFloat = New DevExpress.Utils.PointFloat(598.0905!, 2.000005!)
        Me.Txt_Tile_PhiDVu.Name = "Txt_Tile_PhiDVu"
        Me.Txt_Tile_PhiDVu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tile_PhiDVu.SizeF = New System.Drawing.SizeF(30.12494!, 20.0!)
        Me.Txt_Tile_PhiDVu.StylePriority.UseBorderWidth = False
        Me.Txt_Tile_PhiDVu.StylePriority.UseFont = False
        Me.Txt_Tile_PhiDVu.StylePriority.UseForeColor = False
        Me.Txt_Tile_PhiDVu.StylePriority.UseTextAlignment = False
        Me.Txt_Tile_PhiDVu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_Tile_PhiDVu.WordWrap = False
        '
        'Lbl_Title_PhiDVu_E
        '
        Me.Lbl_Title_PhiDVu_E.AutoWidth = True
        Me.Lbl_Title_PhiDVu_E.BorderWidth = 0
        Me.Lbl_Title_PhiDVu_E.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_Title_PhiDVu_E.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_PhiDVu_E.LocationFloat = New DevExpress.Utils.PointFloat(491.4373!, 2.000005!)
        Me.Lbl_Title_PhiDVu_E.Name = "Lbl_Title_PhiDVu_E"
        Me.Lbl_Title_PhiDVu_E.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_PhiDVu_E.SizeF = New System.Drawing.SizeF(107.1191!, 20.0!)
        Me.Lbl_Title_PhiDVu_E.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_PhiDVu_E.StylePriority.UseFont = False
        Me.Lbl_Title_PhiDVu_E.StylePriority.UseForeColor = False
        Me.Lbl_Title_PhiDVu_E.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_PhiDVu_E.Text = "(Service Charge):"
        Me.Lbl_Title_PhiDVu_E.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Title_PhiDVu_E.WordWrap = False
        '
        'Lbl_Title_PhiDVu
        '
        Me.Lbl_Title_PhiDVu.BorderWidth = 0
        Me.Lbl_Title_PhiDVu.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_PhiDVu.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_PhiDVu.LocationFloat = New DevExpress.Utils.PointFloat(32.0!, 2.0!)
        Me.Lbl_Title_PhiDVu.Name = "Lbl_Title_PhiDVu"
        Me.Lbl_Title_PhiDVu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_PhiDVu.SizeF = New System.Drawing.SizeF(462.7777!, 20.0!)
        Me.Lbl_Title_PhiDVu.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_PhiDVu.StylePriority.UseFont = False
        Me.Lbl_Title_PhiDVu.StylePriority.UseForeColor = False
        Me.Lbl_Title_PhiDVu.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_PhiDVu.Text = "Tiền phí phục vụ"
        Me.Lbl_Title_PhiDVu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Title_PhiDVu.WordWrap = False
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_TienDichvu})
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Text = "XrTableCell29"
        Me.XrTableCell29.Weight = 0.49014340891030106R
        '
        'Txt_TienDichvu
        '
        Me.Txt_TienDichvu.BorderWidth = 0
        Me.Txt_TienDichvu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Lbl_Tong_Tien_TT_E.LocationFloat = New DevExpress.Utils.PointFloat(537.8436!, 2.24999!)
        Me.Lbl_Tong_Tien_TT_E.Name = "Lbl_Tong_Tien_TT_E"
        Me.Lbl_Tong_Tien_TT_E.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tong_Tien_TT_E.SizeF = New System.Drawing.SizeF(89.59344!, 19.75002!)
        Me.Lbl_Tong_Tien_TT_E.StylePriority.UseBorderWidth = False
        Me.Lbl_Tong_Tien_TT_E.StylePriority.UseFont = False
        Me.Lbl_Tong_Tien_TT_E.StylePriority.UseForeColor = False
        Me.Lbl_Tong_Tien_TT_E.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_Tien_TT_E.Text = "(Total Amount):"
        Me.Lbl_Tong_Tien_TT_E.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Tong_Tien_TT_E.WordWrap = False
        '
        'Lbl_Tong_Tien_TT
        '
        Me.Lbl_Tong_Tien_TT.BorderWidth = 0
        Me.Lbl_Tong_Tien_TT.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tong_Tien_TT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tong_Tien_TT.LocationFloat = New DevExpress.Utils.PointFloat(389.8436!, 1.0!)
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
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_CCCD_Eng, Me.Lbl_MDVQHNSach_Eng, Me.Lbl_CCCD, Me.Txt_CCCD, Me.Lbl_MDVQHNSach, Me.Txt_MDVQHNSach, Me.XrLabel41, Me.XrLabel17, Me.Lbl_Mau_HoaDon2, Me.TEN_HOADON_E, Me.XrLabel40, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLabel26, Me.XrLabel19, Me.XrLabel18, Me.XrLabel11, Me.XrLabel9, Me.XrLabel7, Me.XrLabel20, Me.Mau_HoaDon, Me.XrLabel5, Me.Txt_Ma_Hoadon, Me.XrLabel16, Me.Lbl_Diachi_CTy, Me.TEN_CONGTY, Me.XrLabel10, Me.LBL_HD_ChuyenDoi, Me.Lbl_TaiKhoan_CTy, Me.TEN_NH_CONGTY, Me.TEL_CONGTY, Me.MST_CONGTY, Me.DIACHI_CONGTY, Me.XrLabel13, Me.XrLabel1, Me.TEN_HOADON, Me.XrLabel8, Me.NGAY_HOADON, Me.So_HoaDon, Me.XrLine2, Me.Txt_HT_THANHTOAN, Me.TEN_NH_KHACHHANG, Me.XrLabel3, Me.KyHieu_HoaDon, Me.XrLabel2, Me.TEL_KHACHHANG, Me.XrLabel34, Me.TEN_NGUOIMUA, Me.XrLine3, Me.XrLabel31, Me.DIACHI_KHACHHANG, Me.XrLabel43, Me.MST_KHACHHANG, Me.XrLabel38, Me.TEN_KHACHHANG, Me.XrLine1, Me.XrLine4, Me.XrLine5, Me.XrLabel36, Me.Txt_DV_TIENTE, Me.Gach_Cheo2, Me.Gach_Cheo1, Me.Img_Logo, Me.Lbl_DV_TIENTE, Me.XrLabel42, Me.Pic_QRCode, Me.XrBarCode1})
        Me.GroupHeader2.HeightF = 378.0!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StylePriority.UseBorderDashStyle = False
        Me.GroupHeader2.StylePriority.UseBorders = False
        '
        'Lbl_CCCD_Eng
        '
        Me.Lbl_CCCD_Eng.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_CCCD_Eng.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_CCCD_Eng.LocationFloat = New DevExpress.Utils.PointFloat(578.6133!, 321.7917!)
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
        'Lbl_MDVQHNSach_Eng
        '
        Me.Lbl_MDVQHNSach_Eng.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_MDVQHNSach_Eng.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Lbl_MDVQHNSach_Eng.LocationFloat = New DevExpress.Utils.PointFloat(594.559!, 216.2917!)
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
        'Lbl_CCCD
        '
        Me.Lbl_CCCD.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_CCCD.ForeColor = System.Drawing.Color.Black
        Me.Lbl_CCCD.LocationFloat = New DevExpress.Utils.PointFloat(465.6133!, 320.7917!)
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
        'Txt_CCCD
        '
        Me.Txt_CCCD.AutoWidth = True
        Me.Txt_CCCD.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_CCCD.ForeColor = System.Drawing.Color.Black
        Me.Txt_CCCD.LocationFloat = New DevExpress.Utils.PointFloat(660.8416!, 320.7917!)
        Me.Txt_CCCD.Name = "Txt_CCCD"
    End Sub

End Class
