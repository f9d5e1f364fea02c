Partial Class ToKhai_HDDT
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Chk_Chuyen_HD_DayDu
        '
        Me.Chk_Chuyen_HD_DayDu.BorderColor = System.Drawing.Color.Gray
        Me.Chk_Chuyen_HD_DayDu.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_Chuyen_HD_DayDu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_Chuyen_HD_DayDu.ForeColor = System.Drawing.Color.Black
        Me.Chk_Chuyen_HD_DayDu.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 4.833325!)
        Me.Chk_Chuyen_HD_DayDu.Name = "Chk_Chuyen_HD_DayDu"
        Me.Chk_Chuyen_HD_DayDu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_Chuyen_HD_DayDu.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_Chuyen_HD_DayDu.StylePriority.UseBorderColor = False
        Me.Chk_Chuyen_HD_DayDu.StylePriority.UseBorders = False
        Me.Chk_Chuyen_HD_DayDu.StylePriority.UseBorderWidth = False
        Me.Chk_Chuyen_HD_DayDu.StylePriority.UseFont = False
        Me.Chk_Chuyen_HD_DayDu.StylePriority.UseForeColor = False
        Me.Chk_Chuyen_HD_DayDu.StylePriority.UseTextAlignment = False
        Me.Chk_Chuyen_HD_DayDu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_Chuyen_Bang_TH
        '
        Me.Chk_Chuyen_Bang_TH.BorderColor = System.Drawing.Color.Gray
        Me.Chk_Chuyen_Bang_TH.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_Chuyen_Bang_TH.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_Chuyen_Bang_TH.ForeColor = System.Drawing.Color.Black
        Me.Chk_Chuyen_Bang_TH.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 34.87496!)
        Me.Chk_Chuyen_Bang_TH.Name = "Chk_Chuyen_Bang_TH"
        Me.Chk_Chuyen_Bang_TH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_Chuyen_Bang_TH.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_Chuyen_Bang_TH.StylePriority.UseBorderColor = False
        Me.Chk_Chuyen_Bang_TH.StylePriority.UseBorders = False
        Me.Chk_Chuyen_Bang_TH.StylePriority.UseBorderWidth = False
        Me.Chk_Chuyen_Bang_TH.StylePriority.UseFont = False
        Me.Chk_Chuyen_Bang_TH.StylePriority.UseForeColor = False
        Me.Chk_Chuyen_Bang_TH.StylePriority.UseTextAlignment = False
        Me.Chk_Chuyen_Bang_TH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(51.69667!, 25.87506!)
        Me.XrLabel11.Multiline = True
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(689.6572!, 40.0!)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.Text = "Chuyển dữ liệu hóa đơn điện từ theo Bảng tổng hợp dữ liệu hóa đơn điện theo Mẫu s" & _
            "ố 01/TH-HĐĐT (điểm a1, khoản 3 Điều 22 của Nghị định 70)."
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(51.69667!, 3.874939!)
        Me.XrLabel10.Multiline = True
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(689.6574!, 23.00006!)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.Text = "Chuyển đầy đủ nội dung từng hóa đơn."
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Weight = 0.95779171047452R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell24.Multiline = True
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseFont = False
        Me.XrTableCell24.Text = " 4. Loại hóa đơn sử dụng:" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.XrTableCell24.Weight = 2.9960464055359126R
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Weight = 4.37299147476809R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Chk_HD_GTGT_BienLai, Me.Chk_HD_BanHang_BienLai, Me.XrLabel26, Me.XrLabel28, Me.XrLabel27, Me.XrLabel16, Me.XrLabel12, Me.Chk_HD_ChungTu, Me.Chk_HD_BH_DuTruQGia, Me.Chk_HD_NCC_NNgoai, Me.XrLabel19, Me.XrLabel20, Me.Chk_HD_Khac, Me.Chk_CQXLTSCong, Me.Chk_HD_GTGT, Me.Chk_HD_ThuongMai, Me.Chk_HD_BanHang, Me.XrLabel18, Me.XrLabel17, Me.XrLabel14})
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = "XrTableCell25"
        Me.XrTableCell25.Weight = 2.9960464055359126R
        '
        'Chk_HD_GTGT_BienLai
        '
        Me.Chk_HD_GTGT_BienLai.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_GTGT_BienLai.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_GTGT_BienLai.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_GTGT_BienLai.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_GTGT_BienLai.LocationFloat = New DevExpress.Utils.PointFloat(239.3541!, 23.66692!)
        Me.Chk_HD_GTGT_BienLai.Name = "Chk_HD_GTGT_BienLai"
        Me.Chk_HD_GTGT_BienLai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_GTGT_BienLai.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_GTGT_BienLai.StylePriority.UseBorderColor = False
        Me.Chk_HD_GTGT_BienLai.StylePriority.UseBorders = False
        Me.Chk_HD_GTGT_BienLai.StylePriority.UseBorderWidth = False
        Me.Chk_HD_GTGT_BienLai.StylePriority.UseFont = False
        Me.Chk_HD_GTGT_BienLai.StylePriority.UseForeColor = False
        Me.Chk_HD_GTGT_BienLai.StylePriority.UseTextAlignment = False
        Me.Chk_HD_GTGT_BienLai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_HD_BanHang_BienLai
        '
        Me.Chk_HD_BanHang_BienLai.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_BanHang_BienLai.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_BanHang_BienLai.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_BanHang_BienLai.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_BanHang_BienLai.LocationFloat = New DevExpress.Utils.PointFloat(239.3541!, 46.66688!)
        Me.Chk_HD_BanHang_BienLai.Name = "Chk_HD_BanHang_BienLai"
        Me.Chk_HD_BanHang_BienLai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_BanHang_BienLai.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_BanHang_BienLai.StylePriority.UseBorderColor = False
        Me.Chk_HD_BanHang_BienLai.StylePriority.UseBorders = False
        Me.Chk_HD_BanHang_BienLai.StylePriority.UseBorderWidth = False
        Me.Chk_HD_BanHang_BienLai.StylePriority.UseFont = False
        Me.Chk_HD_BanHang_BienLai.StylePriority.UseForeColor = False
        Me.Chk_HD_BanHang_BienLai.StylePriority.UseTextAlignment = False
        Me.Chk_HD_BanHang_BienLai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel26
        '
        Me.XrLabel26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel26.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.ForeColor = System.Drawing.Color.Black
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(262.2112!, 2.625244!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(493.7884!, 20.0!)
        Me.XrLabel26.StylePriority.UseBorders = False
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.StylePriority.UseForeColor = False
        Me.XrLabel26.StylePriority.UseTextAlignment = False
        Me.XrLabel26.Text = "Hóa đơn bán hàng dự trữ quốc gia"
        Me.XrLabel26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel26.WordWrap = False
        '
        'XrLabel28
        '
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel28.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.ForeColor = System.Drawing.Color.Black
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(262.2112!, 47.66687!)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(493.7884!, 20.0!)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseForeColor = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "Hóa đơn bán hàng tích hợp biên lai thu thuế, phí, lệ phí"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel28.WordWrap = False
        '
        'XrLabel27
        '
        Me.XrLabel27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel27.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.ForeColor = System.Drawing.Color.Black
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(262.2112!, 24.66687!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(493.7884!, 19.99988!)
        Me.XrLabel27.StylePriority.UseBorders = False
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.StylePriority.UseForeColor = False
        Me.XrLabel27.StylePriority.UseTextAlignment = False
        Me.XrLabel27.Text = "Hóa đơn GTGT tích hợp biên lai thu thuế, phí, lệ phí"
        Me.XrLabel27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel27.WordWrap = False
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.ForeColor = System.Drawing.Color.Black
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(262.2112!, 91.87463!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(493.7884!, 20.0!)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseForeColor = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Các chứng từ được in, phát hành, sử dụng và quản lý như hóa đơn"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel16.WordWrap = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.ForeColor = System.Drawing.Color.Black
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(262.2112!, 69.87451!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(493.7884!, 20.0!)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseForeColor = False
        Me.XrLabel12.StylePriority.UseTextAlignment = False
        Me.XrLabel12.Text = "Hóa đơn nhà cung cấp ở nước ngoài không có cơ sở thường trú tại Việt Nam"
        Me.XrLabel12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel12.WordWrap = False
        '
        'Chk_HD_ChungTu
        '
        Me.Chk_HD_ChungTu.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_ChungTu.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_ChungTu.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_ChungTu.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_ChungTu.LocationFloat = New DevExpress.Utils.PointFloat(239.3541!, 90.87464!)
        Me.Chk_HD_ChungTu.Name = "Chk_HD_ChungTu"
        Me.Chk_HD_ChungTu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_ChungTu.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_ChungTu.StylePriority.UseBorderColor = False
        Me.Chk_HD_ChungTu.StylePriority.UseBorders = False
        Me.Chk_HD_ChungTu.StylePriority.UseBorderWidth = False
        Me.Chk_HD_ChungTu.StylePriority.UseFont = False
        Me.Chk_HD_ChungTu.StylePriority.UseForeColor = False
        Me.Chk_HD_ChungTu.StylePriority.UseTextAlignment = False
        Me.Chk_HD_ChungTu.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_HD_BH_DuTruQGia
        '
        Me.Chk_HD_BH_DuTruQGia.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_BH_DuTruQGia.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_BH_DuTruQGia.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_BH_DuTruQGia.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_BH_DuTruQGia.LocationFloat = New DevExpress.Utils.PointFloat(239.3541!, 1.625221!)
        Me.Chk_HD_BH_DuTruQGia.Name = "Chk_HD_BH_DuTruQGia"
        Me.Chk_HD_BH_DuTruQGia.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_BH_DuTruQGia.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_BH_DuTruQGia.StylePriority.UseBorderColor = False
        Me.Chk_HD_BH_DuTruQGia.StylePriority.UseBorders = False
        Me.Chk_HD_BH_DuTruQGia.StylePriority.UseBorderWidth = False
        Me.Chk_HD_BH_DuTruQGia.StylePriority.UseFont = False
        Me.Chk_HD_BH_DuTruQGia.StylePriority.UseForeColor = False
        Me.Chk_HD_BH_DuTruQGia.StylePriority.UseTextAlignment = False
        Me.Chk_HD_BH_DuTruQGia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_HD_NCC_NNgoai
        '
        Me.Chk_HD_NCC_NNgoai.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_NCC_NNgoai.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_NCC_NNgoai.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_NCC_NNgoai.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_NCC_NNgoai.LocationFloat = New DevExpress.Utils.PointFloat(239.3541!, 68.87452!)
        Me.Chk_HD_NCC_NNgoai.Name = "Chk_HD_NCC_NNgoai"
        Me.Chk_HD_NCC_NNgoai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_NCC_NNgoai.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_NCC_NNgoai.StylePriority.UseBorderColor = False
        Me.Chk_HD_NCC_NNgoai.StylePriority.UseBorders = False
        Me.Chk_HD_NCC_NNgoai.StylePriority.UseBorderWidth = False
        Me.Chk_HD_NCC_NNgoai.StylePriority.UseFont = False
        Me.Chk_HD_NCC_NNgoai.StylePriority.UseForeColor = False
        Me.Chk_HD_NCC_NNgoai.StylePriority.UseTextAlignment = False
        Me.Chk_HD_NCC_NNgoai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel19.ForeColor = System.Drawing.Color.Black
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(50.35405!, 70.49974!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(179.0!, 20.0!)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseForeColor = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Hóa đơn bán tài sản công"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel19.WordWrap = False
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel20.ForeColor = System.Drawing.Color.Black
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(50.35405!, 92.49995!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(179.0!, 20.0!)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseForeColor = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "Các loại hóa đơn khác"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel20.WordWrap = False
        '
        'Chk_HD_Khac
        '
        Me.Chk_HD_Khac.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_Khac.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_Khac.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_Khac.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_Khac.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 91.49987!)
        Me.Chk_HD_Khac.Name = "Chk_HD_Khac"
        Me.Chk_HD_Khac.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_Khac.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_Khac.StylePriority.UseBorderColor = False
        Me.Chk_HD_Khac.StylePriority.UseBorders = False
        Me.Chk_HD_Khac.StylePriority.UseBorderWidth = False
        Me.Chk_HD_Khac.StylePriority.UseFont = False
        Me.Chk_HD_Khac.StylePriority.UseForeColor = False
        Me.Chk_HD_Khac.StylePriority.UseTextAlignment = False
        Me.Chk_HD_Khac.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_CQXLTSCong
        '
        Me.Chk_CQXLTSCong.BorderColor = System.Drawing.Color.Gray
        Me.Chk_CQXLTSCong.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_CQXLTSCong.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_CQXLTSCong.ForeColor = System.Drawing.Color.Black
        Me.Chk_CQXLTSCong.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 69.49975!)
        Me.Chk_CQXLTSCong.Name = "Chk_CQXLTSCong"
        Me.Chk_CQXLTSCong.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_CQXLTSCong.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_CQXLTSCong.StylePriority.UseBorderColor = False
        Me.Chk_CQXLTSCong.StylePriority.UseBorders = False
        Me.Chk_CQXLTSCong.StylePriority.UseBorderWidth = False
        Me.Chk_CQXLTSCong.StylePriority.UseFont = False
        Me.Chk_CQXLTSCong.StylePriority.UseForeColor = False
        Me.Chk_CQXLTSCong.StylePriority.UseTextAlignment = False
        Me.Chk_CQXLTSCong.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_HD_GTGT
        '
        Me.Chk_HD_GTGT.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_GTGT.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_GTGT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_GTGT.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_GTGT.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 2.250449!)
        Me.Chk_HD_GTGT.Name = "Chk_HD_GTGT"
        Me.Chk_HD_GTGT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_GTGT.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_GTGT.StylePriority.UseBorderColor = False
        Me.Chk_HD_GTGT.StylePriority.UseBorders = False
        Me.Chk_HD_GTGT.StylePriority.UseBorderWidth = False
        Me.Chk_HD_GTGT.StylePriority.UseFont = False
        Me.Chk_HD_GTGT.StylePriority.UseForeColor = False
        Me.Chk_HD_GTGT.StylePriority.UseTextAlignment = False
        Me.Chk_HD_GTGT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_HD_ThuongMai
        '
        Me.Chk_HD_ThuongMai.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_ThuongMai.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_ThuongMai.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_ThuongMai.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_ThuongMai.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 47.29211!)
        Me.Chk_HD_ThuongMai.Name = "Chk_HD_ThuongMai"
        Me.Chk_HD_ThuongMai.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_ThuongMai.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_ThuongMai.StylePriority.UseBorderColor = False
        Me.Chk_HD_ThuongMai.StylePriority.UseBorders = False
        Me.Chk_HD_ThuongMai.StylePriority.UseBorderWidth = False
        Me.Chk_HD_ThuongMai.StylePriority.UseFont = False
        Me.Chk_HD_ThuongMai.StylePriority.UseForeColor = False
        Me.Chk_HD_ThuongMai.StylePriority.UseTextAlignment = False
        Me.Chk_HD_ThuongMai.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Chk_HD_BanHang
        '
        Me.Chk_HD_BanHang.BorderColor = System.Drawing.Color.Gray
        Me.Chk_HD_BanHang.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Chk_HD_BanHang.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_HD_BanHang.ForeColor = System.Drawing.Color.Black
        Me.Chk_HD_BanHang.LocationFloat = New DevExpress.Utils.PointFloat(26.49687!, 24.29215!)
        Me.Chk_HD_BanHang.Name = "Chk_HD_BanHang"
        Me.Chk_HD_BanHang.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Chk_HD_BanHang.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Chk_HD_BanHang.StylePriority.UseBorderColor = False
        Me.Chk_HD_BanHang.StylePriority.UseBorders = False
        Me.Chk_HD_BanHang.StylePriority.UseBorderWidth = False
        Me.Chk_HD_BanHang.StylePriority.UseFont = False
        Me.Chk_HD_BanHang.StylePriority.UseForeColor = False
        Me.Chk_HD_BanHang.StylePriority.UseTextAlignment = False
        Me.Chk_HD_BanHang.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.ForeColor = System.Drawing.Color.Black
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(50.35405!, 3.250463!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(179.0!, 19.99994!)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseForeColor = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Hóa đơn GTGT"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel18.WordWrap = False
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.ForeColor = System.Drawing.Color.Black
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(50.35405!, 25.29204!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(179.0!, 20.0!)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseForeColor = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "Hóa đơn bán hàng"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel17.WordWrap = False
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.ForeColor = System.Drawing.Color.Black
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(50.35405!, 48.29212!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(179.0!, 20.0!)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseForeColor = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "Hóa đơn thương mại"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrLabel14.WordWrap = False
        '
        'Txt_So_BienBan
        '
        Me.Txt_So_BienBan.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_So_BienBan.ForeColor = System.Drawing.Color.Black
        Me.Txt_So_BienBan.LocationFloat = New DevExpress.Utils.PointFloat(154.1665!, 116.2085!)
        Me.Txt_So_BienBan.Name = "Txt_So_BienBan"
        Me.Txt_So_BienBan.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Txt_So_BienBan.SizeF = New System.Drawing.SizeF(457.4169!, 17.99999!)
        Me.Txt_So_BienBan.StylePriority.UseFont = False
        Me.Txt_So_BienBan.StylePriority.UseForeColor = False
        Me.Txt_So_BienBan.StylePriority.UseTextAlignment = False
        Me.Txt_So_BienBan.Text = "Đăng ký/thay đổi thông tin sử dụng hóa đơn điện tử"
        Me.Txt_So_BienBan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Txt_So_BienBan.WordWrap = False
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.ForeColor = System.Drawing.Color.Black
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(154.1665!, 91.29175!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(457.4169!, 24.91671!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "TỜ KHAI"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'LBL_LIENHOADON
        '
        Me.LBL_LIENHOADON.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_LIENHOADON.ForeColor = System.Drawing.Color.Black
        Me.LBL_LIENHOADON.LocationFloat = New DevExpress.Utils.PointFloat(154.1665!, 44.33339!)
        Me.LBL_LIENHOADON.Name = "LBL_LIENHOADON"
        Me.LBL_LIENHOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.LBL_LIENHOADON.SizeF = New System.Drawing.SizeF(457.4169!, 16.0417!)
        Me.LBL_LIENHOADON.StylePriority.UseFont = False
        Me.LBL_LIENHOADON.StylePriority.UseForeColor = False
        Me.LBL_LIENHOADON.StylePriority.UseTextAlignment = False
        Me.LBL_LIENHOADON.Text = "oOo"
        Me.LBL_LIENHOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'TEN_HOADON
        '
        Me.TEN_HOADON.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TEN_HOADON.ForeColor = System.Drawing.Color.Black
        Me.TEN_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(154.1665!, 6.166744!)
        Me.TEN_HOADON.Name = "TEN_HOADON"
        Me.TEN_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TEN_HOADON.SizeF = New System.Drawing.SizeF(457.4169!, 24.91671!)
        Me.TEN_HOADON.StylePriority.UseFont = False
        Me.TEN_HOADON.StylePriority.UseForeColor = False
        Me.TEN_HOADON.StylePriority.UseTextAlignment = False
        Me.TEN_HOADON.Text = "CỘNG HÒA XÃ HỘI CHỦ NGHĨA VIỆT NAM"
        Me.TEN_HOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'NGAY_HOADON
        '
        Me.NGAY_HOADON.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NGAY_HOADON.ForeColor = System.Drawing.Color.Black
        Me.NGAY_HOADON.LocationFloat = New DevExpress.Utils.PointFloat(154.1665!, 28.08345!)
        Me.NGAY_HOADON.Name = "NGAY_HOADON"
        Me.NGAY_HOADON.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.NGAY_HOADON.SizeF = New System.Drawing.SizeF(457.4169!, 18.0!)
        Me.NGAY_HOADON.StylePriority.UseFont = False
        Me.NGAY_HOADON.StylePriority.UseForeColor = False
        Me.NGAY_HOADON.StylePriority.UseTextAlignment = False
        Me.NGAY_HOADON.Text = "Độc lập - Tự do - Hạnh phúc"
        Me.NGAY_HOADON.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GroupFooter1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel25, Me.XrTable_TienBangChu})
        Me.GroupFooter1.HeightF = 218.3983!
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.StylePriority.UseBorderDashStyle = False
        Me.GroupFooter1.StylePriority.UseBorders = False
        '
        'XrLabel25
        '
        Me.XrLabel25.BorderWidth = 0
        Me.XrLabel25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.ForeColor = System.Drawing.Color.Black
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 3.999964!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(731.3544!, 46.95829!)
        Me.XrLabel25.StylePriority.UseBorderWidth = False
        '
        'XrTable_TienBangChu
        '
        Me.XrTable_TienBangChu.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable_TienBangChu.ForeColor = System.Drawing.Color.Black
        Me.XrTable_TienBangChu.LocationFloat = New DevExpress.Utils.PointFloat(0.004370717!, 105.2084!)
        Me.XrTable_TienBangChu.Name = "XrTable_TienBangChu"
        Me.XrTable_TienBangChu.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable_TienBangChu.SizeF = New System.Drawing.SizeF(731.3544!, 113.1899!)
        Me.XrTable_TienBangChu.StylePriority.UseFont = False
        Me.XrTable_TienBangChu.StylePriority.UseForeColor = False
    End Sub
End Class
