Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class Report_Hoadon9
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'Txt_HT_THANHTOAN
        '
        Me.Txt_HT_THANHTOAN.ForeColor = System.Drawing.Color.Black
        Me.Txt_HT_THANHTOAN.LocationFloat = New DevExpress.Utils.PointFloat(158.3748!, 349.2917!)
        Me.Txt_HT_THANHTOAN.Name = "Txt_HT_THANHTOAN"
        Me.Txt_HT_THANHTOAN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_HT_THANHTOAN.SizeF = New System.Drawing.SizeF(359.8999!, 22.70837!)
        Me.Txt_HT_THANHTOAN.StylePriority.UseFont = False
        Me.Txt_HT_THANHTOAN.StylePriority.UseForeColor = False
        Me.Txt_HT_THANHTOAN.StylePriority.UseTextAlignment = False
        Me.Txt_HT_THANHTOAN.Text = "Tiền mặt/Chuyển khoản"
        Me.Txt_HT_THANHTOAN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TEN_NH_KHACHHANG
        '
        Me.TEN_NH_KHACHHANG.AutoWidth = True
        Me.TEN_NH_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_NH_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.TEN_NH_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(97.3748!, 322.2917!)
        Me.TEN_NH_KHACHHANG.Name = "TEN_NH_KHACHHANG"
        Me.TEN_NH_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TEN_NH_KHACHHANG.SizeF = New System.Drawing.SizeF(656.5419!, 22.0!)
        Me.TEN_NH_KHACHHANG.StylePriority.UseFont = False
        Me.TEN_NH_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEN_NH_KHACHHANG.StylePriority.UsePadding = False
        Me.TEN_NH_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEN_NH_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.ForeColor = System.Drawing.Color.Black
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 349.2917!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(155.0!, 22.70837!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Hình thức thanh toán:"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel3.WordWrap = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.ForeColor = System.Drawing.Color.Black
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(250.7264!, 268.2917!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(80.0!, 22.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Điện thoại:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TEL_KHACHHANG
        '
        Me.TEL_KHACHHANG.AutoWidth = True
        Me.TEL_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEL_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.TEL_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(329.7264!, 268.2917!)
        Me.TEL_KHACHHANG.Name = "TEL_KHACHHANG"
        Me.TEL_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEL_KHACHHANG.SizeF = New System.Drawing.SizeF(149.7512!, 22.0!)
        Me.TEL_KHACHHANG.StylePriority.UseFont = False
        Me.TEL_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEL_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEL_KHACHHANG.Text = " "
        Me.TEL_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.TEL_KHACHHANG.WordWrap = False
        '
        'XrLabel34
        '
        Me.XrLabel34.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel34.ForeColor = System.Drawing.Color.Black
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 268.2917!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(85.0!, 22.0!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.StylePriority.UseForeColor = False
        Me.XrLabel34.StylePriority.UseTextAlignment = False
        Me.XrLabel34.Text = "Mã số thuế:"
        Me.XrLabel34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel34.WordWrap = False
        '
        'TEN_NGUOIMUA
        '
        Me.TEN_NGUOIMUA.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_NGUOIMUA.ForeColor = System.Drawing.Color.Black
        Me.TEN_NGUOIMUA.LocationFloat = New DevExpress.Utils.PointFloat(135.3748!, 214.2917!)
        Me.TEN_NGUOIMUA.Name = "TEN_NGUOIMUA"
        Me.TEN_NGUOIMUA.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TEN_NGUOIMUA.SizeF = New System.Drawing.SizeF(329.5421!, 22.0!)
        Me.TEN_NGUOIMUA.StylePriority.UseFont = False
        Me.TEN_NGUOIMUA.StylePriority.UseForeColor = False
        Me.TEN_NGUOIMUA.StylePriority.UsePadding = False
        Me.TEN_NGUOIMUA.StylePriority.UseTextAlignment = False
        Me.TEN_NGUOIMUA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(1.374802!, 204.2917!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(757.6252!, 6.000015!)
        '
        'XrLabel31
        '
        Me.XrLabel31.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel31.ForeColor = System.Drawing.Color.Black
        Me.XrLabel31.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 214.2917!)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.SizeF = New System.Drawing.SizeF(132.0!, 22.0!)
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseForeColor = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = "Họ tên người mua:"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel31.WordWrap = False
        '
        'DIACHI_KHACHHANG
        '
        Me.DIACHI_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DIACHI_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.DIACHI_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(61.37!, 295.2917!)
        Me.DIACHI_KHACHHANG.Multiline = True
        Me.DIACHI_KHACHHANG.Name = "DIACHI_KHACHHANG"
        Me.DIACHI_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 1, 0, 0, 100.0!)
        Me.DIACHI_KHACHHANG.SizeF = New System.Drawing.SizeF(696.63!, 21.99994!)
        Me.DIACHI_KHACHHANG.StylePriority.UseFont = False
        Me.DIACHI_KHACHHANG.StylePriority.UseForeColor = False
        Me.DIACHI_KHACHHANG.StylePriority.UsePadding = False
        Me.DIACHI_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.DIACHI_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel43
        '
        Me.XrLabel43.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel43.ForeColor = System.Drawing.Color.Black
        Me.XrLabel43.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 322.2917!)
        Me.XrLabel43.Name = "XrLabel43"
        Me.XrLabel43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel43.SizeF = New System.Drawing.SizeF(95.0!, 22.0!)
        Me.XrLabel43.StylePriority.UseFont = False
        Me.XrLabel43.StylePriority.UseForeColor = False
        Me.XrLabel43.StylePriority.UseTextAlignment = False
        Me.XrLabel43.Text = "Số tài khoản:"
        Me.XrLabel43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel43.WordWrap = False
        '
        'MST_KHACHHANG
        '
        Me.MST_KHACHHANG.AutoWidth = True
        Me.MST_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MST_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.MST_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(87.3748!, 268.2917!)
        Me.MST_KHACHHANG.Name = "MST_KHACHHANG"
        Me.MST_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MST_KHACHHANG.SizeF = New System.Drawing.SizeF(141.6254!, 21.99999!)
        Me.MST_KHACHHANG.StylePriority.UseFont = False
        Me.MST_KHACHHANG.StylePriority.UseForeColor = False
        Me.MST_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.MST_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel38
        '
        Me.XrLabel38.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel38.ForeColor = System.Drawing.Color.Black
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 241.2917!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(127.0!, 22.0!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.StylePriority.UseForeColor = False
        Me.XrLabel38.StylePriority.UseTextAlignment = False
        Me.XrLabel38.Text = "Đơn vị mua hàng:"
        Me.XrLabel38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel38.WordWrap = False
        '
        'TEN_KHACHHANG
        '
        Me.TEN_KHACHHANG.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_KHACHHANG.ForeColor = System.Drawing.Color.Black
        Me.TEN_KHACHHANG.LocationFloat = New DevExpress.Utils.PointFloat(128.3748!, 241.2917!)
        Me.TEN_KHACHHANG.Name = "TEN_KHACHHANG"
        Me.TEN_KHACHHANG.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TEN_KHACHHANG.SizeF = New System.Drawing.SizeF(630.6252!, 22.0!)
        Me.TEN_KHACHHANG.StylePriority.UseFont = False
        Me.TEN_KHACHHANG.StylePriority.UseForeColor = False
        Me.TEN_KHACHHANG.StylePriority.UsePadding = False
        Me.TEN_KHACHHANG.StylePriority.UseTextAlignment = False
        Me.TEN_KHACHHANG.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel36
        '
        Me.XrLabel36.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel36.ForeColor = System.Drawing.Color.Black
        Me.XrLabel36.LocationFloat = New DevExpress.Utils.PointFloat(4.3748!, 295.2917!)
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
        'Lbl_DV_TIENTE
        '
        Me.Lbl_DV_TIENTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_DV_TIENTE.ForeColor = System.Drawing.Color.Black
        Me.Lbl_DV_TIENTE.LocationFloat = New DevExpress.Utils.PointFloat(537.0552!, 349.2917!)
        Me.Lbl_DV_TIENTE.Name = "Lbl_DV_TIENTE"
        Me.Lbl_DV_TIENTE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Lbl_DV_TIENTE.SizeF = New System.Drawing.SizeF(155.0!, 22.70837!)
        Me.Lbl_DV_TIENTE.StylePriority.UseFont = False
        Me.Lbl_DV_TIENTE.StylePriority.UseForeColor = False
        Me.Lbl_DV_TIENTE.StylePriority.UseTextAlignment = False
        Me.Lbl_DV_TIENTE.Text = "Đồng tiền thanh toán:"
        Me.Lbl_DV_TIENTE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Txt_DV_TIENTE
        '
        Me.Txt_DV_TIENTE.AutoWidth = True
        Me.Txt_DV_TIENTE.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_DV_TIENTE.ForeColor = System.Drawing.Color.Black
        Me.Txt_DV_TIENTE.LocationFloat = New DevExpress.Utils.PointFloat(691.0551!, 349.2917!)
        Me.Txt_DV_TIENTE.Name = "Txt_DV_TIENTE"
        Me.Txt_DV_TIENTE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_DV_TIENTE.SizeF = New System.Drawing.SizeF(50.60516!, 22.70837!)
        Me.Txt_DV_TIENTE.StylePriority.UseFont = False
        Me.Txt_DV_TIENTE.StylePriority.UseForeColor = False
        Me.Txt_DV_TIENTE.StylePriority.UseTextAlignment = False
        Me.Txt_DV_TIENTE.Text = " VNĐ"
        Me.Txt_DV_TIENTE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Txt_DV_TIENTE.WordWrap = False
        '
        'Gach_Cheo2
        '
        Me.Gach_Cheo2.BorderColor = System.Drawing.Color.Black
        Me.Gach_Cheo2.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Slant
        Me.Gach_Cheo2.LineWidth = 2
        Me.Gach_Cheo2.LocationFloat = New DevExpress.Utils.PointFloat(3.427188!, 3.999996!)
        Me.Gach_Cheo2.Name = "Gach_Cheo2"
        Me.Gach_Cheo2.SizeF = New System.Drawing.SizeF(753.4895!, 34.41682!)
        Me.Gach_Cheo2.StylePriority.UseBorderColor = False
        Me.Gach_Cheo2.StylePriority.UseForeColor = False
        Me.Gach_Cheo2.Visible = False
        '
        'Gach_Cheo1
        '
        Me.Gach_Cheo1.ForeColor = System.Drawing.Color.Red
        Me.Gach_Cheo1.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.Gach_Cheo1.LineWidth = 2
        Me.Gach_Cheo1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 3.999996!)
        Me.Gach_Cheo1.Name = "Gach_Cheo1"
        Me.Gach_Cheo1.SizeF = New System.Drawing.SizeF(753.4895!, 37.00002!)
        Me.Gach_Cheo1.StylePriority.UseForeColor = False
        Me.Gach_Cheo1.Visible = False
        '
        'Img_Logo
        '
        Me.Img_Logo.LocationFloat = New DevExpress.Utils.PointFloat(7.3748!, 8.79175!)
        Me.Img_Logo.Name = "Img_Logo"
        Me.Img_Logo.SizeF = New System.Drawing.SizeF(170.0!, 74.00002!)
        Me.Img_Logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupFooter1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable_TongTien, Me.XrTable_TienBangChu})
        Me.GroupFooter1.HeightF = 461.3567!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.StylePriority.UseBorderDashStyle = False
        Me.GroupFooter1.StylePriority.UseBorders = False
        '
        'Txt_Tien_VAT_KKKNT
        '
        Me.Txt_Tien_VAT_KKKNT.BorderWidth = 0
        Me.Txt_Tien_VAT_KKKNT.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Tien_VAT_KKKNT.ForeColor = System.Drawing.Color.Black
        Me.Txt_Tien_VAT_KKKNT.LocationFloat = New DevExpress.Utils.PointFloat(0.585556!, 1.5!)
        Me.Txt_Tien_VAT_KKKNT.Name = "Txt_Tien_VAT_KKKNT"
        Me.Txt_Tien_VAT_KKKNT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_Tien_VAT_KKKNT.SizeF = New System.Drawing.SizeF(99.41455!, 20.00001!)
        Me.Txt_Tien_VAT_KKKNT.StylePriority.UseBorderWidth = False
        Me.Txt_Tien_VAT_KKKNT.StylePriority.UseFont = False
        Me.Txt_Tien_VAT_KKKNT.StylePriority.UseForeColor = False
        Me.Txt_Tien_VAT_KKKNT.StylePriority.UseTextAlignment = False
        Me.Txt_Tien_VAT_KKKNT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Report_Hoadon9
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupFooter1})
        Me.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.DashDotDot
        Me.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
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
