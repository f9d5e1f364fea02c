Partial Class Report_Hoadon9
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'XrTableCell78
        '
        Me.XrTableCell78.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell78.Multiline = True
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.StylePriority.UseFont = False
        Me.XrTableCell78.Text = "Tiền thuế" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GTGT"
        Me.XrTableCell78.Weight = 0.39171701584024643R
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
        Me.XrTableCell60.Text = " Hàng hóa, dịch vụ không chịu thuế suất"
        Me.XrTableCell60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell60.Weight = 1.6478911417817557R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.StylePriority.UseFont = False
        Me.XrTableCell46.StylePriority.UseTextAlignment = False
        Me.XrTableCell46.Text = "KCT"
        Me.XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell46.Weight = 0.17326546851846134R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Tien_KCT})
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Weight = 0.3528714647335159R
        '
        'Txt_Tong_Tien_KCT
        '
        Me.Txt_Tong_Tien_KCT.BorderWidth = 0
        Me.Txt_Tong_Tien_KCT.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Tien_KCT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Tien_KCT.LocationFloat = New DevExpress.Utils.PointFloat(1.362837!, 0.9999847!)
        Me.Txt_Tong_Tien_KCT.Name = "Txt_Tong_Tien_KCT"
        Me.Txt_Tong_Tien_KCT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Tien_KCT.SizeF = New System.Drawing.SizeF(85.0!, 20.00002!)
        Me.Txt_Tong_Tien_KCT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Tien_KCT.StylePriority.UseFont = False
        Me.Txt_Tong_Tien_KCT.StylePriority.UseForeColor = False
        Me.Txt_Tong_Tien_KCT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Tien_KCT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell84
        '
        Me.XrTableCell84.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_VAT_KCT})
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.Weight = 0.39171655390615673R
        '
        'Txt_Tien_VAT_KCT
        '
        Me.Txt_Tien_VAT_KCT.BorderWidth = 0
        Me.Txt_Tien_VAT_KCT.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tien_VAT_KCT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tien_VAT_KCT.LocationFloat = New DevExpress.Utils.PointFloat(0.5853103!, 0.9999847!)
        Me.Txt_Tien_VAT_KCT.Name = "Txt_Tien_VAT_KCT"
        Me.Txt_Tien_VAT_KCT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_VAT_KCT.SizeF = New System.Drawing.SizeF(99.41455!, 20.00001!)
        Me.Txt_Tien_VAT_KCT.StylePriority.UseBorderWidth = False
        Me.Txt_Tien_VAT_KCT.StylePriority.UseFont = False
        Me.Txt_Tien_VAT_KCT.StylePriority.UseForeColor = False
        Me.Txt_Tien_VAT_KCT.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_VAT_KCT.Text = "0"
        Me.Txt_Tien_VAT_KCT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Tien_Sau_KCT})
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Weight = 0.3995507709713345R
        '
        'Txt_Tong_Tien_Sau_KCT
        '
        Me.Txt_Tong_Tien_Sau_KCT.BorderWidth = 0
        Me.Txt_Tong_Tien_Sau_KCT.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Tien_Sau_KCT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Tien_Sau_KCT.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.0!)
        Me.Txt_Tong_Tien_Sau_KCT.Name = "Txt_Tong_Tien_Sau_KCT"
        Me.Txt_Tong_Tien_Sau_KCT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Tien_Sau_KCT.SizeF = New System.Drawing.SizeF(100.0!, 20.00002!)
        Me.Txt_Tong_Tien_Sau_KCT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Tien_Sau_KCT.StylePriority.UseFont = False
        Me.Txt_Tong_Tien_Sau_KCT.StylePriority.UseForeColor = False
        Me.Txt_Tong_Tien_Sau_KCT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Tien_Sau_KCT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VAT0
        '
        Me.XrRow_VAT0.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.XrTableCell20, Me.XrTableCell16, Me.XrTableCell72, Me.XrTableCell17})
        Me.XrRow_VAT0.Name = "XrRow_VAT0"
        Me.XrRow_VAT0.Weight = 0.9999999999999997R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = " Hàng hóa, dịch vụ chịu thuế suất"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell18.Weight = 1.6478911253012964R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = " 0% "
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell20.Weight = 0.17326522255991705R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Truoc_VAT0})
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Weight = 0.3528716936733684R
        '
        'Txt_Tong_Truoc_VAT0
        '
        Me.Txt_Tong_Truoc_VAT0.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tong_Truoc_VAT0.BorderWidth = 0
        Me.Txt_Tong_Truoc_VAT0.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Truoc_VAT0.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Truoc_VAT0.LocationFloat = New DevExpress.Utils.PointFloat(1.362898!, 1.000023!)
        Me.Txt_Tong_Truoc_VAT0.Name = "Txt_Tong_Truoc_VAT0"
        Me.Txt_Tong_Truoc_VAT0.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Truoc_VAT0.SizeF = New System.Drawing.SizeF(85.0!, 20.00002!)
        Me.Txt_Tong_Truoc_VAT0.StylePriority.UseBorders = False
        Me.Txt_Tong_Truoc_VAT0.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Truoc_VAT0.StylePriority.UseFont = False
        Me.Txt_Tong_Truoc_VAT0.StylePriority.UseForeColor = False
        Me.Txt_Tong_Truoc_VAT0.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Truoc_VAT0.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell72
        '
        Me.XrTableCell72.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_VAT0})
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Weight = 0.39171654376105314R
        '
        'Txt_Tong_VAT0
        '
        Me.Txt_Tong_VAT0.BorderWidth = 0
        Me.Txt_Tong_VAT0.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_VAT0.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT0.LocationFloat = New DevExpress.Utils.PointFloat(0.5853103!, 1.0!)
        Me.Txt_Tong_VAT0.Name = "Txt_Tong_VAT0"
        Me.Txt_Tong_VAT0.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT0.SizeF = New System.Drawing.SizeF(99.41455!, 20.00001!)
        Me.Txt_Tong_VAT0.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT0.StylePriority.UseFont = False
        Me.Txt_Tong_VAT0.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT0.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT0.Text = "0"
        Me.Txt_Tong_VAT0.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Sau_VAT0})
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.Text = " "
        Me.XrTableCell17.Weight = 0.39955081461558883R
        '
        'Txt_Tong_Sau_VAT0
        '
        Me.Txt_Tong_Sau_VAT0.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tong_Sau_VAT0.BorderWidth = 0
        Me.Txt_Tong_Sau_VAT0.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Sau_VAT0.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Sau_VAT0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.0!)
        Me.Txt_Tong_Sau_VAT0.Name = "Txt_Tong_Sau_VAT0"
        Me.Txt_Tong_Sau_VAT0.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Sau_VAT0.SizeF = New System.Drawing.SizeF(100.0!, 20.00002!)
        Me.Txt_Tong_Sau_VAT0.StylePriority.UseBorders = False
        Me.Txt_Tong_Sau_VAT0.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Sau_VAT0.StylePriority.UseFont = False
        Me.Txt_Tong_Sau_VAT0.StylePriority.UseForeColor = False
        Me.Txt_Tong_Sau_VAT0.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Sau_VAT0.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VAT5
        '
        Me.XrRow_VAT5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Lbl_Tong_VAT5, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell73, Me.XrTableCell47})
        Me.XrRow_VAT5.Name = "XrRow_VAT5"
        Me.XrRow_VAT5.Weight = 1.0R
        '
        'Lbl_Tong_VAT5
        '
        Me.Lbl_Tong_VAT5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Tong_VAT5.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Lbl_Tong_VAT5.Name = "Lbl_Tong_VAT5"
        Me.Lbl_Tong_VAT5.StylePriority.UseBorders = False
        Me.Lbl_Tong_VAT5.StylePriority.UseFont = False
        Me.Lbl_Tong_VAT5.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_VAT5.Text = " Hàng hóa, dịch vụ chịu thuế suất"
        Me.Lbl_Tong_VAT5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Tong_VAT5.Weight = 1.6478911475445035R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell26.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.StylePriority.UseFont = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.Text = "5%"
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell26.Weight = 0.17326522197530375R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell27.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Truoc_VAT5})
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.Text = " "
        Me.XrTableCell27.Weight = 0.35287170424233555R
        '
        'Txt_Tong_Truoc_VAT5
        '
        Me.Txt_Tong_Truoc_VAT5.BorderWidth = 0
        Me.Txt_Tong_Truoc_VAT5.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Truoc_VAT5.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Truoc_VAT5.LocationFloat = New DevExpress.Utils.PointFloat(1.362898!, 1.0!)
        Me.Txt_Tong_Truoc_VAT5.Name = "Txt_Tong_Truoc_VAT5"
        Me.Txt_Tong_Truoc_VAT5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Truoc_VAT5.SizeF = New System.Drawing.SizeF(85.0!, 20.00002!)
        Me.Txt_Tong_Truoc_VAT5.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Truoc_VAT5.StylePriority.UseFont = False
        Me.Txt_Tong_Truoc_VAT5.StylePriority.UseForeColor = False
        Me.Txt_Tong_Truoc_VAT5.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Truoc_VAT5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell73
        '
        Me.XrTableCell73.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_VAT5})
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.Weight = 0.3917165543300201R
        '
        'Txt_Tong_VAT5
        '
        Me.Txt_Tong_VAT5.BorderWidth = 0
        Me.Txt_Tong_VAT5.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_VAT5.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT5.LocationFloat = New DevExpress.Utils.PointFloat(0.5853103!, 1.000069!)
        Me.Txt_Tong_VAT5.Name = "Txt_Tong_VAT5"
        Me.Txt_Tong_VAT5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT5.SizeF = New System.Drawing.SizeF(99.41455!, 20.00001!)
        Me.Txt_Tong_VAT5.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT5.StylePriority.UseFont = False
        Me.Txt_Tong_VAT5.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT5.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Sau_VAT5})
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Weight = 0.39955077181906146R
        '
        'Txt_Tong_Sau_VAT5
        '
        Me.Txt_Tong_Sau_VAT5.BorderWidth = 0
        Me.Txt_Tong_Sau_VAT5.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Sau_VAT5.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Sau_VAT5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.000069!)
        Me.Txt_Tong_Sau_VAT5.Name = "Txt_Tong_Sau_VAT5"
        Me.Txt_Tong_Sau_VAT5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Sau_VAT5.SizeF = New System.Drawing.SizeF(100.0!, 20.00002!)
        Me.Txt_Tong_Sau_VAT5.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Sau_VAT5.StylePriority.UseFont = False
        Me.Txt_Tong_Sau_VAT5.StylePriority.UseForeColor = False
        Me.Txt_Tong_Sau_VAT5.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Sau_VAT5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VAT8
        '
        Me.XrRow_VAT8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Lbl_Tong_VAT8, Me.Txt_ThueSuat_8, Me.XrTableCell30, Me.XrTableCell74, Me.XrTableCell48})
        Me.XrRow_VAT8.Name = "XrRow_VAT8"
        Me.XrRow_VAT8.Weight = 0.9999999999999999R
        '
        'Lbl_Tong_VAT8
        '
        Me.Lbl_Tong_VAT8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Tong_VAT8.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Lbl_Tong_VAT8.Name = "Lbl_Tong_VAT8"
        Me.Lbl_Tong_VAT8.StylePriority.UseBorders = False
        Me.Lbl_Tong_VAT8.StylePriority.UseFont = False
        Me.Lbl_Tong_VAT8.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_VAT8.Text = " Hàng hóa, dịch vụ chịu thuế suất"
        Me.Lbl_Tong_VAT8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Tong_VAT8.Weight = 1.6478911475445035R
        '
        'Txt_ThueSuat_8
        '
        Me.Txt_ThueSuat_8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_ThueSuat_8.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Txt_ThueSuat_8.Name = "Txt_ThueSuat_8"
        Me.Txt_ThueSuat_8.StylePriority.UseBorders = False
        Me.Txt_ThueSuat_8.StylePriority.UseFont = False
        Me.Txt_ThueSuat_8.StylePriority.UseTextAlignment = False
        Me.Txt_ThueSuat_8.Text = "8%"
        Me.Txt_ThueSuat_8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_ThueSuat_8.Weight = 0.17326522197530375R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Truoc_VAT8})
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.Text = " "
        Me.XrTableCell30.Weight = 0.35287170424233555R
        '
        'Txt_Tong_Truoc_VAT8
        '
        Me.Txt_Tong_Truoc_VAT8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tong_Truoc_VAT8.BorderWidth = 0
        Me.Txt_Tong_Truoc_VAT8.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Truoc_VAT8.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Truoc_VAT8.LocationFloat = New DevExpress.Utils.PointFloat(1.362898!, 0.9999771!)
        Me.Txt_Tong_Truoc_VAT8.Name = "Txt_Tong_Truoc_VAT8"
        Me.Txt_Tong_Truoc_VAT8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Truoc_VAT8.SizeF = New System.Drawing.SizeF(85.0!, 20.00002!)
        Me.Txt_Tong_Truoc_VAT8.StylePriority.UseBorders = False
        Me.Txt_Tong_Truoc_VAT8.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Truoc_VAT8.StylePriority.UseFont = False
        Me.Txt_Tong_Truoc_VAT8.StylePriority.UseForeColor = False
        Me.Txt_Tong_Truoc_VAT8.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Truoc_VAT8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell74
        '
        Me.XrTableCell74.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_VAT8})
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.Weight = 0.3917165543300201R
        '
        'Txt_Tong_VAT8
        '
        Me.Txt_Tong_VAT8.BorderWidth = 0
        Me.Txt_Tong_VAT8.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_VAT8.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT8.LocationFloat = New DevExpress.Utils.PointFloat(0.5853103!, 1.0!)
        Me.Txt_Tong_VAT8.Name = "Txt_Tong_VAT8"
        Me.Txt_Tong_VAT8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT8.SizeF = New System.Drawing.SizeF(99.41455!, 20.00001!)
        Me.Txt_Tong_VAT8.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT8.StylePriority.UseFont = False
        Me.Txt_Tong_VAT8.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT8.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Sau_VAT_8})
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Weight = 0.39955077181906146R
        '
        'Txt_Tong_Sau_VAT_8
        '
        Me.Txt_Tong_Sau_VAT_8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tong_Sau_VAT_8.BorderWidth = 0
        Me.Txt_Tong_Sau_VAT_8.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Sau_VAT_8.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Sau_VAT_8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.0!)
        Me.Txt_Tong_Sau_VAT_8.Name = "Txt_Tong_Sau_VAT_8"
        Me.Txt_Tong_Sau_VAT_8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Sau_VAT_8.SizeF = New System.Drawing.SizeF(100.0!, 20.00002!)
        Me.Txt_Tong_Sau_VAT_8.StylePriority.UseBorders = False
        Me.Txt_Tong_Sau_VAT_8.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Sau_VAT_8.StylePriority.UseFont = False
        Me.Txt_Tong_Sau_VAT_8.StylePriority.UseForeColor = False
        Me.Txt_Tong_Sau_VAT_8.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Sau_VAT_8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VAT10
        '
        Me.XrRow_VAT10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Lbl_Tong_VAT10, Me.Txt_ThueSuat10, Me.XrTableCell33, Me.XrTableCell75, Me.XrTableCell49})
        Me.XrRow_VAT10.Name = "XrRow_VAT10"
        Me.XrRow_VAT10.Weight = 1.0000000000000002R
        '
        'Lbl_Tong_VAT10
        '
        Me.Lbl_Tong_VAT10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Lbl_Tong_VAT10.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Lbl_Tong_VAT10.Name = "Lbl_Tong_VAT10"
        Me.Lbl_Tong_VAT10.StylePriority.UseBorders = False
        Me.Lbl_Tong_VAT10.StylePriority.UseFont = False
        Me.Lbl_Tong_VAT10.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_VAT10.Text = " Hàng hóa, dịch vụ chịu thuế suất"
        Me.Lbl_Tong_VAT10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Tong_VAT10.Weight = 1.6478911475445035R
        '
        'Txt_ThueSuat10
        '
        Me.Txt_ThueSuat10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_ThueSuat10.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.Txt_ThueSuat10.Name = "Txt_ThueSuat10"
        Me.Txt_ThueSuat10.StylePriority.UseBorders = False
        Me.Txt_ThueSuat10.StylePriority.UseFont = False
        Me.Txt_ThueSuat10.StylePriority.UseTextAlignment = False
        Me.Txt_ThueSuat10.Text = " 10%"
        Me.Txt_ThueSuat10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_ThueSuat10.Weight = 0.17326522197530375R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Truoc_VAT10})
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = " "
        Me.XrTableCell33.Weight = 0.35287170424233555R
        '
        'Txt_Tong_Truoc_VAT10
        '
        Me.Txt_Tong_Truoc_VAT10.BorderWidth = 0
        Me.Txt_Tong_Truoc_VAT10.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Truoc_VAT10.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Truoc_VAT10.LocationFloat = New DevExpress.Utils.PointFloat(1.362898!, 1.999985!)
        Me.Txt_Tong_Truoc_VAT10.Name = "Txt_Tong_Truoc_VAT10"
        Me.Txt_Tong_Truoc_VAT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Truoc_VAT10.SizeF = New System.Drawing.SizeF(85.0!, 20.00002!)
        Me.Txt_Tong_Truoc_VAT10.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Truoc_VAT10.StylePriority.UseFont = False
        Me.Txt_Tong_Truoc_VAT10.StylePriority.UseForeColor = False
        Me.Txt_Tong_Truoc_VAT10.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Truoc_VAT10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell75
        '
        Me.XrTableCell75.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_VAT10})
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.Weight = 0.3917165543300201R
        '
        'Txt_Tong_VAT10
        '
        Me.Txt_Tong_VAT10.BorderWidth = 0
        Me.Txt_Tong_VAT10.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_VAT10.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT10.LocationFloat = New DevExpress.Utils.PointFloat(0.5853103!, 1.999954!)
        Me.Txt_Tong_VAT10.Name = "Txt_Tong_VAT10"
        Me.Txt_Tong_VAT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT10.SizeF = New System.Drawing.SizeF(99.41455!, 20.00001!)
        Me.Txt_Tong_VAT10.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT10.StylePriority.UseFont = False
        Me.Txt_Tong_VAT10.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT10.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Sau_VAT10})
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Weight = 0.39955077181906146R
        '
        'Txt_Tong_Sau_VAT10
        '
        Me.Txt_Tong_Sau_VAT10.BorderWidth = 0
        Me.Txt_Tong_Sau_VAT10.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Sau_VAT10.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Sau_VAT10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.999954!)
        Me.Txt_Tong_Sau_VAT10.Name = "Txt_Tong_Sau_VAT10"
        Me.Txt_Tong_Sau_VAT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Sau_VAT10.SizeF = New System.Drawing.SizeF(100.0!, 20.00002!)
        Me.Txt_Tong_Sau_VAT10.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Sau_VAT10.StylePriority.UseFont = False
        Me.Txt_Tong_Sau_VAT10.StylePriority.UseForeColor = False
        Me.Txt_Tong_Sau_VAT10.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Sau_VAT10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VAT_KKKNT
        '
        Me.XrRow_VAT_KKKNT.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell14, Me.XrTableCell37, Me.XrTableCell39, Me.XrTableCell40})
        Me.XrRow_VAT_KKKNT.Name = "XrRow_VAT_KKKNT"
        Me.XrRow_VAT_KKKNT.Weight = 0.9999999999999996R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = " Hàng hóa, dịch vụ không kê khai, tính nộp thuế GTGT"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell13.Weight = 1.6478913558988972R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Font = New System.Drawing.Font("Times New Roman", 8.0!)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "KKKNT"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell14.Weight = 0.17326522578764394R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Truoc_VAT_KKKNT})
        Me.XrTableCell37.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.StylePriority.UseFont = False
        Me.XrTableCell37.Weight = 0.3528712395315345R
        '
        'Txt_Tong_Truoc_VAT_KKKNT
        '
        Me.Txt_Tong_Truoc_VAT_KKKNT.BorderWidth = 0
        Me.Txt_Tong_Truoc_VAT_KKKNT.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Truoc_VAT_KKKNT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Truoc_VAT_KKKNT.LocationFloat = New DevExpress.Utils.PointFloat(1.362837!, 2.5!)
        Me.Txt_Tong_Truoc_VAT_KKKNT.Name = "Txt_Tong_Truoc_VAT_KKKNT"
        Me.Txt_Tong_Truoc_VAT_KKKNT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Truoc_VAT_KKKNT.SizeF = New System.Drawing.SizeF(85.0!, 20.00002!)
        Me.Txt_Tong_Truoc_VAT_KKKNT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Truoc_VAT_KKKNT.StylePriority.UseFont = False
        Me.Txt_Tong_Truoc_VAT_KKKNT.StylePriority.UseForeColor = False
        Me.Txt_Tong_Truoc_VAT_KKKNT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Truoc_VAT_KKKNT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_VAT_KKKNT})
        Me.XrTableCell39.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.StylePriority.UseFont = False
        Me.XrTableCell39.Weight = 0.3917170459590436R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Sau_VAT_KKKNT})
        Me.XrTableCell40.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.StylePriority.UseFont = False
        Me.XrTableCell40.Weight = 0.3995505327341053R
        '
        'Txt_Tong_Sau_VAT_KKKNT
        '
        Me.Txt_Tong_Sau_VAT_KKKNT.BorderWidth = 0
        Me.Txt_Tong_Sau_VAT_KKKNT.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tong_Sau_VAT_KKKNT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Sau_VAT_KKKNT.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.5!)
        Me.Txt_Tong_Sau_VAT_KKKNT.Name = "Txt_Tong_Sau_VAT_KKKNT"
        Me.Txt_Tong_Sau_VAT_KKKNT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Sau_VAT_KKKNT.SizeF = New System.Drawing.SizeF(100.0!, 20.00002!)
        Me.Txt_Tong_Sau_VAT_KKKNT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Sau_VAT_KKKNT.StylePriority.UseFont = False
        Me.Txt_Tong_Sau_VAT_KKKNT.StylePriority.UseForeColor = False
        Me.Txt_Tong_Sau_VAT_KKKNT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Sau_VAT_KKKNT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TienGiamGia
        '
        Me.XrRow_TienGiamGia.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell31, Me.XrTableCell32})
        Me.XrRow_TienGiamGia.Name = "XrRow_TienGiamGia"
        Me.XrRow_TienGiamGia.StylePriority.UseTextAlignment = False
        Me.XrRow_TienGiamGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrRow_TienGiamGia.Weight = 0.9999999999999996R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseFont = False
        Me.XrTableCell25.Text = " Giảm giá, chiết khấu"
        Me.XrTableCell25.Weight = 1.647891116813941R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Weight = 0.173265225787644R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_GiamGia_Truoc})
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Weight = 0.35287147861649054R
        '
        'Txt_Tien_GiamGia_Truoc
        '
        Me.Txt_Tien_GiamGia_Truoc.BorderWidth = 0
        Me.Txt_Tien_GiamGia_Truoc.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tien_GiamGia_Truoc.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tien_GiamGia_Truoc.LocationFloat = New DevExpress.Utils.PointFloat(1.362898!, 2.0!)
        Me.Txt_Tien_GiamGia_Truoc.Name = "Txt_Tien_GiamGia_Truoc"
    End Sub
End Class
