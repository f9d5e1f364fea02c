Partial Class Report_Hoadon5
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Txt_Tong_VAT10
        '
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
        Me.Txt_Tong_VATKhac.LocationFloat = New DevExpress.Utils.PointFloat(0.0001052618!, 0.9999084!)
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
        Me.Txt_Tong_VAT.LocationFloat = New DevExpress.Utils.PointFloat(0.0001052618!, 0.0!)
        Me.Txt_Tong_VAT.Name = "Txt_Tong_VAT"
        Me.Txt_Tong_VAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT.SizeF = New System.Drawing.SizeF(122.3037!, 20.00001!)
        Me.Txt_Tong_VAT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT.StylePriority.UseFont = False
        Me.Txt_Tong_VAT.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TienDichVu
        '
        Me.XrRow_TienDichVu.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.XrTableCell24})
        Me.XrRow_TienDichVu.Name = "XrRow_TienDichVu"
        Me.XrRow_TienDichVu.Weight = 1.0R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Title_PhiDVu, Me.Lbl_Title_PhiDVu_E, Me.Txt_Tile_PhiDVu})
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Text = "XrTableCell20"
        Me.XrTableCell20.Weight = 2.4751519910009234R
        '
        'Lbl_Title_PhiDVu
        '
        Me.Lbl_Title_PhiDVu.BorderWidth = 0
        Me.Lbl_Title_PhiDVu.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Title_PhiDVu.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_PhiDVu.LocationFloat = New DevExpress.Utils.PointFloat(60.01455!, 1.000031!)
        Me.Lbl_Title_PhiDVu.Name = "Lbl_Title_PhiDVu"
        Me.Lbl_Title_PhiDVu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Title_PhiDVu.SizeF = New System.Drawing.SizeF(435.7631!, 20.00002!)
        Me.Lbl_Title_PhiDVu.StylePriority.UseBorderWidth = False
        Me.Lbl_Title_PhiDVu.StylePriority.UseFont = False
        Me.Lbl_Title_PhiDVu.StylePriority.UseForeColor = False
        Me.Lbl_Title_PhiDVu.StylePriority.UseTextAlignment = False
        Me.Lbl_Title_PhiDVu.Text = "Tiền phí phục vụ"
        Me.Lbl_Title_PhiDVu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.Lbl_Title_PhiDVu.WordWrap = False
        '
        'Lbl_Title_PhiDVu_E
        '
        Me.Lbl_Title_PhiDVu_E.AutoWidth = True
        Me.Lbl_Title_PhiDVu_E.BorderWidth = 0
        Me.Lbl_Title_PhiDVu_E.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Lbl_Title_PhiDVu_E.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Title_PhiDVu_E.LocationFloat = New DevExpress.Utils.PointFloat(492.4372!, 1.0!)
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
        'Txt_Tile_PhiDVu
        '
        Me.Txt_Tile_PhiDVu.BorderWidth = 0
        Me.Txt_Tile_PhiDVu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tile_PhiDVu.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tile_PhiDVu.LocationFloat = New DevExpress.Utils.PointFloat(599.0903!, 1.0!)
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
        'XrTableCell24
        '
        Me.XrTableCell24.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_TienDichvu})
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Text = "XrTableCell24"
        Me.XrTableCell24.Weight = 0.49014340891030106R
        '
        'Txt_TienDichvu
        '
        Me.Txt_TienDichvu.BorderWidth = 0
        Me.Txt_TienDichvu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TienDichvu.ForeColor = System.Drawing.Color.Black
        Me.Txt_TienDichvu.LocationFloat = New DevExpress.Utils.PointFloat(0.8232753!, 1.0!)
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
        Me.GroupHeader2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel40, Me.XrLabel24, Me.XrLabel23, Me.XrLabel22, Me.XrLabel21, Me.XrLabel26, Me.XrLabel19, Me.XrLabel18, Me.XrLabel11, Me.XrLabel9, Me.XrLabel7, Me.XrLabel16, Me.Lbl_Diachi_CTy, Me.TEN_CONGTY, Me.Lbl_TaiKhoan_CTy, Me.TEN_NH_CONGTY, Me.TEL_CONGTY, Me.MST_CONGTY, Me.DIACHI_CONGTY, Me.XrLabel1, Me.Txt_HT_THANHTOAN, Me.TEN_NH_KHACHHANG, Me.XrLabel3, Me.XrLabel2, Me.TEL_KHACHHANG, Me.XrLabel34, Me.TEN_NGUOIMUA, Me.XrLine3, Me.XrLabel31, Me.DIACHI_KHACHHANG, Me.XrLabel43, Me.MST_KHACHHANG, Me.XrLabel38, Me.TEN_KHACHHANG, Me.XrLine1, Me.XrLine4, Me.XrLine5, Me.XrLabel36, Me.Txt_DV_TIENTE, Me.So_HoaDon, Me.Gach_Cheo2, Me.KyHieu_HoaDon, Me.Gach_Cheo1, Me.NGAY_HOADON, Me.XrLabel8, Me.TEN_HOADON, Me.LBL_HD_ChuyenDoi, Me.XrLabel10, Me.Txt_Ma_Hoadon, Me.XrLabel5, Me.Mau_HoaDon, Me.TEN_HOADON_E, Me.Lbl_Mau_HoaDon2, Me.XrLabel17, Me.XrLabel41, Me.Img_Logo, Me.Lbl_DV_TIENTE, Me.XrLabel42, Me.Pic_QRCode, Me.XrBarCode1})
        Me.GroupHeader2.HeightF = 378.4167!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.StylePriority.UseBorderDashStyle = False
        Me.GroupHeader2.StylePriority.UseBorders = False
        '
        'XrLabel40
        '
        Me.XrLabel40.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel40.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(83.81463!, 268.7917!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(68.56017!, 22.0!)
        Me.XrLabel40.StylePriority.UseBorders = False
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.StylePriority.UseForeColor = False
        Me.XrLabel40.StylePriority.UseTextAlignment = False
        Me.XrLabel40.Text = "(Tax code): "
        Me.XrLabel40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel40.WordWrap = False
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel24.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(123.3748!, 242.7917!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(73.0!, 22.0!)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseForeColor = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = "(Company): "
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel24.WordWrap = False
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel23.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(129.935!, 216.2917!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(53.0!, 22.0!)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.StylePriority.UseForeColor = False
        Me.XrLabel23.StylePriority.UseTextAlignment = False
        Me.XrLabel23.Text = "(Buyer): "
        Me.XrLabel23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel23.WordWrap = False
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel22.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel22.LocationFloat = New DevExpress.Utils.PointFloat(153.3922!, 347.7917!)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.SizeF = New System.Drawing.SizeF(126.5602!, 22.0!)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.StylePriority.UseFont = False
        Me.XrLabel22.StylePriority.UseForeColor = False
        Me.XrLabel22.StylePriority.UseTextAlignment = False
        Me.XrLabel22.Text = "(Method of payment): "
        Me.XrLabel22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel22.WordWrap = False
        '
        'XrLabel21
        '
        Me.XrLabel21.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel21.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(93.56009!, 321.7917!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(64.81471!, 22.0!)
        Me.XrLabel21.StylePriority.UseBorders = False
        Me.XrLabel21.StylePriority.UseFont = False
        Me.XrLabel21.StylePriority.UseForeColor = False
        Me.XrLabel21.StylePriority.UseTextAlignment = False
        Me.XrLabel21.Text = "(Account): "
        Me.XrLabel21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel21.WordWrap = False
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(223.0222!, 90.70831!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(64.81471!, 22.0!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseForeColor = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "(Account): "
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel26.WordWrap = False
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(57.3748!, 294.7917!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(62.56017!, 22.0!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseForeColor = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "(Address): "
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel19.WordWrap = False
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(186.8369!, 62.70834!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(62.56017!, 22.0!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseForeColor = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "(Address): "
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel18.WordWrap = False
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel11.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(362.5!, 268.7917!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(35.13419!, 22.0!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseForeColor = False
        Me.XrLabel11.StylePriority.UseTextAlignment = False
        Me.XrLabel11.Text = "(Tel): "
        Me.XrLabel11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel11.WordWrap = False
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel9.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(494.9621!, 36.12495!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(35.13419!, 22.0!)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "(Tel): "
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel9.WordWrap = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel7.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(213.2767!, 36.12495!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(68.56017!, 22.0!)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "(Tax code): "
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
    End Sub

End Class
