Partial Public Class BB_Huy_Hoadon2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Txt_Tong_Truoc_VAT5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Truoc_VAT5.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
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
        Me.XrTableCell73.Weight = 0.45456780532665214R
        '
        'Txt_Tong_VAT5
        '
        Me.Txt_Tong_VAT5.BorderWidth = 0
        Me.Txt_Tong_VAT5.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_VAT5.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT5.LocationFloat = New DevExpress.Utils.PointFloat(1.509261!, 3.750008!)
        Me.Txt_Tong_VAT5.Name = "Txt_Tong_VAT5"
        Me.Txt_Tong_VAT5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT5.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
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
        Me.XrTableCell47.Weight = 0.4659659427151972R
        '
        'Txt_Tong_Sau_VAT5
        '
        Me.Txt_Tong_Sau_VAT5.BorderWidth = 0
        Me.Txt_Tong_Sau_VAT5.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Sau_VAT5.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Sau_VAT5.LocationFloat = New DevExpress.Utils.PointFloat(3.36357!, 3.750008!)
        Me.Txt_Tong_Sau_VAT5.Name = "Txt_Tong_Sau_VAT5"
        Me.Txt_Tong_Sau_VAT5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Sau_VAT5.SizeF = New System.Drawing.SizeF(111.5911!, 20.00001!)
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
        Me.XrRow_VAT8.Weight = 1.0833333333333333R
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
        Me.Lbl_Tong_VAT8.Text = " Hàng hóa, dịch vụ chịu thuế suất:"
        Me.Lbl_Tong_VAT8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Tong_VAT8.Weight = 1.421931955445688R
        '
        'Txt_ThueSuat_8
        '
        Me.Txt_ThueSuat_8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_ThueSuat_8.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ThueSuat_8.Name = "Txt_ThueSuat_8"
        Me.Txt_ThueSuat_8.StylePriority.UseBorders = False
        Me.Txt_ThueSuat_8.StylePriority.UseFont = False
        Me.Txt_ThueSuat_8.StylePriority.UseTextAlignment = False
        Me.Txt_ThueSuat_8.Text = "8%"
        Me.Txt_ThueSuat_8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_ThueSuat_8.Weight = 0.17235538417450802R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Truoc_VAT8})
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.Text = " "
        Me.XrTableCell30.Weight = 0.4504743122491791R
        '
        'Txt_Tong_Truoc_VAT8
        '
        Me.Txt_Tong_Truoc_VAT8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tong_Truoc_VAT8.BorderWidth = 0
        Me.Txt_Tong_Truoc_VAT8.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Truoc_VAT8.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Truoc_VAT8.LocationFloat = New DevExpress.Utils.PointFloat(2.000136!, 3.499969!)
        Me.Txt_Tong_Truoc_VAT8.Name = "Txt_Tong_Truoc_VAT8"
        Me.Txt_Tong_Truoc_VAT8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Truoc_VAT8.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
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
        Me.XrTableCell74.Weight = 0.45456780532665214R
        '
        'Txt_Tong_VAT8
        '
        Me.Txt_Tong_VAT8.BorderWidth = 0
        Me.Txt_Tong_VAT8.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_VAT8.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT8.LocationFloat = New DevExpress.Utils.PointFloat(1.509261!, 3.499969!)
        Me.Txt_Tong_VAT8.Name = "Txt_Tong_VAT8"
        Me.Txt_Tong_VAT8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT8.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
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
        Me.XrTableCell48.Weight = 0.4659659427151972R
        '
        'Txt_Tong_Sau_VAT_8
        '
        Me.Txt_Tong_Sau_VAT_8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Txt_Tong_Sau_VAT_8.BorderWidth = 0
        Me.Txt_Tong_Sau_VAT_8.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Sau_VAT_8.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Sau_VAT_8.LocationFloat = New DevExpress.Utils.PointFloat(3.36357!, 3.499969!)
        Me.Txt_Tong_Sau_VAT_8.Name = "Txt_Tong_Sau_VAT_8"
        Me.Txt_Tong_Sau_VAT_8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Sau_VAT_8.SizeF = New System.Drawing.SizeF(111.5911!, 20.00002!)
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
        Me.XrRow_VAT10.Weight = 1.0833333333333335R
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
        Me.Lbl_Tong_VAT10.Text = " Hàng hóa, dịch vụ chịu thuế suất:"
        Me.Lbl_Tong_VAT10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Tong_VAT10.Weight = 1.421931955445688R
        '
        'Txt_ThueSuat10
        '
        Me.Txt_ThueSuat10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Txt_ThueSuat10.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_ThueSuat10.Name = "Txt_ThueSuat10"
        Me.Txt_ThueSuat10.StylePriority.UseBorders = False
        Me.Txt_ThueSuat10.StylePriority.UseFont = False
        Me.Txt_ThueSuat10.StylePriority.UseTextAlignment = False
        Me.Txt_ThueSuat10.Text = " 10%"
        Me.Txt_ThueSuat10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_ThueSuat10.Weight = 0.17235538417450802R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Truoc_VAT10})
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = " "
        Me.XrTableCell33.Weight = 0.4504743122491791R
        '
        'Txt_Tong_Truoc_VAT10
        '
        Me.Txt_Tong_Truoc_VAT10.BorderWidth = 0
        Me.Txt_Tong_Truoc_VAT10.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Truoc_VAT10.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Truoc_VAT10.LocationFloat = New DevExpress.Utils.PointFloat(2.000136!, 2.999954!)
        Me.Txt_Tong_Truoc_VAT10.Name = "Txt_Tong_Truoc_VAT10"
        Me.Txt_Tong_Truoc_VAT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Truoc_VAT10.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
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
        Me.XrTableCell75.Weight = 0.45456780532665214R
        '
        'Txt_Tong_VAT10
        '
        Me.Txt_Tong_VAT10.BorderWidth = 0
        Me.Txt_Tong_VAT10.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_VAT10.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT10.LocationFloat = New DevExpress.Utils.PointFloat(1.509261!, 2.999954!)
        Me.Txt_Tong_VAT10.Name = "Txt_Tong_VAT10"
        Me.Txt_Tong_VAT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT10.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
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
        Me.XrTableCell49.Weight = 0.4659659427151972R
        '
        'Txt_Tong_Sau_VAT10
        '
        Me.Txt_Tong_Sau_VAT10.BorderWidth = 0
        Me.Txt_Tong_Sau_VAT10.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Sau_VAT10.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Sau_VAT10.LocationFloat = New DevExpress.Utils.PointFloat(3.36357!, 2.999954!)
        Me.Txt_Tong_Sau_VAT10.Name = "Txt_Tong_Sau_VAT10"
        Me.Txt_Tong_Sau_VAT10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Sau_VAT10.SizeF = New System.Drawing.SizeF(111.5911!, 20.00002!)
        Me.Txt_Tong_Sau_VAT10.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Sau_VAT10.StylePriority.UseFont = False
        Me.Txt_Tong_Sau_VAT10.StylePriority.UseForeColor = False
        Me.Txt_Tong_Sau_VAT10.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Sau_VAT10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_VAT_KKKNT
        '
        Me.XrRow_VAT_KKKNT.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell31, Me.XrTableCell32, Me.XrTableCell37})
        Me.XrRow_VAT_KKKNT.Name = "XrRow_VAT_KKKNT"
        Me.XrRow_VAT_KKKNT.Weight = 1.083333333333333R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseFont = False
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.Text = " Hàng hóa, dịch vụ không kê khai, tính nộp thuế GTGT:"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell28.Weight = 1.4219319247151256R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Font = New System.Drawing.Font("Times New Roman", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseFont = False
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = "KKKNT"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell29.Weight = 0.17235538798684824R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Truoc_VAT_KKKNT})
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Weight = 0.45047432570829027R
        '
        'Txt_Tong_Truoc_VAT_KKKNT
        '
        Me.Txt_Tong_Truoc_VAT_KKKNT.BorderWidth = 0
        Me.Txt_Tong_Truoc_VAT_KKKNT.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Truoc_VAT_KKKNT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Truoc_VAT_KKKNT.LocationFloat = New DevExpress.Utils.PointFloat(2.000136!, 4.0!)
        Me.Txt_Tong_Truoc_VAT_KKKNT.Name = "Txt_Tong_Truoc_VAT_KKKNT"
        Me.Txt_Tong_Truoc_VAT_KKKNT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Truoc_VAT_KKKNT.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
        Me.Txt_Tong_Truoc_VAT_KKKNT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Truoc_VAT_KKKNT.StylePriority.UseFont = False
        Me.Txt_Tong_Truoc_VAT_KKKNT.StylePriority.UseForeColor = False
        Me.Txt_Tong_Truoc_VAT_KKKNT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Truoc_VAT_KKKNT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_VAT_KKKNT})
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Weight = 0.45456805787071947R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Sau_VAT_KKKNT})
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Weight = 0.46596570363024103R
        '
        'Txt_Tong_Sau_VAT_KKKNT
        '
        Me.Txt_Tong_Sau_VAT_KKKNT.BorderWidth = 0
        Me.Txt_Tong_Sau_VAT_KKKNT.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tong_Sau_VAT_KKKNT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Sau_VAT_KKKNT.LocationFloat = New DevExpress.Utils.PointFloat(3.36357!, 4.0!)
        Me.Txt_Tong_Sau_VAT_KKKNT.Name = "Txt_Tong_Sau_VAT_KKKNT"
        Me.Txt_Tong_Sau_VAT_KKKNT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Sau_VAT_KKKNT.SizeF = New System.Drawing.SizeF(111.5911!, 20.00002!)
        Me.Txt_Tong_Sau_VAT_KKKNT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Sau_VAT_KKKNT.StylePriority.UseFont = False
        Me.Txt_Tong_Sau_VAT_KKKNT.StylePriority.UseForeColor = False
        Me.Txt_Tong_Sau_VAT_KKKNT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Sau_VAT_KKKNT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TienGiamGia
        '
        Me.XrRow_TienGiamGia.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell39, Me.XrTableCell40, Me.XrTableCell41, Me.XrTableCell43, Me.XrTableCell44})
        Me.XrRow_TienGiamGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrRow_TienGiamGia.Name = "XrRow_TienGiamGia"
        Me.XrRow_TienGiamGia.StylePriority.UseFont = False
        Me.XrRow_TienGiamGia.StylePriority.UseTextAlignment = False
        Me.XrRow_TienGiamGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrRow_TienGiamGia.Weight = 1.083333333333333R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Text = " Giảm giá, chiết khấu"
        Me.XrTableCell39.Weight = 1.4219319247151256R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Weight = 0.17235538798684824R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_GiamGia})
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Weight = 0.45047432570829027R
        '
        'Txt_Tien_GiamGia
        '
        Me.Txt_Tien_GiamGia.BorderWidth = 0
        Me.Txt_Tien_GiamGia.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tien_GiamGia.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tien_GiamGia.LocationFloat = New DevExpress.Utils.PointFloat(2.000136!, 2.999985!)
        Me.Txt_Tien_GiamGia.Name = "Txt_Tien_GiamGia"
        Me.Txt_Tien_GiamGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_GiamGia.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
        Me.Txt_Tien_GiamGia.StylePriority.UseBorderWidth = False
        Me.Txt_Tien_GiamGia.StylePriority.UseFont = False
        Me.Txt_Tien_GiamGia.StylePriority.UseForeColor = False
        Me.Txt_Tien_GiamGia.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_GiamGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Weight = 0.45456805787071947R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tien_Sau_GiamGia})
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Weight = 0.46596570363024103R
        '
        'Txt_Tien_Sau_GiamGia
        '
        Me.Txt_Tien_Sau_GiamGia.BorderWidth = 0
        Me.Txt_Tien_Sau_GiamGia.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tien_Sau_GiamGia.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tien_Sau_GiamGia.LocationFloat = New DevExpress.Utils.PointFloat(3.363609!, 2.99999!)
        Me.Txt_Tien_Sau_GiamGia.Name = "Txt_Tien_Sau_GiamGia"
        Me.Txt_Tien_Sau_GiamGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_Sau_GiamGia.SizeF = New System.Drawing.SizeF(111.5911!, 20.00001!)
        Me.Txt_Tien_Sau_GiamGia.StylePriority.UseBorderWidth = False
        Me.Txt_Tien_Sau_GiamGia.StylePriority.UseFont = False
        Me.Txt_Tien_Sau_GiamGia.StylePriority.UseForeColor = False
        Me.Txt_Tien_Sau_GiamGia.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_Sau_GiamGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrRow_TongCong
        '
        Me.XrRow_TongCong.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell56, Me.XrTableCell68, Me.XrTableCell77, Me.XrTableCell82, Me.XrTableCell57})
        Me.XrRow_TongCong.Name = "XrRow_TongCong"
        Me.XrRow_TongCong.Weight = 1.083333333333333R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Lbl_Tong_Tien_TT, Me.Txt_TyGia, Me.Lbl_TyGia})
        Me.XrTableCell56.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.StylePriority.UseFont = False
        Me.XrTableCell56.StylePriority.UseTextAlignment = False
        Me.XrTableCell56.Text = " Tổng cộng tiền thanh toán"
        Me.XrTableCell56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell56.Weight = 1.4219319247151256R
        '
        'Lbl_Tong_Tien_TT
        '
        Me.Lbl_Tong_Tien_TT.BorderWidth = 0
        Me.Lbl_Tong_Tien_TT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Tong_Tien_TT.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Tong_Tien_TT.LocationFloat = New DevExpress.Utils.PointFloat(3.999737!, 2.999996!)
        Me.Lbl_Tong_Tien_TT.Name = "Lbl_Tong_Tien_TT"
        Me.Lbl_Tong_Tien_TT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_Tong_Tien_TT.SizeF = New System.Drawing.SizeF(156.0833!, 20.00002!)
        Me.Lbl_Tong_Tien_TT.StylePriority.UseBorderWidth = False
        Me.Lbl_Tong_Tien_TT.StylePriority.UseFont = False
        Me.Lbl_Tong_Tien_TT.StylePriority.UseForeColor = False
        Me.Lbl_Tong_Tien_TT.StylePriority.UseTextAlignment = False
        Me.Lbl_Tong_Tien_TT.Text = "Tổng tiền thanh toán"
        Me.Lbl_Tong_Tien_TT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_Tong_Tien_TT.WordWrap = False
        '
        'Txt_TyGia
        '
        Me.Txt_TyGia.AutoWidth = True
        Me.Txt_TyGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_TyGia.ForeColor = System.Drawing.Color.Black
        Me.Txt_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(218.0!, 4.0!)
        Me.Txt_TyGia.Name = "Txt_TyGia"
        Me.Txt_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_TyGia.SizeF = New System.Drawing.SizeF(140.0!, 20.0!)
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
        Me.Lbl_TyGia.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_TyGia.ForeColor = System.Drawing.Color.Black
        Me.Lbl_TyGia.LocationFloat = New DevExpress.Utils.PointFloat(168.1841!, 4.0!)
        Me.Lbl_TyGia.Name = "Lbl_TyGia"
        Me.Lbl_TyGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_TyGia.SizeF = New System.Drawing.SizeF(55.0!, 20.0!)
        Me.Lbl_TyGia.StylePriority.UseFont = False
        Me.Lbl_TyGia.StylePriority.UseForeColor = False
        Me.Lbl_TyGia.StylePriority.UseTextAlignment = False
        Me.Lbl_TyGia.Text = "Tỷ giá:"
        Me.Lbl_TyGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Lbl_TyGia.Visible = False
        '
        'XrTableCell68
        '
        Me.XrTableCell68.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.StylePriority.UseFont = False
        Me.XrTableCell68.StylePriority.UseTextAlignment = False
        Me.XrTableCell68.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell68.Weight = 0.17235538798684824R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_TienHang})
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.Weight = 0.45047432570829027R
        '
        'Txt_Tong_TienHang
        '
        Me.Txt_Tong_TienHang.BorderWidth = 0
        Me.Txt_Tong_TienHang.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_TienHang.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_TienHang.LocationFloat = New DevExpress.Utils.PointFloat(2.000136!, 4.0!)
        Me.Txt_Tong_TienHang.Name = "Txt_Tong_TienHang"
        Me.Txt_Tong_TienHang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_TienHang.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
        Me.Txt_Tong_TienHang.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_TienHang.StylePriority.UseFont = False
        Me.Txt_Tong_TienHang.StylePriority.UseForeColor = False
        Me.Txt_Tong_TienHang.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_TienHang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell82
        '
        Me.XrTableCell82.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_VAT})
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Weight = 0.45456805787071947R
        '
        'Txt_Tong_VAT
        '
        Me.Txt_Tong_VAT.BorderWidth = 0
        Me.Txt_Tong_VAT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_VAT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_VAT.LocationFloat = New DevExpress.Utils.PointFloat(1.509261!, 4.0!)
        Me.Txt_Tong_VAT.Name = "Txt_Tong_VAT"
        Me.Txt_Tong_VAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_VAT.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
        Me.Txt_Tong_VAT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_VAT.StylePriority.UseFont = False
        Me.Txt_Tong_VAT.StylePriority.UseForeColor = False
        Me.Txt_Tong_VAT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_VAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Txt_Tong_Cong_TT})
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Weight = 0.46596570363024103R
        '
        'Txt_Tong_Cong_TT
        '
        Me.Txt_Tong_Cong_TT.BorderWidth = 0
        Me.Txt_Tong_Cong_TT.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Tong_Cong_TT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tong_Cong_TT.LocationFloat = New DevExpress.Utils.PointFloat(3.36357!, 4.0!)
        Me.Txt_Tong_Cong_TT.Name = "Txt_Tong_Cong_TT"
        Me.Txt_Tong_Cong_TT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tong_Cong_TT.SizeF = New System.Drawing.SizeF(111.5911!, 20.00002!)
        Me.Txt_Tong_Cong_TT.StylePriority.UseBorderWidth = False
        Me.Txt_Tong_Cong_TT.StylePriority.UseFont = False
        Me.Txt_Tong_Cong_TT.StylePriority.UseForeColor = False
        Me.Txt_Tong_Cong_TT.StylePriority.UseTextAlignment = False
        Me.Txt_Tong_Cong_TT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Txt_Tien_VAT_KCT
        '
        Me.Txt_Tien_VAT_KCT.BorderWidth = 0
        Me.Txt_Tien_VAT_KCT.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tien_VAT_KCT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tien_VAT_KCT.LocationFloat = New DevExpress.Utils.PointFloat(1.999739!, 2.0!)
        Me.Txt_Tien_VAT_KCT.Name = "Txt_Tien_VAT_KCT"
        Me.Txt_Tien_VAT_KCT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_VAT_KCT.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
        Me.Txt_Tien_VAT_KCT.StylePriority.UseBorderWidth = False
        Me.Txt_Tien_VAT_KCT.StylePriority.UseFont = False
        Me.Txt_Tien_VAT_KCT.StylePriority.UseForeColor = False
        Me.Txt_Tien_VAT_KCT.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_VAT_KCT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Txt_Tien_VAT_KKKNT
        '
        Me.Txt_Tien_VAT_KKKNT.BorderWidth = 0
        Me.Txt_Tien_VAT_KKKNT.Font = New System.Drawing.Font("Times New Roman", 11.25!)
        Me.Txt_Tien_VAT_KKKNT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tien_VAT_KKKNT.LocationFloat = New DevExpress.Utils.PointFloat(1.999739!, 3.0!)
        Me.Txt_Tien_VAT_KKKNT.Name = "Txt_Tien_VAT_KKKNT"
        Me.Txt_Tien_VAT_KKKNT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_VAT_KKKNT.SizeF = New System.Drawing.SizeF(111.9998!, 20.00002!)
        Me.Txt_Tien_VAT_KKKNT.StylePriority.UseBorderWidth = False
        Me.Txt_Tien_VAT_KKKNT.StylePriority.UseFont = False
        Me.Txt_Tien_VAT_KKKNT.StylePriority.UseForeColor = False
        Me.Txt_Tien_VAT_KKKNT.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_VAT_KKKNT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'BB_Huy_Hoadon2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1})
        Me.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.DashDotDot
        Me.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.DataMember = "DM_HANGHOA"
        Me.DataSource = Me.DataSet11
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(34, 34, 34, 50)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "12.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable_TienBangChu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable_TongTien, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
