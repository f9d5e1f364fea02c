Partial Class Report_Hoadon8

    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(122.0!, 22.0!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseForeColor = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "Đơn vị mua hàng"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel38.WordWrap = False
        Me.TEN_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.TEN_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(190.935!, 241.7917!)
        Me.TEN_KHACHHANG.Name = "TEN_KHACHHANG"
        Me.TEN_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TEN_KHACHHANG.SizeF = New System.Drawing.SizeF(568.065!, 21.99998!)
        Me.TEN_KHACHHANG.StylePriority.UseFont = False
        Me.TEN_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEN_KHACHHANG.StylePriority.UsePadding = False
        Me.TEN_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEN_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel36.ForeColor = System.Drawing.Color.Black
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(3.3748!, 293.7917!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(56.0!, 22.0!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseForeColor = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "Địa chỉ"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel36.WordWrap = False
        Me.Txt_DV_TIENTE.AutoWidth = True
        Me.Txt_DV_TIENTE.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DV_TIENTE.ForeColor = System.Drawing.Color.Black
        Me.Txt_DV_TIENTE.LocationFloat = New DevExpress.Utils.PointFloat(680.0551!, 347.7917!)
        Me.Txt_DV_TIENTE.Name = "Txt_DV_TIENTE"
        Me.Txt_DV_TIENTE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_DV_TIENTE.SizeF = New System.Drawing.SizeF(52.05225!, 22.0!)
        Me.Txt_DV_TIENTE.StylePriority.UseFont = False
        Me.Txt_DV_TIENTE.StylePriority.UseForeColor = False
        Me.Txt_DV_TIENTE.StylePriority.UseTextAlignment = False
        Me.Txt_DV_TIENTE.Text = " VNĐ"
        Me.Txt_DV_TIENTE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_DV_TIENTE.WordWrap = False
        Me.Gach_Cheo2.BorderColor = System.Drawing.Color.Black
        Me.Gach_Cheo2.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Slant
        Me.Gach_Cheo2.LineWidth = 2
        Me.Gach_Cheo2.LocationFloat = New DevExpress.Utils.PointFloat(1.374801!, 3.999996!)
        Me.Gach_Cheo2.Name = "Gach_Cheo2"
        Me.Gach_Cheo2.SizeF = New System.Drawing.SizeF(753.4895!, 41.0!)
        Me.Gach_Cheo2.StylePriority.UseBorderColor = False
        Me.Gach_Cheo2.StylePriority.UseForeColor = False
        Me.Gach_Cheo2.Visible = False
        Me.Gach_Cheo1.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo1.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.Gach_Cheo1.LineWidth = 2
        Me.Gach_Cheo1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 3.999996!)
        Me.Gach_Cheo1.Name = "Gach_Cheo1"
        Me.Gach_Cheo1.SizeF = New System.Drawing.SizeF(753.4895!, 41.29176!)
        Me.Gach_Cheo1.StylePriority.UseForeColor = False
        Me.Gach_Cheo1.Visible = False
        Me.Img_Logo.LocationFloat = New DevExpress.Utils.PointFloat(7.45814!, 8.791769!)
        Me.Img_Logo.Name = "Img_Logo"
        Me.Img_Logo.SizeF = New System.Drawing.SizeF(175.0!, 74.0!)
        Me.Img_Logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.Lbl_DV_TIENTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DV_TIENTE.ForeColor = System.Drawing.Color.Black
        Me.Lbl_DV_TIENTE.LocationFloat = New DevExpress.Utils.PointFloat(467.0552!, 347.7917!)
        Me.Lbl_DV_TIENTE.Name = "Lbl_DV_TIENTE"
        Me.Lbl_DV_TIENTE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_DV_TIENTE.SizeF = New System.Drawing.SizeF(155.0!, 22.0!)
        Me.Lbl_DV_TIENTE.StylePriority.UseFont = False
        Me.Lbl_DV_TIENTE.StylePriority.UseForeColor = False
        Me.Lbl_DV_TIENTE.StylePriority.UseTextAlignment = False
        Me.Lbl_DV_TIENTE.Text = "Đồng tiền thanh toán"
        Me.Lbl_DV_TIENTE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel42.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XrLabel42.LocationFloat = New DevExpress.Utils.PointFloat(612.5565!, 347.7917!)
        Me.XrLabel42.Name = "XrLabel42"
        Me.XrLabel42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel42.SizeF = New System.Drawing.SizeF(75.0!, 22.0!)
        Me.XrLabel42.StylePriority.UseFont = False
        Me.XrLabel42.StylePriority.UseForeColor = False
        Me.XrLabel42.StylePriority.UseTextAlignment = False
        Me.XrLabel42.Text = "(Currency): "
        Me.XrLabel42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel42.WordWrap = False
        Me.GroupFooter1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupFooter1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable_TienBangChu, Me.XrTable_TongTien})
        Me.GroupFooter1.HeightF = 398.0234!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.StylePriority.UseBorderDashStyle = False
        Me.GroupFooter1.StylePriority.UseBorders = False
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1})
        Me.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.DashDotDot
        Me.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.DataMember = "DM_HANGHOA"
        Me.DataSource = Me.DataSet11
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(34, 34, 34, 65)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "12.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable_TienBangChu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable_TongTien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
