Partial Class Report_Hoadon1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim QrCode As DevExpress.XtraPrinting.BarCode.QRCodeGenerator = New DevExpress.XtraPrinting.BarCode.QRCodeGenerator
        '
        'XrLabel36
        '
        Me.XrLabel36.ForeColor = System.Drawing.Color.Black
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 290.2917!)
        Me.XrLabel36.Name = "XrLabel36"
        Me.XrLabel36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel36.SizeF = New System.Drawing.SizeF(60.0!, 22.0!)
        Me.XrLabel36.StylePriority.UseFont = False
        Me.XrLabel36.StylePriority.UseForeColor = False
        Me.XrLabel36.StylePriority.UseTextAlignment = False
        Me.XrLabel36.Text = "Địa chỉ:"
        Me.XrLabel36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel36.WordWrap = False
        '
        'Txt_DV_TIENTE
        '
        Me.Txt_DV_TIENTE.AutoWidth = True
        Me.Txt_DV_TIENTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DV_TIENTE.ForeColor = System.Drawing.Color.Black
        Me.Txt_DV_TIENTE.LocationFloat = New DevExpress.Utils.PointFloat(642.4177!, 340.2917!)
        Me.Txt_DV_TIENTE.Name = "Txt_DV_TIENTE"
        Me.Txt_DV_TIENTE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_DV_TIENTE.SizeF = New System.Drawing.SizeF(50.60516!, 22.0!)
        Me.Txt_DV_TIENTE.StylePriority.UseFont = False
        Me.Txt_DV_TIENTE.StylePriority.UseForeColor = False
        Me.Txt_DV_TIENTE.StylePriority.UseTextAlignment = False
        Me.Txt_DV_TIENTE.Text = " VNĐ"
        Me.Txt_DV_TIENTE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_DV_TIENTE.WordWrap = False
        '
        'Lbl_DV_TIENTE
        '
        Me.Lbl_DV_TIENTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DV_TIENTE.ForeColor = System.Drawing.Color.Black
        Me.Lbl_DV_TIENTE.LocationFloat = New DevExpress.Utils.PointFloat(488.4178!, 340.2917!)
        Me.Lbl_DV_TIENTE.Name = "Lbl_DV_TIENTE"
        Me.Lbl_DV_TIENTE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_DV_TIENTE.SizeF = New System.Drawing.SizeF(155.0!, 22.0!)
        Me.Lbl_DV_TIENTE.StylePriority.UseFont = False
        Me.Lbl_DV_TIENTE.StylePriority.UseForeColor = False
        Me.Lbl_DV_TIENTE.StylePriority.UseTextAlignment = False
        Me.Lbl_DV_TIENTE.Text = "Đồng tiền thanh toán:"
        Me.Lbl_DV_TIENTE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Gach_Cheo2
        '
        Me.Gach_Cheo2.BorderColor = System.Drawing.Color.Black
        Me.Gach_Cheo2.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Horizontal
        Me.Gach_Cheo2.LineWidth = 2
        Me.Gach_Cheo2.LocationFloat = New DevExpress.Utils.PointFloat(1.374801!, 3.999996!)
        Me.Gach_Cheo2.Name = "Gach_Cheo2"
        Me.Gach_Cheo2.SizeF = New System.Drawing.SizeF(753.4895!, 55.91674!)
        Me.Gach_Cheo2.StylePriority.UseBorderColor = False
        Me.Gach_Cheo2.StylePriority.UseForeColor = False
        Me.Gach_Cheo2.Visible = False
        '
        'Gach_Cheo1
        '
        Me.Gach_Cheo1.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo1.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.Gach_Cheo1.LineWidth = 2
        Me.Gach_Cheo1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 3.999996!)
        Me.Gach_Cheo1.Name = "Gach_Cheo1"
        Me.Gach_Cheo1.SizeF = New System.Drawing.SizeF(753.4895!, 37.0!)
        Me.Gach_Cheo1.StylePriority.UseForeColor = False
        Me.Gach_Cheo1.Visible = False
        '
        'Img_Logo
        '
        Me.Img_Logo.LocationFloat = New DevExpress.Utils.PointFloat(7.45814!, 8.791769!)
        Me.Img_Logo.Name = "Img_Logo"
        Me.Img_Logo.SizeF = New System.Drawing.SizeF(175.0!, 74.0!)
        Me.Img_Logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrBarCode1
        '
        Me.XrBarCode1.Alignment = DevExpress.XtraPrinting.TextAlignment.MiddleJustify
        Me.XrBarCode1.AutoModule = True
        Me.XrBarCode1.LocationFloat = New DevExpress.Utils.PointFloat(636.6963!, 88.29173!)
        Me.XrBarCode1.Name = "XrBarCode1"
        Me.XrBarCode1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 100.0!)
        Me.XrBarCode1.ShowText = False
        Me.XrBarCode1.SizeF = New System.Drawing.SizeF(118.0!, 120.0!)
        Me.XrBarCode1.StylePriority.UsePadding = False
        Me.XrBarCode1.StylePriority.UseTextAlignment = False
        QrCode.ErrorCorrectionLevel = DevExpress.XtraPrinting.BarCode.QRCodeErrorCorrectionLevel.Q
        QrCode.Version = DevExpress.XtraPrinting.BarCode.QRCodeVersion.Version7
        Me.XrBarCode1.Symbology = QrCode
        Me.XrBarCode1.Text = "MST:0123456789-KIHEU:1K21TAD-SO:00000008-NGAY:01/10/2021-TIENHANG:100.000.000-VA" & _
            "T:10.000.000-THANHTOAN:110.000.000"
        Me.XrBarCode1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleJustify
        Me.XrBarCode1.Visible = False
        '
        'Lbl_MDVQHNSach
        '
        Me.Lbl_MDVQHNSach.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_MDVQHNSach.ForeColor = System.Drawing.Color.Black
        Me.Lbl_MDVQHNSach.LocationFloat = New DevExpress.Utils.PointFloat(454.2089!, 215.2917!)
        Me.Lbl_MDVQHNSach.Name = "Lbl_MDVQHNSach"
        Me.Lbl_MDVQHNSach.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_MDVQHNSach.SizeF = New System.Drawing.SizeF(211.7871!, 22.0!)
        Me.Lbl_MDVQHNSach.StylePriority.UseFont = False
        Me.Lbl_MDVQHNSach.StylePriority.UseForeColor = False
        Me.Lbl_MDVQHNSach.StylePriority.UseTextAlignment = False
        Me.Lbl_MDVQHNSach.Text = "Mã đơn vị quan hệ ngân sách:"
        Me.Lbl_MDVQHNSach.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_MDVQHNSach.Visible = False
        '
        'Pic_QRCode
        '
        Me.Pic_QRCode.LocationFloat = New DevExpress.Utils.PointFloat(638.6963!, 92.29173!)
        Me.Pic_QRCode.Name = "Pic_QRCode"
        Me.Pic_QRCode.SizeF = New System.Drawing.SizeF(115.0!, 112.0!)
        Me.Pic_QRCode.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupFooter1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable_TongTien, Me.XrTable_TienBangChu})
        Me.GroupFooter1.HeightF = 470.0234!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.StylePriority.UseBorderDashStyle = False
        Me.GroupFooter1.StylePriority.UseBorders = False
        '
        'Report_Hoadon1
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1})
        Me.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.DashDotDot
        Me.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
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
